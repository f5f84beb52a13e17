Imports System.IO
Imports Xunit
Imports I90100 = OBDATEC.GV.I90100

''' <summary>
''' 仕入計上 receive import (I90100) on a file in the translator's 仕入実績受信CSV layout (85 fields):
''' one slip of two lines gives one 仕入計上伝票ヘダー, two 仕入計上伝票明細 and two 仕入計上商品明細, joined
''' as I10100/I10110 join them; a line of another field count stops with X001.
''' </summary>
<Collection("WinForms")>
Public Class PurchaseUpdateTest

    ''' <summary>
    ''' DEPT, SHIIRE and TEN fill the retailer, supplier and store GLN fields of every line, so both
    ''' lines of a slip share the header's key columns and join to one 仕入計上伝票ヘダー.
    ''' </summary>
    Private Const DEPT As String = "4900000000001"
    Private Const SHIIRE As String = "4500000000001"
    Private Const TEN As String = "4900000000101"

    ''' <summary>
    ''' Builds one line of 85 fields (indices 0 to 84), all empty except those set below.
    ''' String.Join puts 84 commas between them, so appending ",1" gives the 86 fields that the X001
    ''' test needs.
    ''' </summary>
    Private Shared Function Line(ByVal piGyo As Integer, ByVal psGenka As String, ByVal psSuryo As String) As String
        Dim f(84) As String
        For i As Integer = 0 To 84
            f(i) = ""
        Next
        f(21) = DEPT : f(23) = "百貨店" : f(24) = SHIIRE : f(26) = "仕入先" : f(31) = TEN : f(32) = "本店"
        ' piGyo becomes the line number in field 42 and also ends the code in field 46, so each
        ' line gets its own number and code while slip S0001 stays shared.
        f(36) = "01" : f(41) = "S0001" : f(42) = CStr(piGyo) : f(43) = "D0001" : f(46) = "491234500001" & CStr(piGyo)
        ' Field 69 is cost times quantity, so Line(2, "1000", "3") gives 3000, which the first
        ' test reads back as the line's cost. The header total of 5000 equals both field 72 and
        ' the line sum 2000 + 3000, so that assertion holds whichever of the two the import uses.
        f(49) = "0101" : f(51) = "123456" : f(64) = psGenka : f(69) = CStr(CInt(psGenka) * CInt(psSuryo)) : f(72) = "5000"
        ' Field 81 is the date the query's WHERE clause filters on as 買掛計上日.
        f(75) = "1" : f(78) = psSuryo : f(81) = "2026-12-10"
        Return String.Join(",", f)
    End Function

    <Fact>
    Public Sub PurchaseSlipFillsHeaderLinesAndProducts()
        Dim sFile As String = FreshCsv("purchase.csv", Line(1, "1000", "2"), Line(2, "1000", "3"))
        Dim r = RunImport(Function() I90100.clsPurchaseUpdate.PurchaseUpdate(sFile))
        Assert.Equal("X000", r.ReturnCode)
        ' ExecCount counts lines (2), not slips (1).
        Assert.Equal(2L, CLng(r.ExecCount))

        Dim t As DataTable = TestDb.Query("SELECT H.[伝票番号_仕入_返品], H.仕入返品伝票原価金額合計, D.仕入返品伝票行原価金額, P.数量_仕入_返品 " &
                                          "FROM (仕入計上伝票ヘダー H INNER JOIN 仕入計上伝票明細 D ON H.百貨店企業ＧＬＮ = D.百貨店企業ＧＬＮ AND H.仕入企業ＧＬＮ = D.仕入企業ＧＬＮ AND H.計上店舗ＧＬＮ = D.計上店舗ＧＬＮ AND H.[伝票番号_仕入_返品] = D.[伝票番号_仕入_返品] AND H.品別番号 = D.品別番号 AND H.買掛計上日 = D.買掛計上日) " &
                                          "LEFT OUTER JOIN 仕入計上商品明細 P ON D.百貨店企業ＧＬＮ = P.百貨店企業ＧＬＮ AND D.仕入企業ＧＬＮ = P.仕入企業ＧＬＮ AND D.計上店舗ＧＬＮ = P.計上店舗ＧＬＮ AND D.[伝票番号_仕入_返品] = P.[伝票番号_仕入_返品] AND D.品別番号 = P.品別番号 AND D.買掛計上日 = P.買掛計上日 AND D.[伝票行番号_仕入_返品] = P.[伝票行番号_仕入_返品] " &
                                          "WHERE H.買掛計上日 = ? ORDER BY D.[伝票行番号_仕入_返品]", New Date(2026, 12, 10))
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("S0001", t.Rows(0)(0))
        Assert.Equal(5000D, CDec(t.Rows(0)(1)))
        Assert.Equal(3000D, CDec(t.Rows(1)(2)))
        Assert.Equal(3D, CDec(t.Rows(1)(3)))
        ' Only one header row exists in the whole table: the two lines of one slip do not produce
        ' two headers.
        Assert.Equal(1, TestDb.Query("SELECT * FROM 仕入計上伝票ヘダー").Rows.Count)
    End Sub

    <Fact>
    Public Sub WrongFieldCountStopsWithX001()
        ' The extra ",1" makes 86 fields, so the message names record 1 and item count 86.
        Dim sFile As String = FreshCsv("purchase.csv", Line(1, "1000", "2") & ",1")
        Dim r = RunImport(Function() I90100.clsPurchaseUpdate.PurchaseUpdate(sFile))
        Assert.Equal("X001", r.ReturnCode)
        Assert.Equal("1レコード目の項目数が正しくありません。(項目数:86)", r.ErrorMessage)
        ' Nothing is written when the first line already fails the field count.
        Assert.Equal(0, TestDb.Query("SELECT * FROM 仕入計上伝票ヘダー").Rows.Count)
    End Sub

End Class
