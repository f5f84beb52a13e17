Imports Xunit
Imports I30110 = OBDATEC.GV.I30110

''' <summary>
''' 売上商品別集計照会 (I30110): the search bus on a fresh database lists the retailer's product sales of the
''' chosen stores, days and 品番 with the display columns the template binds.
''' </summary>
<Collection("WinForms")>
Public Class I30110Test

    Private Const DEPT As String = "4900000000001"
    Private Const TEN1 As String = "4900000000101"

    ''' <summary>
    ''' Each call adds one sale for store TEN1 with unit prices 1000 and 1100, and the amounts
    ''' follow from the quantity: 12 gives 12,000 without tax and 13,200 with tax.
    ''' </summary>
    Private Shared Sub AddSales(ByVal psDept As String, ByVal pdDay As Date, ByVal psHin As String, ByVal pdQty As Decimal)
        TestDb.Execute("INSERT INTO 売上商品別集計 (売上日, 百貨店企業ＧＬＮ, 計上店舗ＧＬＮ, 品別番号, 商品コード_ＧＴＩＮ, 取引先型番, カラー名称, サイズ名称, 実売単価税抜, 実売単価税込, 売上数量, 実売金額税抜, 実売金額税込, 値引額) " &
                       "VALUES (?, ?, ?, ?, '4912345000011', 'AB-100', 'ネイビー', 'M', 1000, 1100, ?, ?, ?, 0)",
                       pdDay, psDept, TEN1, psHin, pdQty, pdQty * 1000D, pdQty * 1100D)
    End Sub

    <Fact>
    Public Sub SearchListsTheProductSalesOfTheChosenDaysAndHinban()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗略称名) VALUES (?, ?, '101', '本店')", DEPT, TEN1)
        ' Only the first two sales match the search. The 12/09 sale falls outside the 12/01–12/03
        ' term, and the last one belongs to another retailer, which is why two rows are expected.
        AddSales(DEPT, New Date(2026, 12, 1), "0101", 12D)
        AddSales(DEPT, New Date(2026, 12, 2), "0102", 1D)
        AddSales(DEPT, New Date(2026, 12, 9), "0101", 1D)
        AddSales("4900000000002", New Date(2026, 12, 1), "0101", 1D)

        Dim oModel As New I30110.clsMainModel With {.DeptGLN = DEPT, .TermDate1 = "2026/12/01", .TermDate2 = "2026/12/03"}
        Dim oBus As New I30110.clsSearchBus(oModel)
        oBus.CsActionBus()
        Assert.Equal(2, oModel.SalesList.Rows.Count)
        Dim oRow As DataRow = oModel.SalesList.Rows(0)
        Assert.Equal("本店", oRow("百貨店店舗略称名"))
        Assert.Equal("AB-100／ネイビー／M", oRow("型番他"))
        ' 13,200 is 12 × 1100 from the 12/01 sale, shown with a thousands separator, so that sale
        ' is expected to be the first row.
        Assert.Equal("13,200", oRow("実売金額税込_表示用"))

        ' The same bus runs again on the same model, so the search reads the changed 品別番号. With it
        ' set, only the 12/02 sale is left.
        oModel.HinbetsuNo = "0102"
        oBus.CsActionBus()
        Assert.Equal(1, oModel.SalesList.Rows.Count)
    End Sub

End Class
