''' <summary>
''' A Windows Forms screen for managing pattern (parameter) files kept under the ParameterFile
''' folder of the directory named by the BIZXCLIENT_HOME environment variable. Show and ShowDialog
''' first run Initialize, which checks configuration and that variable, then fills the list view
''' from the stored files. The import, confirm and proxy buttons each open an input dialog, build a
''' FileLogger from the LogFolderPath, LogId and MinLogLevel app settings, and pass the result to
''' the xml importer or proxy setter. The list view rows and _SaveFileNameList are filled together,
''' so a row's index also selects its stored file path.
''' </summary>
Public Class frmGetParameterFile

#Region " メンバ変数 "

    ''' <summary>
    ''' パラメータファイル格納フォルダパス
    ''' </summary>
    ''' <remarks>パスの最後に \ を含まない</remarks>
    Private _parameterFileDirectory As String

    ''' <summary>
    ''' パラメータファイル名リスト
    ''' </summary>
    ''' <remarks>パラメータファイルパスを格納</remarks>
    Private _SaveFileNameList As List(Of String)

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
        _SaveFileNameList = New List(Of String)

    End Sub

#End Region

#Region " 公開メソッド "

    ''' <summary>
    ''' フォームを表示します。
    ''' </summary>
    ''' <remarks>初期化処理が失敗した場合、フォームは表示しません。</remarks>
    Public Overloads Sub Show()

        ' 初期化処理が失敗したら処理を終了する。
        If Not Me.Initialize() Then
            ' Returning here means the form never becomes visible, so a caller of Show has no
            ' return value to see the failure; only the message box Initialize raised tells the
            ' user.
            Exit Sub
        End If

        ' フォームを表示する。
        MyBase.Show()

    End Sub

    ''' <summary>
    ''' モーダルダイアログボックスとしてフォームを表示します。
    ''' </summary>
    ''' <returns>閉じられたときの DialogResult 値</returns>
    ''' <remarks>初期化処理が失敗した場合は DialogResult.Abort を返します。</remarks>
    Public Overloads Function ShowDialog() As DialogResult

        ' 初期化処理が失敗したら処理を終了する。
        If Not Me.Initialize() Then
            ' Abort is returned so that callers can tell a failed initialisation apart from the OK
            ' or Cancel the user gives in the dialog itself.
            Return DialogResult.Abort
        End If

        ' フォームを表示し、ユーザーの入力結果を返す。
        Return MyBase.ShowDialog()

    End Function

#End Region

#Region " イベントハンドラ "

    ''' <summary>
    ''' Repaints the whole client background on every Paint event before the child controls draw
    ''' over it.
    ''' </summary>
    Private Sub frmGetParameterFile_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' グラフィックスオブジェクトを取得する。
        Dim g As Graphics = e.Graphics

        ' グラデーション描画範囲を決定する。
        Dim r As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)

        ' LinearGradientBrushを初期化する。
        Dim b As System.Drawing.Drawing2D.LinearGradientBrush
        ' Both gradient end colours are the same, so the brush yields a single flat colour across
        ' the rectangle; the Horizontal mode has no visible effect with these values.
        b = New System.Drawing.Drawing2D.LinearGradientBrush _
            (r, Color.FromArgb(210, 220, 245), Color.FromArgb(210, 220, 245), _
             System.Drawing.Drawing2D.LinearGradientMode.Horizontal)

        ' グラデーションを描画する。
        g.FillRectangle(b, r)
        ' A new brush is created on each paint, so it is disposed here to release its GDI+ handle
        ' rather than waiting for finalisation.
        b.Dispose()

    End Sub

    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click
        ' IsLANRINIA is created hidden and unchecked, and nothing in this form checks it, so the
        ' button runs the local import unless Checked is set from outside.
        If IsLANRINIA.Checked Then
            Dim getFilenameFromServerForm As New frmGetFileNameFromServer
            ' The dialog's result is not used, and the saved-file list is not rebuilt afterwards;
            ' only getParameterFileName refreshes it.
            getFilenameFromServerForm.ShowDialog()
        Else
            ' Runs the full local import flow: file selection, validation, overwrite confirmation,
            ' credential input and import.
            ImportRetailInformation()
        End If
    End Sub

    ''' <summary>
    ''' 入力内容確認機能
    ''' </summary>
    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        ' Lets the user reopen the credentials stored in the selected, already imported pattern
        ' file and write them back.
        Call ConfirmRetailInformation()
    End Sub

    Private Sub btnProxy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProxy.Click
        ' Reads the current proxy settings, lets the user edit them and saves them.
        Call InputProxySetting()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Left empty because all setup runs in Initialize, which Show and ShowDialog call before the
    ''' form is displayed.
    ''' </summary>
    Private Sub frmGetParameterFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <returns>True:成功 False:失敗</returns>
    Private Function Initialize() As Boolean

        ' 実行結果を初期化する。
        Dim bRet As Boolean = False

        '------------------------------------------------------
        ' ログフォルダパスの設定確認を行う。
        '------------------------------------------------------
        Try
            ' The value read here is not kept; the handlers read LogFolderPath again each time
            ' they build a FileLogger.
            Dim logFolder As String = _
                System.Configuration.ConfigurationManager.AppSettings("LogFolderPath")
        Catch ex As Exception
            MessageBox.Show("設定ファイルが見つかりません。", _
                            "警告", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            ' Exit Function leaves the return value at its default of False, so Show and
            ' ShowDialog treat this as a failed initialisation.
            Me.Close()
            Exit Function
        End Try

        '------------------------------------------------------
        ' BizXクライアントのインストール有無を確認する。
        '------------------------------------------------------
        Dim bizXHome As String = _
           System.Environment.GetEnvironmentVariable("BIZXCLIENT_HOME")
        ' A missing or empty BIZXCLIENT_HOME stops initialisation, because the parameter folder
        ' path is built from it in the next step.
        If String.IsNullOrEmpty(bizXHome) Then
            MessageBox.Show("BizXクライアントがインストールされていません。", _
                            "警告", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Me.Close()
            Exit Function
        End If

        '------------------------------------------------------
        ' パラメータファイルを格納する場所を作成する。
        '------------------------------------------------------
        _parameterFileDirectory = IO.Path.Combine(bizXHome, "ParameterFile")

        '------------------------------------------------------
        ' パラメータファイル名を取得する。
        '------------------------------------------------------
        Call getParameterFileName()

        ' すべての処理が成功した場合
        bRet = True

        ' Reached only once the environment check has passed and the list has been filled; an
        ' exception from getParameterFileName propagates to the caller instead.
        Return bRet

    End Function

    ''' <summary>
    ''' Rebuilds the list view and _SaveFileNameList from the parameter folder; it is called on
    ''' initialisation and again after each successful import.
    ''' </summary>
    Private Sub getParameterFileName()

        lsvSaveFile.Items.Clear()
        ' Both collections are cleared together so that list view row i always matches
        ' _SaveFileNameList(i); sorting or otherwise reordering the list view would break
        ' ConfirmRetailInformation, which relies on this.
        Me._SaveFileNameList.Clear()

        ' ディレクトリが存在しない場合は作成する
        If IO.Directory.Exists(_parameterFileDirectory) = False Then
            ' A newly created folder is empty, so the list stays empty and no file scan is needed.
            IO.Directory.CreateDirectory(_parameterFileDirectory)
        Else
            Dim pi As xml.InputInformation

            ' Every file in the folder is read as a pattern file, with no extension filter.
            For Each sName As String In IO.Directory.GetFiles(_parameterFileDirectory)
                pi = xml.PatternFileImporter.GetPatternFileInfo(IO.Path.GetFullPath(sName))

                Dim lvi As ListViewItem
                ' Each row shows server ID, server name and version, in the column order the list
                ' view defines.
                lvi = New ListViewItem(pi.ServerId) ' サーバＩＤ
                lvi.SubItems.Add(pi.ServerName) ' サーバ名称
                lvi.SubItems.Add(pi.Version)    ' バージョン
                lsvSaveFile.Items.Add(lvi)

                ' ファイルパスをリストに追加する。
                Me._SaveFileNameList.Add(pi.PatternFilePath)

            Next

        End If

    End Sub


    ''' <summary>
    ''' 取引先パターンファイル取込機能
    ''' </summary>
    Private Sub ImportRetailInformation()

        ' Any result other than OK, including closing the dialog, ends the import with nothing
        ' changed.
        If Not OpenParameterFile.ShowDialog = DialogResult.OK Then
            Exit Sub
        End If

        Dim srcFileName As String = OpenParameterFile.FileName

        '----------------------------------------------------------
        ' パターンファイルの整合性を確認する。
        '----------------------------------------------------------
        If xml.PatternFileImporter.CheckPatternFile(srcFileName) <> 0 Then
            ' A nonzero result from CheckPatternFile is treated as invalid; the specific code is
            ' not shown to the user.
            MessageBox.Show("パターンファイルが不正である為、取込み出来ません。", _
                            "警告", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Exit Sub
        End If
        '----------------------------------------------------------
        '　選択されたパターンファイルの取込済みかどうか確認する
        '----------------------------------------------------------
        Dim newInputInfo As xml.InputInformation = _
            xml.PatternFileImporter.GetPatternFileInfo(srcFileName)
        ' After the loop this holds the matching stored file's info, or, when nothing matched, the
        ' info of the last file read.
        Dim existInputInfo As xml.InputInformation = Nothing

        Dim bExist As Boolean = False

        ' Matching uses only ServerId, and the first stored file with the same ServerId wins, so a
        ' new version of a known server replaces that file rather than being stored beside it.
        For Each fileName As String In IO.Directory.GetFiles(_parameterFileDirectory)

            existInputInfo = xml.PatternFileImporter.GetPatternFileInfo(IO.Path.GetFullPath(fileName))

            If newInputInfo.ServerId = existInputInfo.ServerId Then
                bExist = True
                Exit For
            End If

        Next
        ' Stays Nothing for a server not yet imported, so Import is told there is no existing file
        ' to remove.
        Dim deleteFileName As String = Nothing
        Dim result As DialogResult = DialogResult.No
        If bExist Then
            ' バージョンアップ判断
            Dim newVersion As Integer = CompareVersion(newInputInfo.Version, existInputInfo.Version)
            ' CompareVersion returns 1 when the selected file is newer, -1 when older and 0 when
            ' equal; each case warns the user differently, but all three overwrite the stored
            ' file.
            If newVersion = 1 Then
                result = MessageBox.Show("パターンファイルのバージョンアップを行います。クライアント情報がパターンファイルで上書きされます。パターンファイルの取込みを実行しますか？", _
                                         "取込確認", _
                                         MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Question)
            ElseIf newVersion = -1 Then
                result = MessageBox.Show("取込済みのバージョンより古いバージョンのパターンファイルが選択されました。取込を実行すると古いバージョンで上書きされます。パターンファイルの取込みを実行しますか？", _
                                         "取込確認", _
                                         MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Question)
            Else
                result = MessageBox.Show("既に取込み済みのパターンファイルです。クライアント情報がパターンファイルで上書きされます。パターンファイルの取込みを実行しますか？", _
                                         "取込確認", _
                                         MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Question)
            End If
            ' The existing file's path is passed to Import as the file to replace, so the old
            ' version does not stay in the folder next to the new one.
            deleteFileName = existInputInfo.PatternFilePath
        Else
            ' A server not yet imported needs only a plain confirmation, since nothing is
            ' overwritten.
            result = MessageBox.Show("パターンファイルを取込みます。よろしいですか？", _
                                     "取込確認", _
                                     MessageBoxButtons.YesNo, _
                                     MessageBoxIcon.Question)
        End If
        ' Only No aborts; with YesNo buttons, Yes is the only other result possible.
        If result = DialogResult.No Then Exit Sub

        Dim inputForm As New frmInputParameter()
        ' Only Cancel ends here; any other dialog result goes on to the validation check below.
        If inputForm.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If

        ' 入力チェック
        If Not inputForm.CheckInputValidation() Then
            ' On a validation failure the whole import ends and the user has to start over from
            ' file selection.
            MessageBox.Show("必要項目が入力されていません。再度取込処理を行ってください。", _
                        "警告", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
            Exit Sub
        End If


        ' メッセージを処理する
        Application.DoEvents()

        ' ログファイルを出力する。
        Dim logger As log.FileLogger = New log.FileLogger( _
                                            System.Configuration.ConfigurationManager.AppSettings("LogFolderPath"), _
                                            System.Configuration.ConfigurationManager.AppSettings("LogId"), _
                                            Integer.Parse(System.Configuration.ConfigurationManager.AppSettings("MinLogLevel")))


        '----------------------------------------------------------
        ' パターンファイルの取込みを行う
        '----------------------------------------------------------
        Dim inputInfo As New xml.InputInformation()
        ' The source file path and the typed credentials are combined into one InputInformation
        ' for Import; the other fields are left at their defaults here.
        inputInfo.PatternFilePath = srcFileName
        inputInfo.ClientId = inputForm.ClientId
        inputInfo.CompanyCode = inputForm.CompanyCode
        inputInfo.UserId = inputForm.UserId
        inputInfo.Password = inputForm.Password

        ' Integer.Parse on the MinLogLevel setting above throws if that setting is missing or not
        ' numeric, which would stop the import before this call.
        Dim importResult As Integer = xml.PatternFileImporter.Import(logger, inputInfo, deleteFileName)

        ' The list is refreshed only on success, so after a failed import it still shows the
        ' folder as it was before.
        If importResult = xml.ImportReturnCode.IMPORT_SUCCESS Then

            MessageBox.Show("パターンファイルを取込みました。", _
                            "取り込み成功", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

            ' 取込済みのパターンファイルの一覧を取得する。
            Call getParameterFileName()

        Else

            ' The error code is turned into readable text and shown on its own line below the
            ' general failure message.
            Dim message As String = Environment.NewLine & xml.ImportReturnCode.GetMessage(importResult)

            MessageBox.Show("パターンファイルの取込みに失敗しました。" & message, _
                            "取り込み失敗", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)

        End If

    End Sub

    ''' <summary>
    ''' 入力内容確認機能
    ''' </summary>
    Private Sub ConfirmRetailInformation()

        ' Without a selection there is no row index with which to look up a stored file in
        ' _SaveFileNameList.
        If lsvSaveFile.SelectedItems.Count = 0 Then
            MessageBox.Show("取込済みパターンファイルを選択して下さい。", _
                            "警告", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Exit Sub
        End If

        ' パターンファイルより入力情報を取得する。
        Dim inputInfo As xml.InputInformation = _
            xml.PatternFileImporter.GetInputInformation( _
                Me._SaveFileNameList(lsvSaveFile.SelectedIndices(0)))

        ' 入力フォームを起動する。
        Dim inputForm As New frmInputParameter(inputInfo.ClientId, _
                                               inputInfo.CompanyCode, _
                                               inputInfo.UserId, _
                                               inputInfo.Password)


        ' The input form opens prefilled with the values read from the stored file, so the user
        ' can check or edit them.
        If inputForm.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If

        ' 入力チェック
        If Not inputForm.CheckInputValidation() Then
            MessageBox.Show("必要項目が入力されていません。再度取込処理を行ってください。", _
                        "警告", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
            Exit Sub
        End If


        ' メッセージを処理する
        Application.DoEvents()

        ' The edited values replace the stored ones, while every other field read from the file,
        ' including PatternFilePath, is kept as it was.
        inputInfo.ClientId = inputForm.ClientId
        inputInfo.CompanyCode = inputForm.CompanyCode
        inputInfo.UserId = inputForm.UserId
        inputInfo.Password = inputForm.Password


        ' ログファイルを出力する。
        Dim logger As log.FileLogger = New log.FileLogger( _
                                            System.Configuration.ConfigurationManager.AppSettings("LogFolderPath"), _
                                            System.Configuration.ConfigurationManager.AppSettings("LogId"), _
                                            Integer.Parse(System.Configuration.ConfigurationManager.AppSettings("MinLogLevel")))


        ' パターンファイルを再度作成、上書き保存する。
        Dim importResult As Integer = xml.PatternFileImporter.Import(logger, inputInfo, inputInfo.PatternFilePath)

        ' Import is called with the file's own path as both source and file to replace, so on
        ' success the stored file is rewritten in place.
        If importResult = xml.ImportReturnCode.IMPORT_SUCCESS Then

            MessageBox.Show("パターンファイルを取込みました。", _
                            "取り込み成功", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

            ' 取込済みのパターンファイルの一覧を取得する。
            Call getParameterFileName()

        Else

            Dim message As String = Environment.NewLine & xml.ImportReturnCode.GetMessage(importResult)

            MessageBox.Show("パターンファイルの取込みに失敗しました。" & message, _
                            "取り込み失敗", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End If

    End Sub


    ''' <summary>
    ''' Reads the current proxy settings, lets the user edit them in frmInputProxy, and writes them
    ''' back through ProxySetter, logging both the read values and the entered values.
    ''' </summary>
    Private Sub InputProxySetting()
        Dim ppInputForm As frmInputProxy
        Dim proxyInfo As xml.InputInformation

        ' ログファイルを出力する。
        Dim logger As log.FileLogger = New log.FileLogger( _
                                            System.Configuration.ConfigurationManager.AppSettings("LogFolderPath"), _
                                            System.Configuration.ConfigurationManager.AppSettings("LogId"), _
                                            Integer.Parse(System.Configuration.ConfigurationManager.AppSettings("MinLogLevel")))

        ' プロキシ設定を取得する。
        proxyInfo = xml.ProxySetter.GetProxy(logger)
        ' Nothing from GetProxy is treated as there being no settings yet, so the form opens with
        ' a blank InputInformation instead.
        If proxyInfo Is Nothing Then

            ' 取得失敗したらプロキシ設定を作成する。
            proxyInfo = New xml.InputInformation()
            ppInputForm = New frmInputProxy(proxyInfo)
        Else
            ' The password is written as a fixed mask so that it never reaches the log file.
            logger.WriteLog(log.LogLevel.Debug, _
                            String.Format("取得値：{0}, {1}, {2}, {3}, {4}", _
                                           proxyInfo.ProxyEnable, proxyInfo.Host, _
                                           proxyInfo.Port, proxyInfo.UserId, "********"))
            ' フォームを起動する。
            ppInputForm = New frmInputProxy(proxyInfo)
        End If

        ' Cancel ends here and leaves the proxy settings unchanged; any other result saves the
        ' entered values.
        If ppInputForm.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If

        ' 入力値を情報へ格納する。
        proxyInfo.ProxyEnable = ppInputForm.ProxyEnable
        ' The same proxyInfo object is filled in both branches, so a newly created record and a
        ' loaded one are saved the same way.
        proxyInfo.Host = ppInputForm.HostName
        proxyInfo.Port = ppInputForm.PortNumber
        proxyInfo.UserId = ppInputForm.UserId
        proxyInfo.Password = ppInputForm.Password

        logger.WriteLog(log.LogLevel.Debug, _
                        String.Format("入力値：{0}, {1}, {2}, {3}, {4}", _
                                       proxyInfo.ProxyEnable, proxyInfo.Host, proxyInfo.Port, _
                                       proxyInfo.UserId, "********"))


        ' プロキシ設定する。
        Dim importResult As Integer = xml.ProxySetter.SetProxy(logger, proxyInfo)

        ' SetProxy's result is checked against the importer's success code, and failures are
        ' reported with the same message lookup that the import flows use.
        If importResult = xml.ImportReturnCode.IMPORT_SUCCESS Then

            MessageBox.Show("プロキシ情報を更新しました。", _
                            "更新成功", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

        Else

            Dim message As String = Environment.NewLine & xml.ImportReturnCode.GetMessage(importResult)

            MessageBox.Show("プロキシ情報を更新できませんでした。" & message, _
                            "更新失敗", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End If

    End Sub


    ''' <summary>
    ''' Ver比較
    ''' </summary>
    ''' <param name="v1">対象Ver</param>
    ''' <param name="v2">比較Ver</param>
    ''' <returns>1:対象Verが新しい -1:対象Verが古い 0:同じ</returns>
    Private Function CompareVersion(ByVal v1 As String, ByVal v2 As String) As Integer
        ' v1 and v2 must not be Nothing, since Split is called on them directly. Up to three
        ' dot-separated parts are read as major, minor and patch.
        Dim ver1 As String() = v1.Split(New Char() {"."c})
        Dim verInt1_1 As Integer
        Dim verInt1_2 As Integer
        Dim verInt1_3 As Integer
        ' Parts that are missing or not numeric stay 0, since TryParse sets its output to 0 on
        ' failure; a string with more than three parts matches no branch and so compares as 0.0.0.
        If ver1.Length = 3 Then
            Integer.TryParse(ver1(0), verInt1_1)
            Integer.TryParse(ver1(1), verInt1_2)
            Integer.TryParse(ver1(2), verInt1_3)
        ElseIf ver1.Length = 2 Then
            Integer.TryParse(ver1(0), verInt1_1)
            Integer.TryParse(ver1(1), verInt1_2)
        ElseIf ver1.Length = 1 Then
            Integer.TryParse(ver1(0), verInt1_1)
        End If

        Dim ver2 As String() = v2.Split(New Char() {"."c})
        Dim verInt2_1 As Integer
        Dim verInt2_2 As Integer
        Dim verInt2_3 As Integer
        If ver2.Length = 3 Then
            Integer.TryParse(ver2(0), verInt2_1)
            Integer.TryParse(ver2(1), verInt2_2)
            Integer.TryParse(ver2(2), verInt2_3)
        ElseIf ver2.Length = 2 Then
            Integer.TryParse(ver2(0), verInt2_1)
            Integer.TryParse(ver2(1), verInt2_2)
        ElseIf ver2.Length = 1 Then
            Integer.TryParse(ver2(0), verInt2_1)
        End If

        ' Parts are compared in order and the first difference decides the result: "1.10" against
        ' "1.9.5" gives 1 because 10 > 9, even though the second string has a third part.
        If verInt1_1 > verInt2_1 Then
            Return 1
        ElseIf verInt1_1 < verInt2_1 Then
            Return -1
        End If
        If verInt1_2 > verInt2_2 Then
            Return 1
        ElseIf verInt1_2 < verInt2_2 Then
            Return -1
        End If
        If verInt1_3 > verInt2_3 Then
            Return 1
        ElseIf verInt1_3 < verInt2_3 Then
            Return -1
        End If
        ' All three parts are equal, so a missing part counts as 0; for example "2" and "2.0.0"
        ' are reported as the same version.
        Return 0
    End Function
End Class
