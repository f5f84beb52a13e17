Imports Xunit
Imports I30120 = OBDATEC.GV.I30120

''' <summary>
''' 売上レシート明細照会 (I30120): receipt lines written through the adapter's own Insert are listed by the
''' search bus on a fresh database for the chosen retailer, stores, dates and 品番, with the display columns
''' the template binds; the 品番 list of the retailer.
''' </summary>
<Collection("WinForms")>
Public Class I30120Test

    Private Const DEPT_CD As String = "001"
    Private Const TEN1 As String = "4900000000101"
    Private Const TEN2 As String = "4900000000102"

    ''' <summary>
    ''' The store, date, 品番, transaction class and quantity vary per line. The sale time is the day
    ''' plus 10.5 hours, and the amounts are the quantity × 1000 and × 1100.
    ''' </summary>
    Private Shared Sub AddLine(ByVal poTa As I30120.dsDaoTableAdapters.売上レシート明細TableAdapter, ByVal psTenpo As String, ByVal pdDay As Date, ByVal psHin As String, ByVal psKbn As String, ByVal pdQty As Decimal)
        poTa.Insert(DEPT_CD, psTenpo, "店", psKbn, "1", pdDay, pdDay.AddHours(10.5), "01", "0001", psHin, "123456", Nothing, "01", pdQty, 1000D, 1100D, 1000D * pdQty, 1100D * pdQty, 0D, 0D,
                    "4912345000011", "AB-100", "ブラウス", "ネイビー", "M", "1")
    End Sub

    <Fact>
    Public Sub SearchListsTheReceiptLinesOfTheChosenStoresAndDays()
        TestDb.Fresh()
        Dim sDept As String = "4900000000001"
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗略称名) VALUES (?, ?, '101', '本店')", sDept, TEN1)
        Dim oTa As New I30120.dsDaoTableAdapters.売上レシート明細TableAdapter
        ' Of these four lines, the TEN2 line is left out by the store list and the 12/05 line by
        ' the term, so two rows are expected.
        AddLine(oTa, TEN1, New Date(2026, 12, 1), "0101", "1", 2D)
        AddLine(oTa, TEN1, New Date(2026, 12, 2), "0102", "2", 1D)
        AddLine(oTa, TEN2, New Date(2026, 12, 1), "0101", "1", 3D)
        AddLine(oTa, TEN1, New Date(2026, 12, 5), "0101", "1", 4D)
        '受信で入る百貨店企業ＧＬＮ（Insert は百貨店企業コードまで）
        TestDb.Execute("UPDATE 売上レシート明細 SET 百貨店企業ＧＬＮ = ?", sDept)

        ' Only TEN1 is chosen, and the term runs from 12/01 to 12/03.
        Dim oModel As New I30120.clsMainModel With {.DeptGLN = sDept, .TenpoList = New List(Of String) From {TEN1}, .TermDate1 = "2026/12/01", .TermDate2 = "2026/12/03"}
        Dim oBus As New I30120.clsSearchBus(oModel)
        oBus.CsActionBus()
        Dim oList = oModel.SalesList
        Assert.Equal(2, oList.Rows.Count)
        Assert.Equal("本店", oList(0).百貨店店舗略称名)
        ' 10:30:00 comes from AddHours(10.5) in AddLine.
        Assert.Equal("10:30:00", oList.Rows(0)("販売時刻_表示用"))
        ' The class "1" of the first line is shown as 売上, and the class "2" of the 12/02 line as
        ' 売上戻り.
        Assert.Equal("売上", oList.Rows(0)("取引区分_表示用"))
        Assert.Equal("売上戻り", oList.Rows(1)("取引区分_表示用"))
        Assert.Equal("AB-100／ネイビー／M", oList.Rows(0)("型番他"))
        ' 2,200 is 2 × 1100 of the first line, shown with a thousands separator.
        Assert.Equal("2,200", oList.Rows(0)("実売金額税込_表示用"))

        ' Narrowing to 品番 0102 keeps only the 12/02 return line.
        oModel.HinbetsuNo = "0102"
        oBus.CsActionBus()
        Assert.Equal(1, oModel.SalesList.Rows.Count)

        Dim oHinban As New I30120.dsDao.売上レシート明細_品番DataTable
        ' The list is filled from a model carrying only the retailer. 0101 is on three lines but
        ' the expected list holds each 品番 once, in ascending order.
        Call New I30120.dsDaoTableAdapters.売上レシート明細_品番TableAdapter().Fill(oHinban, New I30120.clsMainModel With {.DeptGLN = sDept})
        Assert.Equal({"0101", "0102"}, oHinban.Rows.Cast(Of DataRow).Select(Function(r) r("品別番号").ToString).ToArray())
    End Sub

End Class
