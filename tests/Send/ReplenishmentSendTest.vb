Imports System.IO
Imports Xunit
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 納品提案確定送信 (B90100 ReplenishmentSend.Kakutei, from B20100 at status 1) with the BizX client stand-in.
''' </summary>
<Collection("BizXClient")>
Public Class ReplenishmentSendTest

    ''' <summary>
    ''' Builds the 確定送信 parameter for the test supplier; the ParamArray takes one or more slip
    ''' numbers.
    ''' </summary>
    Private Shared Function Param(ByVal psGln As String, ByVal ParamArray psNo() As String) As clsSystemStructure.確定送信
        Dim p As New clsSystemStructure.確定送信
        p.百貨店企業ＧＬＮ = psGln
        p.仕入企業ＧＬＮ = SendData.Shiire
        p.伝票番号 = psNo
        Return p
    End Function

    <Fact>
    Public Sub ConfirmedProposalIsNumberedWrittenSentAndLogged()
        ' Sets 納品提案バージョン to 1.3 on both retailers. Without it, as the third test shows, no file is
        ' sent.
        SendData.Fresh("納品提案バージョン")
        ' Slip P1 is at status 1 with 仕入区分 01 and has two lines, quantities 3 and 2 (4 - i).
        SendData.AddSlip(SendData.Dept, "P1", 1, "01")

        Dim oTexts As List(Of String) = SendData.Run(Sub() OBDATEC.GV.B90100.ReplenishmentSend.Kakutei(Param(SendData.Dept, "P1")))

        Assert.Equal({"rI1024：確定・送信が完了しました。"}, oTexts.ToArray())
        ' A successful send moves the header from status 1 to 2.
        Assert.Equal(2, CInt(TestDb.Query("SELECT 送受信ステータス FROM 実績ヘダー WHERE 伝票番号 = 'P1'").Rows(0)(0)))
        ' 伝票形式 01: one 仕入伝票番号 from 伝票番号発番テーブル for both lines, lines numbered 1 and 2.
        Dim oLines As DataTable = TestDb.Query("SELECT 納品提案行番号, 仕入伝票番号, 仕入伝票行番号 FROM 実績明細 WHERE 伝票番号 = 'P1' ORDER BY 伝票行番号")
        Dim strNo As String = oLines.Rows(0)("仕入伝票番号").ToString
        Assert.NotEqual("", strNo)
        Assert.Equal(strNo, oLines.Rows(1)("仕入伝票番号").ToString)
        Assert.Equal({"1", "2"}, oLines.Rows.Cast(Of DataRow).Select(Function(r) r("納品提案行番号").ToString).ToArray())
        Assert.Equal({"1", "2"}, oLines.Rows.Cast(Of DataRow).Select(Function(r) r("仕入伝票行番号").ToString).ToArray())
        ' Starting from a fresh table, the 番号区分 '2' counter reads 1 after this one number is
        ' issued.
        Assert.Equal(1, CInt(TestDb.Query("SELECT 伝票番号 FROM 伝票番号発番テーブル WHERE 番号区分 = '2'").Rows(0)(0)))

        ' The CSV: <type>.<GLN>.<date>.<time>.CSV, one 81-column line per slip line.
        Dim strCsv As String = SendData.WrittenCsv().Single()
        ' The file name is Pur_Replenishment.<retailer GLN>.<8 digits>.<6 digits>.CSV.
        Assert.Matches("^Pur_Replenishment\." & SendData.Dept & "\.\d{8}\.\d{6}\.CSV$", Path.GetFileName(strCsv))
        Dim oRows As String() = File.ReadAllLines(strCsv, System.Text.Encoding.Default)
        Assert.Equal(2, oRows.Length)
        Dim f As String() = SendData.Fields(oRows(1))
        Assert.Equal(81, f.Length)
        Assert.Equal("Purchase_ReplenishmentProposal", f(8))
        ' f(27) is the proposal number that AddSlip stored as "T" & "P1", and f(28) is the number
        ' just issued.
        Assert.Equal("TP1", f(27))
        Assert.Equal(strNo, f(28))
        Assert.Equal("2026-12-01", f(34))
        Assert.Equal("2", f(55))
        Assert.Equal("04900000000002", f(62))
        Assert.Equal("2", f(79))
        Assert.Single(SendData.OutOk())

        Dim oLog As DataRow = TestDb.Query("SELECT * FROM 送受信ログ").Rows.Cast(Of DataRow).Single()
        ' The log row is 送受信区分 2, 納品提案, with 件数 2 (the two lines).
        Assert.Equal("2", oLog("送受信区分").ToString)
        Assert.Equal("納品提案", oLog("データ種別").ToString)
        Assert.Equal(2, CInt(oLog("件数")))
        Assert.Equal("A000", oLog("状況").ToString)
    End Sub

    <Fact>
    Public Sub FailedSendRollsBackAndLogsTheErrorCode()
        ' The client conf has no party for this store: the agent answers an error code.
        SendData.Fresh("納品提案バージョン")
        ' The slip belongs to the retailer without a party, so the send fails.
        SendData.AddSlip(SendData.UnknownDept, "P2", 1, "01")

        Dim oTexts As List(Of String) = SendData.Run(Sub() OBDATEC.GV.B90100.ReplenishmentSend.Kakutei(Param(SendData.UnknownDept, "P2")))

        Assert.Single(oTexts)
        Assert.StartsWith("rE2025", oTexts(0))
        ' Status stays 1, no line keeps a 仕入伝票番号, and the numbering table is empty again: the
        ' issue of the number is undone along with the rest.
        Assert.Equal(1, CInt(TestDb.Query("SELECT 送受信ステータス FROM 実績ヘダー WHERE 伝票番号 = 'P2'").Rows(0)(0)))
        Assert.Equal(0, TestDb.Query("SELECT * FROM 実績明細 WHERE 伝票番号 = 'P2' AND 仕入伝票番号 <> ''").Rows.Count)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 伝票番号発番テーブル").Rows.Count)
        Dim oLog As DataRow = TestDb.Query("SELECT * FROM 送受信ログ").Rows.Cast(Of DataRow).Single()
        ' The log still counts the two lines it tried to send.
        Assert.Equal(2, CInt(oLog("件数")))
        Assert.NotEqual("A000", oLog("状況").ToString)
        Assert.NotEqual("", oLog("状況").ToString)
    End Sub

    <Fact>
    Public Sub StoreWithoutProposalVersionGetsTheOrderFieldsWithoutASend()
        ' No 納品提案バージョン: status 3 with the proposal copied into the order fields, nothing written.
        SendData.Fresh()
        SendData.AddSlip(SendData.Dept, "P3", 1, "01")

        Dim oTexts As List(Of String) = SendData.Run(Sub() OBDATEC.GV.B90100.ReplenishmentSend.Kakutei(Param(SendData.Dept, "P3")))

        ' The plain confirm message rI1005 appears instead of rI1024, because nothing is sent.
        Assert.Equal({"rI1005：確定処理が終了しました。"}, oTexts.ToArray())
        Dim oHead As DataRow = TestDb.Query("SELECT * FROM 実績ヘダー WHERE 伝票番号 = 'P3'").Rows(0)
        Assert.Equal(3, CInt(oHead("送受信ステータス")))
        ' 発注伝票番号 changes from "HP3", as AddSlip stored it, to "TP3", the proposal number copied
        ' over.
        Assert.Equal("TP3", oHead("発注伝票番号").ToString)
        Assert.Empty(SendData.WrittenCsv())
        Assert.Empty(TestDb.Query("SELECT * FROM 送受信ログ").Rows)
    End Sub

End Class
