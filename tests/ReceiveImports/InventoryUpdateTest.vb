Imports System.IO
Imports Xunit
Imports I90130 = OBDATEC.GV.I90130

''' <summary>
''' 店頭在庫 receive import (I90130) on a file in the translator's 在庫報告受信CSV layout (59 fields): one
''' 店頭在庫履歴 row per line, keyed on the GTIN or (blank GTIN) the department store's product code;
''' a line of another field count stops with X001.
''' </summary>
<Collection("WinForms")>
Public Class InventoryUpdateTest

    Private Shared Function Line(ByVal psGtin As String, ByVal psBook As String) As String
        Dim f(58) As String
        For i As Integer = 0 To 58
            f(i) = ""
        Next
        f(21) = "4900000000001" : f(24) = "4500000000001" : f(29) = "4900000000101" : f(30) = "本店"
        f(35) = psGtin : f(36) = "AB-100" : f(38) = "0101" : f(40) = "123456" : f(57) = psBook : f(58) = "2026-12-02"
        Return String.Join(",", f)
    End Function

    <Fact>
    Public Sub StockLinesBecomeHistoryRows()
        Dim sFile As String = FreshCsv("stock.csv", Line("4912345000011", "8"), Line("", "3"))
        Assert.Equal("X000", RunImport(Function() I90130.clsInventoryUpdate.InventoryUpdate(sFile)).ReturnCode)
        Dim t As DataTable = TestDb.Query("SELECT 商品コード, 単品ダラー区分, 帳簿在庫数量, 取引先型番 FROM 店頭在庫履歴 WHERE 在庫日付 = ? ORDER BY 商品コード", New Date(2026, 12, 2))
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("123456", t.Rows(0)("商品コード"))
        Assert.Equal("D", t.Rows(0)("単品ダラー区分"))
        Assert.Equal("4912345000011", t.Rows(1)("商品コード"))
        Assert.Equal(8D, CDec(t.Rows(1)("帳簿在庫数量")))
        Assert.Equal("AB-100", t.Rows(1)("取引先型番"))
    End Sub

    <Fact>
    Public Sub WrongFieldCountStopsWithX001()
        Dim sFile As String = FreshCsv("stock.csv", Line("4912345000011", "8"), "a,b")
        Dim r = RunImport(Function() I90130.clsInventoryUpdate.InventoryUpdate(sFile))
        Assert.Equal("X001", r.ReturnCode)
        Assert.Equal("2レコード目の項目数が正しくありません。(項目数:2)", r.ErrorMessage)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 店頭在庫履歴").Rows.Count)
    End Sub

End Class
