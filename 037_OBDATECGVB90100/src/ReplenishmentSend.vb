' Confirms the slips listed in a send parameter and passes them to an EDI translator agent in two
' passes: 仕入区分 01/02 as 納品提案, then every other 仕入区分 as 搬入提案. Kakutei stores the parameter and
' opens a progress form that is given KakuteiRun. KakuteiRun loads settings into shared fields and
' opens a transaction for each pass. In each transaction Pf_納品提案確定 updates 実績ヘダー and 実績明細, numbers
' purchase slips through Ps_仕入伝票番号発番 and writes CSV lines through Ps_送信データ出力. A written file goes
' to TransferDocument on a worker thread; the pass commits only on return code A000 and always
' records its result through Ps_送信ログ出力.
Imports System.Text
Imports System.IO

Imports ADODB
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.Logger

Imports lanrinia.jallator.agent.batch


''' <summary>
''' Every member is Shared, so configuration, the CSV buffers and the output count live in static
''' fields and are shared by any run in the process.
''' </summary>
Public Class ReplenishmentSend

#Region " CSV出力項目 "
    ''' <summary>
    ''' Number of detail lines written to the CSV by the latest Pf_納品提案確定 call. It is reset to 0 at
    ''' the start of that call, so KakuteiRun must read it for the log before starting the next
    ''' pass.
    ''' </summary>
    Private Shared 出力件数 As Long

#End Region

#Region "確定処理"

    ''' <summary>
    ''' Holds the parameter given to Kakutei, because KakuteiRun is handed to the progress form as a
    ''' method address and takes no arguments.
    ''' </summary>
    Private Shared 確定送信パラメータ As clsSystemStructure.確定送信
    ''' <summary>
    ''' Progress form created in Kakutei. KakuteiRun and Pf_納品提案確定 update its label and progress
    ''' bar, and KakuteiRun closes it on both the normal path and the exception path.
    ''' </summary>
    Private Shared 状況画面 As OBDATEC.GV.B90100.frmProgress

    ''' <summary>
    ''' Folder the CSV files are created in, read from the 送受信 system settings at the start of
    ''' KakuteiRun.
    ''' </summary>
    Private Shared 送受信_送信フォルダ As String = String.Empty

    ''' <summary>
    ''' Data type codes used as the file name prefix, the start of the instance ID, the thread
    ''' argument for the send, and the Select Case keys that choose the message type in Ps_送信データ出力.
    ''' </summary>
    Private Shared データ種別_納品提案 As String = String.Empty
    Private Shared データ種別_搬入提案 As String = String.Empty
    ''' <summary>
    ''' Versions read from the store master. An empty version makes Pf_納品提案確定 confirm slips with
    ''' status 3 and no CSV output, so that pass sends nothing.
    ''' </summary>
    Private Shared 納品提案バージョン As String = String.Empty
    Private Shared 搬入提案バージョン As String = String.Empty
    ''' <summary>
    ''' Slip format from the store master. "03" skips purchase slip numbering, "02" reuses each
    ''' slip's own 伝票番号, and "01" draws new numbers and splits slips at 伝票最大行数.
    ''' </summary>
    Private Shared 伝票形式 As String = String.Empty
    ''' <summary>
    ''' Maximum lines per purchase slip, used only with format "01". It is loaded through CInt, so a
    ''' master value CInt cannot convert raises an exception, which KakuteiRun's Catch handles.
    ''' </summary>
    Private Shared 伝票最大行数 As Integer = 0
    ''' <summary>
    ''' When "D" and the header is not marked ダラー単品区分 "D", detail rows sharing product code, trade
    ''' condition code and both unit prices are merged into one purchase slip line.
    ''' </summary>
    Private Shared 伝票行集約方法 As String = String.Empty
    ''' <summary>
    ''' Taken from the first row of the supplier table and passed to Cf_仕入伝票番号取得 whenever a new
    ''' purchase slip number is drawn.
    ''' </summary>
    Private Shared 仕入企業事業所コード As String = String.Empty
    ''' <summary>
    ''' Rebuilt at each Pf_納品提案確定 call as data type, supplier GLN and a yyyyMMddHHmmss timestamp
    ''' joined by underscores, so every line of one file carries the same ID.
    ''' </summary>
    Private Shared インスタンスＩＤ As String = String.Empty
    ''' <summary>
    ''' Creation timestamp fixed once per Pf_納品提案確定 call and written to slot 10 of every CSV line in
    ''' that file.
    ''' </summary>
    Private Shared 作成日時 As String = String.Empty

    'CSV定義と出力項目
    Private Shared 送信CSV定義(80) As clsCommonUtil.outCsvFileMakeType
    ''' <summary>
    ''' Value buffer for one CSV line, indexes 0 to 80 (81 slots) matching 送信CSV定義. Ps_送信データ出力
    ''' overwrites the slots for each detail row, and the count 81 is passed to CfED_CSVGenerate
    ''' with both arrays.
    ''' </summary>
    Private Shared Item(80) As Object

    ''' <summary>
    ''' Stores the parameter in a shared field, then shows the progress form modally with
    ''' KakuteiRun's address. ShowDialog blocks until KakuteiRun closes the form.
    ''' </summary>
    Public Shared Sub Kakutei(ByVal param As clsSystemStructure.確定送信)

        '送信パラメータをモジュール内変数に格納
        確定送信パラメータ = param

        '状況画面オープン
        状況画面 = New OBDATEC.GV.B90100.frmProgress(AddressOf KakuteiRun)
        状況画面.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs the two confirm-and-send passes on one connection. A pass with no file commits at once.
    ''' A pass with a file commits or rolls back according to the agent's return code. Three flags
    ''' collect the outcome across both passes and choose the single message shown at the end.
    ''' </summary>
    Public Shared Sub KakuteiRun()

        'コネクションハンドル
        Dim CN As New ADODB.Connection

        '送信データ
        Dim strData As String = String.Empty

        '送受信ログ構造体
        Dim ログ As ログ構造体
        '送受信ログ出力クラス
        Dim LogWriter As New clsLogWriter

        '完了メッセージフラグ
        Dim 確定送信完了 As Boolean = False

        'エラーフラグ
        Dim 確定送信エラー As Boolean = False

        'センターエラー時メッセージフラグ
        Dim センターエラー時メッセージ As Boolean = False

        ' Any exception rolls back whatever transaction is open, closes the connection, shows the
        ' exception through the progress form and closes it. A first pass already committed stays
        ' committed when the second pass fails.
        Try
            'ログ初期設定
            ログ.送受信区分 = "2"
            ログ.百貨店企業ＧＬＮ = 確定送信パラメータ.百貨店企業ＧＬＮ
            ログ.仕入企業ＧＬＮ = 確定送信パラメータ.仕入企業ＧＬＮ
            ログ.件数 = 0
            ログ.状況 = ""
            ログ.エラー内容 = ""

            ' Category and screen name attached to every online log entry written through
            ' ExecOnlineLog below.
            LogWriter.LogKind = "EDI通信"
            LogWriter.ScreenNm = "納品（搬入）提案確定送信"


            'コネクションオープン
            CN.Open(clsAppConfig.GetDB接続文字列)

            'トランザクション開始
            CN.BeginTrans()

            'システム設定の取得
            送受信_送信フォルダ = clsAppConfig.Getシステム設定("送受信", "送信フォルダ", CN)

            'システム定数の取得
            データ種別_納品提案 = clsAppConfig.Getシステム設定("データ種別", "納品提案", CN)
            データ種別_搬入提案 = clsAppConfig.Getシステム設定("データ種別", "搬入提案", CN)
            納品提案バージョン = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "納品提案バージョン")
            搬入提案バージョン = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "搬入提案バージョン")
            伝票形式 = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "伝票形式")
            ' Max rows and aggregation method are read only when the format is not "03", because
            ' only Ps_仕入伝票番号発番 uses them and it is skipped for "03".
            If 伝票形式 <> "03" Then
                伝票最大行数 = CInt(Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "伝票最大行数"))
                伝票行集約方法 = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "伝票行集約方法")
            End If

            ' Only the first row is used. An empty table makes Rows(0) throw, and the Catch below
            ' handles it before anything has been written.
            Dim dt仕入企業ID As DataTable = clsAppConfig.Get仕入企業テーブル
            仕入企業事業所コード = dt仕入企業ID.Rows(0).Item("仕入企業事業所コード").ToString

            ' Disposed as soon as the office code has been copied out as a string.
            dt仕入企業ID.Dispose()


            'CSV出力項目の初期化
            Ps_MakeItemDefault(Item, 送信CSV定義)

            '状況表示（納品提案）
            状況画面.Lbl_状況.Text = "納品提案データ確定中"
            状況画面.Refresh()

            '納品提案データの更新（納品提案）
            strData = Pf_納品提案確定(CN, "納品提案", 確定送信パラメータ, 状況画面)

            ' An empty result means no CSV file was created: either no slip matched this pass or
            ' the version is empty and the slips were only confirmed with status 3. Those updates
            ' are committed without contacting the agent.
            If strData = "" Then
                'データが存在しない場合はトランザクションをコミット
                CN.CommitTrans()
            Else
                '確定送信完了メッセージフラグを立てる
                確定送信完了 = True

                '状況表示（納品提案）
                状況画面.Lbl_状況.Text = "納品提案データ送信中"
                状況画面.Refresh()

                'トランスレータエージェントに送信依頼
                LogWriter.IsErr = False
                ' Logged before the hand-off, so the online log shows which store GLN a send was
                ' requested for even if the call never returns.
                LogWriter.LogMsg = "トランスレータエージェントに納品提案送信依頼(" & 確定送信パラメータ.百貨店企業ＧＬＮ & ")"
                LogWriter.LogInfo = ""
                LogWriter.ExecOnlineLog()

                ' Inputs go through shared fields because a thread start passes only one object.
                ' That one object is the data type, so the GLN and the file path are placed here.
                SendRequestCl.param1 = 確定送信パラメータ.百貨店企業ＧＬＮ
                SendRequestCl.param2 = strData

                ' The send runs on a worker thread while this UI thread waits in 100 ms Join
                ' slices and pumps messages in between, so the progress form keeps repainting.
                ' Join returns True once the thread has ended.
                Dim th As New System.Threading.Thread(AddressOf SendRequestCl.SendRequest)
                th.Start(データ種別_納品提案)
                Do Until th.Join(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

                ' Read only after the Join loop ends, so the worker has already stored its result.
                Dim ret As ResultInfo = SendRequestCl.ret

                LogWriter.IsErr = False
                LogWriter.LogMsg = "トランスレータエージェントより返答"
                LogWriter.LogInfo = ret.ErrorMessage
                LogWriter.ExecOnlineLog()


                ' Only "A000" commits. Any other code rolls back this pass's status and numbering
                ' updates, leaving the slips as they were, and "A110" also selects the data-center
                ' message shown at the end.
                If ret.ReturnCode = "A000" Then
                    CN.CommitTrans()
                Else
                    'エラーフラグを立てる
                    確定送信エラー = True
                    CN.RollbackTrans()
                    If ret.ReturnCode = "A110" Then
                        センターエラー時メッセージ = True
                    End If
                End If

                '送信ログ出力(納品提案)
                ログ.日時 = Now
                ログ.SeqNo = 1
                ログ.データ種別 = "納品提案"
                ログ.件数 = 出力件数
                ログ.状況 = ret.ReturnCode
                ログ.エラー内容 = ret.ErrorMessage
                ' The log row is written on a separate connection opened inside Ps_送信ログ出力, so it
                ' survives a rollback of this transaction. SeqNo 1 keeps it apart from the 搬入提案
                ' row, which may carry the same second.
                Ps_送信ログ出力(ログ)
            End If

            '新規トランザクション開始
            CN.BeginTrans()

            '状況表示（搬入提案）
            状況画面.Lbl_状況.Text = "搬入提案データ確定中"
            状況画面.Refresh()

            '納品提案データの更新（搬入提案）
            strData = Pf_納品提案確定(CN, "搬入提案", 確定送信パラメータ, 状況画面)

            ' Same rule as the first pass: an empty result commits without sending.
            If strData = "" Then
                'データが存在しない場合はトランザクションをコミット
                CN.CommitTrans()
            Else
                '確定送信完了メッセージフラグを立てる
                確定送信完了 = True
                '状況表示（搬入提案）
                状況画面.Lbl_状況.Text = "搬入提案データ送信中"
                状況画面.Refresh()

                'トランスレータエージェントに送信依頼
                LogWriter.IsErr = False
                LogWriter.LogMsg = "トランスレータエージェントに搬入提案送信依頼(" & 確定送信パラメータ.百貨店企業ＧＬＮ & ")"
                LogWriter.LogInfo = ""
                LogWriter.ExecOnlineLog()

                ' Overwriting the shared fields here cannot affect the first send, whose thread
                ' has ended by the time its Join loop exits.
                SendRequestCl.param1 = 確定送信パラメータ.百貨店企業ＧＬＮ
                SendRequestCl.param2 = strData

                ' Same worker-thread hand-off as the first pass, this time with the 搬入提案 data type
                ' as the thread argument.
                Dim th As New System.Threading.Thread(AddressOf SendRequestCl.SendRequest)
                th.Start(データ種別_搬入提案)
                Do Until th.Join(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

                ' Result of the second send only. The first pass's outcome survives in the three
                ' flags.
                Dim ret As ResultInfo = SendRequestCl.ret

                LogWriter.IsErr = False
                LogWriter.LogMsg = "トランスレータエージェントより返答"
                LogWriter.LogInfo = ret.ErrorMessage
                LogWriter.ExecOnlineLog()

                ' Same commit rule as the first pass. The flags are not reset between passes, so a
                ' failure in either pass leads to an error message.
                If ret.ReturnCode = "A000" Then
                    CN.CommitTrans()
                Else
                    '確定送信エラーフラグを立てる
                    確定送信エラー = True
                    CN.RollbackTrans()
                    If ret.ReturnCode = "A110" Then
                        センターエラー時メッセージ = True
                    End If
                End If

                '送信ログ出力(搬入提案)
                ログ.日時 = Now
                ログ.SeqNo = 2
                ログ.データ種別 = "搬入提案"
                ログ.件数 = 出力件数
                ログ.状況 = ret.ReturnCode
                ログ.エラー内容 = ret.ErrorMessage
                ' SeqNo 2 distinguishes this log row from the 納品提案 row written with SeqNo 1.
                Ps_送信ログ出力(ログ)
            End If

            'コネクションクローズ
            CN.Close()

            '状況画面の操作を可能にする
            状況画面.TopMost = False

            ' Message table: no file sent in either pass gives rI1005; files sent with no failure
            ' give rI1024; any failure gives rE2041 if any pass returned "A110", otherwise rE2025.
            ' Example: first pass A000 and second pass A110 leads to rE2041.
            If 確定送信完了 Then
                If 確定送信エラー Then
                    If センターエラー時メッセージ Then
                        MsgBox("rE2041：送信処理に失敗した可能性があります。" & vbCrLf & _
                                "このままの状態でデータセンターへ連絡し、データの送信状況を確認してください。", vbCritical, "送信エラー")
                    Else
                        MsgBox("rE2025：送信が失敗しました。【送受信状況】画面にてエラー内容を確認し、再度確定を行なって下さい。", _
                                vbCritical, "送信エラー")
                    End If
                Else
                    MsgBox("rI1024：確定・送信が完了しました。", vbInformation, "確定送信完了")
                End If
            Else
                MsgBox("rI1005：確定処理が終了しました。", vbInformation, "確定完了")
            End If

            '状況画面を閉じる
            状況画面.Close()

        Catch ex As Exception
            '状況画面の操作を可能にする
            状況画面.TopMost = False
            'ロールバック
            Try
                ' RollbackTrans raises an error when no transaction is open, for example when the
                ' failure came before BeginTrans or right after a commit. That error is swallowed
                ' so the cleanup below still runs.
                CN.RollbackTrans()
            Catch ex2 As Exception

            End Try
            ' The state is checked because the exception may have come from CN.Open itself,
            ' leaving nothing to close.
            If CN.State = ADODB.ObjectStateEnum.adStateOpen Then CN.Close()
            '例外スロー
            状況画面.CsShowExceptionMessage(ex)
            '状況画面を閉じる
            状況画面.Close()
            Exit Sub

        End Try

        Exit Sub

    End Sub

    '
    '   SQL文字列リテラル用に値をエスケープする
    '
    Private Shared Function Pf_SQL文字列(ByVal 値 As String) As String

        ' Doubles each single quote so the value stays inside a quoted SQL literal. For example,
        ' A'B becomes A''B.
        Pf_SQL文字列 = Replace(値, "'", "''")

    End Function

    '
    '   百貨店企業マスタから項目を取得する
    '
    Private Shared Function Pf_百貨店企業マスタ取得(ByVal CN As ADODB.Connection, _
                                        ByVal 百貨店企業ＧＬＮ As String, _
                                        ByVal 項目 As String) As String

        'SQL文
        Dim SQL As New System.Text.StringBuilder
        ' Reads one column of the store master row for the given GLN. 項目 is placed directly into
        ' the SELECT and also used as the field name, so callers pass literal column names.
        Dim RS As String = String.Empty
        'レコードセット
        Dim RST As New ADODB.Recordset
        '結果文字列
        Dim RET As String = String.Empty

        'レコードセットオープン
        SQL.Append("SELECT " & 項目 & " FROM 百貨店企業マスタ " _
                    & "WHERE 百貨店企業ＧＬＮ = '" & Pf_SQL文字列(百貨店企業ＧＬＮ) & "'")
        RS = SQL.ToString()
        RST.Open(RS, CN, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)

        '該当コードが存在する場合
        If Not RST.EOF Then
            ' A DBNull column gives "", any other value its string form. Only the first matching
            ' row is read, and no match also gives "".
            RET = IIf(IsDBNull(RST.Fields(項目).Value), "", RST.Fields(項目).Value)
        Else
            '存在しない場合
            RET = ""
        End If
        'レコードセットクローズ
        RST.Close()

        Pf_百貨店企業マスタ取得 = RET

        Exit Function

    End Function

    ''' <summary>
    ''' Processes every slip number in the parameter whose header matches the pass's 仕入区分 condition.
    ''' With a version it sets status 2 and writes one CSV line per detail row; without one it sets
    ''' status 3 and copies the proposal values into the order and shipment fields. It returns the
    ''' CSV path, or "" when no file was opened.
    ''' </summary>
    Private Shared Function Pf_納品提案確定(ByVal CN As ADODB.Connection, _
                                        ByVal 区分 As String, _
                                        ByVal 確定送信パラメータ As clsSystemStructure.確定送信, _
                                        ByRef 状況画面 As OBDATEC.GV.B90100.frmProgress) As String

        'SQL文
        Dim SQL As New System.Text.StringBuilder
        Dim RS As String = String.Empty
        '実績ヘダーレコードセット
        Dim RSH As New ADODB.Recordset
        '実績明細レコードセット
        Dim RSM As New ADODB.Recordset

        '提案区分検索条件
        Dim 提案区分条件 As String = String.Empty
        '送信データ種別
        Dim 送信データ種別 As String = String.Empty
        '納入提案受信データバージョン
        Dim 納入提案受信データバージョン As String = String.Empty
        'ファイル名
        Dim 出力ファイル名 As String = ""

        ' Index into the parameter's slip number array, taken from its lower to its upper bound.
        Dim iLoop As Integer

        ' Stays Nothing until the first slip that needs output, and is closed by the Catch or
        ' after the loop.
        Dim SR As StreamWriter = Nothing

        状況画面.pgb_進行状況.Value = 0
        出力件数 = 0

        ' lCount restarts at 0 for each slip, while 処理番号 runs through the whole file. Example:
        ' slips of 2 and 3 lines give 納品提案行番号 1,2 then 1,2,3 and データ処理番号 1 to 5.
        Dim lCount As Integer
        'データ処理番号
        Dim 処理番号 As Integer

        '区分により条件のセット
        Select Case 区分
            ' KakuteiRun passes only these two values. The IN and NOT IN conditions split the
            ' headers between the passes, and a header whose 仕入区分 is NULL satisfies neither
            ' condition.
            Case "納品提案"
                '納品提案
                提案区分条件 = "仕入区分 IN('01','02')"
                送信データ種別 = データ種別_納品提案
                納入提案受信データバージョン = 納品提案バージョン
            ' Everything outside 01/02 is treated as 搬入提案, with its own data type and version.
            Case "搬入提案"
                '搬入提案
                提案区分条件 = "仕入区分 NOT IN('01','02')"
                送信データ種別 = データ種別_搬入提案
                納入提案受信データバージョン = 搬入提案バージョン
        End Select

        'ヘッダーインスタンスＩＤの設定
        インスタンスＩＤ = 送信データ種別 & "_" & 確定送信パラメータ.仕入企業ＧＬＮ & "_" & Format(Now, "yyyyMMddHHmmss")
        '作成日時の設定
        作成日時 = Format(Now, "yyyy-MM-ddTHH:mm:ss")

        '伝票の繰り返し
        処理番号 = 0
        ' Closes the writer on any failure and rethrows, so KakuteiRun's handler rolls back the
        ' transaction.
        Try
        ' Each slip number is handled in array order, and the progress bar is set from the loop
        ' index after each slip.
        For iLoop = LBound(確定送信パラメータ.伝票番号) To UBound(確定送信パラメータ.伝票番号)
            'レコードセットオープン
            '実績ヘダー
            SQL = New System.Text.StringBuilder
            SQL.Append("SELECT * FROM 実績ヘダー ")
            SQL.Append("WHERE 百貨店企業ＧＬＮ = '" & Pf_SQL文字列(確定送信パラメータ.百貨店企業ＧＬＮ) & "' AND ")
            SQL.Append("      仕入企業ＧＬＮ = '" & Pf_SQL文字列(確定送信パラメータ.仕入企業ＧＬＮ) & "' AND ")
            SQL.Append("      伝票番号 = '" & Pf_SQL文字列(確定送信パラメータ.伝票番号(iLoop)) & "' AND ")
            SQL.Append(提案区分条件)
            RS = SQL.ToString()
            ' Opened with a dynamic, pessimistic cursor so the header fields below can be written
            ' back through the recordset inside KakuteiRun's transaction.
            RSH.Open(RS, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

            lCount = 0
            ' EOF means the slip belongs to the other pass or does not exist. It is skipped apart
            ' from the progress update.
            If Not RSH.EOF Then
                If 伝票形式 <> "03" Then
                    ' Numbering runs before the detail query below, so the rows read for the CSV
                    ' already carry the new 仕入伝票番号 and 仕入伝票行番号.
                    Call Ps_仕入伝票番号発番(CN, RSH)
                End If
                'ステータスの設定
                If 納入提案受信データバージョン <> "" Then

                    ' The file is created only for the first slip that produces output, so a pass
                    ' with nothing to send returns "" and leaves no file. The name is
                    ' folder\type.GLN.yyyyMMdd.HHmmss.CSV, written in the system default ANSI
                    ' encoding.
                    If 出力ファイル名 = "" Then
                        '出力ファイル名の設定
                        出力ファイル名 = 送受信_送信フォルダ & "\" & 送信データ種別 & "." & 確定送信パラメータ.百貨店企業ＧＬＮ & "." & Format(Now, "yyyyMMdd") & "." & _
                                          Format(Now, "HHmmss") & ".CSV"
                        SR = New StreamWriter(出力ファイル名, False, System.Text.Encoding.Default)
                    End If

                    ' Status 2 is set for slips written to the file, and status 3 for slips
                    ' confirmed without a file in the Else branch below.
                    RSH.Fields("送受信ステータス").Value = 2
                    RSH.Fields("最終更新日").Value = Now

                    'レコードセットオープン
                    '実績明細
                    SQL = New System.Text.StringBuilder
                    ' Ordered by 伝票行番号 so that the 納品提案行番号 values 1..n follow the original line
                    ' order.
                    SQL.Append("SELECT * FROM 実績明細 ")
                    SQL.Append("WHERE 百貨店企業ＧＬＮ = '" & Pf_SQL文字列(確定送信パラメータ.百貨店企業ＧＬＮ) & "' AND ")
                    SQL.Append("      仕入企業ＧＬＮ = '" & Pf_SQL文字列(確定送信パラメータ.仕入企業ＧＬＮ) & "' AND ")
                    SQL.Append("      伝票番号 = '" & Pf_SQL文字列(確定送信パラメータ.伝票番号(iLoop)) & "' ")
                    SQL.Append("ORDER BY 伝票行番号")
                    RS = SQL.ToString()
                    RSM.Open(RS, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
                    'レコードが存在する限り繰り返し
                    Do Until RSM.EOF
                        '行カウンタのインクリメント
                        lCount = lCount + 1
                        'データ処理番号のインクリメント
                        処理番号 = 処理番号 + 1

                        'CSVの項目の設定
                        RSM.Fields("納品提案行番号").Value = lCount
                        RSM.Fields("最終更新日").Value = Now

                        ' Written before RSM.Update, using the row's current values including the
                        ' 納品提案行番号 just set.
                        Call Ps_送信データ出力(SR, RSH, RSM, 確定送信パラメータ, 送信データ種別, 処理番号)

                        '出力件数
                        出力件数 = 出力件数 + 1

                        '更新
                        RSM.Update()
                        'レコードセットを進める
                        RSM.MoveNext()
                        ' Keeps the progress form responsive during long slips, because this loop
                        ' runs on the UI thread.
                        System.Windows.Forms.Application.DoEvents()
                    Loop
                    'レコードセットクローズ
                    RSM.Close()
                Else
                    ' Without a version nothing is sent. The slip is marked status 3, and its
                    ' order and shipment header fields take the proposal number, dates and totals.
                    RSH.Fields("送受信ステータス").Value = 3
                    RSH.Fields("発注伝票番号").Value = RSH.Fields("納品提案番号").Value
                    RSH.Fields("発注日").Value = RSH.Fields("納入提案日").Value
                    RSH.Fields("納入指定日").Value = RSH.Fields("発注希望日").Value
                    RSH.Fields("発注伝票売価金額合計").Value = RSH.Fields("納品提案売価金額合計").Value
                    RSH.Fields("発注伝票原価金額合計").Value = RSH.Fields("納品提案原価金額合計").Value
                    RSH.Fields("発注伝票原価消費税金額合計").Value = RSH.Fields("納品提案原価消費税金額合計").Value
                    RSH.Fields("発注伝票発注数量合計").Value = RSH.Fields("納品提案発注数量合計").Value
                    RSH.Fields("出荷伝票売価金額合計").Value = RSH.Fields("納品提案売価金額合計").Value
                    RSH.Fields("出荷伝票原価金額合計").Value = RSH.Fields("納品提案原価金額合計").Value
                    RSH.Fields("出荷伝票原価消費税金額合計").Value = RSH.Fields("納品提案原価消費税金額合計").Value
                    RSH.Fields("出荷伝票発注数量合計").Value = RSH.Fields("納品提案発注数量合計").Value

                    RSH.Fields("最終更新日").Value = Now

                    'レコードセットオープン
                    '実績明細
                    SQL = New System.Text.StringBuilder
                    ' This query has no ORDER BY, so 納品提案行番号 follows whatever order the provider
                    ' returns the rows in.
                    SQL.Append("SELECT * FROM 実績明細 ")
                    SQL.Append("WHERE 百貨店企業ＧＬＮ = '" & Pf_SQL文字列(確定送信パラメータ.百貨店企業ＧＬＮ) & "' AND ")
                    SQL.Append("      仕入企業ＧＬＮ = '" & Pf_SQL文字列(確定送信パラメータ.仕入企業ＧＬＮ) & "' AND ")
                    SQL.Append("      伝票番号 = '" & Pf_SQL文字列(確定送信パラメータ.伝票番号(iLoop)) & "'")
                    RS = SQL.ToString()
                    RSM.Open(RS, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
                    'レコードが存在する限り繰り返し
                    Do Until RSM.EOF
                        '行カウンタのインクリメント
                        lCount = lCount + 1

                        'CSVの項目の設定
                        RSM.Fields("納品提案行番号").Value = lCount
                        ' Copied from the value just assigned, so the order line number equals the
                        ' new proposal line number.
                        RSM.Fields("発注伝票行番号").Value = RSM.Fields("納品提案行番号").Value
                        RSM.Fields("発注数量").Value = RSM.Fields("納品提案数量").Value
                        RSM.Fields("出荷数量").Value = RSM.Fields("納品提案数量").Value

                        RSM.Fields("最終更新日").Value = Now

                        '更新
                        RSM.Update()
                        'レコードセットを進める
                        RSM.MoveNext()
                        System.Windows.Forms.Application.DoEvents()

                    Loop
                    'レコードセットクローズ
                    RSM.Close()
                End If
                '更新
                RSH.Update()
            End If
            ' Closed on every iteration so the same recordset object can be reopened for the next
            ' slip.
            RSH.Close()

            状況画面.pgb_進行状況.Value = ((iLoop + 1) / (UBound(確定送信パラメータ.伝票番号) + 1)) * 100

        Next iLoop
        Catch ex As Exception
            ' The writer is released before the exception leaves this method, and the bare Throw
            ' keeps the original stack trace.
            If SR IsNot Nothing Then SR.Close()
            Throw
        End Try

        ' SR is only ever created together with 出力ファイル名, so a non-empty name guarantees there is
        ' an open writer to close.
        If 出力ファイル名 <> "" Then
            SR.Close()
        End If

        ' The path returned here is what KakuteiRun passes to the agent as param2.
        Pf_納品提案確定 = 出力ファイル名

        Exit Function

    End Function

    Private Shared Sub Ps_仕入伝票番号発番(ByVal CN As ADODB.Connection, ByVal RSH As ADODB.Recordset)

        Dim SQL As New System.Text.StringBuilder
        Dim RS As String = String.Empty
        Dim RSM As New ADODB.Recordset

        Dim 比較伝票行番号 As String = String.Empty, 明細伝票行番号 As String = String.Empty
        Dim 比較単価コード As String = String.Empty, 明細単価コード As String = String.Empty
        Dim 比較単価税抜 As String = String.Empty, 明細単価税抜 As String = String.Empty
        Dim 比較単価税込 As String = String.Empty, 明細単価税込 As String = String.Empty
        Dim 仕入伝票番号 As String = String.Empty
        Dim 仕入明細行番号 As Integer = 0

        SQL = New System.Text.StringBuilder
        SQL.Append("SELECT * FROM 実績明細 ")
        SQL.Append("WHERE 百貨店企業ＧＬＮ = '" & Pf_SQL文字列(RSH.Fields("百貨店企業ＧＬＮ").Value.ToString) & "' AND ")
        SQL.Append("      仕入企業ＧＬＮ = '" & Pf_SQL文字列(RSH.Fields("仕入企業ＧＬＮ").Value.ToString) & "' AND ")
        SQL.Append("      伝票番号 = '" & Pf_SQL文字列(RSH.Fields("伝票番号").Value.ToString) & "' AND ")
        ' Only unnumbered rows are selected, so rows already numbered by an earlier run are left
        ' alone.
        SQL.Append("      (仕入伝票番号 IS NULL OR 仕入伝票番号 = '') ")
        ' ダラー単品区分 "D" takes precedence over the aggregation method and keeps one line per 伝票行番号.
        If RSH.Fields("ダラー単品区分").Value.ToString = "D" Then
            SQL.Append("ORDER BY 伝票行番号")
        ElseIf 伝票行集約方法 = "D" Then
            'ダラーの場合は商品コード→取引条件コード→単価をキーにしてソート
            If RSH.Fields("税区分").Value.ToString = "2" Then
                ' 税区分 "2" selects the tax-inclusive price columns as sort and grouping keys. Any
                ' other value selects the tax-exclusive columns.
                SQL.Append("ORDER BY 百貨店商品コード,取引条件コード,小売指示売単価税込,原単価税込")
            Else
                SQL.Append("ORDER BY 百貨店商品コード,取引条件コード,小売指示売単価税抜,原単価税抜")
            End If
        Else
            SQL.Append("ORDER BY 伝票行番号")
        End If

        ' The four key variables below must be built from the same columns this ORDER BY uses, or
        ' equal keys would not be adjacent.
        RS = SQL.ToString()
        RSM.Open(RS, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        ' Preloads the key of the first row. With no rows the key stays empty and the loop below
        ' does not run.
        If Not RSM.EOF Then
            If RSH.Fields("ダラー単品区分").Value.ToString = "D" Then
                明細伝票行番号 = RSM.Fields("伝票行番号").Value.ToString
                明細単価コード = ""
                明細単価税抜 = ""
                明細単価税込 = ""
            ElseIf 伝票行集約方法 = "D" Then
                'ダラーの場合は商品コード→取引条件コード→単価をキーにする
                If RSH.Fields("税区分").Value.ToString = "2" Then
                    明細伝票行番号 = RSM.Fields("百貨店商品コード").Value.ToString
                    明細単価コード = RSM.Fields("取引条件コード").Value.ToString
                    明細単価税抜 = RSM.Fields("小売指示売単価税込").Value.ToString
                    明細単価税込 = RSM.Fields("原単価税込").Value.ToString
                Else
                    明細伝票行番号 = RSM.Fields("百貨店商品コード").Value.ToString
                    明細単価コード = RSM.Fields("取引条件コード").Value.ToString
                    明細単価税抜 = RSM.Fields("小売指示売単価税抜").Value.ToString
                    明細単価税込 = RSM.Fields("原単価税抜").Value.ToString
                End If
            Else
                明細伝票行番号 = RSM.Fields("伝票行番号").Value.ToString
                明細単価コード = ""
                明細単価税抜 = ""
                明細単価税込 = ""
            End If
        End If

        ' Format "02" reuses the slip's own 伝票番号 with no line limit. Format "01" draws a fresh
        ' number. With any other format the rows are stored with an empty purchase slip number.
        If 伝票形式 = "02" Then
            '伝票形式02の場合は納品提案伝票番号を採番する（伝票単位と同じ番号）
            仕入伝票番号 = RSH.Fields("伝票番号").Value.ToString
        ElseIf 伝票形式 = "01" Then
            '伝票形式01の場合は仕入伝票番号を採番する
            仕入伝票番号 = clsCommonUtil.Cf_仕入伝票番号取得(CN, RSH.Fields("百貨店企業ＧＬＮ").Value.ToString, 仕入企業事業所コード)
        End If

        仕入明細行番号 = 0

        Do Until RSM.EOF
            '明細伝票行番号のブレイク判定の保全
            比較伝票行番号 = 明細伝票行番号
            比較単価コード = 明細単価コード
            比較単価税抜 = 明細単価税抜
            比較単価税込 = 明細単価税込

            '仕入明細行番号のインクリメント
            仕入明細行番号 = 仕入明細行番号 + 1

            '伝票最大行数チエック
            If 伝票形式 = "01" And 仕入明細行番号 > 伝票最大行数 Then
                '仕入伝票番号を採番する
                仕入伝票番号 = clsCommonUtil.Cf_仕入伝票番号取得(CN, RSH.Fields("百貨店企業ＧＬＮ").Value.ToString, 仕入企業事業所コード)
                '仕入明細行番号に１をセット
                仕入明細行番号 = 1
            End If

            'キーがブレイクするまで同じ仕入明細行番号を割り当てる
            Do Until RSM.EOF Or 明細伝票行番号 <> 比較伝票行番号 Or 明細単価コード <> 比較単価コード _
                        Or 明細単価税抜 <> 比較単価税抜 Or 明細単価税込 <> 比較単価税込
                '採番した伝票番号を格納
                RSM.Fields("仕入伝票番号").Value = 仕入伝票番号
                '採番した仕入明細行番号を格納
                RSM.Fields("仕入伝票行番号").Value = 仕入明細行番号
                '更新日付を退避する
                RSM.Fields("最終更新日").Value = Now
                'レコードセットを更新（採番した伝票番号の書き込み）
                RSM.Update()
                'レコードセットを次に進める
                RSM.MoveNext()

                ' The key is refreshed only while rows remain. At EOF the inner loop ends on the
                ' EOF test itself.
                If Not RSM.EOF Then
                    '明細伝票行番号のセット
                    If RSH.Fields("ダラー単品区分").Value.ToString = "D" Then
                        明細伝票行番号 = RSM.Fields("伝票行番号").Value.ToString
                        明細単価コード = ""
                        明細単価税抜 = ""
                        明細単価税込 = ""
                    ElseIf 伝票行集約方法 = "D" Then
                        ' Same column choice as the sort above, so the key compared here matches
                        ' the ordering.
                        If RSH.Fields("税区分").Value.ToString = "2" Then
                            明細伝票行番号 = RSM.Fields("百貨店商品コード").Value.ToString
                            明細単価コード = RSM.Fields("取引条件コード").Value.ToString
                            明細単価税抜 = RSM.Fields("小売指示売単価税込").Value.ToString
                            明細単価税込 = RSM.Fields("原単価税込").Value.ToString
                        Else
                            明細伝票行番号 = RSM.Fields("百貨店商品コード").Value.ToString
                            明細単価コード = RSM.Fields("取引条件コード").Value.ToString
                            明細単価税抜 = RSM.Fields("小売指示売単価税抜").Value.ToString
                            明細単価税込 = RSM.Fields("原単価税抜").Value.ToString
                        End If
                    Else
                        明細伝票行番号 = RSM.Fields("伝票行番号").Value.ToString
                        明細単価コード = ""
                        明細単価税抜 = ""
                        明細単価税込 = ""
                    End If
                End If
            Loop

        Loop 'RSM.EOF

        ' Every matching row has been updated by this point. The header is updated afterwards by
        ' the caller.
        RSM.Close()

    End Sub

    '
    '   外部伝票ファイル作成処理(送信データ出力)
    '
    Private Shared Sub Ps_送信データ出力(ByVal SR As System.IO.StreamWriter, _
                                    ByVal RSH As ADODB.Recordset, _
                                    ByVal RSM As ADODB.Recordset, _
                                    ByVal 確定送信パラメータ As clsSystemStructure.確定送信, _
                                    ByVal データ種別 As String, _
                                    ByVal データ処理番号 As Integer)

        ' Receives the CSV text that CfED_CSVGenerate builds from Item and the definition, and is
        ' written to SR as one line.
        Dim LN As String = String.Empty

        ' Slots 0 to 20 are the message header: fixed strings, the two GLNs, and the per-call
        ' instance ID and timestamp, all identical on every line of one file.
        Item(0) = "1.3"                                                             'ヘッダーバージョン
        Item(1) = 確定送信パラメータ.仕入企業ＧＬＮ                                 '送信者ＩＤ
        Item(2) = "GLN"                                                             '送信者ＩＤ発行元
        Item(3) = 確定送信パラメータ.百貨店企業ＧＬＮ                               '受信者ＩＤ
        Item(4) = "GLN"                                                             '受信者ＩＤ発行元
        Item(5) = "SecondGenEDI"                                                    '標準名
        Item(6) = "2"                                                               'バージョン
        Item(7) = インスタンスＩＤ                                                  'インスタンスＩＤ
        ' Compared against the shared data type fields. A value matching neither case leaves
        ' Item(8) with whatever an earlier call stored there.
        Select Case データ種別
            Case データ種別_納品提案
                Item(8) = "Purchase_ReplenishmentProposal"                          'メッセージ種
            Case データ種別_搬入提案
                Item(8) = "Consignment_ReplenishmentProposal"                       'メッセージ種
        End Select
        Item(9) = ""                                                                '複数タイプ
        Item(10) = 作成日時                                                         '作成日時
        Item(11) = ""                                                               'マニフェスト
        Item(12) = ""                                                               'テスト区分ＩＤ
        Item(13) = ""                                                               '最終送信先ＩＤ
        ' The message ID is the instance ID with a "MSG-" prefix, so it is also the same for the
        ' whole file.
        Item(14) = "MSG-" & インスタンスＩＤ                                        'メッセージ識別ＩＤ
        Item(15) = ""                                                               '送信者ステーションアドレス
        Item(16) = ""                                                               '最終受信者ステーションアドレス
        Item(17) = ""                                                               '直接受信者ステーションアドレス
        ' The transaction count is sent as a fixed seven-zero string and is not derived from the
        ' number of lines.
        Item(18) = "0000000"                                                        '取引数
        Item(19) = ""                                                               'XML内容バージョン
        Item(20) = ""                                                               'XML構造バージョン

        ' Slots 21 to 54 come from the header row, so they repeat on every detail line of the same
        ' slip.
        Item(21) = Ps_FieldGet(RSH.Fields("百貨店企業ＧＬＮ"))                       '百貨店企業ＧＬＮ
        Item(22) = Ps_FieldGet(RSH.Fields("百貨店企業コード"))                      '百貨店企業コード
        Item(23) = Ps_FieldGet(RSH.Fields("百貨店企業名"))                          '百貨店企業名
        Item(24) = Ps_FieldGet(RSH.Fields("仕入企業ＧＬＮ"))                        '仕入企業ＧＬＮ
        Item(25) = Ps_FieldGet(RSH.Fields("仕入企業コード"))                        '仕入企業コード
        Item(26) = Ps_FieldGet(RSH.Fields("仕入企業名"))                            '仕入企業名
        Item(27) = Ps_FieldGet(RSH.Fields("納品提案番号"))                          '納品提案番号
        ' Taken from the detail row instead of the header, because format "01" can split one slip
        ' across several purchase slip numbers.
        Item(28) = Ps_FieldGet(RSM.Fields("仕入伝票番号"))                          '仕入伝票番号
        Item(29) = Ps_FieldGet(RSH.Fields("発注集約管理番号"))                      '発注集約管理番号
        Item(30) = Ps_FieldGet(RSH.Fields("出荷伝票番号"))                          '出荷伝票番号
        Item(31) = Ps_FieldGet(RSH.Fields("販売場所コード"))                        '販売場所コード
        Item(32) = Ps_FieldGet(RSH.Fields("品別番号"))                              '品別番号
        Item(33) = Ps_FieldGet(RSH.Fields("仕入区分"))                              '仕入区分
        ' Dates go through Ps_DateFieldGet and are written as yyyy-MM-dd.
        Item(34) = Ps_DateFieldGet(RSH.Fields("納入提案日"))                        '納入提案日
        Item(35) = Ps_DateFieldGet(RSH.Fields("発注希望日"))                        '発注希望日
        Item(36) = Ps_FieldGet(RSH.Fields("発注形態"))                              '発注形態
        Item(37) = Ps_FieldGet(RSH.Fields("発注メモ"))                              '発注メモ
        Item(38) = Ps_FieldGet(RSH.Fields("仕入企業事業所ＧＬＮ"))                  '仕入企業事業所ＧＬＮ
        Item(39) = Ps_FieldGet(RSH.Fields("仕入企業事業所コード"))                  '仕入企業事業所コード
        Item(40) = Ps_FieldGet(RSH.Fields("販売場所区分"))                          '販売場所区分
        Item(41) = Ps_FieldGet(RSH.Fields("店出場所コード"))                        '店出場所コード
        Item(42) = Ps_FieldGet(RSH.Fields("店出場所名"))                            '店出場所名
        Item(43) = Ps_FieldGet(RSH.Fields("納入形態"))                              '納入形態
        Item(44) = Ps_FieldGet(RSH.Fields("直接納品先ＧＬＮ"))                      '直接納品先ＧＬＮ
        Item(45) = Ps_FieldGet(RSH.Fields("直接納品場所名"))                        '直接納品場所名
        Item(46) = Ps_FieldGet(RSH.Fields("納入先ＧＬＮ"))                          '納入先ＧＬＮ
        Item(47) = Ps_FieldGet(RSH.Fields("納入先名称"))                            '納入先名称
        Item(48) = Ps_FieldGet(RSH.Fields("商品出荷元ＧＬＮ"))                      '商品出荷元ＧＬＮ
        Item(49) = Ps_FieldGet(RSH.Fields("税区分"))                                '税区分
        Item(50) = Ps_FieldGet(RSH.Fields("税率"))                                  '税率
        Item(51) = Ps_FieldGet(RSH.Fields("納品提案売価金額合計"))                  '納品提案売価金額合計
        Item(52) = Ps_FieldGet(RSH.Fields("納品提案原価金額合計"))                  '納品提案原価金額合計
        Item(53) = Ps_FieldGet(RSH.Fields("納品提案原価消費税金額合計"))            '納品提案原価消費税金額合計
        Item(54) = Ps_FieldGet(RSH.Fields("納品提案発注数量合計"))                  '納品提案発注数量合計
        ' The running number across the whole file, supplied by the caller rather than read from a
        ' column.
        Item(55) = データ処理番号                                                   'データ処理番号
        Item(56) = Ps_FieldGet(RSM.Fields("納品提案行番号"))                        '納品提案行番号
        Item(57) = Ps_FieldGet(RSM.Fields("仕入伝票行番号"))                        '仕入伝票行番号
        Item(58) = Ps_FieldGet(RSM.Fields("出荷伝票行番号"))                        '出荷伝票行番号
        Item(59) = Ps_FieldGet(RSM.Fields("百貨店商品コード"))                      '百貨店商品コード
        Item(60) = Ps_FieldGet(RSM.Fields("百貨店商品補助コード"))                  '百貨店商品補助コード
        Item(61) = Ps_FieldGet(RSM.Fields("取引条件コード"))                        '取引条件コード
        ' Padded to 14 digits by Ps_GTINFieldGet.
        Item(62) = Ps_GTINFieldGet(RSM.Fields("商品コード_ＧＴＩＮ"))               '商品コード（GTINなど）
        Item(63) = Ps_FieldGet(RSM.Fields("取引先型番"))                            '取引先型番
        Item(64) = Ps_FieldGet(RSM.Fields("取引先型番補助"))                        '取引先型番補助
        Item(65) = Ps_FieldGet(RSM.Fields("商品名称"))                              '商品名称
        Item(66) = Ps_FieldGet(RSM.Fields("商品名称半角カナ"))                      '商品名称半角カナ
        Item(67) = Ps_FieldGet(RSM.Fields("メーカーカラーコード"))                  'メーカーカラーコード
        Item(68) = Ps_FieldGet(RSM.Fields("カラー名称半角カナ"))                    'カラー名称半角カナ
        Item(69) = Ps_FieldGet(RSM.Fields("カラー名称"))                            'カラー名称
        Item(70) = Ps_FieldGet(RSM.Fields("メーカーサイズコード"))                  'メーカーサイズコード
        Item(71) = Ps_FieldGet(RSM.Fields("サイズ名称半角カナ"))                    'サイズ名称半角カナ
        Item(72) = Ps_FieldGet(RSM.Fields("サイズ名称"))                            'サイズ名称
        Item(73) = Ps_FieldGet(RSM.Fields("小売指示売単価税抜"))                    '小売指示売単価税抜
        Item(74) = Ps_FieldGet(RSM.Fields("小売指示売単価税込"))                    '小売指示売単価税込
        Item(75) = Ps_FieldGet(RSM.Fields("原単価税抜"))                            '原単価税抜
        Item(76) = Ps_FieldGet(RSM.Fields("原単価税込"))                            '原単価税込
        Item(77) = Ps_FieldGet(RSM.Fields("発注単位数"))                            '発注単位数
        Item(78) = Ps_FieldGet(RSM.Fields("発注単位入数"))                          '発注単位入数
        Item(79) = Ps_FieldGet(RSM.Fields("納品提案数量"))                          '納品提案数量
        Item(80) = Ps_FieldGet(RSM.Fields("取引先在庫数量"))                        '取引先在庫数量

        ' 81 is the number of entries in Item and 送信CSV定義, indexes 0 to 80.
        clsCommonUtil.CfED_CSVGenerate(Item, 送信CSV定義, 81, LN)

        SR.WriteLine(LN)

    End Sub

    ''' <summary>
    ''' Returns the field value as text. A Null value yields "", because the string form of DBNull
    ''' is empty.
    ''' </summary>
    Private Shared Function Ps_FieldGet(ByVal Col As ADODB.Field) As String

        Ps_FieldGet = IIf(IsDBNull(Col), "", Col.Value.ToString)

    End Function

    ''' <summary>
    ''' Null gives "". Any other value is formatted as yyyy-MM-dd, with time of day dropped.
    ''' </summary>
    Private Shared Function Ps_DateFieldGet(ByVal Col As ADODB.Field) As String

        If IsDBNull(Col.Value) Then
            Ps_DateFieldGet = ""
        Else
            Ps_DateFieldGet = Format(Col.Value, "yyyy-MM-dd")
        End If

    End Function

    ''' <summary>
    ''' Null or empty gives "". Otherwise the value is converted with CDec and zero-padded to 14
    ''' digits, so 12345 becomes 00000000012345. A value CDec cannot convert throws.
    ''' </summary>
    Private Shared Function Ps_GTINFieldGet(ByVal Col As ADODB.Field) As String

        If IsDBNull(Col.Value) OrElse Col.Value.ToString() = "" Then
            Ps_GTINFieldGet = ""
        Else
            Ps_GTINFieldGet = Format(CDec(Col.Value), "00000000000000")
        End If

    End Function

    ''' <summary>
    ''' Sets ItemNo to index plus one, the item name and the type for all 81 entries, and clears
    ''' each Item slot to "". Type Q is given to the memo, model number, product, color and size
    ''' fields and X to the rest; CfED_CSVGenerate decides how each type is rendered.
    ''' </summary>
    Private Shared Sub Ps_MakeItemDefault(ByRef Item() As Object, _
                                        ByRef csvStructure() As clsCommonUtil.outCsvFileMakeType)
        '
        '----- ＣＳＶ項目定義 -----
        '
        csvStructure(0).ItemNo = 1
        csvStructure(0).ItemName = "ヘッダーバージョン"
        csvStructure(0).ItemType = "X"
        Item(0) = ""

        csvStructure(1).ItemNo = 2
        csvStructure(1).ItemName = "送信者ＩＤ"
        csvStructure(1).ItemType = "X"
        Item(1) = ""

        csvStructure(2).ItemNo = 3
        csvStructure(2).ItemName = "送信者ＩＤ発行元"
        csvStructure(2).ItemType = "X"
        Item(2) = ""

        csvStructure(3).ItemNo = 4
        csvStructure(3).ItemName = "受信者ＩＤ"
        csvStructure(3).ItemType = "X"
        Item(3) = ""

        csvStructure(4).ItemNo = 5
        csvStructure(4).ItemName = "受信者ＩＤ発行元"
        csvStructure(4).ItemType = "X"
        Item(4) = ""

        csvStructure(5).ItemNo = 6
        csvStructure(5).ItemName = "標準名"
        csvStructure(5).ItemType = "X"
        Item(5) = ""

        csvStructure(6).ItemNo = 7
        csvStructure(6).ItemName = "バージョン"
        csvStructure(6).ItemType = "X"
        Item(6) = ""

        csvStructure(7).ItemNo = 8
        csvStructure(7).ItemName = "インスタンスＩＤ"
        csvStructure(7).ItemType = "X"
        Item(7) = ""

        csvStructure(8).ItemNo = 9
        csvStructure(8).ItemName = "メッセージ種"
        csvStructure(8).ItemType = "X"
        Item(8) = ""

        csvStructure(9).ItemNo = 10
        csvStructure(9).ItemName = "複数タイプ"
        csvStructure(9).ItemType = "X"
        Item(9) = ""

        csvStructure(10).ItemNo = 11
        csvStructure(10).ItemName = "作成日時"
        csvStructure(10).ItemType = "X"
        Item(10) = ""

        csvStructure(11).ItemNo = 12
        csvStructure(11).ItemName = "マニフェスト"
        csvStructure(11).ItemType = "X"
        Item(11) = ""

        csvStructure(12).ItemNo = 13
        csvStructure(12).ItemName = "テスト区分ＩＤ"
        csvStructure(12).ItemType = "X"
        Item(12) = ""

        csvStructure(13).ItemNo = 14
        csvStructure(13).ItemName = "最終送信先ＩＤ"
        csvStructure(13).ItemType = "X"
        Item(13) = ""

        csvStructure(14).ItemNo = 15
        csvStructure(14).ItemName = "メッセージ識別ＩＤ"
        csvStructure(14).ItemType = "X"
        Item(14) = ""

        csvStructure(15).ItemNo = 16
        csvStructure(15).ItemName = "送信者ステーションアドレス"
        csvStructure(15).ItemType = "X"
        Item(15) = ""

        csvStructure(16).ItemNo = 17
        csvStructure(16).ItemName = "最終受信者ステーションアドレス"
        csvStructure(16).ItemType = "X"
        Item(16) = ""

        csvStructure(17).ItemNo = 18
        csvStructure(17).ItemName = "直接受信者ステーションアドレス"
        csvStructure(17).ItemType = "X"
        Item(17) = ""

        csvStructure(18).ItemNo = 19
        csvStructure(18).ItemName = "取引数"
        csvStructure(18).ItemType = "X"
        Item(18) = ""

        csvStructure(19).ItemNo = 20
        csvStructure(19).ItemName = "XML内容バージョン"
        csvStructure(19).ItemType = "X"
        Item(19) = ""

        csvStructure(20).ItemNo = 21
        csvStructure(20).ItemName = "XML構造バージョン"
        csvStructure(20).ItemType = "X"
        Item(20) = ""

        csvStructure(21).ItemNo = 22
        csvStructure(21).ItemName = "百貨店企業ＧＬＮ"
        csvStructure(21).ItemType = "X"
        Item(21) = ""

        csvStructure(22).ItemNo = 23
        csvStructure(22).ItemName = "百貨店企業コード"
        csvStructure(22).ItemType = "X"
        Item(22) = ""

        csvStructure(23).ItemNo = 24
        csvStructure(23).ItemName = "百貨店企業名"
        csvStructure(23).ItemType = "X"
        Item(23) = ""

        csvStructure(24).ItemNo = 25
        csvStructure(24).ItemName = "仕入企業ＧＬＮ"
        csvStructure(24).ItemType = "X"
        Item(24) = ""

        csvStructure(25).ItemNo = 26
        csvStructure(25).ItemName = "仕入企業コード"
        csvStructure(25).ItemType = "X"
        Item(25) = ""

        csvStructure(26).ItemNo = 27
        csvStructure(26).ItemName = "仕入企業名"
        csvStructure(26).ItemType = "X"
        Item(26) = ""

        csvStructure(27).ItemNo = 28
        csvStructure(27).ItemName = "納品提案番号"
        csvStructure(27).ItemType = "X"
        Item(27) = ""

        csvStructure(28).ItemNo = 29
        csvStructure(28).ItemName = "仕入伝票番号"
        csvStructure(28).ItemType = "X"
        Item(28) = ""

        csvStructure(29).ItemNo = 30
        csvStructure(29).ItemName = "発注集約管理番号"
        csvStructure(29).ItemType = "X"
        Item(29) = ""

        csvStructure(30).ItemNo = 31
        csvStructure(30).ItemName = "出荷伝票番号"
        csvStructure(30).ItemType = "X"
        Item(30) = ""

        csvStructure(31).ItemNo = 32
        csvStructure(31).ItemName = "販売場所コード"
        csvStructure(31).ItemType = "X"
        Item(31) = ""

        csvStructure(32).ItemNo = 33
        csvStructure(32).ItemName = "品別番号"
        csvStructure(32).ItemType = "X"
        Item(32) = ""

        csvStructure(33).ItemNo = 34
        csvStructure(33).ItemName = "仕入区分"
        csvStructure(33).ItemType = "X"
        Item(33) = ""

        csvStructure(34).ItemNo = 35
        csvStructure(34).ItemName = "納入提案日"
        csvStructure(34).ItemType = "X"
        Item(34) = ""

        csvStructure(35).ItemNo = 36
        csvStructure(35).ItemName = "発注希望日"
        csvStructure(35).ItemType = "X"
        Item(35) = ""

        csvStructure(36).ItemNo = 37
        csvStructure(36).ItemName = "発注形態"
        csvStructure(36).ItemType = "X"
        Item(36) = ""

        csvStructure(37).ItemNo = 38
        csvStructure(37).ItemName = "発注メモ"
        ' First entry of type Q. The Q entries continue from index 63 to 72.
        csvStructure(37).ItemType = "Q"
        Item(37) = ""

        csvStructure(38).ItemNo = 39
        csvStructure(38).ItemName = "仕入企業事業所ＧＬＮ"
        csvStructure(38).ItemType = "X"
        Item(38) = ""

        csvStructure(39).ItemNo = 40
        csvStructure(39).ItemName = "仕入企業事業所コード"
        csvStructure(39).ItemType = "X"
        Item(39) = ""

        csvStructure(40).ItemNo = 41
        csvStructure(40).ItemName = "販売場所区分"
        csvStructure(40).ItemType = "X"
        Item(40) = ""

        csvStructure(41).ItemNo = 42
        csvStructure(41).ItemName = "店出場所コード"
        csvStructure(41).ItemType = "X"
        Item(41) = ""

        csvStructure(42).ItemNo = 43
        csvStructure(42).ItemName = "店出場所名"
        csvStructure(42).ItemType = "X"
        Item(42) = ""

        csvStructure(43).ItemNo = 44
        csvStructure(43).ItemName = "納入形態"
        csvStructure(43).ItemType = "X"
        Item(43) = ""

        csvStructure(44).ItemNo = 45
        csvStructure(44).ItemName = "直接納品先ＧＬＮ"
        csvStructure(44).ItemType = "X"
        Item(44) = ""

        csvStructure(45).ItemNo = 46
        csvStructure(45).ItemName = "直接納品場所名"
        csvStructure(45).ItemType = "X"
        Item(45) = ""

        csvStructure(46).ItemNo = 47
        csvStructure(46).ItemName = "納入先ＧＬＮ"
        csvStructure(46).ItemType = "X"
        Item(46) = ""

        csvStructure(47).ItemNo = 48
        csvStructure(47).ItemName = "納入先名称"
        csvStructure(47).ItemType = "X"
        Item(47) = ""

        csvStructure(48).ItemNo = 49
        csvStructure(48).ItemName = "商品出荷元ＧＬＮ"
        csvStructure(48).ItemType = "X"
        Item(48) = ""

        csvStructure(49).ItemNo = 50
        csvStructure(49).ItemName = "税区分"
        csvStructure(49).ItemType = "X"
        Item(49) = ""

        csvStructure(50).ItemNo = 51
        csvStructure(50).ItemName = "税率"
        csvStructure(50).ItemType = "X"
        Item(50) = ""

        csvStructure(51).ItemNo = 52
        csvStructure(51).ItemName = "納品提案売価金額合計"
        csvStructure(51).ItemType = "X"
        Item(51) = ""

        csvStructure(52).ItemNo = 53
        csvStructure(52).ItemName = "納品提案原価金額合計"
        csvStructure(52).ItemType = "X"
        Item(52) = ""

        csvStructure(53).ItemNo = 54
        csvStructure(53).ItemName = "納品提案原価消費税金額合計"
        csvStructure(53).ItemType = "X"
        Item(53) = ""

        csvStructure(54).ItemNo = 55
        csvStructure(54).ItemName = "納品提案発注数量合計"
        csvStructure(54).ItemType = "X"
        Item(54) = ""

        csvStructure(55).ItemNo = 56
        csvStructure(55).ItemName = "データ処理番号"
        csvStructure(55).ItemType = "X"
        Item(55) = ""

        csvStructure(56).ItemNo = 57
        csvStructure(56).ItemName = "納品提案行番号"
        csvStructure(56).ItemType = "X"
        Item(56) = ""

        csvStructure(57).ItemNo = 58
        csvStructure(57).ItemName = "仕入伝票行番号"
        csvStructure(57).ItemType = "X"
        Item(57) = ""

        csvStructure(58).ItemNo = 59
        csvStructure(58).ItemName = "出荷伝票行番号"
        csvStructure(58).ItemType = "X"
        Item(58) = ""

        csvStructure(59).ItemNo = 60
        csvStructure(59).ItemName = "百貨店商品コード"
        csvStructure(59).ItemType = "X"
        Item(59) = ""

        csvStructure(60).ItemNo = 61
        csvStructure(60).ItemName = "百貨店商品補助コード"
        csvStructure(60).ItemType = "X"
        Item(60) = ""

        csvStructure(61).ItemNo = 62
        csvStructure(61).ItemName = "取引条件コード"
        csvStructure(61).ItemType = "X"
        Item(61) = ""

        csvStructure(62).ItemNo = 63
        csvStructure(62).ItemName = "商品コード（GTINなど）"
        csvStructure(62).ItemType = "X"
        Item(62) = ""

        csvStructure(63).ItemNo = 64
        csvStructure(63).ItemName = "取引先型番"
        csvStructure(63).ItemType = "Q"
        Item(63) = ""

        csvStructure(64).ItemNo = 65
        csvStructure(64).ItemName = "取引先型番補助"
        csvStructure(64).ItemType = "Q"
        Item(64) = ""

        csvStructure(65).ItemNo = 66
        csvStructure(65).ItemName = "商品名称"
        csvStructure(65).ItemType = "Q"
        Item(65) = ""

        csvStructure(66).ItemNo = 67
        csvStructure(66).ItemName = "商品名称半角カナ"
        csvStructure(66).ItemType = "Q"
        Item(66) = ""

        csvStructure(67).ItemNo = 68
        csvStructure(67).ItemName = "メーカーカラーコード"
        csvStructure(67).ItemType = "Q"
        Item(67) = ""

        csvStructure(68).ItemNo = 69
        csvStructure(68).ItemName = "カラー名称半角カナ"
        csvStructure(68).ItemType = "Q"
        Item(68) = ""

        csvStructure(69).ItemNo = 70
        csvStructure(69).ItemName = "カラー名称"
        csvStructure(69).ItemType = "Q"
        Item(69) = ""

        csvStructure(70).ItemNo = 71
        csvStructure(70).ItemName = "メーカーサイズコード"
        csvStructure(70).ItemType = "Q"
        Item(70) = ""

        csvStructure(71).ItemNo = 72
        csvStructure(71).ItemName = "サイズ名称半角カナ"
        csvStructure(71).ItemType = "Q"
        Item(71) = ""

        csvStructure(72).ItemNo = 73
        csvStructure(72).ItemName = "サイズ名称"
        csvStructure(72).ItemType = "Q"
        Item(72) = ""

        csvStructure(73).ItemNo = 74
        csvStructure(73).ItemName = "小売指示売単価税抜"
        csvStructure(73).ItemType = "X"
        Item(73) = ""

        csvStructure(74).ItemNo = 75
        csvStructure(74).ItemName = "小売指示売単価税込"
        csvStructure(74).ItemType = "X"
        Item(74) = ""

        csvStructure(75).ItemNo = 76
        csvStructure(75).ItemName = "原単価税抜"
        csvStructure(75).ItemType = "X"
        Item(75) = ""

        csvStructure(76).ItemNo = 77
        csvStructure(76).ItemName = "原単価税込"
        csvStructure(76).ItemType = "X"
        Item(76) = ""

        csvStructure(77).ItemNo = 78
        csvStructure(77).ItemName = "発注単位数"
        csvStructure(77).ItemType = "X"
        Item(77) = ""

        csvStructure(78).ItemNo = 79
        csvStructure(78).ItemName = "発注単位入数"
        csvStructure(78).ItemType = "X"
        Item(78) = ""

        csvStructure(79).ItemNo = 80
        csvStructure(79).ItemName = "納品提案数量"
        csvStructure(79).ItemType = "X"
        Item(79) = ""

        ' The last entry, ItemNo 81, matches the count 81 passed to CfED_CSVGenerate.
        csvStructure(80).ItemNo = 81
        csvStructure(80).ItemName = "取引先在庫数量"
        csvStructure(80).ItemType = "X"
        Item(80) = ""

    End Sub

    ''' <summary>
    ''' Inserts or updates one row of 送受信ログ on its own connection, outside the caller's transaction.
    ''' The row is found by 送受信区分, both GLNs, the timestamp to the second and SeqNo.
    ''' </summary>
    Private Shared Sub Ps_送信ログ出力(ByVal ログ As ログ構造体)

        Dim SQL As New System.Text.StringBuilder
        Dim RS As String = String.Empty
        Dim CN As New ADODB.Connection
        Dim RST As New ADODB.Recordset

        SQL.Append("SELECT * FROM 送受信ログ ")
        SQL.Append("WHERE 送受信区分       = '" & Pf_SQL文字列(ログ.送受信区分) & "' AND ")
        SQL.Append("      百貨店企業ＧＬＮ = '" & Pf_SQL文字列(ログ.百貨店企業ＧＬＮ) & "' AND ")
        SQL.Append("      仕入企業ＧＬＮ   = '" & Pf_SQL文字列(ログ.仕入企業ＧＬＮ) & "' AND ")
        ' The timestamp is written as a #-delimited literal formatted to the second, the same
        ' precision the row is stored and matched with.
        SQL.Append("      日時             = #" & Format(ログ.日時, "yyyy/MM/dd HH:mm:ss") & "# AND ")
        SQL.Append("      SeqNo            =  " & ログ.SeqNo)

        RS = SQL.ToString()

        CN.Open(clsAppConfig.GetDB接続文字列)
        RST.Open(RS, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        ' No row means a new entry is added with the key fields. An existing row keeps its key and
        ' gets only the data type, count, status and error text overwritten.
        If RST.EOF Then
            RST.AddNew()
            RST.Fields("送受信区分").Value = ログ.送受信区分
            RST.Fields("百貨店企業ＧＬＮ").Value = ログ.百貨店企業ＧＬＮ
            RST.Fields("仕入企業ＧＬＮ").Value = ログ.仕入企業ＧＬＮ
            RST.Fields("日時").Value = ログ.日時
            RST.Fields("SeqNo").Value = ログ.SeqNo
            RST.Fields("データ種別").Value = ログ.データ種別
            RST.Fields("件数").Value = ログ.件数
            RST.Fields("状況").Value = ログ.状況
            ' Error text is limited to 255 characters. A 300-character message keeps its first
            ' 255, and a shorter one is stored whole.
            If ログ.エラー内容.Length <= 255 Then
                RST.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, ログ.エラー内容.Length)
            Else
                RST.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, 255)
            End If
        Else
            RST.Fields("データ種別").Value = ログ.データ種別
            RST.Fields("件数").Value = ログ.件数
            RST.Fields("状況").Value = ログ.状況
            If ログ.エラー内容.Length <= 255 Then
                RST.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, ログ.エラー内容.Length)
            Else
                RST.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, 255)
            End If
        End If

        ' Committed immediately on this separate connection, so it does not depend on the caller's
        ' commit or rollback.
        RST.Update()
        CN.Close()


    End Sub

    ''' <summary>
    ''' One 送受信ログ row. KakuteiRun fills the fixed fields once and sets the timestamp, SeqNo, data
    ''' type, count, status and error text for each pass.
    ''' </summary>
    Private Structure ログ構造体
        Dim 送受信区分 As String
        Dim 百貨店企業ＧＬＮ As String
        Dim 仕入企業ＧＬＮ As String
        Dim 日時 As Date
        Dim SeqNo As Long
        Dim データ種別 As String
        Dim 件数 As Long
        Dim 状況 As String
        Dim エラー内容 As String
    End Structure

    ''' <summary>
    ''' Carries the send arguments and the result between the UI thread and the worker thread
    ''' through shared fields, so only one send can be in progress at a time.
    ''' </summary>
    Private Class SendRequestCl
        Public Shared param1 As String
        Public Shared param2 As String
        Public Shared ret As ResultInfo

        Public Shared Sub SendRequest(ByVal obj As Object)
            ' The thread argument must be a String for DirectCast. The result is stored in ret,
            ' which KakuteiRun reads after Join.
            ret = New TransferDocument().SendRequest(DirectCast(obj, String), param1, param2)
        End Sub

    End Class


#End Region


End Class
