Imports Xunit
Imports I90120 = OBDATEC.GV.I90120

''' <summary>
''' ＰＯＳ売上 receive import (I90120) on a file in the translator's 売上報告（レシート別）受信CSV layout (76
''' fields): one 売上レシート明細 row per line and the day's 日別売上レシート集計 summed per product and
''' trade class, also when the same file comes again; a line of another field count stops with X001.
''' </summary>
<Collection("WinForms")>
Public Class SalesDataUpdateTest

    Private Shared Function Line(ByVal psReceipt As String, ByVal piNo As Integer, ByVal psGtin As String, ByVal psKbn As String, ByVal psQty As String) As String
        Dim f(75) As String
        For i As Integer = 0 To 75
            f(i) = ""
        Next
        f(21) = "4900000000001" : f(24) = "4500000000001" : f(29) = "4900000000101" : f(30) = "本店"
        f(41) = psKbn : f(44) = CStr(piNo) : f(45) = psReceipt : f(46) = "01" : f(47) = psGtin : f(48) = "AB-100" : f(50) = "0101"
        f(52) = "123456" : f(64) = "1000" : f(67) = "1100" : f(70) = CStr(1000 * CInt(psQty)) : f(71) = CStr(1100 * CInt(psQty))
        f(72) = psQty : f(73) = "2026-12-01" : f(74) = "10:15:00"
        Return String.Join(",", f)
    End Function

    <Fact>
    Public Sub ReceiptLinesAndDailySummary()
        Dim sFile As String = FreshCsv("sales.csv", Line("R1", 1, "4912345000011", "1", "2"), Line("R2", 2, "4912345000011", "1", "1"), Line("R3", 3, "", "1", "1"))
        Assert.Equal("X000", RunImport(Function() I90120.clsSalesDataUpdate.SalesDataUpdate(sFile)).ReturnCode)
        Assert.Equal(3, TestDb.Query("SELECT * FROM 売上レシート明細 WHERE 売上日 = ?", New Date(2026, 12, 1)).Rows.Count)
        ' Again: the lines are rewritten, the summary built again.
        Assert.Equal("X000", RunImport(Function() I90120.clsSalesDataUpdate.SalesDataUpdate(sFile)).ReturnCode)
        Assert.Equal(3, TestDb.Query("SELECT * FROM 売上レシート明細").Rows.Count)
        Dim t As DataTable = TestDb.Query("SELECT 商品コード, 合計売上数量, 合計実売金額税込 FROM 日別売上レシート集計 WHERE 売上日 = ? ORDER BY 商品コード", New Date(2026, 12, 1))
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("123456", t.Rows(0)("商品コード"))
        Assert.Equal("4912345000011", t.Rows(1)("商品コード"))
        Assert.Equal(3D, CDec(t.Rows(1)("合計売上数量")))
        Assert.Equal(3300D, CDec(t.Rows(1)("合計実売金額税込")))
    End Sub

    <Fact>
    Public Sub WrongFieldCountStopsWithX001()
        Dim sFile As String = FreshCsv("sales.csv", Line("R1", 1, "4912345000011", "1", "2") & ",")
        Assert.Equal("X001", RunImport(Function() I90120.clsSalesDataUpdate.SalesDataUpdate(sFile)).ReturnCode)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 売上レシート明細").Rows.Count)
    End Sub

End Class
