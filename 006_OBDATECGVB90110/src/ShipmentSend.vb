' Confirms the slips chosen by the caller and sends them as CSV files through the transfer agent,
' running under a progress form. KakuteiRun loads settings and department store master values into
' shared fields, then calls Pf_入荷予定確定 twice on one ADO connection, each call in its own
' transaction: first for 仕入区分 01 and 02, then for every other value. Each pass marks headers
' confirmed, fills shipping numbers and dates, numbers purchase slips through Ps_仕入伝票番号発番 and
' writes one CSV row per detail line through Ps_送信データ出力. A returned file path triggers a send
' request on a worker thread. The return code decides commit or rollback and is logged by
' Ps_送信ログ出力. The shared fields carry state between these routines, so the routines rely on
' KakuteiRun setting those fields in this order.
Imports System.IO
Imports System.Text
Imports System.Threading
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.CommonProc.clsCommonUtil
Imports lanrinia.jallator.agent.batch

Public Class ShipmentSend

    ''' <summary>
    ''' Count of CSV rows written during the current pass. Pf_入荷予定確定 resets it to zero at its start,
    ''' and KakuteiRun copies it into the log row after the send, so it never spans both passes.
    ''' </summary>
    Private Shared 出力件数 As Long
    ''' <summary>
    ''' Caller's selection, set by Kakutei before the progress form runs. KakuteiRun and the
    ''' per-pass routines read the GLNs and the 伝票番号 array from it.
    ''' </summary>
    Private Shared 確定送信パラメータ As OBDATEC.FW.SystemInfo.clsSystemStructure.確定送信
    Private Shared 状況画面 As frmProgress
    ''' <summary>
    ''' The settings from here down are loaded once per run near the top of KakuteiRun and then read
    ''' by the helper routines, so none of those routines may run before that loading step.
    ''' </summary>
    Private Shared 送受信_送信フォルダ As String = String.Empty
    Private Shared データ種別_入荷予定 As String = String.Empty
    Private Shared データ種別_搬入予定 As String = String.Empty

    Private Shared 入荷予定バージョン As String = String.Empty
    Private Shared 搬入予定バージョン As String = String.Empty
    ''' <summary>
    ''' 伝票形式 drives slip numbering. "03" skips numbering and skips loading 伝票最大行数 and 伝票行集約方法. "02"
    ''' reuses the header's 伝票番号. "01" fetches numbers from Cf_仕入伝票番号取得 and splits after 伝票最大行数
    ''' lines.
    ''' </summary>
    Private Shared 伝票形式 As String = String.Empty
    Private Shared 伝票最大行数 As Integer = 0
    Private Shared 伝票行集約方法 As String = String.Empty
    Private Shared 仕入企業事業所コード As String = String.Empty

    ''' <summary>
    ''' Both are rebuilt at the start of each pass, so every CSV row of one file shares the same
    ''' instance ID and creation time. The ID has the form &lt;data type&gt;_&lt;supplier
    ''' GLN&gt;_&lt;yyyyMMddHHmmss&gt;.
    ''' </summary>
    Private Shared インスタンスＩＤ As String = String.Empty
    Private Shared 作成日時 As String = String.Empty

    ''' <summary>
    ''' Column definitions and the value buffer for one CSV row, 70 entries each (indices 0 to 69).
    ''' Index n of Item is written under definition n, and the buffer is overwritten for every
    ''' detail row.
    ''' </summary>
    Private Shared 送信CSV定義(69) As clsCommonUtil.outCsvFileMakeType
    Private Shared Item(69) As Object
    ''' <summary>
    ''' Values for one row of the 送受信ログ table, written by Ps_送信ログ出力.
    ''' </summary>
    Private Structure ログ構造体
        Dim 送受信区分 As String
        Dim 百貨店企業ＧＬＮ As String
        Dim 仕入企業ＧＬＮ As String
        Dim 日時 As DateTime
        Dim SeqNo As Long
        Dim データ種別 As String
        Dim 件数 As Long
        Dim 状況 As String
        Dim エラー内容 As String
    End Structure

    ''' <summary>
    ''' A thread start accepts a single object, so the data type travels as that argument while the
    ''' GLN, slip number and result pass through shared fields. KakuteiRun sets param1 and param2
    ''' before starting the thread and reads ret only after the thread has finished.
    ''' </summary>
    Private Class SendRequestCl
        Public Shared param1 As String
        Public Shared param2 As String
        Public Shared ret As ResultInfo
        Public Shared Sub SendRequest(ByVal obj As Object)
            ret = New TransferDocument().SendRequest(DirectCast(obj, String), param1, param2)
        End Sub
    End Class

    '=================================================================================================================
    ' [機能] 確定送信処理
    '=================================================================================================================
    Public Shared Sub Kakutei(ByVal param As OBDATEC.FW.SystemInfo.clsSystemStructure.確定送信)
        確定送信パラメータ = param

        状況画面 = New frmProgress(AddressOf KakuteiRun)
        状況画面.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs the whole confirmation inside the progress form: settings load, the 入荷予定 pass under one
    ''' transaction, the 搬入予定 pass under a second, then a single summary message. A pass that
    ''' produced no file commits without sending. Otherwise the pass commits only when the agent
    ''' answers A000 and rolls back on any other code.
    ''' </summary>
    Public Shared Sub KakuteiRun()
        Dim CN As New ADODB.Connection
        Dim 仕入伝票番号 As String = String.Empty
        Dim ログデータ As ログ構造体
        ' One logger instance records every agent request and reply in this run; its kind and
        ' screen name are set once below.
        Dim OL As New OBDATEC.FW.Logger.clsLogWriter     '### 20150512 EDIログ対応 ADD

        '通信可否フラグ #$20180410 課題No.121 ADD START
        Dim 通信可否 As Boolean = False
        ' 送信処理失敗 is set when either pass gets a code other than A000, and 送信結果不明 only for A110.
        ' The flags accumulate across both passes and choose the final message.
        Dim 送信処理失敗 As Boolean = False
        Dim 送信結果不明 As Boolean = False
        '通信可否フラグ #$20180410 課題No.121 ADD END

        Try
            ログデータ.送受信区分 = "2"
            ログデータ.百貨店企業ＧＬＮ = 確定送信パラメータ.百貨店企業ＧＬＮ
            ログデータ.仕入企業ＧＬＮ = 確定送信パラメータ.仕入企業ＧＬＮ
            ログデータ.件数 = 0
            ログデータ.状況 = ""
            ログデータ.エラー内容 = ""

            OL.LogKind = "EDI通信"             '### 20150512 EDIログ対応 ADD
            OL.ScreenNm = "入荷（搬入）予定確定送信" '### 20150512 EDIログ対応 ADD

            ' Both passes share this connection. A transaction opens here for the first pass, and
            ' every branch below ends it before the second BeginTrans.
            CN.Open(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列)
            CN.BeginTrans()

            送受信_送信フォルダ = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("送受信", "送信フォルダ", CN)
            データ種別_入荷予定 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "入荷予定_伝票", CN)
            データ種別_搬入予定 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "搬入予定_伝票", CN)

            入荷予定バージョン = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "入荷予定_伝票_バージョン")
            搬入予定バージョン = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "搬入予定_伝票_バージョン")
            伝票形式 = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "伝票形式")

            ' For form "03" the row limit and aggregation method are not read, because Ps_仕入伝票番号発番
            ' is never called for that form. CInt here needs the master value to be numeric.
            If 伝票形式 <> "03" Then
                伝票最大行数 = CInt(Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "伝票最大行数"))
                伝票行集約方法 = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "伝票行集約方法")
            End If

            ' Only the first row's office code is used. It is passed to Cf_仕入伝票番号取得 when form "01"
            ' needs new slip numbers.
            Dim tbl As DataTable = OBDATEC.FW.SystemInfo.clsAppConfig.Get仕入企業テーブル
            仕入企業事業所コード = tbl.Rows(0).Item("仕入企業事業所コード").ToString
            tbl.Dispose()

            ' Fills the column definitions and blanks the value buffer; this must happen before
            ' any pass writes CSV rows.
            Ps_MakeItemDefault(Item, 送信CSV定義)

            状況画面.Lbl_状況.Text = "入荷予定データ確定中"
            状況画面.Refresh()

            '入荷予定データ確定（仕入区分が01、02の場合）
            仕入伝票番号 = Pf_入荷予定確定(CN, "入荷予定", 確定送信パラメータ, 状況画面)
            ' An empty return means no file was written, either because no slip matched or because
            ' no message version is configured. The header and detail updates are then committed
            ' without contacting the agent.
            If 仕入伝票番号 = "" Then
                CN.CommitTrans()
            Else

                '通信可否フラグ #$20180410 課題No.121 ADD START
                通信可否 = True

                状況画面.Lbl_状況.Text = "入荷予定データ送信中"
                状況画面.Refresh()

                '### 20150512 EDIログ対応 ADD---S
                OL.IsErr = False
                ' The request entry names the department store GLN; the reply entry below carries
                ' the agent's message.
                OL.LogMsg = "トランスレータエージェントに入荷予定送信依頼(" & 確定送信パラメータ.百貨店企業ＧＬＮ & ")"
                OL.LogInfo = ""
                OL.ExecOnlineLog()
                '### 20150512 EDIログ対応 ADD---E

                'エージェントに対し送信要求 #$20180410 課題No.121 修正
                SendRequestCl.param1 = 確定送信パラメータ.百貨店企業ＧＬＮ
                SendRequestCl.param2 = 仕入伝票番号

                ' The request runs on a worker thread while this thread waits in 100 ms slices and
                ' pumps window messages, so the progress form keeps repainting during a slow
                ' reply.
                Dim t1 As New Threading.Thread(AddressOf SendRequestCl.SendRequest)
                t1.Start(データ種別_入荷予定)
                Do While Not t1.Join(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
                ' Read only after Join returned True, so the worker's assignment to the shared
                ' result is complete.
                Dim ret As ResultInfo = SendRequestCl.ret

                '### 20150512 EDIログ対応 ADD---S
                OL.IsErr = False
                OL.LogMsg = "トランスレータエージェントより返答"
                ' The agent's message is logged for success and failure alike.
                OL.LogInfo = ret.ErrorMessage
                OL.ExecOnlineLog()
                '### 20150512 EDIログ対応 ADD---E

                If ret.ReturnCode = "A000" Then
                    ' A000 is the only code treated as success. Any other code rolls back the
                    ' pass's status, date and numbering updates, and A110 is also marked as an
                    ' uncertain outcome that gets its own message.
                    CN.CommitTrans()
                Else
                    送信処理失敗 = True
                    CN.RollbackTrans()
                    If ret.ReturnCode = "A110" Then
                        送信結果不明 = True
                    End If
                End If

                'ログ情報の更新
                ログデータ.日時 = Now
                ログデータ.SeqNo = 1
                ログデータ.データ種別 = "入荷予定"
                ログデータ.件数 = 出力件数
                ログデータ.状況 = ret.ReturnCode
                ログデータ.エラー内容 = ret.ErrorMessage
                ' The log row uses SeqNo 1 for this pass and 2 for the next, with the current time
                ' as part of its key.
                Ps_送信ログ出力(ログデータ)
            End If

            ' Starts the second pass's transaction; every branch above has already committed or
            ' rolled back the first pass's transaction.
            CN.BeginTrans()

            状況画面.Lbl_状況.Text = "搬入予定データ確定中"
            状況画面.Refresh()

            '搬入予定データ確定（仕入区分が01、02以外の場合）
            仕入伝票番号 = Pf_入荷予定確定(CN, "搬入予定", 確定送信パラメータ, 状況画面)
            ' Same handling as the first pass, applied to slips whose 仕入区分 is not 01 or 02.
            If 仕入伝票番号 = "" Then
                CN.CommitTrans()
            Else

                '通信可否フラグ #$20180410 課題No.121 ADD START
                通信可否 = True

                状況画面.Lbl_状況.Text = "搬入予定データ送信中"
                状況画面.Refresh()

                '### 20150512 EDIログ対応 ADD---S
                OL.IsErr = False
                OL.LogMsg = "トランスレータエージェントに搬入予定送信依頼(" & 確定送信パラメータ.百貨店企業ＧＬＮ & ")"
                OL.LogInfo = ""
                OL.ExecOnlineLog()
                '### 20150512 EDIログ対応 ADD---E

                'エージェントに対し送信要求 #$20180410 課題No.121 修正
                SendRequestCl.param1 = 確定送信パラメータ.百貨店企業ＧＬＮ
                SendRequestCl.param2 = 仕入伝票番号

                Dim t1 As New Threading.Thread(AddressOf SendRequestCl.SendRequest)
                t1.Start(データ種別_搬入予定)
                Do While Not t1.Join(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
                Dim ret As ResultInfo = SendRequestCl.ret

                '### 20150512 EDIログ対応 ADD---S
                OL.IsErr = False
                OL.LogMsg = "トランスレータエージェントより返答"
                OL.LogInfo = ret.ErrorMessage
                OL.ExecOnlineLog()
                '### 20150512 EDIログ対応 ADD---E

                If ret.ReturnCode = "A000" Then
                    CN.CommitTrans()
                Else
                    送信処理失敗 = True
                    CN.RollbackTrans()
                    If ret.ReturnCode = "A110" Then
                        送信結果不明 = True
                    End If
                End If

                'ログ情報の更新
                ログデータ.日時 = Now
                ログデータ.SeqNo = 2
                ログデータ.データ種別 = "搬入予定"
                ログデータ.件数 = 出力件数
                ログデータ.状況 = ret.ReturnCode
                ログデータ.エラー内容 = ret.ErrorMessage
                Ps_送信ログ出力(ログデータ)
            End If

            ' Closing here means the summary dialogs below run with no connection open.
            CN.Close()
            状況画面.TopMost = False

            ' Message priority: if no pass sent anything, a plain completion message appears.
            ' Otherwise an A110 in either pass gives rE2041, any other failure gives rE2025, and
            ' the completion-with-send message appears only when every send returned A000.
            ' Example: first pass A000, second pass A110 gives rE2041.
            If 通信可否 = True Then
                If 送信処理失敗 = True Then
                    If 送信結果不明 = True Then
                        MsgBox("rE2041：送信処理に失敗した可能性があります。" & vbCrLf & "このままの状態でデータセンターへ連絡し、データの送信状況を確認してください。", _
                               MsgBoxStyle.Critical, _
                               "送信エラー")
                    Else
                        MsgBox("rE2025：送信が失敗しました。【送受信状況】画面にてエラー内容を確認し、再度確定を行なって下さい。", _
                               MsgBoxStyle.Critical, _
                               "送信エラー")
                    End If
                Else
                    MsgBox("rI1024：確定・送信が完了しました。", MsgBoxStyle.Information, "確定送信完了")
                End If
            Else
                MsgBox("rI1005：確定処理が終了しました。", MsgBoxStyle.Information, "確定完了")
            End If

            状況画面.Close()

        Catch ex As System.Exception
            状況画面.TopMost = False

            ' The rollback is wrapped because the failure may have come before BeginTrans or after
            ' a commit, when no transaction is open and RollbackTrans itself raises; that second
            ' error is discarded.
            Try
                CN.RollbackTrans()
            Catch ex_r As System.Exception

            End Try

            ' Close only when open, since the exception may have come from CN.Open itself.
            If CN.State <> ADODB.ObjectStateEnum.adStateClosed Then
                CN.Close()
            End If

            状況画面.CsShowExceptionMessage(ex)
            状況画面.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads one column of the department store master for the given GLN and returns an empty
    ''' string when no row matches or the value is NULL. The column name goes into the SQL as
    ''' written, while the GLN is quoted with single quotes doubled. Only the first matching row is
    ''' read.
    ''' </summary>
    Private Shared Function Pf_百貨店企業マスタ取得(ByVal CN As ADODB.Connection, ByVal 百貨店企業ＧＬＮ As String, ByVal 項目 As String) As String
        Dim SQL As New StringBuilder
        Dim strSQL As String = String.Empty
        Dim RS As New ADODB.Recordset
        Dim retdat As String = String.Empty
        SQL.Append("SELECT " & 項目 & " FROM 百貨店企業マスタ WHERE 百貨店企業ＧＬＮ = '" & Replace(百貨店企業ＧＬＮ, "'", "''") & "'")

        strSQL = SQL.ToString
        RS.Open(strSQL, CN, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)

        If Not RS.EOF Then
            retdat = IIf(IsDBNull(RS.Fields(項目).Value), "", RS.Fields(項目).Value)
        Else
            retdat = ""
        End If
        RS.Close()

        Return retdat
    End Function

    ''' <summary>
    ''' Runs one pass for 区分 "入荷予定" (仕入区分 01 or 02) or "搬入予定" (any other 仕入区分). For each selected
    ''' slip it updates the header and its details in place and assigns purchase slip numbers unless
    ''' the form is "03". When a message version is configured it also appends one CSV row per
    ''' detail line. Returns the CSV path, or an empty string when no file was opened. All changes
    ''' run on the caller's connection and transaction.
    ''' </summary>
    Private Shared Function Pf_入荷予定確定(ByVal CN As ADODB.Connection, ByVal 区分 As String, ByVal 確定送信パラメータ As OBDATEC.FW.SystemInfo.clsSystemStructure.確定送信, ByRef 状況画面 As frmProgress) As String
        Dim SQL As New StringBuilder
        Dim strSQL As String = String.Empty
        Dim RSh As New ADODB.Recordset
        Dim RSM As New ADODB.Recordset
        Dim 除外条件 As String = String.Empty
        Dim 送信番号 As String = String.Empty
        Dim CmlVersion As String = String.Empty
        Dim SendFileName As String = ""
        Dim I As Integer

        Dim SW As System.IO.StreamWriter = Nothing

        状況画面.pgb_進行状況.Value = 0
        出力件数 = 0

        ' The chosen condition narrows each header query to one group, so every slip is handled by
        ' at most one of the two passes; a slip with NULL 仕入区分 matches neither condition.
        Select Case 区分
            Case "入荷予定"
                除外条件 = "仕入区分 IN('01','02')"
                送信番号 = データ種別_入荷予定
                CmlVersion = 入荷予定バージョン
            Case "搬入予定"
                除外条件 = "仕入区分 NOT IN('01','02')"
                送信番号 = データ種別_搬入予定
                CmlVersion = 搬入予定バージョン
        End Select

        インスタンスＩＤ = 送信番号 & "_" & 確定送信パラメータ.仕入企業ＧＬＮ & "_" & Format(Now, "yyyyMMddHHmmss")
        作成日時 = Format(Now, "yyyy-MM-ddTHH:mm:ss")

        ' intSeq numbers detail rows across all slips of the pass, not per slip. For example, two
        ' slips with 3 and 2 lines give data processing numbers 1 to 5.
        Dim intSeq As Integer = 0
        Try
        ' Each selected slip number gets one header query. A slip outside this pass's 仕入区分 group,
        ' or one not found, returns no row and gets only the progress update.
        For I = LBound(確定送信パラメータ.伝票番号) To UBound(確定送信パラメータ.伝票番号)
            SQL = New StringBuilder
            SQL.Append("SELECT * FROM 実績ヘダー ")
            SQL.Append("WHERE 百貨店企業ＧＬＮ = '" & Replace(確定送信パラメータ.百貨店企業ＧＬＮ, "'", "''") & "' AND ")
            SQL.Append("      仕入企業ＧＬＮ = '" & Replace(確定送信パラメータ.仕入企業ＧＬＮ, "'", "''") & "' AND ")
            SQL.Append("      伝票番号 = '" & Replace(確定送信パラメータ.伝票番号(I), "'", "''") & "' AND ")
            SQL.Append(除外条件)

            strSQL = SQL.ToString
            ' Dynamic cursor with pessimistic locking so the header fields can be changed and
            ' saved through RSh.Update.
            RSh.Open(strSQL, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

            If RSh.EOF = False Then
                If 伝票形式 <> "03" Then
                    ' Numbering runs before the details are reread below, so each CSV row carries
                    ' the 仕入伝票番号 just assigned.
                    Ps_仕入伝票番号発番(CN, RSh)
                End If

                ' With no message version for this data type nothing is written, yet the slips are
                ' still confirmed and numbered.
                If CmlVersion <> "" Then
                    If SendFileName = "" Then
                        ' The file is created on the first matching slip only, so every slip of
                        ' the pass goes into one file named <folder>\<data type>.<department store
                        ' GLN>.<yyyyMMdd>.<HHmmss>.CSV. Encoding.Default writes it in the system's
                        ' ANSI code page.
                        SendFileName = 送受信_送信フォルダ & "\" & 送信番号 & "." & 確定送信パラメータ.百貨店企業ＧＬＮ & "." & Format(Now, "yyyyMMdd") & "." & Format(Now, "HHmmss") & ".CSV"
                        SW = New System.IO.StreamWriter(SendFileName, False, System.Text.Encoding.Default)
                    End If
                End If

                RSh.Fields("送受信ステータス").Value = 4 '4:確定済み
                ' The shipping slip number is always copied from the order slip number,
                ' overwriting any earlier value.
                RSh.Fields("出荷伝票番号").Value = RSh.Fields("発注伝票番号").Value
                If IsDBNull(RSh.Fields("出荷予定日").Value) Then
                    ' A missing planned shipping date becomes the day before the specified
                    ' delivery date; for example, delivery on the 10th gives shipping on the 9th.
                    ' Existing values are kept.
                    RSh.Fields("出荷予定日").Value = DateAdd(DateInterval.Day, -1, CDate(RSh.Fields("納入指定日").Value))
                End If

                If IsDBNull(RSh.Fields("納品予定日").Value) Then
                    ' A missing planned delivery date is filled with the specified delivery date
                    ' itself.
                    RSh.Fields("納品予定日").Value = RSh.Fields("納入指定日").Value
                End If

                RSh.Fields("最終更新日").Value = Now

                SQL = New StringBuilder
                SQL.Append("SELECT * FROM 実績明細 ")
                SQL.Append("WHERE 百貨店企業ＧＬＮ = '" & Replace(確定送信パラメータ.百貨店企業ＧＬＮ, "'", "''") & "' AND ")
                SQL.Append("      仕入企業ＧＬＮ = '" & Replace(確定送信パラメータ.仕入企業ＧＬＮ, "'", "''") & "' AND ")
                SQL.Append("      伝票番号 = '" & Replace(確定送信パラメータ.伝票番号(I), "'", "''") & "' ")
                SQL.Append("ORDER BY 伝票行番号")

                strSQL = SQL.ToString
                RSM.Open(strSQL, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

                Do Until RSM.EOF
                    intSeq = intSeq + 1
                    ' Each detail's shipping line number mirrors its order line number.
                    RSM.Fields("出荷伝票行番号").Value = RSM.Fields("発注伝票行番号").Value
                    RSM.Fields("最終更新日").Value = Now
                    If CmlVersion <> "" Then
                        ' The row is written before RSM.Update. It uses the record's current
                        ' values, including the line number just set, and the header's pending
                        ' changes, which RSh.Update saves later.
                        Ps_送信データ出力(SW, RSh, RSM, 確定送信パラメータ, 送信番号, intSeq)
                        出力件数 = 出力件数 + 1
                    End If
                    RSM.Update()
                    RSM.MoveNext()

                    ' Pumps window messages so the progress form keeps repainting during long
                    ' slips.
                    System.Windows.Forms.Application.DoEvents()
                Loop

                RSM.Close()

                ' The header is saved after its details, so one slip's header and lines are saved
                ' together in the caller's transaction.
                RSh.Update()
            End If

            ' Closed every iteration so the same Recordset object can be reopened for the next
            ' slip. The progress value that follows is the share of slips done: 1 of 3 slips gives
            ' CInt(33.3) = 33, and the last slip gives 100.
            RSh.Close()

            状況画面.pgb_進行状況.Value = CInt((I + 1) / (UBound(確定送信パラメータ.伝票番号) + 1) * 100)
        Next

        Finally
            ' SW exists only once its file has been opened, so it is closed under that condition.
            If SW IsNot Nothing Then
                ' Also runs when an exception escapes the loop, so the file is released before
                ' KakuteiRun rolls back.
                SW.Close()
            End If
        End Try

        Return SendFileName
    End Function

    ''' <summary>
    ''' Assigns 仕入伝票番号 and 仕入伝票行番号 only to the header's detail rows that have none yet, so rows
    ''' numbered earlier keep their numbers. Rows sharing an aggregation key get the same slip line
    ''' number. The key is the line number itself when ダラー単品区分 is "D" or 伝票行集約方法 is not "D".
    ''' Otherwise it is product code, trading condition code, retail price and cost, tax-included
    ''' for 税区分 "2" and tax-excluded otherwise.
    ''' </summary>
    Private Shared Sub Ps_仕入伝票番号発番(ByVal CN As ADODB.Connection, ByVal RSH As ADODB.Recordset)
        Dim SQL As New StringBuilder
        Dim strSQL As String = String.Empty
        Dim RSM As New ADODB.Recordset
        Dim 集約キー1 As String = String.Empty
        Dim 集約キー2 As String = String.Empty
        Dim 集約キー3 As String = String.Empty
        Dim 集約キー4 As String = String.Empty
        Dim 集約キー1_前レコード As String = String.Empty
        Dim 集約キー2_前レコード As String = String.Empty
        Dim 集約キー3_前レコード As String = String.Empty
        Dim 集約キー4_前レコード As String = String.Empty

        Dim 仕入伝票番号 As String = String.Empty
        Dim 仕入伝票行番号 As Integer = 0

        SQL = New StringBuilder
        SQL.Append("SELECT * FROM 実績明細 ")
        SQL.Append("WHERE 百貨店企業ＧＬＮ = '" & Replace(RSH.Fields("百貨店企業ＧＬＮ").Value.ToString, "'", "''") & "' AND ")
        SQL.Append("      仕入企業ＧＬＮ = '" & Replace(RSH.Fields("仕入企業ＧＬＮ").Value.ToString, "'", "''") & "' AND ")
        SQL.Append("      伝票番号 = '" & Replace(RSH.Fields("伝票番号").Value.ToString, "'", "''") & "' AND ")
        SQL.Append("      (仕入伝票番号 IS NULL OR 仕入伝票番号 = '') ")
        ' The ORDER BY must match the key chosen below, because grouping only compares each row
        ' with the one before it; equal keys must therefore arrive next to each other.
        If RSH.Fields("ダラー単品区分").Value.ToString = "D" Then
            SQL.Append("ORDER BY 伝票行番号")
        Else
            If 伝票行集約方法 = "D" Then
                If RSH.Fields("税区分").Value.ToString = "2" Then

                    SQL.Append("ORDER BY 百貨店商品コード,取引条件コード,小売指示売単価税込,原単価税込")
                Else
                    SQL.Append("ORDER BY 百貨店商品コード,取引条件コード,小売指示売単価税抜,原単価税抜")
                End If
            Else
                SQL.Append("ORDER BY 伝票行番号")
            End If
        End If

        strSQL = SQL.ToString
        RSM.Open(strSQL, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        ' Key of the first row; NULL values become empty text. With no unnumbered rows the loops
        ' below do nothing.
        If RSM.EOF = False Then
            If RSH.Fields("ダラー単品区分").Value.ToString = "D" Then
                集約キー1 = RSM.Fields("伝票行番号").Value.ToString
                集約キー2 = ""
                集約キー3 = ""
                集約キー4 = ""
            Else
                If 伝票行集約方法 = "D" Then
                    If RSH.Fields("税区分").Value.ToString = "2" Then
                        集約キー1 = RSM.Fields("百貨店商品コード").Value.ToString
                        集約キー2 = RSM.Fields("取引条件コード").Value.ToString
                        集約キー3 = RSM.Fields("小売指示売単価税込").Value.ToString
                        集約キー4 = RSM.Fields("原単価税込").Value.ToString
                    Else
                        集約キー1 = RSM.Fields("百貨店商品コード").Value.ToString
                        集約キー2 = RSM.Fields("取引条件コード").Value.ToString
                        集約キー3 = RSM.Fields("小売指示売単価税抜").Value.ToString
                        集約キー4 = RSM.Fields("原単価税抜").Value.ToString
                    End If
                Else
                    集約キー1 = RSM.Fields("伝票行番号").Value.ToString
                    集約キー2 = ""
                    集約キー3 = ""
                    集約キー4 = ""
                End If
            End If
        End If

        ' Form "02" uses the header's own 伝票番号 for every line and form "01" starts with a newly
        ' fetched number; any other form leaves the number empty.
        If 伝票形式 = "02" Then
            仕入伝票番号 = RSH.Fields("伝票番号").Value.ToString
        ElseIf 伝票形式 = "01" Then
            仕入伝票番号 = Cf_仕入伝票番号取得(CN, RSH.Fields("百貨店企業ＧＬＮ").Value.ToString, 仕入企業事業所コード)
        End If

        仕入伝票行番号 = 0

        ' Each outer iteration starts one group. Copying the current key into the _前レコード variables
        ' makes the inner loop run at least once, and the line counter advances once per group,
        ' not per row.
        Do Until RSM.EOF
            集約キー1_前レコード = 集約キー1
            集約キー2_前レコード = 集約キー2
            集約キー3_前レコード = 集約キー3
            集約キー4_前レコード = 集約キー4

            仕入伝票行番号 = 仕入伝票行番号 + 1

            If 伝票形式 = "01" And 仕入伝票行番号 > 伝票最大行数 Then
                仕入伝票番号 = Cf_仕入伝票番号取得(CN, RSH.Fields("百貨店企業ＧＬＮ").Value.ToString, 仕入企業事業所コード)
                仕入伝票行番号 = 1
            End If

            ' Stamps every row of the current group, then reads the next row's key; the loop ends
            ' at EOF or when that key differs. Example with aggregation: keys P1/T1/1000/600,
            ' P1/T1/1000/600, P2/T1/800/500 give line numbers 1, 1 and 2.
            Do Until RSM.EOF Or 集約キー1 <> 集約キー1_前レコード Or 集約キー2 <> 集約キー2_前レコード Or 集約キー3 <> 集約キー3_前レコード Or 集約キー4 <> 集約キー4_前レコード
                RSM.Fields("仕入伝票番号").Value = 仕入伝票番号
                RSM.Fields("仕入伝票行番号").Value = 仕入伝票行番号

                RSM.Fields("最終更新日").Value = Now

                RSM.Update()

                RSM.MoveNext()

                If RSM.EOF = False Then
                    If RSH.Fields("ダラー単品区分").Value.ToString = "D" Then
                        集約キー1 = RSM.Fields("伝票行番号").Value.ToString
                        集約キー2 = ""
                        集約キー3 = ""
                        集約キー4 = ""
                    Else
                        If 伝票行集約方法 = "D" Then
                            If RSH.Fields("税区分").Value.ToString = "2" Then
                                集約キー1 = RSM.Fields("百貨店商品コード").Value.ToString
                                集約キー2 = RSM.Fields("取引条件コード").Value.ToString
                                集約キー3 = RSM.Fields("小売指示売単価税込").Value.ToString
                                集約キー4 = RSM.Fields("原単価税込").Value.ToString
                            Else
                                集約キー1 = RSM.Fields("百貨店商品コード").Value.ToString
                                集約キー2 = RSM.Fields("取引条件コード").Value.ToString
                                集約キー3 = RSM.Fields("小売指示売単価税抜").Value.ToString
                                集約キー4 = RSM.Fields("原単価税抜").Value.ToString
                            End If
                        Else
                            集約キー1 = RSM.Fields("伝票行番号").Value.ToString
                            集約キー2 = ""
                            集約キー3 = ""
                            集約キー4 = ""
                        End If
                    End If
                End If
            Loop

        Loop

        RSM.Close()

    End Sub

    ''' <summary>
    ''' Fills the shared Item buffer for one detail row and appends it to the pass's CSV file. Items
    ''' 0 to 20 are message header values, identical for every row of one file. Items 21 to 69 come
    ''' from the header record RSH and the detail record RSM, in the index order of the definitions
    ''' set by Ps_MakeItemDefault.
    ''' </summary>
    Private Shared Sub Ps_送信データ出力(ByVal SR As System.IO.StreamWriter, _
                                         ByVal RSH As ADODB.Recordset, _
                                         ByVal RSM As ADODB.Recordset, _
                                         ByVal 確定送信パラメータ As OBDATEC.FW.SystemInfo.clsSystemStructure.確定送信, _
                                         ByVal データ種別 As String, _
                                         ByVal データ処理番号 As Integer)

        Dim StrData As String = String.Empty

        'ヘッダ情報セット
        Item(0) = "1.3"
        Item(1) = 確定送信パラメータ.仕入企業ＧＬＮ
        Item(2) = "GLN"
        Item(3) = 確定送信パラメータ.百貨店企業ＧＬＮ
        Item(4) = "GLN"
        Item(5) = "SecondGenEDI"
        Item(6) = "2" '### 20150515 メッセージバージョンを1から2に変更
        Item(7) = インスタンスＩＤ
        ' The message type is chosen by comparing with the data type codes from system settings; a
        ' code matching neither leaves Item(8) unchanged.
        Select Case データ種別
            Case データ種別_入荷予定
                Item(8) = "Purchase_ShipmentNotification"
            Case データ種別_搬入予定
                Item(8) = "Consignment_ShipmentNotification"
        End Select

        Item(9) = ""
        Item(10) = 作成日時
        Item(11) = ""
        Item(12) = ""
        Item(13) = ""
        ' The message ID is the instance ID prefixed with "MSG-", so all rows of the file share
        ' it.
        Item(14) = "MSG-" & インスタンスＩＤ
        Item(15) = ""
        Item(16) = ""
        Item(17) = ""
        Item(18) = "0000000"
        Item(19) = ""
        Item(20) = ""

        '明細情報セット
        Item(21) = Ps_FieldGet(RSH.Fields("百貨店企業ＧＬＮ"))
        Item(22) = Ps_FieldGet(RSH.Fields("百貨店企業コード"))
        Item(23) = Ps_FieldGet(RSH.Fields("百貨店企業名"))
        Item(24) = Ps_FieldGet(RSH.Fields("仕入企業ＧＬＮ"))
        Item(25) = Ps_FieldGet(RSH.Fields("仕入企業コード"))
        Item(26) = Ps_FieldGet(RSH.Fields("仕入企業名"))
        Item(27) = Ps_DateFieldGet(RSH.Fields("出荷予定日"))
        Item(28) = Ps_FieldGet(RSH.Fields("直接納品先ＧＬＮ"))
        Item(29) = Ps_FieldGet(RSH.Fields("納入先ＧＬＮ"))
        Item(30) = Ps_FieldGet(RSH.Fields("販売場所コード"))
        Item(31) = Ps_FieldGet(RSH.Fields("品別番号"))
        Item(32) = Ps_DateFieldGet(RSH.Fields("納品予定日"))
        Item(33) = Ps_FieldGet(RSH.Fields("発注伝票番号"))
        Item(34) = Ps_FieldGet(RSM.Fields("仕入伝票番号"))
        Item(35) = Ps_FieldGet(RSH.Fields("出荷伝票番号"))
        Item(36) = Ps_DateFieldGet(RSH.Fields("発注日"))
        Item(37) = Ps_DateFieldGet(RSH.Fields("納入指定日"))
        Item(38) = Ps_FieldGet(RSH.Fields("仕入区分"))
        Item(39) = Ps_FieldGet(RSH.Fields("仕入企業事業所ＧＬＮ"))
        Item(40) = Ps_FieldGet(RSH.Fields("仕入企業事業所コード"))
        Item(41) = Ps_FieldGet(RSH.Fields("納入形態"))
        Item(42) = Ps_FieldGet(RSH.Fields("税区分"))
        Item(43) = Ps_FieldGet(RSH.Fields("税率"))
        ' Running row number of the pass, taken from intSeq in Pf_入荷予定確定.
        Item(44) = データ処理番号
        Item(45) = Ps_FieldGet(RSM.Fields("発注伝票行番号"))
        Item(46) = Ps_FieldGet(RSM.Fields("仕入伝票行番号"))
        Item(47) = Ps_FieldGet(RSM.Fields("出荷伝票行番号"))
        Item(48) = Ps_FieldGet(RSM.Fields("百貨店商品コード"))
        Item(49) = Ps_FieldGet(RSM.Fields("百貨店商品補助コード"))
        Item(50) = Ps_FieldGet(RSM.Fields("取引条件コード"))
        ' The GTIN goes through Ps_GTINFieldGet so that, when present, it is written 14 digits
        ' wide.
        Item(51) = Ps_GTINFieldGet(RSM.Fields("商品コード_ＧＴＩＮ")) '### 20150602 GTIN桁数指定変更
        Item(52) = Ps_FieldGet(RSM.Fields("取引先型番"))
        Item(53) = Ps_FieldGet(RSM.Fields("取引先型番補助"))
        '### 20141002 フォーマット定義変更対応 ADD---S
        Item(54) = Ps_FieldGet(RSM.Fields("商品名称"))
        Item(55) = Ps_FieldGet(RSM.Fields("商品名称半角カナ"))
        Item(56) = Ps_FieldGet(RSM.Fields("メーカーカラーコード"))
        Item(57) = Ps_FieldGet(RSM.Fields("カラー名称半角カナ"))
        Item(58) = Ps_FieldGet(RSM.Fields("カラー名称"))
        Item(59) = Ps_FieldGet(RSM.Fields("メーカーサイズコード"))
        Item(60) = Ps_FieldGet(RSM.Fields("サイズ名称半角カナ"))
        Item(61) = Ps_FieldGet(RSM.Fields("サイズ名称"))
        '### 20141002 フォーマット定義変更対応 ADD---E
        Item(62) = Ps_FieldGet(RSM.Fields("小売指示売単価税抜"))
        Item(63) = Ps_FieldGet(RSM.Fields("小売指示売単価税込"))
        Item(64) = Ps_FieldGet(RSM.Fields("原単価税抜"))
        Item(65) = Ps_FieldGet(RSM.Fields("原単価税込"))
        Item(66) = Ps_FieldGet(RSM.Fields("発注数量"))
        Item(67) = Ps_FieldGet(RSM.Fields("出荷数量"))
        Item(68) = Ps_FieldGet(RSM.Fields("欠品区分"))
        Item(69) = Ps_FieldGet(RSM.Fields("欠品数量"))

        ' The 70 values and their definitions go to CfED_CSVGenerate along with StrData, and the
        ' resulting StrData is written as one line. The count must match the arrays' 70 entries.
        CfED_CSVGenerate(Item, 送信CSV定義, 70, StrData)

        'ファイルに書込み
        SR.WriteLine(StrData)

    End Sub

    ''' <summary>
    ''' Returns the field as text, empty for NULL. Both IIf arguments are evaluated, so
    ''' Col.Value.ToString runs in every case; a DBNull value converts to empty text anyway.
    ''' </summary>
    Private Shared Function Ps_FieldGet(ByVal Col As ADODB.Field) As String
        Ps_FieldGet = IIf(IsDBNull(Col), "", Col.Value.ToString)
    End Function

    ''' <summary>
    ''' Formats a date field as yyyy-MM-dd, so the 5th of March becomes &lt;year&gt;-03-05; NULL
    ''' gives an empty string.
    ''' </summary>
    Private Shared Function Ps_DateFieldGet(ByVal Col As ADODB.Field) As String
        If IsDBNull(Col.Value) Then
            Ps_DateFieldGet = ""
        Else
            Ps_DateFieldGet = Format(Col.Value, "yyyy-MM-dd")
        End If
    End Function


    '### 20150602 GTIN桁数指定変更 ADD--S
    Private Shared Function Ps_GTINFieldGet(ByVal Col As ADODB.Field) As String
        ' Left-pads a numeric code with zeros to 14 digits; for example, 123 becomes
        ' 00000000000123. NULL or empty text gives an empty string, and CDec needs the stored
        ' value to be numeric.
        If IsDBNull(Col.Value) OrElse Col.Value.ToString() = "" Then
            Ps_GTINFieldGet = ""
        Else
            Ps_GTINFieldGet = Format(CDec(Col.Value), "00000000000000")
        End If
    End Function
    '### 20150602 GTIN桁数指定変更 ADD--E

    '---------------------------------------------------------------
    ' 送信CSV定義のデフォルト値設定（入荷(搬入)予定）
    '---------------------------------------------------------------
    Private Shared Sub Ps_MakeItemDefault(ByRef Item() As Object, ByRef csvStructure() As clsCommonUtil.outCsvFileMakeType)

        ' ItemNo is always the array index plus one, so index 51 is item 52. ItemType is "X"
        ' except for indices 52 to 61, which use "Q"; CfED_CSVGenerate receives these letters per
        ' column. Each Item slot is blanked here and overwritten per row by Ps_送信データ出力.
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
        csvStructure(27).ItemName = "出荷予定日"
        csvStructure(27).ItemType = "X"
        Item(27) = ""

        csvStructure(28).ItemNo = 29
        csvStructure(28).ItemName = "直接納品先ＧＬＮ"
        csvStructure(28).ItemType = "X"
        Item(28) = ""

        csvStructure(29).ItemNo = 30
        csvStructure(29).ItemName = "納入先ＧＬＮ"
        csvStructure(29).ItemType = "X"
        Item(29) = ""

        csvStructure(30).ItemNo = 31
        csvStructure(30).ItemName = "販売場所コード"
        csvStructure(30).ItemType = "X"
        Item(30) = ""

        csvStructure(31).ItemNo = 32
        csvStructure(31).ItemName = "品別番号"
        csvStructure(31).ItemType = "X"
        Item(31) = ""

        csvStructure(32).ItemNo = 33
        csvStructure(32).ItemName = "納品予定日"
        csvStructure(32).ItemType = "X"
        Item(32) = ""

        csvStructure(33).ItemNo = 34
        csvStructure(33).ItemName = "発注伝票番号"
        csvStructure(33).ItemType = "X"
        Item(33) = ""

        csvStructure(34).ItemNo = 35
        csvStructure(34).ItemName = "仕入伝票番号"
        csvStructure(34).ItemType = "X"
        Item(34) = ""

        csvStructure(35).ItemNo = 36
        csvStructure(35).ItemName = "出荷伝票番号"
        csvStructure(35).ItemType = "X"
        Item(35) = ""

        csvStructure(36).ItemNo = 37
        csvStructure(36).ItemName = "発注日"
        csvStructure(36).ItemType = "X"
        Item(36) = ""

        csvStructure(37).ItemNo = 38
        csvStructure(37).ItemName = "納入指定日"
        csvStructure(37).ItemType = "X"
        Item(37) = ""

        csvStructure(38).ItemNo = 39
        csvStructure(38).ItemName = "仕入区分"
        csvStructure(38).ItemType = "X"
        Item(38) = ""

        csvStructure(39).ItemNo = 40
        csvStructure(39).ItemName = "仕入企業事業所ＧＬＮ"
        csvStructure(39).ItemType = "X"
        Item(39) = ""

        csvStructure(40).ItemNo = 41
        csvStructure(40).ItemName = "仕入企業事業所コード"
        csvStructure(40).ItemType = "X"
        Item(40) = ""

        csvStructure(41).ItemNo = 42
        csvStructure(41).ItemName = "納入形態"
        csvStructure(41).ItemType = "X"
        Item(41) = ""

        csvStructure(42).ItemNo = 43
        csvStructure(42).ItemName = "税区分"
        csvStructure(42).ItemType = "X"
        Item(42) = ""

        csvStructure(43).ItemNo = 44
        csvStructure(43).ItemName = "税率"
        csvStructure(43).ItemType = "X"
        Item(43) = ""

        csvStructure(44).ItemNo = 45
        csvStructure(44).ItemName = "データ処理番号"
        csvStructure(44).ItemType = "X"
        Item(44) = ""

        csvStructure(45).ItemNo = 46
        csvStructure(45).ItemName = "発注伝票行番号"
        csvStructure(45).ItemType = "X"
        Item(45) = ""

        csvStructure(46).ItemNo = 47
        csvStructure(46).ItemName = "仕入伝票行番号"
        csvStructure(46).ItemType = "X"
        Item(46) = ""

        csvStructure(47).ItemNo = 48
        csvStructure(47).ItemName = "出荷伝票行番号"
        csvStructure(47).ItemType = "X"
        Item(47) = ""

        csvStructure(48).ItemNo = 49
        csvStructure(48).ItemName = "百貨店商品コード"
        csvStructure(48).ItemType = "X"
        Item(48) = ""

        csvStructure(49).ItemNo = 50
        csvStructure(49).ItemName = "百貨店商品補助コード"
        csvStructure(49).ItemType = "X"
        Item(49) = ""

        csvStructure(50).ItemNo = 51
        csvStructure(50).ItemName = "取引条件コード"
        csvStructure(50).ItemType = "X"
        Item(50) = ""

        csvStructure(51).ItemNo = 52
        csvStructure(51).ItemName = "商品コード（GTINなど）"
        csvStructure(51).ItemType = "X"
        Item(51) = ""

        csvStructure(52).ItemNo = 53
        csvStructure(52).ItemName = "取引先型番"
        csvStructure(52).ItemType = "Q"
        Item(52) = ""

        csvStructure(53).ItemNo = 54
        csvStructure(53).ItemName = "取引先型番補助"
        csvStructure(53).ItemType = "Q"
        Item(53) = ""

        '### 20141002 フォーマット定義変更対応 ADD---S
        csvStructure(54).ItemNo = 55
        csvStructure(54).ItemName = "商品名称"
        csvStructure(54).ItemType = "Q"
        Item(54) = ""

        csvStructure(55).ItemNo = 56
        csvStructure(55).ItemName = "商品名称半角カナ"
        csvStructure(55).ItemType = "Q"
        Item(55) = ""

        csvStructure(56).ItemNo = 57
        csvStructure(56).ItemName = "メーカーカラーコード"
        csvStructure(56).ItemType = "Q"
        Item(56) = ""

        csvStructure(57).ItemNo = 58
        csvStructure(57).ItemName = "カラー名称半角カナ"
        csvStructure(57).ItemType = "Q"
        Item(57) = ""

        csvStructure(58).ItemNo = 59
        csvStructure(58).ItemName = "カラー名称"
        csvStructure(58).ItemType = "Q"
        Item(58) = ""

        csvStructure(59).ItemNo = 60
        csvStructure(59).ItemName = "メーカーサイズコード"
        csvStructure(59).ItemType = "Q"
        Item(59) = ""

        csvStructure(60).ItemNo = 61
        csvStructure(60).ItemName = "サイズ名称半角カナ"
        csvStructure(60).ItemType = "Q"
        Item(60) = ""

        csvStructure(61).ItemNo = 62
        csvStructure(61).ItemName = "サイズ名称"
        csvStructure(61).ItemType = "Q"
        Item(61) = ""
        '### 20141002 フォーマット定義変更対応 ADD---E

        csvStructure(62).ItemNo = 63
        csvStructure(62).ItemName = "小売指示売単価税抜"
        csvStructure(62).ItemType = "X"
        Item(62) = ""

        csvStructure(63).ItemNo = 64
        csvStructure(63).ItemName = "小売指示売単価税込"
        csvStructure(63).ItemType = "X"
        Item(63) = ""

        csvStructure(64).ItemNo = 65
        csvStructure(64).ItemName = "原単価税抜"
        csvStructure(64).ItemType = "X"
        Item(64) = ""

        csvStructure(65).ItemNo = 66
        csvStructure(65).ItemName = "原単価税込"
        csvStructure(65).ItemType = "X"
        Item(65) = ""

        csvStructure(66).ItemNo = 67
        csvStructure(66).ItemName = "発注数量"
        csvStructure(66).ItemType = "X"
        Item(66) = ""

        csvStructure(67).ItemNo = 68
        csvStructure(67).ItemName = "出荷数量"
        csvStructure(67).ItemType = "X"
        Item(67) = ""

        csvStructure(68).ItemNo = 69
        csvStructure(68).ItemName = "欠品区分"
        csvStructure(68).ItemType = "X"
        Item(68) = ""

        csvStructure(69).ItemNo = 70
        csvStructure(69).ItemName = "欠品数量"
        csvStructure(69).ItemType = "X"
        Item(69) = ""

    End Sub

    ''' <summary>
    ''' Writes or updates one 送受信ログ row keyed by direction, both GLNs, timestamp and SeqNo. It opens
    ''' its own connection, so the row is saved outside the main transaction and is kept whether the
    ''' pass committed or rolled back.
    ''' </summary>
    Private Shared Sub Ps_送信ログ出力(ByVal ログ As ログ構造体)
        Dim SQL As New StringBuilder
        Dim strSQL As String = String.Empty
        Dim CN As New ADODB.Connection
        Dim RSLog As New ADODB.Recordset

        SQL.Append("SELECT * FROM 送受信ログ ")
        SQL.Append("WHERE 送受信区分       = '" & Replace(ログ.送受信区分, "'", "''") & "' AND ")
        SQL.Append("      百貨店企業ＧＬＮ = '" & Replace(ログ.百貨店企業ＧＬＮ, "'", "''") & "' AND ")
        SQL.Append("      仕入企業ＧＬＮ   = '" & Replace(ログ.仕入企業ＧＬＮ, "'", "''") & "' AND ")
        ' The timestamp goes in as a #yyyy/MM/dd HH:mm:ss# date literal at one-second precision. A
        ' second call in the same second with the same SeqNo therefore updates the existing row
        ' instead of adding one.
        SQL.Append("      日時             = #" & Format(ログ.日時, "yyyy/MM/dd HH:mm:ss") & "# AND ")
        SQL.Append("      SeqNo            =  " & ログ.SeqNo)
        strSQL = SQL.ToString
        CN.Open(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列)
        RSLog.Open(strSQL, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        ' With no matching row, a new row gets all key and data fields. Otherwise only data type,
        ' count, status and error text are replaced.
        If RSLog.EOF Then
            RSLog.AddNew()
            RSLog.Fields("送受信区分").Value = ログ.送受信区分
            RSLog.Fields("百貨店企業ＧＬＮ").Value = ログ.百貨店企業ＧＬＮ
            RSLog.Fields("仕入企業ＧＬＮ").Value = ログ.仕入企業ＧＬＮ
            RSLog.Fields("日時").Value = ログ.日時
            RSLog.Fields("SeqNo").Value = ログ.SeqNo
            RSLog.Fields("データ種別").Value = ログ.データ種別
            RSLog.Fields("件数").Value = ログ.件数
            RSLog.Fields("状況").Value = ログ.状況
            'エラー内容は255文字までに切り詰める
            If ログ.エラー内容.Length <= 255 Then
                ' For example, a 300-character message keeps its first 255 characters; shorter
                ' text is stored whole.
                RSLog.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, ログ.エラー内容.Length)
            Else
                RSLog.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, 255)
            End If
        Else
            RSLog.Fields("データ種別").Value = ログ.データ種別
            RSLog.Fields("件数").Value = ログ.件数
            RSLog.Fields("状況").Value = ログ.状況
            'エラー内容は255文字までに切り詰める
            If ログ.エラー内容.Length <= 255 Then
                RSLog.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, ログ.エラー内容.Length)
            Else
                RSLog.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, 255)
            End If
        End If
        RSLog.Update()
        CN.Close()
    End Sub
End Class
