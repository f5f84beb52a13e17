Imports System.IO
Imports Xunit
Imports B90120 = OBDATEC.GV.B90120
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.GV.B20130

''' <summary>
''' 発注 receive import (B90120) on files in the translator's 発注受信CSV layout (99 fields): a slip of
''' two lines becomes a 実績ヘダー with status 3 and its 実績明細; a line of another field count stops
''' with X001 and writes nothing.
''' </summary>
<Collection("WinForms")>
Public Class OrderUpdateTest

    Private Const DEPT As String = "4900000000001"
    Private Const SHIIRE As String = "4500000000001"

    ''' <summary>One 発注受信CSV line: slip number, line number, GTIN, 原単価税抜, 発注数量.</summary>
    Private Shared Function Line(ByVal psDenNo As String, ByVal piGyo As Integer, ByVal psGtin As String, ByVal psGenka As String, ByVal psSuryo As String) As String
        Dim f(98) As String
        For i As Integer = 0 To 98
            f(i) = ""
        Next
        f(21) = DEPT : f(22) = "001" : f(23) = "百貨店" : f(24) = SHIIRE : f(25) = "123" : f(26) = "仕入先"
        f(37) = "101" : f(54) = psDenNo : f(57) = CStr(piGyo) : f(58) = psGtin : f(59) = "AB-100" : f(61) = "0101"
        f(76) = psGenka : f(79) = "2000" : f(84) = "1" : f(85) = "10" : f(88) = "5" : f(89) = psSuryo
        f(90) = "2026-12-01" : f(91) = "2026-12-05"
        Return String.Join(",", f)
    End Function

    <Fact>
    Public Sub OrderSlipBecomesStatus3HeaderAndLines()
        Dim sFile As String = FreshCsv("order.csv", Line("D0001", 1, "4912345000011", "1000", "2"), Line("D0001", 2, "4912345000028", "1000", "3"))
        Dim r = RunImport(Function() B90120.clsOrderUpdate.OrderUpdate(sFile))
        Assert.Equal("X000", r.ReturnCode)
        Assert.Equal(2L, CLng(r.ExecCount))

        Dim h As DataTable = TestDb.Query("SELECT * FROM 実績ヘダー WHERE 送受信ステータス = ? AND 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ?", 3, DEPT, SHIIRE)
        Assert.Equal(1, h.Rows.Count)
        Assert.Equal("D0001", h.Rows(0)("伝票番号"))
        Assert.Equal("J", h.Rows(0)("ダラー単品区分"))
        Assert.Equal(New Date(2026, 12, 1), CDate(h.Rows(0)("発注日")))
        Assert.Equal(5D, CDec(h.Rows(0)("発注伝票発注数量合計")))
        Dim m As DataTable = TestDb.Query("SELECT * FROM 実績明細 WHERE 伝票番号 = ? ORDER BY 伝票行番号", "D0001")
        Assert.Equal(2, m.Rows.Count)
        Assert.Equal(3D, CDec(m.Rows(1)("発注数量")))
        Assert.Equal(1000D, CDec(m.Rows(1)("原単価税抜")))

        ' The same file again rewrites the slip instead of adding rows.
        Assert.Equal("X000", RunImport(Function() B90120.clsOrderUpdate.OrderUpdate(sFile)).ReturnCode)
        Assert.Equal(2, TestDb.Query("SELECT * FROM 実績明細").Rows.Count)
    End Sub

    <Fact>
    Public Sub ReceivedSlipPrintsEachLineOnItsOwnRowInB20130()
        ' The retailer's 仕入伝票番号 (field 55) and 仕入伝票行番号 (field 51) come with each line;
        ' the print takes 取引先コード and ＢＲ from the 8-digit 仕入企業事業所コード (field 28).
        Dim f1 As String() = Line("D0001", 1, "4912345000011", "1000", "2").Split(","c)
        Dim f2 As String() = Line("D0001", 2, "4912345000028", "1200", "3").Split(","c)
        f1(55) = "S0001" : f1(51) = "1" : f2(55) = "S0001" : f2(51) = "2" : f1(28) = "12345678" : f2(28) = "12345678"
        Dim sFile As String = FreshCsv("order.csv", String.Join(",", f1), String.Join(",", f2))
        Assert.Equal("X000", RunImport(Function() B90120.clsOrderUpdate.OrderUpdate(sFile)).ReturnCode)
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 伝票行集約方法) VALUES (?, 'J')", DEPT)

        Dim prm As New clsSystemStructure.仕入伝票_出荷明細発行 With {.百貨店企業ＧＬＮ = DEPT, .仕入企業ＧＬＮ = SHIIRE, .伝票番号 = {"D0001"}}
        Dim pages As List(Of strc伝票印刷ページ) = New clsDenpyoPrinter(prm).GetPrintDataOf実績テーブル(prm)
        Assert.Equal({"S0001"}, pages.Select(Function(p) p.H_伝票番号).ToArray())
        Assert.Equal({"2 ", "3 "}, pages(0).M_明細.Select(Function(m) m.M_発注数量).ToArray())
        Assert.Equal("1200  ", pages(0).M_明細(1).M_原単価)
    End Sub

    <Fact>
    Public Sub WrongFieldCountStopsWithX001()
        Dim sFile As String = FreshCsv("order.csv", Line("D0001", 1, "4912345000011", "1000", "2"), Line("D0001", 2, "", "1000", "3") & ",")
        Dim r = RunImport(Function() B90120.clsOrderUpdate.OrderUpdate(sFile))
        Assert.Equal("X001", r.ReturnCode)
        Assert.StartsWith("2レコード目", r.ErrorMessage)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 実績ヘダー").Rows.Count)
    End Sub

End Class
