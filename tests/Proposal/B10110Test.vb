Imports Xunit
Imports B10110 = OBDATEC.GV.B10110

''' <summary>
''' 納品提案入力（単品店横並び） (B10110): register through the check and update buses on a fresh database,
''' one proposal per store under its own issued number; a number in use writes nothing; the check bus
''' points at the empty quantity cell.
''' </summary>
<Collection("WinForms")>
Public Class B10110Test

    ''' <summary>
    ''' GLN of the department store. It is written into 百貨店企業マスタ by Seed and into every model's
    ''' Dept, so the update bus finds the retailer row that holds the proposal number range.
    ''' </summary>
    Private Const DEPT As String = "4900000000001"
    ''' <summary>
    ''' The array order fixes each store's column index: element 0 feeds the *0 columns and element
    ''' 1 the *1 columns. The GLNs also sort in this order, so queries ordered by 納入先ＧＬＮ can be
    ''' compared with this array directly.
    ''' </summary>
    Private Shared ReadOnly TENPO As String() = {"4900000000101", "4900000000102"}

    ''' <summary>
    ''' Starts every test from an empty database with one supplier (事業所コード '77') and the retailer,
    ''' whose proposal number range runs from '00001' to '99999'.
    ''' </summary>
    Private Shared Sub Seed()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業コード, 仕入企業名称, 仕入企業事業所コード, 商品出荷元ＧＬＮ) VALUES ('4500000000001', '4500000000002', '123456', '商事', '77', '4500000000003')")
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業名, 納品提案開始番号, 納品提案終了番号) VALUES (?, '百貨店', '00001', '99999')", DEPT)
    End Sub

    ''' <summary>The screen's model after stores and products were added: two stores, lines of (JAN, cost, quantity per store).</summary>
    Private Shared Function NewModel(ByVal ParamArray poLines()() As Object) As B10110.clsMainModel
        Dim oModel As New B10110.clsMainModel With {
            .Dept = DEPT, .DeptCd = "101", .DeptNm = "百貨店", .SirKbn = "01", .SirKbnNm = "買取", .ZeiKbn = "1", .Zeiritu = "10",
            .HatyuKeitai = "01", .NounyuKiboubi = "2026/12/16", .HatyuKiboubi = "2026/12/15", .Tekiyou = "memo",
            .HeadSource = New B10110.dsDao.dtヘッダDataTable, .RowSource = New B10110.dsDao.dt明細DataTable,
            .SelectedItems = New OBDATEC.GV.C10100.dsDao.商品選択DataTable}
        ' The header table has exactly one row. Store values are written into that row by column
        ' object, so each store's columns must be added before they are assigned.
        oModel.HeadSource.AdddtヘッダRow(oModel.HeadSource.NewdtヘッダRow)
        For i As Integer = 0 To TENPO.Length - 1
            ' Each pass adds store i's columns to the header and to the lines, then fills store
            ' GLN, store name, 品別 '11' and 納品 '0' for store i.
            oModel.HeadSource.AddTenpoColumns(i)
            oModel.RowSource.AddColumn(i)
            oModel.HeadSource(0)(oModel.HeadSource.TenpoColumn(i)) = TENPO(i)
            oModel.HeadSource(0)(oModel.HeadSource.TenpoNmColumn(i)) = "店" & i.ToString
            oModel.HeadSource(0)(oModel.HeadSource.HinColumn(i)) = "11"
            oModel.HeadSource(0)(oModel.HeadSource.NouColumn(i)) = "0"
        Next
        For Each oLine As Object() In poLines
            Dim oRow As B10110.dsDao.dt明細Row = oModel.RowSource.Newdt明細Row
            ' Every line uses 入数 2 and 売単価 300; only JAN, cost and the per-store quantities come
            ' from the caller.
            oRow.型番 = "KT-" & CStr(oLine(0))
            oRow.JANコード = CStr(oLine(0))
            oRow.商品名称 = "品"
            oRow.入数 = 2
            oRow.売単価 = 300D
            For i As Integer = 0 To TENPO.Length - 1
                oRow(oModel.RowSource.GentankaCol(i)) = oLine(1)
                ' A Nothing quantity becomes DBNull, which leaves the cell empty.
                ' CheckBeforeRegisterPointsAtTheEmptyQuantity relies on that empty cell.
                oRow(oModel.RowSource.NouhinSuryoCol(i)) = If(oLine(2 + i), DBNull.Value)
                ' SelectedItems holds one row per product per store, as the picker would return
                ' it. These rows supply the 百貨店商品コード 'H' + JAN and 取引条件コード that end up on each
                ' store's slip lines.
                Dim oItem As DataRow = oModel.SelectedItems.NewRow
                oItem("商品コード_ＧＴＩＮ") = oLine(0)
                oItem("百貨店店舗ＧＬＮ") = TENPO(i)
                oItem("百貨店商品コード") = "H" & CStr(oLine(0))
                oItem("取引条件コード") = "J1"
                oItem("発注単位数") = 1
                oModel.SelectedItems.Rows.Add(oItem)
            Next
            oModel.RowSource.Adddt明細Row(oRow)
        Next
        Return oModel
    End Function

    Private Shared Function Check(ByVal poModel As B10110.clsMainModel) As B10110.clsMainModel
        ' The check runs with the Update program ID and is pointed at the same model it was built
        ' with.
        Dim oBus As New B10110.clsCheckBus(poModel, B10110.CheckPrgID.Update) With {.CheckTargetModel = poModel}
        oBus.CsActionBus()
        Return oBus.Model
    End Function

    Private Shared Function Save(ByVal poModel As B10110.clsMainModel) As B10110.clsMainModel
        Dim oBus As New B10110.clsUpdateBus(poModel)
        oBus.CsActionBus()
        Return oBus.Model
    End Function

    <Fact>
    Public Sub RegisterWritesOneProposalPerStoreUnderItsOwnNumber()
        Seed()
        ' Each array is {JAN, cost, store-0 quantity, store-1 quantity}.
        Dim oModel As B10110.clsMainModel = NewModel({"4900000000011", 100D, 3, 7}, {"4900000000021", 50D, 2, 1})
        Assert.Equal("", Check(oModel).ModelMsg)
        Assert.Equal("", Save(oModel).ModelMsg)

        Dim oHead As DataTable = TestDb.Query("SELECT 伝票番号, 納品提案番号, 納入先ＧＬＮ, 送受信ステータス, 納品提案発注数量合計, 納品提案原価金額合計, 納品提案原価消費税金額合計 FROM 実績ヘダー ORDER BY 納入先ＧＬＮ")
        Assert.Equal(TENPO, oHead.AsEnumerable().Select(Function(r) CStr(r("納入先ＧＬＮ"))).ToArray())
        ' The expected numbers are '77' followed by consecutive values from the seeded start
        ' '00001'. The first store's slip also carries its number as 納品提案番号.
        Assert.Equal({"7700001", "7700002"}, oHead.AsEnumerable().Select(Function(r) CStr(r("伝票番号"))).ToArray())
        Assert.Equal("7700001", oHead.Rows(0)("納品提案番号"))
        Assert.Equal(1, CInt(oHead.Rows(0)("送受信ステータス")))
        ' Quantity totals per store are 3+2=5 and 7+1=8.
        Assert.Equal({5D, 8D}, oHead.AsEnumerable().Select(Function(r) CDec(r("納品提案発注数量合計"))).ToArray())
        ' Cost totals are 100×3+50×2=400 for the first store and 100×7+50×1=750 for the second.
        Assert.Equal({400D, 750D}, oHead.AsEnumerable().Select(Function(r) CDec(r("納品提案原価金額合計"))).ToArray())
        ' With 税区分 '1' and 税率 10, the second store's tax is 10% of 750, which is 75.
        Assert.Equal(75D, CDec(oHead.Rows(1)("納品提案原価消費税金額合計")))

        ' Each store's slip holds every line with that store's quantity.
        Dim oLines As DataTable = TestDb.Query("SELECT 伝票行番号, 百貨店商品コード, 納品提案数量 FROM 実績明細 WHERE 伝票番号 = '7700002' ORDER BY 伝票行番号")
        ' Slip 7700002 belongs to the second store, so its lines carry the second quantity column:
        ' 7 and 1.
        Assert.Equal({"H4900000000011", "H4900000000021"}, oLines.AsEnumerable().Select(Function(r) CStr(r("百貨店商品コード"))).ToArray())
        Assert.Equal({7D, 1D}, oLines.AsEnumerable().Select(Function(r) CDec(r("納品提案数量"))).ToArray())
    End Sub

    <Fact>
    Public Sub ANumberInUseForOneStoreWritesNoStore()
        Seed()
        ' The second store's number is taken: the first store's slip is rolled back with it.
        TestDb.Execute("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号) VALUES (?, '4500000000001', '7700002')", DEPT)
        ' A single line across two stores needs two numbers. The second number, 7700002, already
        ' exists, so the save fails with rE2032.
        Assert.StartsWith("rE2032", Save(NewModel({"4900000000011", 100D, 3, 7})).ModelMsg)
        ' Only the pre-inserted header remains, and no lines exist: nothing from the first store
        ' survived the failure.
        Assert.Equal({"7700002"}, TestDb.Query("SELECT 伝票番号 FROM 実績ヘダー").AsEnumerable().Select(Function(r) CStr(r("伝票番号"))).ToArray())
        Assert.Equal(0, TestDb.Query("SELECT 伝票番号 FROM 実績明細").Rows.Count)
    End Sub

    ''' <summary>C10100 opened by 商品追加: searched, the first product ticked once, chosen.</summary>
    Private Shared Sub PickFirstProduct(ByVal sender As Object, ByVal e As EventArgs)
        ' The list is copied first because clicking Btn_Decide closes the picker, which changes
        ' Application.OpenForms while the loop is still running.
        For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' This runs on every Idle event. Idle events also fire while the modal picker's loop
            ' runs, and only then does a modal C10100 form exist to drive.
            If oForm.Modal AndAlso TypeOf oForm Is OBDATEC.GV.C10100.frmMain Then
                DirectCast(oForm.Controls.Find("Btn_Search", True)(0), Button).PerformClick()
                Dim oList As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_SyohinSelect", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
                ' Two rows are expected because the search returns the first product's profile
                ' once for each store.
                Assert.Equal(2, oList.Rows.Count)
                oList.Rows(0).Cells("Mrc_Select").Value = True
                DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>From the screen: two stores shown, a product ticked once in the picker gives one line with a quantity
    ''' cell and the store's own cost per store; 登録 writes one slip per store.</summary>
    <Fact>
    Public Sub ProductPickedOnceForTwoStoresIsOneLineAndOneSlipPerStore()
        Seed()
        ' Only the screen test fills these retailer columns and seeds the store, 品別 and product
        ' masters that the screen and the picker read.
        TestDb.Execute("UPDATE 百貨店企業マスタ SET 百貨店企業コード = '01', 伝票形式 = '01'")
        For i As Integer = 0 To TENPO.Length - 1
            TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗名) VALUES (?, ?, ?, ?)", DEPT, TENPO(i), "10" & i.ToString, "店" & i.ToString)
            TestDb.Execute("INSERT INTO 品別番号マスタ (品別番号, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 売場名称) VALUES ('11', ?, ?, '婦人服')", DEPT, TENPO(i))
            For Each sJan As String In {"4900000000011", "4900000000021"}
                ' The cost is 100+i, so store 0 gets 100 and store 1 gets 101, which lets the test
                ' see that each store keeps its own cost. 有効日 is yesterday, so the profile is
                ' already in effect.
                TestDb.Execute("INSERT INTO 商品マスタ_プロファイル (取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日, 百貨店商品コード, 取引条件コード, 仕入区分, 店別原単価税抜) VALUES (?, ?, ?, ?, '11', ?, ?, 'J1', '01', ?)",
                               "KT-" & sJan, sJan, DEPT, TENPO(i), Date.Today.AddDays(-1), "H" & sJan, 100 + i)
            Next
        Next
        For Each sJan As String In {"4900000000011", "4900000000021"}
            TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ, レシート商品名, 小売指示売単価税抜) VALUES (?, ?, '品', 300)", "KT-" & sJan, sJan)
            TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, 税区分, 税率, 発注単位入数, 発注単位数) VALUES (?, '1', 10, 2, 1)", "KT-" & sJan)
        Next

        Using oForm As New B10110.frmMain
            oForm.Show()
            DirectCast(oForm.Controls.Find("Cmb_Dept", True)(0), ComboBox).SelectedValue = DEPT
            DirectCast(oForm.Controls.Find("Uco_Tenpo", True)(0), OBDATEC.UserControll.Uco_TenpoList).SetAllItemChecked(True)
            ' Every store in the list is ticked and then added, which creates the two store column
            ' sets.
            DirectCast(oForm.Controls.Find("Btn_TenpoAdd", True)(0), Button).PerformClick()
            DirectCast(oForm.Controls.Find("Cmb_ZeiKbn", True)(0), ComboBox).SelectedValue = "1"
            ' 仕入区分 '01' matches the seeded profiles.
            DirectCast(oForm.Controls.Find("Cmb_SiireKbn", True)(0), ComboBox).SelectedValue = "01"
            DirectCast(oForm.Controls.Find("Cmb_Zeiritu", True)(0), ComboBox).Text = "10"
            ' Message boxes captioned with the form's title are recorded, so the test can require
            ' that adding a product shows no error.
            Using oErrors As New MessageBoxAnswerer(oForm.Text)
                ' The handler is attached before the click because the picker opens modally and
                ' the click does not return until the picker is closed. The Finally removes it so
                ' no later test drives a picker.
                AddHandler Application.Idle, AddressOf PickFirstProduct
                Try
                    DirectCast(oForm.Controls.Find("Btn_AddItem", True)(0), Button).PerformClick()
                Finally
                    RemoveHandler Application.Idle, AddressOf PickFirstProduct
                End Try
                Assert.Empty(oErrors.Texts)
            End Using

            Dim oLines As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_Row", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
            ' Ticking the product once gives a single line even though its profile exists for both
            ' stores.
            Assert.Equal(1, oLines.Rows.Count)
            Dim oRow As DataRow = DirectCast(oLines.DataSource, DataTable).Rows(0)
            ' The line shows the JAN and each store's own cost, 100 and 101.
            Assert.Equal({"4900000000011", "100", "101"}, {CStr(oRow("JANコード")), CDec(oRow("原単価0")).ToString("0"), CDec(oRow("原単価1")).ToString("0")})
            oLines.Rows(0).Cells("Mrc_NouhinSuryo0").Value = 3
            oLines.Rows(0).Cells("Mrc_NouhinSuryo1").Value = 7
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text)
                DirectCast(oForm.Controls.Find("Btn_Update", True)(0), Button).PerformClick()
                ' A confirmation appears first, then a completion message.
                Assert.Equal({"rQ1004：登録します。よろしいですか？", "rI1002：登録処理が終了しました。"}, oAnswerer.Texts.ToArray())
            End Using
        End Using
        ' Joining the headers to their lines by 伝票番号 gives one row per store, because each slip
        ' holds the single product.
        Dim oSlips As DataTable = TestDb.Query("SELECT H.納入先ＧＬＮ, M.百貨店商品コード, M.納品提案数量 FROM 実績ヘダー H INNER JOIN 実績明細 M ON H.伝票番号 = M.伝票番号 ORDER BY H.納入先ＧＬＮ")
        Assert.Equal(TENPO, oSlips.AsEnumerable().Select(Function(r) CStr(r(0))).ToArray())
        Assert.Equal({"H4900000000011", "H4900000000011"}, oSlips.AsEnumerable().Select(Function(r) CStr(r(1))).ToArray())
        Assert.Equal({3D, 7D}, oSlips.AsEnumerable().Select(Function(r) CDec(r(2))).ToArray())
    End Sub

    <Fact>
    Public Sub CheckBeforeRegisterPointsAtTheEmptyQuantity()
        ' Line 2 has no quantity for the second store: the screen moves to cell Mrc_NouhinSuryo1 of row 1.
        Dim oModel As B10110.clsMainModel = Check(NewModel({"4900000000011", 100D, 3, 7}, {"4900000000021", 50D, 2, Nothing}))
        ' rE1016 comes with the failing cell's position. Cell index 1 is the second store's
        ' quantity column, and row index 1 is the second line.
        Assert.StartsWith("rE1016", oModel.ModelMsg)
        Assert.Equal(1, oModel.ErrCellIndex)
        Assert.Equal(1, oModel.ErrRowIndex)
    End Sub

End Class
