Imports System.IO
Imports Xunit

''' <summary>
''' S80100's receive dialog (frmSub) hands a received file to the import of its data type: a 支払案内 file
''' ("Payment.&lt;GLN&gt;.*" in the receive folder, left from an earlier receive) is imported by I90110 when the
''' user answers 【はい】, moved to bkup and logged in 送受信ログ; then the agent finds nothing more waiting. The status
''' screen (frmMain) lists the log.
''' </summary>
<Collection("BizXClient")>
Public Class ReceiveDispatchTest

    Private Const DEPT As String = "4918711330001"
    Private Const SUPPLIER As String = "4500000000001"

    <Fact>
    Public Sub PaymentFileIsImportedMovedToBkupAndLogged()
        TestDb.Fresh()
        BizXTestHome.Prepare()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業名称) VALUES (?, ?, ?)", SUPPLIER, SUPPLIER, "テスト商事")
        TestDb.Execute("UPDATE システム設定 SET 内容 = '0' WHERE 区分名称 = 'データ受信' AND コード_値 = 'スリープ秒数'")
        Dim strRecv As String = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("送受信", "受信フォルダ")
        Dim r(64) As String
        For i As Integer = 0 To 64 : r(i) = "" : Next
        r(21) = DEPT : r(24) = SUPPLIER : r(27) = "4900000000200" : r(32) = "2026-11-30" : r(42) = "4900000000118"
        r(47) = "1" : r(62) = "1000"
        Dim strFile As String = "Payment." & DEPT & ".U20261215090000.csv"
        File.WriteAllText(Path.Combine(strRecv, strFile), String.Join(",", r.Select(Function(v) """" & v & """")), System.Text.Encoding.Default)

        Using oAsk As New MessageBoxAnswerer("未処理ファイルの確認", DialogResult.Yes)
            Using oEnd As New MessageBoxAnswerer("受信処理中")
                Using frm As New OBDATEC.GV.S80100.frmSub
                    frm.DeptMeisyo = "テスト百貨店"
                    frm.DeptGLN = DEPT
                    frm.ShowDialog()
                End Using
                Assert.Single(oAsk.Texts)
                Assert.Equal({"rI1001：処理が終了しました。"}, oEnd.Texts)
            End Using
        End Using

        Assert.True(File.Exists(Path.Combine(strRecv, "bkup", strFile)))
        Assert.False(File.Exists(Path.Combine(strRecv, strFile)))
        Assert.Equal(1000D, CDec(TestDb.Query("SELECT 支払金額 FROM 支払案内明細").Rows(0)(0)))
        Dim oLog As DataRow = TestDb.Query("SELECT * FROM 送受信ログ").Rows(0)
        Assert.Equal("支払案内", oLog("データ種別"))
        Assert.Equal("X000", oLog("状況"))
        Assert.Equal(1, CInt(oLog("件数")))

        ' The status screen lists the log on tmpSendState.
        Using frmList As New OBDATEC.GV.S80100.frmMain
            frmList.Show()
            Dim oRows As DataTable = DirectCast(DirectCast(frmList.Controls.Find("Mrs_送受信状況", True)(0), GrapeCity.Win.MultiRow.GcMultiRow).DataSource, DataTable)
            Assert.Equal(1, oRows.Rows.Count)
            Assert.Equal("支払案内", oRows.Rows(0)("データ種別"))
            Assert.Equal("X000", oRows.Rows(0)("状況"))
        End Using
    End Sub

End Class
