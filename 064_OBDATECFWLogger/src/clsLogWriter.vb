Imports System.IO
Imports System.Text

''' <summary>
''' ログ出力クラス
''' 説明      ：画面操作・EDI通信のログを、設定ファイルの LogDir フォルダ（プログラムのフォルダからの相対）に日付ごとのファイルで書き出す
''' </summary>
''' <remarks>
''' 1行が1件：日時、区分（INFO/ERROR）、ログ種別、画面名、メッセージ、詳細情報をタブ区切りで書く。
''' 古いファイルは期限切れデータ削除（S80130）が LogDir から消す。
''' </remarks>
Public Class clsLogWriter

    ''' <summary>LogDir が設定されていないときのフォルダ</summary>
    Private Const DEFAULT_LOG_DIR As String = "Log"
    ''' <summary>ファイル名（{0}:日付）</summary>
    Private Const LOG_FILE_NAME As String = "OnlineLog_{0}.log"

    ''' <summary>同じプロセス内の書き込みを1件ずつにする</summary>
    Private Shared ReadOnly moLock As New Object

    ''' <summary>ログ種別（"EDI通信"、"画面操作中" など）</summary>
    Public Property LogKind As String = String.Empty
    ''' <summary>画面名</summary>
    Public Property ScreenNm As String = String.Empty
    ''' <summary>メッセージ</summary>
    Public Property LogMsg As String = String.Empty
    ''' <summary>詳細情報</summary>
    Public Property LogInfo As String = String.Empty
    ''' <summary>エラーのログか</summary>
    Public Property IsErr As Boolean = False

    ''' <summary>
    ''' ログを1件書き出す
    ''' </summary>
    Public Sub ExecOnlineLog()
        ' Taken once so the timestamp in the line and the date in the file name agree, even for a
        ' write at 23:59:59.999.
        Dim dtNow As DateTime = DateTime.Now
        Dim strDir As String = LogDirectory()
        ' Six tab-separated fields; PfOneLine keeps tabs and line breaks inside the values from
        ' adding fields or lines.
        Dim strLine As String = String.Join(vbTab, New String() {
            dtNow.ToString("yyyy/MM/dd HH:mm:ss.fff"),
            If(IsErr, "ERROR", "INFO"),
            PfOneLine(LogKind), PfOneLine(ScreenNm), PfOneLine(LogMsg), PfOneLine(LogInfo)})

        ' The lock is shared by all instances, so two threads in this process never append to a
        ' file at the same time.
        SyncLock moLock
            ' CreateDirectory does nothing when the folder exists, so the first log written
            ' creates it.
            Directory.CreateDirectory(strDir)
            File.AppendAllText(Path.Combine(strDir, String.Format(LOG_FILE_NAME, dtNow.ToString("yyyyMMdd"))),
                               strLine & vbCrLf, Encoding.UTF8)
        End SyncLock
    End Sub

    ''' <summary>
    ''' ログフォルダ（設定 LogDir、相対パスはプログラムのフォルダから）
    ''' </summary>
    Public Shared Function LogDirectory() As String
        Dim strDir As String = Configuration.ConfigurationManager.AppSettings("LogDir")
        If String.IsNullOrEmpty(strDir) Then
            strDir = DEFAULT_LOG_DIR
        End If
        ' Path.Combine returns strDir unchanged when it is absolute, so LogDir may be a full path
        ' or a folder under the program folder.
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strDir)
    End Function

    ''' <summary>改行・タブを空白にして1行にする</summary>
    Private Shared Function PfOneLine(ByVal psVal As String) As String
        If psVal Is Nothing Then Return String.Empty
        ' CrLf is replaced before lone Cr and Lf, so "a" CrLf "b" becomes "a b" with one space,
        ' not two.
        Return psVal.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
    End Function

End Class
