Imports Xunit
Imports I40100 = OBDATEC.GV.I40100

''' <summary>
''' ギフト出荷照会 (I40100): the search bus on a fresh database lists one row per product with its quantities in
''' one column per shipping day, shipped (受注確定済 and later: 出荷数量) and planned (受注未確定: 発注数量)
''' totals, the latest store stock, and the sum type choosing which quantities count.
''' </summary>
<Collection("WinForms")>
Public Class I40100Test

    Private Const DEPT As String = "4900000000001"
    Private Const SHIIRE As String = "4500000000001"

    ''' <summary>
    ''' Each slip is one header, carrying the status and the ship date, plus one detail line. The
    ''' detail line carries both the ordered and the shipped quantity for the same product.
    ''' </summary>
    Private Shared Sub AddSlip(ByVal psNo As String, ByVal piStatus As Integer, ByVal pdDay As Date, ByVal psJan As String, ByVal pdOrder As Decimal, ByVal pdShip As Decimal)
        TestDb.Execute("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 送受信ステータス, 出荷予定日) VALUES (?, ?, ?, ?, ?)", DEPT, SHIIRE, psNo, piStatus, pdDay)
        TestDb.Execute("INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号, 商品コード_ＧＴＩＮ, 取引先型番, 商品名称, 小売指示売単価税込, 発注数量, 出荷数量) VALUES (?, ?, ?, 1, ?, 'GF-1', 'ギフト', 3300, ?, ?)",
                       DEPT, SHIIRE, psNo, psJan, pdOrder, pdShip)
    End Sub

    <Fact>
    Public Sub SearchPutsShippedAndPlannedQuantitiesInDayColumns()
        TestDb.Fresh()
        Dim dDay As New Date(2026, 12, 1)
        ' The assertions below show how each status counts. The status-4 slip counts its shipped
        ' quantity 4, the status-3 slip counts its ordered quantity 3, and the status-2 slip adds
        ' nothing on 12/01. The 12/10 slip lies outside the term.
        AddSlip("0001", 4, dDay, "4912345000011", 5D, 4D)
        AddSlip("0002", 3, dDay.AddDays(2), "4912345000011", 3D, 0D)
        AddSlip("0003", 2, dDay, "4912345000011", 9D, 0D)
        AddSlip("0004", 5, dDay.AddDays(9), "4912345000011", 1D, 1D)
        ' This stock row dated 12/01 supplies the 帳簿在庫数量 of 6 in the product's row.
        TestDb.Execute("INSERT INTO 店頭在庫履歴 (品別番号, 百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 在庫店舗ＧＬＮ, 商品コード, 在庫日付, 帳簿在庫数量, 商品コード_ＧＴＩＮ) VALUES ('0101', ?, ?, '4900000000101', '4912345000011', ?, 6, '4912345000011')", DEPT, SHIIRE, dDay)

        Dim oModel As New I40100.clsMainModel With {.DeptGLN = DEPT, .TermDate1 = "2026/12/01", .TermDate2 = "2026/12/03"}
        Dim oBus As New I40100.clsSearchBus(oModel)
        oBus.CsActionBus()
        Assert.Equal(1, oModel.GiftList.Rows.Count)
        Dim oRow As DataRow = oModel.GiftList.Rows(0)
        ' 数量1 to 数量3 follow the term's days 12/01 to 12/03. 数量2 stays DBNull because no slip ships
        ' on 12/02.
        Assert.Equal(4D, oRow("数量1"))
        Assert.True(IsDBNull(oRow("数量2")))
        Assert.Equal(3D, oRow("数量3"))
        Assert.Equal(4D, oRow("累計済"))
        Assert.Equal(3D, oRow("累計予定"))
        ' The total is shipped plus planned: 4 + 3 = 7.
        Assert.Equal(7D, oRow("累計合計"))
        Assert.Equal(6D, oRow("帳簿在庫数量"))

        ' The Plan sum type drops the shipped quantity, so the 12/01 column empties and the total
        ' becomes the planned 3 alone.
        oModel.SumType = I40100.dsDaoTableAdapters.emSumType.Plan
        oBus.CsActionBus()
        oRow = oModel.GiftList.Rows(0)
        Assert.True(IsDBNull(oRow("数量1")))
        Assert.Equal(3D, oRow("累計合計"))

        ' Result keeps only shipped quantities. From 12/02 the term still holds the status-3 slip,
        ' but that slip is only planned, and the 12/10 slip is out of range, so no row is left.
        oModel.SumType = I40100.dsDaoTableAdapters.emSumType.Result
        oModel.TermDate1 = "2026/12/02"
        oBus.CsActionBus()
        Assert.Equal(0, oModel.GiftList.Rows.Count)
    End Sub

End Class
