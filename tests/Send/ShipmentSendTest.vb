Imports System.IO
Imports Xunit
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 出荷確定送信 (B90110 ShipmentSend.Kakutei, from B20100 at status 3) with the BizX client stand-in.
''' </summary>
<Collection("BizXClient")>
Public Class ShipmentSendTest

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
    Public Sub ConfirmedShipmentIsNumberedWrittenSentAndLogged()
        ' Only 入荷予定_伝票_バージョン is set, so this shipment send goes out.
        SendData.Fresh("入荷予定_伝票_バージョン")
        ' A status 3 slip, the status this send starts from.
        SendData.AddSlip(SendData.Dept, "S1", 3, "01")

        Dim oTexts As List(Of String) = SendData.Run(Sub() OBDATEC.GV.B90110.ShipmentSend.Kakutei(Param(SendData.Dept, "S1")))

        Assert.Equal({"rI1024：確定・送信が完了しました。"}, oTexts.ToArray())
        Dim oHead As DataRow = TestDb.Query("SELECT * FROM 実績ヘダー WHERE 伝票番号 = 'S1'").Rows(0)
        ' Success moves the status from 3 to 4.
        Assert.Equal(4, CInt(oHead("送受信ステータス")))
        ' 出荷伝票番号 takes the order number AddSlip stored as "H" & "S1".
        Assert.Equal("HS1", oHead("出荷伝票番号").ToString)
        ' 出荷予定日 defaults to the day before 納入指定日, 納品予定日 to 納入指定日.
        Assert.Equal(#12/9/2026#, CDate(oHead("出荷予定日")))
        Assert.Equal(#12/10/2026#, CDate(oHead("納品予定日")))
        Dim oLines As DataTable = TestDb.Query("SELECT 出荷伝票行番号, 仕入伝票番号 FROM 実績明細 WHERE 伝票番号 = 'S1' ORDER BY 伝票行番号")
        ' The shipment lines are numbered 1 and 2, and each line receives a 仕入伝票番号.
        Assert.Equal({"1", "2"}, oLines.Rows.Cast(Of DataRow).Select(Function(r) r("出荷伝票行番号").ToString).ToArray())
        Assert.NotEqual("", oLines.Rows(0)("仕入伝票番号").ToString)

        Dim strCsv As String = SendData.WrittenCsv().Single()
        ' The file name is Pur_Shipment.<retailer GLN>.<8 digits>.<6 digits>.CSV, with one line
        ' per slip line.
        Assert.Matches("^Pur_Shipment\." & SendData.Dept & "\.\d{8}\.\d{6}\.CSV$", Path.GetFileName(strCsv))
        Dim oRows As String() = File.ReadAllLines(strCsv, System.Text.Encoding.Default)
        Assert.Equal(2, oRows.Length)
        Assert.Equal(70, SendData.Fields(oRows(0)).Length)
        Assert.Single(SendData.OutOk())

        Dim oLog As DataRow = TestDb.Query("SELECT * FROM 送受信ログ").Rows.Cast(Of DataRow).Single()
        ' Shipments are logged under data type 入荷予定, with count 2.
        Assert.Equal("入荷予定", oLog("データ種別").ToString)
        Assert.Equal(2, CInt(oLog("件数")))
        Assert.Equal("A000", oLog("状況").ToString)
    End Sub

    <Fact>
    Public Sub FailedSendRollsBackAndLogsTheErrorCode()
        SendData.Fresh("入荷予定_伝票_バージョン")
        SendData.AddSlip(SendData.UnknownDept, "S2", 3, "01")

        Dim oTexts As List(Of String) = SendData.Run(Sub() OBDATEC.GV.B90110.ShipmentSend.Kakutei(Param(SendData.UnknownDept, "S2")))

        Assert.Single(oTexts)
        Assert.StartsWith("rE2025", oTexts(0))
        Dim oHead As DataRow = TestDb.Query("SELECT * FROM 実績ヘダー WHERE 伝票番号 = 'S2'").Rows(0)
        ' After the failure the status stays 3 and 出荷予定日 stays null: the defaulted dates are not
        ' kept.
        Assert.Equal(3, CInt(oHead("送受信ステータス")))
        Assert.True(IsDBNull(oHead("出荷予定日")))
        ' The numbering table is empty, so the issued number is undone too.
        Assert.Equal(0, TestDb.Query("SELECT * FROM 伝票番号発番テーブル").Rows.Count)
        Dim oLog As DataRow = TestDb.Query("SELECT * FROM 送受信ログ").Rows.Cast(Of DataRow).Single()
        Assert.Equal("入荷予定", oLog("データ種別").ToString)
        Assert.NotEqual("A000", oLog("状況").ToString)
        Assert.NotEqual("", oLog("状況").ToString)
    End Sub

End Class
