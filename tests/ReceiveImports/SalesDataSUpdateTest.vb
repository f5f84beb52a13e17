Imports Xunit
Imports I90150 = OBDATEC.GV.I90150

''' <summary>
''' ＰＯＳ売上_商品別集計 receive import (I90150) on a file in the translator's 売上報告（単品別）受信CSV layout
''' (67 fields): one 売上商品別集計 row per line, a second file of the same day and store replacing them;
''' a line of another field count stops with X001.
''' </summary>
<Collection("WinForms")>
Public Class SalesDataSUpdateTest

    Private Shared Function Line(ByVal psGtin As String, ByVal psQty As String) As String
        Dim f(66) As String
        For i As Integer = 0 To 66
            f(i) = ""
        Next
        f(21) = "4900000000001" : f(24) = "4500000000001" : f(29) = "4900000000101"
        f(40) = psGtin : f(41) = "AB-100" : f(43) = "0101" : f(45) = "123456" : f(57) = "1000" : f(60) = "1100"
        f(63) = CStr(1000 * CInt(psQty)) : f(64) = CStr(1100 * CInt(psQty)) : f(65) = psQty : f(66) = "2026-12-01"
        Return String.Join(",", f)
    End Function

    <Fact>
    Public Sub ItemLinesReplaceTheDaysRows()
        Dim sFile As String = FreshCsv("items.csv", Line("4912345000011", "2"), Line("4912345000028", "1"))
        Assert.Equal("X000", RunImport(Function() I90150.clsSalesDataSUpdate.SalesDataSUpdate(sFile)).ReturnCode)
        Assert.Equal(2, TestDb.Query("SELECT * FROM 売上商品別集計 WHERE 売上日 = ?", New Date(2026, 12, 1)).Rows.Count)
        System.IO.File.WriteAllLines(sFile, {Line("4912345000011", "3")}, System.Text.Encoding.Default)
        Assert.Equal("X000", RunImport(Function() I90150.clsSalesDataSUpdate.SalesDataSUpdate(sFile)).ReturnCode)
        Dim t As DataTable = TestDb.Query("SELECT 商品コード_ＧＴＩＮ, 売上数量, 実売金額税込 FROM 売上商品別集計")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(3D, CDec(t.Rows(0)("売上数量")))
        Assert.Equal(3300D, CDec(t.Rows(0)("実売金額税込")))
    End Sub

    <Fact>
    Public Sub WrongFieldCountStopsWithX001()
        Dim sFile As String = FreshCsv("items.csv", Line("4912345000011", "2"), "x")
        Assert.Equal("X001", RunImport(Function() I90150.clsSalesDataSUpdate.SalesDataSUpdate(sFile)).ReturnCode)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 売上商品別集計").Rows.Count)
    End Sub

End Class
