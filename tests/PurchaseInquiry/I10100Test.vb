Imports Xunit
Imports I10100 = OBDATEC.GV.I10100
Imports I10110 = OBDATEC.GV.I10110

''' <summary>
''' 仕入計上照会 (I10100 slip list, I10110 slip detail) on a fresh database: the search bus filters the
''' posted slips by the screen's conditions, the CSV bus lists the chosen slips' lines, and the detail
''' screen's search bus reads the header and lines of the slip a list row names.
''' </summary>
<Collection("WinForms")>
Public Class I10100Test

    Private Const DEPT As String = "4900000000001"
    Private Const SHIIRE As String = "4500000000001"
    Private Const TEN1 As String = "4900000000101"
    Private Const TEN2 As String = "4900000000102"

    ''' <summary>
    ''' Each slip has piLines lines. Header totals are 600×lines in cost and 1000×lines in selling
    ''' price, and each line costs 600 and sells at 1000.
    ''' </summary>
    Private Shared Sub AddSlip(ByVal psTenpo As String, ByVal psNo As String, ByVal pdDate As Date, ByVal psKbn As String, ByVal psHattyu As String, ByVal piLines As Integer)
        TestDb.Execute("INSERT INTO 仕入計上伝票ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 計上店舗ＧＬＮ, 伝票番号_仕入_返品, 品別番号, 買掛計上日, 仕入取引区分, 仕入区分, 発注伝票番号, 計上店舗名, 仕入返品伝票原価金額合計, 仕入返品伝票売価金額合計) VALUES (?, ?, ?, ?, '0101', ?, ?, '01', ?, '', ?, ?)",
                       DEPT, SHIIRE, psTenpo, psNo, pdDate, psKbn, psHattyu, 600D * piLines, 1000D * piLines)
        For i As Integer = 1 To piLines
            ' Line i gets 百貨店商品コード 'HC' + i and 販売場所区分 '1'.
            TestDb.Execute("INSERT INTO 仕入計上伝票明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 計上店舗ＧＬＮ, 伝票番号_仕入_返品, 品別番号, 買掛計上日, 仕入取引区分, 伝票行番号_仕入_返品, 百貨店商品コード, 仕入返品伝票行原価金額, 仕入返品伝票行売価金額, 販売場所区分) VALUES (?, ?, ?, ?, '0101', ?, ?, ?, ?, 600, 1000, '1')",
                           DEPT, SHIIRE, psTenpo, psNo, pdDate, psKbn, i, "HC" & i)
            ' The product detail's GTIN is '491234500001' followed by the line number, and every
            ' row shares 型番 'AB-100' with 補助 '-1' and 譲渡年月 '2612'.
            TestDb.Execute("INSERT INTO 仕入計上商品明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 計上店舗ＧＬＮ, 伝票番号_仕入_返品, 品別番号, 買掛計上日, 仕入取引区分, 伝票行番号_仕入_返品, データ処理番号, 商品コード_GTIN, 取引先型番, 取引先型番補助, 数量_仕入_返品, 譲渡年月１) VALUES (?, ?, ?, ?, '0101', ?, ?, ?, 1, ?, 'AB-100', '-1', 1, '2612')",
                           DEPT, SHIIRE, psTenpo, psNo, pdDate, psKbn, i, "491234500001" & i)
        Next
    End Sub

    Private Shared Function Search(ByVal poModel As I10100.clsMainModel) As I10100.dsDao.仕入計上照会_伝票一覧DataTable
        ' Mode 1 fills DenpyoList; the same bus in mode 2 builds the CSV data.
        Dim oBus As New I10100.clsSearchBus(poModel, 1)
        oBus.CsActionBus()
        Return oBus.Model.DenpyoList
    End Function

    <Fact>
    Public Sub SearchFiltersSlipsAndCsvListsTheChosenSlipsLines()
        TestDb.Fresh()
        ' 区分 0, 番号 39 turn 仕入取引区分 codes '1' and '2' into the names shown in the list.
        TestDb.Execute("INSERT INTO コードリスト (区分, 番号, コード, 内容) VALUES (0, 39, '1', '仕入'), (0, 39, '2', '返品')")
        ' Only TEN1 has a store name, so the list can show 本店 for it.
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗略称名) VALUES (?, ?, '本店')", DEPT, TEN1)
        AddSlip(TEN1, "0000001", New Date(2026, 12, 1), "1", "H001", 2)
        AddSlip(TEN2, "0000002", New Date(2026, 12, 2), "1", "H002", 1)
        AddSlip(TEN1, "0000003", New Date(2026, 12, 3), "2", "H003", 1)
        ' Slip 0000004 falls outside the 12/01–12/03 range searched below.
        AddSlip(TEN1, "0000004", New Date(2026, 12, 9), "1", "H004", 1)

        Dim oModel As New I10100.clsMainModel With {.DeptGLN = DEPT, .Keijobi1 = "2026/12/01", .Keijobi2 = "2026/12/03"}
        Dim oList = Search(oModel)
        Assert.Equal({"0000001", "0000002", "0000003"}, oList.Select(Function(r) r.伝票番号_仕入_返品).ToArray())
        Assert.Equal("本店", oList(0).店舗名)
        Assert.Equal("仕入", oList(0).仕入取引区分)
        Assert.Equal("返品", oList(2).仕入取引区分)
        Assert.Equal(DEPT, oList(0).百貨店企業ＧＬＮ)
        ' Slip 0000001 has two lines, so its cost total is 2×600, which is 1200.
        Assert.Equal(1200D, oList(0).原価金額合計)

        '店舗・取引区分・発注番号・単日
        Assert.Equal(2, Search(New I10100.clsMainModel With {.DeptGLN = DEPT, .TenpoGLN = TEN1, .Keijobi1 = "2026/12/01", .Keijobi2 = "2026/12/31", .SirToriKbn = "1"}).Rows.Count)
        ' HattyuNo alone narrows December to slip H003.
        Assert.Equal("0000003", Search(New I10100.clsMainModel With {.DeptGLN = DEPT, .Keijobi1 = "2026/12/01", .Keijobi2 = "2026/12/31", .HattyuNo = "H003"})(0).伝票番号_仕入_返品)
        ' An end date left as the empty mask still searches, and the first slip listed is the one
        ' posted on the start date.
        Assert.Equal("0000002", Search(New I10100.clsMainModel With {.DeptGLN = DEPT, .Keijobi1 = "2026/12/02", .Keijobi2 = "    /  /"})(0).伝票番号_仕入_返品)

        'CSV：選択がなければチェックで止まり、選択した伝票の明細だけを出力する
        Dim oCheck As New I10100.clsCheckBus(oModel, 2)
        oCheck.CsActionBus()
        Assert.StartsWith("rE1045", oCheck.Model.ModelMsg)
        oList(0).選択 = True
        oList(2).選択 = True
        oCheck.CsActionBus()
        Assert.Equal(String.Empty, oCheck.Model.ModelMsg)

        ' HinbanName gives the CSV column that carries 品別番号 its title, read back below as '品番'.
        oModel.HinbanName = "品番"
        Dim oCsv As New I10100.clsSearchBus(oModel, 2)
        oCsv.CsActionBus()
        Dim oRows As DataTable = oCsv.GetCSVData()
        ' Three rows are expected: both lines of 0000001 and the single line of 0000003.
        Assert.Equal(3, oRows.Rows.Count)
        Assert.Equal({"0000001", "0000001", "0000003"}, oRows.Rows.Cast(Of DataRow).Select(Function(r) r("伝票番号_仕入_返品").ToString).ToArray())
        Assert.Equal({"HC1", "HC2", "HC1"}, oRows.Rows.Cast(Of DataRow).Select(Function(r) r("百貨店商品コード").ToString).ToArray())
        Assert.Equal("4912345000012", oRows.Rows(1)("商品コード_GTIN"))
        Assert.Equal("0101", oRows.Rows(0)("品番"))
    End Sub

    <Fact>
    Public Sub CsvGivesTheModelNumberWithItsSupplement()
        TestDb.Fresh()
        AddSlip(TEN1, "0000001", New Date(2026, 12, 1), "1", "H001", 1)
        Dim oModel As New I10100.clsMainModel With {.DeptGLN = DEPT, .Keijobi1 = "2026/12/01"}
        Search(oModel)(0).選択 = True
        Dim oCsv As New I10100.clsSearchBus(oModel, 2)
        oCsv.CsActionBus()
        ' The CSV joins 取引先型番 'AB-100' and its 補助 '-1' into 'AB-100-1'.
        Assert.Equal("AB-100-1", oCsv.GetCSVData().Rows(0)("取引先型番"))
    End Sub

    <Fact>
    Public Sub CheckRulesOfTheSearch()
        ' With no retailer chosen, the search check fails with rE1016 and targets Cmb_Dept.
        Dim oCheck As New I10100.clsCheckBus(New I10100.clsMainModel With {.Keijobi1 = "2026/12/01"}, 1)
        oCheck.CsActionBus()
        Assert.StartsWith("rE1016", oCheck.Model.ModelMsg)
        Assert.Equal("Cmb_Dept", oCheck.Model.ModelMsgTarget)
        ' Each case is {start date, end date, expected message prefix}. An empty start mask gives
        ' rE1016, month 13 and 02/30 give rE1006, a start after the end gives rE1056, and an empty
        ' end with a valid start passes.
        For Each oCase In {({"    /  /", "", "rE1016"}), ({"2026/13/01", "", "rE1006"}), ({"2026/12/01", "2026/02/30", "rE1006"}), ({"2026/12/02", "2026/12/01", "rE1056"}), ({"2026/12/01", "    /  /", ""})}
            oCheck = New I10100.clsCheckBus(New I10100.clsMainModel With {.DeptGLN = DEPT, .Keijobi1 = oCase(0), .Keijobi2 = oCase(1)}, 1)
            oCheck.CsActionBus()
            Assert.True(oCheck.Model.ModelMsg.StartsWith(oCase(2)), oCase(0) & "～" & oCase(1) & ": " & oCheck.Model.ModelMsg)
        Next
        ' The CSV check on a model with no list rows fails with rE1040.
        oCheck = New I10100.clsCheckBus(New I10100.clsMainModel With {.DeptGLN = DEPT}, 2)
        oCheck.CsActionBus()
        Assert.StartsWith("rE1040", oCheck.Model.ModelMsg)
    End Sub

    <Fact>
    Public Sub DetailReadsTheHeaderAndLinesOfTheListedSlip()
        TestDb.Fresh()
        ' 番号 30 code '1' supplies the 平場 name that the detail shows for 販売場所区分 '1'.
        TestDb.Execute("INSERT INTO コードリスト (区分, 番号, コード, 内容) VALUES (0, 39, '1', '仕入'), (0, 30, '1', '平場')")
        AddSlip(TEN1, "0000001", New Date(2026, 12, 1), "1", "H001", 3)
        AddSlip(TEN1, "0000002", New Date(2026, 12, 1), "1", "H002", 1)
        ' Both slips fall on the same day; the first row is slip 0000001, as the detail assertion
        ' confirms.
        Dim oRow = Search(New I10100.clsMainModel With {.DeptGLN = DEPT, .Keijobi1 = "2026/12/01"})(0)

        ' The detail's key comes entirely from the list row. For the transaction type it passes
        ' 仕入取引区分C rather than the displayed name.
        Dim oModel As New I10110.clsMainModel With {.DeptGLN = oRow.百貨店企業ＧＬＮ, .ShiireGLN = oRow.仕入企業ＧＬＮ, .TenpoGLN = oRow.計上店舗ＧＬＮ,
            .DenpyoNo = oRow.伝票番号_仕入_返品, .Hinban = oRow.品別番号, .Keijobi = oRow.買掛計上日, .SirToriKbn = oRow.仕入取引区分C}
        Dim oBus As New I10110.clsSearchBus(oModel)
        oBus.CsActionBus()
        Assert.Equal(1, oModel.HeaderData.Rows.Count)
        Assert.Equal("0000001", oModel.HeaderData.Rows(0)("伝票番号_仕入_返品"))
        ' Only the three lines of slip 0000001 are read; the line of 0000002 from the same day is
        ' not.
        Assert.Equal({"HC1", "HC2", "HC3"}, oModel.DetailData.Rows.Cast(Of DataRow).Select(Function(r) r("百貨店商品コード").ToString).ToArray())
        Assert.Equal("平場", oModel.DetailData.Rows(0)("販売場所区分"))
        Assert.Equal("2612", oModel.DetailData.Rows(0)("譲渡年月１"))
    End Sub

End Class
