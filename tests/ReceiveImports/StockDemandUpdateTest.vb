Imports Xunit
Imports I90140 = OBDATEC.GV.I90140

''' <summary>
''' 在庫需要状況 receive import (I90140) on a file in the translator's 在庫・売上予測受信CSV layout (59
''' fields): the reported store stock becomes 店頭在庫履歴 rows, a line without a stock date is passed
''' over; a line of another field count stops with X001.
''' </summary>
<Collection("WinForms")>
Public Class StockDemandUpdateTest

    Private Shared Function Line(ByVal psGtin As String, ByVal psDate As String) As String
        Dim f(58) As String
        For i As Integer = 0 To 58
            f(i) = ""
        Next
        f(21) = "4900000000001" : f(24) = "4500000000001" : f(29) = "4900000000101"
        f(34) = psGtin : f(37) = "0101" : f(39) = "123456" : f(53) = "4" : f(54) = "5" : f(55) = psDate
        f(56) = "1" : f(57) = "2026-12-20" : f(58) = "2"
        Return String.Join(",", f)
    End Function

    <Fact>
    Public Sub ReportedStockBecomesHistoryRows()
        Dim sFile As String = FreshCsv("demand.csv", Line("4912345000011", "2026-12-03"), Line("4912345000028", ""))
        Assert.Equal("X000", RunImport(Function() I90140.clsStockDemandUpdate.StockDemandUpdate(sFile)).ReturnCode)
        Dim t As DataTable = TestDb.Query("SELECT 商品コード, 帳簿在庫数量, 棚卸在庫数量 FROM 店頭在庫履歴 WHERE 在庫店舗ＧＬＮ = ? AND 在庫日付 = ?", "4900000000101", New Date(2026, 12, 3))
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("4912345000011", t.Rows(0)("商品コード"))
        Assert.Equal(5D, CDec(t.Rows(0)("帳簿在庫数量")))
        Assert.Equal(1, TestDb.Query("SELECT * FROM 店頭在庫履歴").Rows.Count)
    End Sub

    <Fact>
    Public Sub WrongFieldCountStopsWithX001()
        Dim sFile As String = FreshCsv("demand.csv", Line("4912345000011", "2026-12-03") & ",")
        Assert.Equal("X001", RunImport(Function() I90140.clsStockDemandUpdate.StockDemandUpdate(sFile)).ReturnCode)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 店頭在庫履歴").Rows.Count)
    End Sub

End Class
