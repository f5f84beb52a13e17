Imports Xunit
Imports I30100 = OBDATEC.GV.I30100

''' <summary>
''' 単品別日別売上照会 (I30100): the search bus on a fresh database pivots the daily totals into day columns
''' (one set per day of the range, empty days left blank, latest store stock beside them), and the CSV rows
''' put 0 on days without sales; the check bus's date rules.
''' </summary>
<Collection("WinForms")>
Public Class I30100Test

    ''' <summary>
    ''' One department and one store GLN are shared by every inserted row, so all sales pivot onto
    ''' one item and store.
    ''' </summary>
    Private Const DEPT As String = "4900000000001"
    Private Const TEN1 As String = "4900000000101"

    ''' <summary>
    ''' The amounts follow from the quantity: ex-tax 1000 and tax-in 1100 per unit, e.g. qty 2 gives
    ''' 2000 and 2200. psKbn "1" is a sale, while "2" lists as 売上戻り.
    ''' </summary>
    Private Shared Sub AddSales(ByVal pdDay As Date, ByVal psCode As String, ByVal pdQty As Decimal, Optional ByVal psKbn As String = "1")
        TestDb.Execute("INSERT INTO 日別売上レシート集計 (売上日, 百貨店企業ＧＬＮ, 計上店舗ＧＬＮ, 品別番号, 商品コード, 商品コード_ＧＴＩＮ, 取引先型番, カラー名称, サイズ名称, 百貨店商品コード, 取引条件コード, 売上取引区分, 実売単価税抜, 実売単価税込, 合計売上数量, 合計実売金額税抜, 合計実売金額税込) " &
                       "VALUES (?, ?, ?, '0101', ?, ?, 'AB-100', 'ネイビー', 'M', '123456', '01', ?, 1000, 1100, ?, ?, ?)",
                       pdDay, DEPT, TEN1, psCode, psCode, psKbn, pdQty, pdQty * 1000D, pdQty * 1100D)
    End Sub

    <Fact>
    Public Sub SearchPivotsDailyTotalsIntoDayColumns()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗略称名) VALUES (?, ?, '101', '本店')", DEPT, TEN1)
        ' Stock of 8 recorded on 12/02 appears as 帳簿在庫数量 beside the sale row.
        TestDb.Execute("INSERT INTO 店頭在庫履歴 (品別番号, 百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 在庫店舗ＧＬＮ, 商品コード, 在庫日付, 帳簿在庫数量) VALUES ('0101', ?, '4500000000001', ?, '4912345000011', ?, 8)", DEPT, TEN1, New Date(2026, 12, 2))
        AddSales(New Date(2026, 12, 1), "4912345000011", 2D)
        AddSales(New Date(2026, 12, 3), "4912345000011", 1D)
        AddSales(New Date(2026, 12, 3), "4912345000011", 1D, "2")
        ' 12/09 lies outside the 12/01–12/03 range, so it adds no column and its quantity is not
        ' counted.
        AddSales(New Date(2026, 12, 9), "4912345000011", 5D)

        Dim oModel As New I30100.clsMainModel With {.DeptGLN = DEPT, .TermDate1 = "2026/12/01", .TermDate2 = "2026/12/03"}
        Dim oBus As New I30100.clsSearchBus(oModel, I30100.clsSearchBus.menCheckType.Search)
        oBus.CsActionBus()
        Dim oList As DataTable = oModel.ListData
        ' Two rows come back because the kind 1 and kind 2 sales of the same item are kept apart;
        ' a three-day range gives day columns 1 to 3 and no 4.
        Assert.Equal(2, oList.Rows.Count)
        Assert.True(oList.Columns.Contains("合計売上数量3"))
        Assert.False(oList.Columns.Contains("合計売上数量4"))
        Dim oSale As DataRow = oList.Rows(0)
        Assert.Equal("売上", oSale("取引区分_表示用"))
        Assert.Equal("AB-100／ネイビー／M", oSale("型番他"))
        Assert.Equal("本店", oSale("百貨店店舗略称名"))
        Assert.Equal(8D, oSale("帳簿在庫数量"))
        Assert.Equal(2D, oSale("合計売上数量1"))
        ' 12/02 had no sale, so its list cell is DBNull while the CSV shows 0 for that day; day
        ' 3's kind 1 row is 1 × 1100 = 1100.
        Assert.True(IsDBNull(oSale("合計売上数量2")))
        Assert.Equal(1100D, oSale("合計実売金額税込3"))
        Assert.Equal("売上戻り", oList.Rows(1)("取引区分_表示用"))

        Dim oCsv As New I30100.clsSearchBus(oModel, I30100.clsSearchBus.menCheckType.CsvOut)
        oCsv.CsActionBus()
        Dim oRow As DataRow = oCsv.GetCSVData().Rows(0)
        Assert.Equal(2D, oRow("12/01(数量)"))
        Assert.Equal(0D, oRow("12/02(数量)"))
        Assert.Equal("4912345000011", oRow("商品コード_ＧＴＩＮ"))

        ' Switching to Dollar makes 型番他 the department item code and the trade code, "123456／01",
        ' while the day totals stay the same.
        oModel.FunctionType = I30100.clsMainModel.menFunctionType.Dollar
        oBus.CsActionBus()
        Assert.Equal("123456／01", oModel.ListData.Rows(0)("型番他"))
        Assert.Equal(2D, oModel.ListData.Rows(0)("合計売上数量1"))
    End Sub

    <Fact>
    Public Sub CheckBusWantsAnOrderedRangeOfAtMostAYear()
        ' The dates are reversed, which gives rE1037.
        Dim oModel As New I30100.clsMainModel With {.DeptGLN = DEPT, .TermDate1 = "2026/12/03", .TermDate2 = "2026/12/01"}
        Dim oBus As New I30100.clsCheckBus(oModel, 1)
        oBus.CsActionBus()
        Assert.StartsWith("rE1037", oModel.ModelMsg)
        ' From 2026/12/03, 2027/12/03 is over a year away and gives rE1013, while 2027/12/02
        ' passes with an empty message.
        oModel.TermDate2 = "2027/12/03"
        oBus.CsActionBus()
        Assert.StartsWith("rE1013", oModel.ModelMsg)
        oModel.TermDate2 = "2027/12/02"
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)
        ' The same valid range checked with type 2 gives rC1507.
        Call New I30100.clsCheckBus(oModel, 2).CsActionBus()
        Assert.StartsWith("rC1507", oModel.ModelMsg)
    End Sub

End Class
