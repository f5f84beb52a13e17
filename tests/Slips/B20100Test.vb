Imports System.IO
Imports Xunit
Imports B20100 = OBDATEC.GV.B20100

''' <summary>
''' 伝票一覧 (B20100): each job of the slip list through the screen's own buses on slips entered for
''' the purpose (search, delete of checked slips, slip CSV, price-tag CSV), and the check bus's rules.
''' </summary>
<Collection("WinForms")>
Public Class B20100Test

    ''' <summary>Three slips: D0001 and D0002 at status 3 (ordered 12/01 and 12/05), D0003 at status 4.</summary>
    Private Shared Sub AddSlips()
        SlipData.FreshWithCompany()
        SlipData.AddSlip("D0001", 3, #2026/12/01#)
        SlipData.AddSlip("D0002", 3, #2026/12/05#)
        SlipData.AddSlip("D0003", 4, #2026/12/01#)
    End Sub

    Private Shared Function NewModel() As B20100.clsMainModel
        ' Filters on status 3, the test retailer and supplier; 発注日 selects which date FromDate and
        ' EndDate apply to.
        Return New B20100.clsMainModel With {.Status = 3, .CompanyGln = SlipData.Dept, .ShiireKigyouGln = SlipData.Shiire, .DateType = "発注日"}
    End Function

    ''' <summary>Searches with the model and ticks the given slips in the list.</summary>
    Private Shared Function SearchAndTick(ByVal oModel As B20100.clsMainModel, ByVal ParamArray psNo() As String) As B20100.clsMainModel
        ' Search type 1 fills DenpyouList. Each row's 選択 is then set, true only for the given
        ' numbers, so a row ticked earlier is cleared.
        Call New B20100.clsSearchBus(oModel, 1).CsActionBus()
        For Each oRow As B20100.dsDao.実績ヘダーRow In oModel.DenpyouList
            oRow.選択 = psNo.Contains(oRow.伝票番号)
        Next
        Return oModel
    End Function

    Private Shared Function SlipNumbers(ByVal oModel As B20100.clsMainModel) As String()
        Return oModel.DenpyouList.Select(Function(r) r.伝票番号).ToArray()
    End Function

    <Fact>
    Public Sub SearchFiltersByStatusCompanyDateRangeAndSlipNumber()
        AddSlips()
        Dim oModel As B20100.clsMainModel = NewModel()
        Call New B20100.clsSearchBus(oModel, 1).CsActionBus()
        ' D0003 (status 4) is left out, and D0002 (ordered 12/05) comes back ahead of D0001
        ' (12/01).
        Assert.Equal({"D0002", "D0001"}, SlipNumbers(oModel))

        oModel.FromDate = "2026/12/01"
        oModel.EndDate = "2026/12/03"
        ' The range 12/01 to 12/03 keeps D0001 and drops D0002, ordered on 12/05.
        Call New B20100.clsSearchBus(oModel, 1).CsActionBus()
        Assert.Equal({"D0001"}, SlipNumbers(oModel))

        oModel = NewModel()
        ' The slip number filter is matched against the order slip number, "HD0002" for D0002.
        oModel.DenpyouNo = "HD0002"
        Call New B20100.clsSearchBus(oModel, 1).CsActionBus()
        Assert.Equal({"D0002"}, SlipNumbers(oModel))
        Assert.Equal(15D, CDec(oModel.DenpyouList(0)("発注数量")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCheckedSlipsHeadersAndLines()
        AddSlips()
        Dim oModel As B20100.clsMainModel = SearchAndTick(NewModel(), "D0001")
        For Each oRow As B20100.dsDao.実績ヘダーRow In oModel.DenpyouList
            ' Ticked rows get 入力状態区分 2 and the others -1; the update bus deletes only the rows
            ' marked 2.
            oRow.入力状態区分 = If(oRow.選択, 2S, -1S)
        Next
        Call New B20100.clsUpdateBus(oModel).CsActionBus()

        ' D0001's header and lines are gone, while D0002's lines and D0003's header remain.
        Assert.Equal(0, TestDb.Query("SELECT 伝票番号 FROM 実績ヘダー WHERE 伝票番号 = ?", "D0001").Rows.Count)
        Assert.Equal(0, TestDb.Query("SELECT 伝票番号 FROM 実績明細 WHERE 伝票番号 = ?", "D0001").Rows.Count)
        Assert.Equal(2, TestDb.Query("SELECT 伝票番号 FROM 実績明細 WHERE 伝票番号 = ?", "D0002").Rows.Count)
        Assert.Equal(1, TestDb.Query("SELECT 伝票番号 FROM 実績ヘダー WHERE 伝票番号 = ?", "D0003").Rows.Count)
    End Sub

    <Fact>
    Public Sub CsvOfTheCheckedSlipsIsWrittenLinePerLine()
        AddSlips()
        Dim oModel As B20100.clsMainModel = SearchAndTick(NewModel(), "D0001", "D0002")
        ' Bus type 2 builds the slip CSV from the ticked rows.
        Dim oBus As New B20100.clsSearchBus(oModel, 2)
        oBus.CsActionBus()
        Dim strPath As String = Path.Combine(Path.GetTempPath(), "B20100Test.csv")
        Call New OBDATEC.GV.C10130.clsCSVController().CsWriteCsv(oBus.GetCSVData(), strPath)

        ' The file is read back as Shift_JIS.
        Dim strLines As String() = File.ReadAllLines(strPath, System.Text.Encoding.GetEncoding("Shift_JIS"))
        File.Delete(strPath)
        ' 5 lines: a header plus two lines for each of the two ticked slips.
        Assert.Equal(5, strLines.Length)
        Assert.Contains("""百貨店企業ＧＬＮ""", strLines(0))
        ' HD0001 appears on both of its lines, and 商品2 on the second line of each slip.
        Assert.Equal(2, strLines.Count(Function(s) s.Contains("""HD0001""")))
        Assert.Equal(2, strLines.Count(Function(s) s.Contains("""商品2""")))
    End Sub

    <Fact>
    Public Sub PriceTagCsvHasALinePerCheckedSlipLine()
        AddSlips()
        Dim oModel As B20100.clsMainModel = SearchAndTick(NewModel(), "D0002")
        ' Bus type 3 builds the price-tag data, one row per line of the ticked slip D0002.
        Dim oBus As New B20100.clsSearchBus(oModel, 3)
        oBus.CsActionBus()
        Dim dt As DataTable = oBus.GetCSVData()
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal("HD0002", dt.Rows(0)("発注伝票番号").ToString)
    End Sub

    <Fact>
    Public Sub CsvsLeaveOutAnotherSuppliersSlipOfTheSameNumber()
        AddSlips()
        ' Adds a slip with the same retailer and number D0002 but another supplier, plus one line
        ' for it.
        TestDb.Execute("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 発注伝票番号) VALUES (?, '4500000000002', 'D0002', 'XD0002')", SlipData.Dept)
        TestDb.Execute("INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号) VALUES (?, '4500000000002', 'D0002', 1)", SlipData.Dept)
        Dim oModel As B20100.clsMainModel = SearchAndTick(NewModel(), "D0002")
        For Each iType As Integer In {2, 3}
            Dim oBus As New B20100.clsSearchBus(oModel, iType)
            oBus.CsActionBus()
            ' Both CSV types still give D0002's own 2 rows, so the other supplier's line is not
            ' picked up.
            Assert.Equal(2, oBus.GetCSVData().Rows.Count)
        Next
    End Sub

    ''' <summary>明細印刷 as the user presses it: the slips of the statement it opens (B20120, modal), which is closed.</summary>
    Private Shared Function StatementSlips(ByVal poForm As B20100.frmMain) As String()
        ' Returns null if no statement opens. The strSlips Is Nothing check reads only the first
        ' statement, even if Idle fires again before it closes.
        Dim strSlips As String() = Nothing
        Dim oIdle As EventHandler = Sub(sender, e)
                                        For Each oOpen As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If oOpen.Modal AndAlso TypeOf oOpen Is OBDATEC.GV.B20120.frmMain AndAlso strSlips Is Nothing Then
                                                strSlips = DirectCast(oOpen, OBDATEC.GV.B20120.frmMain).MeisaiData.AsEnumerable().Select(Function(r) CStr(r("伝票番号"))).Distinct().OrderBy(Function(s) s).ToArray()
                                                oOpen.Close()
                                            End If
                                        Next
                                    End Sub
        AddHandler Application.Idle, oIdle
        ' PerformClick returns only after the modal statement has been closed by the Idle handler,
        ' so the handler is removed after it.
        DirectCast(poForm.Controls.Find("Btn_PrintMeisai", True)(0), Button).PerformClick()
        RemoveHandler Application.Idle, oIdle
        Return strSlips
    End Function

    <Fact>
    Public Sub SlipsTickedByClickingTheirBoxesWhereTheyStandAfterAScrollAreAllInTheStatement()
        AddSlips()
        ' D0004, ordered 12/03, gives a third status 3 slip.
        SlipData.AddSlip("D0004", 3, #2026/12/03#)
        ' A retailer row is needed so the company combo can select the test retailer.
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業名) VALUES (?, '百貨店')", SlipData.Dept)
        Using oForm As New B20100.frmMain(3) With {.Statsu = 3}
            oForm.Show()
            DirectCast(oForm.Controls.Find("Cmb_Company", True)(0), ComboBox).SelectedValue = SlipData.Dept
            DirectCast(oForm.Controls.Find("btn_Search", True)(0), Button).PerformClick()
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_DenpyouPrint", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
            Dim oInner As DataGridView = oGrid.Controls.OfType(Of DataGridView)().First()
            ' Three rows: D0001, D0002 and D0004; D0003 at status 4 is excluded.
            Assert.Equal(3, oGrid.Rows.Count)
            ' 選択 is the last column, beyond the grid's width: scrolled to by two clicks right of the scroll box.
            Dim oBar As HScrollBar = oInner.Controls.OfType(Of HScrollBar)().First()
            For i As Integer = 1 To 2
                ' Each click lands 30 pixels left of the bar's right end, inside the track to the
                ' right of the scroll box.
                ClickAt(oBar, New Point(oBar.Width - 30, oBar.Height \ 2))
            Next
            ' Each box clicked at the place it stands after the scroll, while the row above it is current: the grid does not move.
            Dim iScrolled As Integer = oInner.HorizontalScrollingOffset
            ' The box centres are measured once, after the scroll, and reused for every click;
            ' this relies on the offset check below showing the grid did not move.
            Dim oBox As Point() = Enumerable.Range(0, 3).Select(Function(i)
                                                                    Dim oCell As Rectangle = oInner.GetCellDisplayRectangle(oInner.Columns("ck_Action").Index, i, False)
                                                                    Return New Point(oCell.X + oCell.Width \ 2, oCell.Y + oCell.Height \ 2)
                                                                End Function).ToArray()
            For i As Integer = 0 To 2
                ClickAt(oInner, oBox(i))
            Next
            Assert.Equal(iScrolled, oInner.HorizontalScrollingOffset)
            Assert.Equal({"D0001", "D0002", "D0004"}, StatementSlips(oForm))
            ' The second row's box clicked again while the third row is current: its slip is left out.
            Dim strLeft As String = Mid(CStr(oGrid.Rows(1).Cells("Lbl_HachuDenpyouNo").Value), 2)
            ClickAt(oInner, oBox(1))
            ' Clicking the second box again unticks it, so that slip drops out of the statement.
            Assert.Equal({"D0001", "D0002", "D0004"}.Where(Function(s) s <> strLeft).ToArray(), StatementSlips(oForm))
        End Using
    End Sub

    <Fact>
    Public Sub CheckBusRulesDateRangeSelectionAndThreeHundredSlips()
        Dim oModel As New B20100.clsMainModel With {.ChFromDate = "2026/12/05", .ChEndDate = "2026/12/01"}
        ' A From date after the End date gives rE1056.
        Call New B20100.clsCheckBus(oModel, 1).CsActionBus()
        Assert.StartsWith("rE1056", oModel.ModelMsg)
        ' An impossible date, month 13 and day 40, gives rE1006.
        oModel.ChFromDate = "2026/13/40"
        Call New B20100.clsCheckBus(oModel, 1).CsActionBus()
        Assert.StartsWith("rE1006", oModel.ModelMsg)
        ' The masked blank "____/__/__" counts as no date and raises no message.
        oModel.ChFromDate = "____/__/__"
        Call New B20100.clsCheckBus(oModel, 1).CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)

        oModel.DenpyouList = New B20100.dsDao.実績ヘダーDataTable
        ' 301 rows, all unticked.
        For i As Integer = 1 To 301
            Dim oRow As B20100.dsDao.実績ヘダーRow = oModel.DenpyouList.New実績ヘダーRow
            oRow.百貨店企業ＧＬＮ = SlipData.Dept
            oRow.仕入企業ＧＬＮ = SlipData.Shiire
            oRow.伝票番号 = i.ToString("D5")
            oRow.選択 = False
            oModel.DenpyouList.Add実績ヘダーRow(oRow)
        Next
        ' Check 5 with nothing ticked gives rE1045.
        Call New B20100.clsCheckBus(oModel, 5).CsActionBus()
        Assert.StartsWith("rE1045", oModel.ModelMsg)
        For i As Integer = 0 To 299
            oModel.DenpyouList(i).選択 = True
        Next
        ' 300 ticked rows pass check 2; ticking the 301st row makes check 6 answer rE1543.
        Call New B20100.clsCheckBus(oModel, 2).CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)
        oModel.DenpyouList(300).選択 = True
        Call New B20100.clsCheckBus(oModel, 6).CsActionBus()
        Assert.StartsWith("rE1543", oModel.ModelMsg)
    End Sub

End Class
