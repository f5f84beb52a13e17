' Confirms the pending product-master profile rows for one department-store GLN and sends them as
' CSV files through a transfer agent, while a modal progress form is shown. Kakutei stores the
' request in a shared field and hands KakuteiRun to the form. KakuteiRun loads settings and master
' data into shared fields, then loops: in each pass, inside one transaction, Pf_商品マスタ確定 writes up
' to 分割件数 lines to a new file and marks every row it visits as sent. That file is sent on a worker
' thread; a success code commits the pass, and any other code rolls it back and ends the loop.
' Each send outcome goes to the send/receive log through Ps_送信ログ出力, and because all working state
' is shared, runs must not overlap.
Imports System.IO
Imports System.Text
Imports ADODB
Imports OBDATEC.FW
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.FW.Logger
Imports OBDATEC.FW.CommonProc

''' <summary>
''' Every member is Shared. KakuteiRun fills the header values, counters, CSV buffers and the
''' progress form reference, and Pf_商品マスタ確定 and Ps_送信データ出力 then read them. The setup part of
''' KakuteiRun must therefore finish before any CSV line is built.
''' </summary>
Public Class CatalogItemSend

    '========================================================
    ' 機能           : モジュール定数
    '========================================================
    ' 定数：分割件数
    Private Const 分割件数 As Long = 5000

    '========================================================
    ' 機能           : ログ構造体
    '========================================================
    '送受信ログ
    Private Structure ログ構造体
        ' 送受信区分 
        Dim 送受信区分 As String
        ' 百貨店企業ＧＬＮ 
        Dim 百貨店企業ＧＬＮ As String
        ' 仕入企業ＧＬＮ 
        Dim 仕入企業ＧＬＮ As String
        ' 日時 
        Dim 日時 As DateTime
        ' SeqNo 
        Dim SeqNo As Long
        ' データ種別 
        Dim データ種別 As String
        ' 件数 
        Dim 件数 As Long
        ' 状況 
        Dim 状況 As String
        ' エラー内容 
        Dim エラー内容 As String
    End Structure

    ' 変数：確定送信パラメータ
    Private Shared 確定送信パラメータ As clsSystemStructure.商品マスタ確定送信

    ''' <summary>
    ''' The parameter is stored before the form is built because KakuteiRun reads 確定送信パラメータ and 状況画面
    ''' instead of taking arguments. ShowDialog blocks the caller until the form closes, and
    ''' KakuteiRun closes the form on both its normal path and its exception path.
    ''' </summary>
    Public Shared Sub Kakutei(ByVal param As clsSystemStructure.商品マスタ確定送信)
        確定送信パラメータ = param
        状況画面 = New frmProgress(AddressOf KakuteiRun)
        状況画面.ShowDialog()
    End Sub

    ' 変数：状況画面
    Private Shared 状況画面 As frmProgress


    ''' <summary>
    ''' Runs the whole confirm-and-send job and reports the result in a message box. Each loop pass
    ''' is one transaction and, when a file was produced, one send. The pass commits only on A000,
    ''' so rows set to status 2 go back to status 1 after a failed send and are selected again by
    ''' the next run. For example, 12,000 output rows with a non-empty version give passes of 5,000,
    ''' 5,000 and 2,000 lines, labelled (1), (2) and (3) on the form.
    ''' </summary>
    Public Shared Sub KakuteiRun()

        ' One ADO connection carries every query, status update and transaction in the loop. The
        ' send log is written on a separate connection inside Ps_送信ログ出力.
        Dim CN As Connection = New Connection
        Dim 送信ファイル名 As String = String.Empty
        ' Log record for this run. The direction "2" and both GLNs are set once before the loop;
        ' the time, count, status and error text are filled in after each send.
        Dim ログ As ログ構造体

        Dim logWriter As clsLogWriter = New clsLogWriter()

        ' Becomes True only when a pass produced a file and sent it. It decides between the
        ' "confirm only" message and the "sent" messages at the end.
        Dim 処理中 As Boolean = False 'データがあったか否か
        Dim エラー発生 As Boolean = False 'エラーで終了したか否か
        ' Pf_商品マスタ確定 sets this when its recordset reaches EOF, and a failed send sets it here. The
        ' While loop repeats until one of these happens.
        Dim 終了フラグ As Boolean = False '終了フラグ 
        Dim 処理回数 As Integer = 0
        Dim 出力件数 As Long = 0 '出力件数
        ' Set only for return code A110. It changes the final error message from rE2025 to rE2041;
        ' the rollback is the same as for any other failure.
        Dim Bm停止後再実行確認 As Boolean = False
        ' Records whether a BeginTrans is still open, so the Catch block calls RollbackTrans only
        ' when a transaction actually exists.
        Dim トランザクション中 As Boolean = False
        Try

            対象件数 = 0
            処理件数 = 0

            'ログの設定
            ログ.送受信区分 = "2"
            ログ.百貨店企業ＧＬＮ = 確定送信パラメータ.百貨店企業ＧＬＮ
            ログ.仕入企業ＧＬＮ = 確定送信パラメータ.仕入企業ＧＬＮ
            ログ.件数 = 0
            ログ.状況 = ""
            ログ.エラー内容 = ""

            ' The log kind and screen name are set once and reused by both ExecOnlineLog calls in
            ' every pass. Only IsErr, LogMsg and LogInfo change per call.
            logWriter.LogKind = "EDI通信"
            logWriter.ScreenNm = "商品マスタ確定送信"

            ' Opened first because the system-setting reads and the four department-store master
            ' lookups below all run on this connection.
            CN.Open(clsAppConfig.GetDB接続文字列)

            '送受信_送信フォルダをシステム設定から取得
            送受信_送信フォルダ = clsAppConfig.Getシステム設定("送受信", "送信フォルダ", CN)
            'データ種別_商品マスタをシステム設定から取得
            データ種別_商品マスタ = clsAppConfig.Getシステム設定("データ種別", "商品マスタ", CN)

            'ヘッダー情報の設定処理
            '百貨店企業コードの取得
            百貨店企業コード = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "百貨店企業コード")
            '百貨店企業名の取得
            百貨店企業名 = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "百貨店企業名")

            '商品マスタバージョンの取得
            商品マスタバージョン = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "商品マスタバージョン")

            '店別商品マスタの取得
            店別商品マスタ = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "店別商品マスタ")

            '一括店舗ＧＬＮの取得
            一括店舗ＧＬＮ = Pf_百貨店企業マスタ取得(CN, 確定送信パラメータ.百貨店企業ＧＬＮ, "一括店舗ＧＬＮ")

            ' Only the first row of the supplier table is used. An empty table makes Rows(0)
            ' throw, and control goes to the Catch block before any transaction is opened.
            Dim ds As DataTable = clsAppConfig.Get仕入企業テーブル()
            '仕入企業コードの取得
            仕入企業コード = ds.Rows(0).Item("仕入企業コード").ToString()
            '仕入企業名称の取得
            仕入企業名称 = ds.Rows(0).Item("仕入企業名称").ToString()
            ' The code and name are copied out as strings, so the table can be disposed right
            ' away.
            ds.Dispose()


            'CSV定義項目の設定
            Ps_MakeItemDefault(Item, 送信CSV定義)


            状況画面.pgb_進行状況.Value = 0

            ' 確定送信処理 
            While 終了フラグ = False

                処理回数 = 処理回数 + 1
                状況画面.Lbl_状況.Text = "商品マスタ確定中(" & 処理回数 & ")"
                状況画面.Refresh()

                ' Each pass gets its own transaction, so the status updates made by Pf_商品マスタ確定 are
                ' kept or discarded together with the result of that pass's send.
                CN.BeginTrans()
                トランザクション中 = True

                'データ作成処理
                送信ファイル名 = Pf_商品マスタ確定(終了フラグ, 出力件数, CN, 確定送信パラメータ, 状況画面)

                ' An empty name means either no pending rows or an empty 商品マスタバージョン. In the second
                ' case the rows were still set to status 2 with no file written, and this commit
                ' keeps them marked without sending anything.
                If 送信ファイル名 = "" Then
                    'データなし
                    CN.CommitTrans()
                    トランザクション中 = False
                Else
                    処理中 = True
                    状況画面.Lbl_状況.Text = "商品マスタ送信中(" & 処理回数 & ")"
                    状況画面.Refresh()


                    ' Records the send request, tagged with the department-store GLN, before the
                    ' worker thread starts.
                    logWriter.IsErr = False
                    logWriter.LogMsg = "トランスレータエージェントに商品マスタ送信依頼(" + 確定送信パラメータ.百貨店企業ＧＬＮ + ")"
                    logWriter.LogInfo = ""
                    logWriter.ExecOnlineLog()

                    ' リクエスト呼出処理
                    SendRequestCl.param1 = 確定送信パラメータ.百貨店企業ＧＬＮ
                    ' The worker reads its inputs from SendRequestCl's shared fields, so they must
                    ' be set before Start. param2 is the full file path returned by Pf_商品マスタ確定.
                    SendRequestCl.param2 = 送信ファイル名

                    ' The agent call runs on its own thread so the UI thread can keep handling
                    ' messages while the call blocks.
                    Dim th = New System.Threading.Thread(New System.Threading.ParameterizedThreadStart(AddressOf SendRequestCl.SendRequest))
                    ' The data-type setting is passed as the thread's single argument and cast
                    ' back to String inside SendRequest.
                    th.Start(データ種別_商品マスタ) '引数をthに与える 

                    ' Join(100) returns False while the thread is still running. DoEvents
                    ' therefore services the form about every 100 ms until the send finishes.
                    While Not th.Join(100)
                        Application.DoEvents()
                    End While


                    ' Read only after the join completes, so ret holds the result of this pass's
                    ' send and not the one from an earlier pass.
                    Dim result As lanrinia.jallator.agent.batch.ResultInfo = SendRequestCl.ret

                    ' The agent's reply is logged with its error message as detail, whether the
                    ' send succeeded or failed.
                    logWriter.IsErr = False
                    logWriter.LogMsg = "トランスレータエージェントより返答"
                    logWriter.LogInfo = result.ErrorMessage
                    logWriter.ExecOnlineLog()

                    ' Only A000 counts as success. Any other code rolls back this pass's status
                    ' updates and stops the loop, so no later batch is built after a failed send.
                    If result.ReturnCode = "A000" Then
                        ' Committing makes the status 2 updates permanent, so the next pass's
                        ' status 1 query skips the rows that were just sent.
                        CN.CommitTrans() 'OKだったのでCommitしてよい
                        トランザクション中 = False
                    Else
                        終了フラグ = True
                        エラー発生 = True
                        CN.RollbackTrans()
                        トランザクション中 = False
                        ' A110 is checked only to choose the rE2041 message below.
                        If result.ReturnCode = "A110" Then
                            Bm停止後再実行確認 = True
                        End If
                    End If

                    ログ.日時 = Now
                    ログ.SeqNo = 1
                    ログ.データ種別 = "商品マスタ"
                    ログ.件数 = 出力件数
                    ログ.状況 = result.ReturnCode
                    ログ.エラー内容 = result.ErrorMessage
                    ' The log row for this pass holds the number of lines written plus the agent's
                    ' code and message. SeqNo is always 1, so the row key is the direction, both
                    ' GLNs and the timestamp to the second.
                    Ps_送信ログ出力(ログ)
                End If

            End While

            ' Reached only after the last pass has committed or rolled back, so no transaction is
            ' open when the connection closes.
            CN.Close()
            状況画面.TopMost = False
            ' Message choice: no file produced gives rI1005; a failed send gives rE2041 for A110
            ' and rE2025 otherwise; all sends succeeding gives rI1024.
            If 処理中 Then
                If エラー発生 Then
                    If Bm停止後再実行確認 Then
                        MsgBox("rE2041：送信処理に失敗した可能性があります。" & vbCrLf & "このままの状態でデータセンターへ連絡し、データの送信状況を確認してください。", MsgBoxStyle.Critical, "送信エラー")
                    Else
                        MsgBox("rE2025：送信が失敗しました。【送受信状況】画面にてエラー内容を確認し、再度確定を行なって下さい。", MsgBoxStyle.Critical, "送信エラー")
                    End If
                Else
                    MsgBox("rI1024：確定・送信が完了しました。", MsgBoxStyle.Information, "確定送信完了")
                End If
            Else
                MsgBox("rI1005：確定処理が終了しました。", MsgBoxStyle.Information, "確定完了")
            End If
            状況画面.Close()

        Catch ex As System.Exception
            ' Any exception in setup or in a pass ends here. An open transaction is rolled back,
            ' so no row stays at status 2, and no send-log row is written for the failed pass.
            If CN.State = ObjectStateEnum.adStateOpen Then
                If トランザクション中 Then
                    CN.RollbackTrans()
                End If
                CN.Close()
            End If
            状況画面.TopMost = False
            状況画面.CsShowExceptionMessage(ex)
            状況画面.Close()

        End Try
    End Sub


    ''' <summary>
    ''' Passes the inputs and the result between KakuteiRun and the worker thread through shared
    ''' fields, because the thread entry point accepts only one argument.
    ''' </summary>
    Private Class SendRequestCl
        Public Shared param1 As String
        Public Shared param2 As String
        Public Shared ret As lanrinia.jallator.agent.batch.ResultInfo

        ''' <summary>
        ''' Calls the agent with the data type (the thread argument), the department-store GLN
        ''' (param1) and the file path (param2). The result is stored in ret for KakuteiRun to read
        ''' after Join.
        ''' </summary>
        Public Shared Sub SendRequest(ByVal obj As Object)
            ret = New lanrinia.jallator.agent.batch.TransferDocument().SendRequest(DirectCast(obj, String), param1, param2)
        End Sub

    End Class


    '=================================================================================
    '  百貨店企業マスタから、必要な情報を取得する
    '
    '  内容：百貨店企業マスタから、必要な情報を取得する
    '  戻値：取得した情報
    '
    '=================================================================================
    Private Shared Function Pf_百貨店企業マスタ取得(ByVal CN As Connection, _
                                       ByVal 百貨店企業ＧＬＮ As String, ByVal 項目 As String) As String
        ' Reads one column, named by 項目, from the department-store master row for the GLN. 項目
        ' becomes a column name inside the SQL, so callers pass fixed names. An empty string is
        ' returned when no row matches or the column is null, so every header value is a string
        ' even for an unknown GLN.
        Dim StrSQL As New StringBuilder
        Dim StrBuf As String = String.Empty
        Dim RS As Recordset = New Recordset
        Dim 取得値 As String = String.Empty

        StrSQL.Append("SELECT " & _
                        項目 & _
                  " FROM 百貨店企業マスタ" & _
                  " WHERE 百貨店企業ＧＬＮ = '" & Replace(百貨店企業ＧＬＮ, "'", "''") & "'")
        StrBuf = StrSQL.ToString
        ' A forward-only, read-only cursor is enough because only the first matching row is read.
        RS.Open(StrBuf, CN, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)

        ' IIf evaluates both of its arms. That is harmless here because both arms only read the
        ' field value.
        If RS.EOF = False Then
            取得値 = IIf(IsDBNull(RS.Fields(項目).Value), "", RS.Fields(項目).Value)
        Else
            取得値 = ""
        End If

        ' Only the recordset is closed; the connection belongs to the caller and stays open for
        ' the next lookup.
        RS.Close()

        Return 取得値

    End Function

    ' 変数：送受信_送信フォルダ
    Private Shared 送受信_送信フォルダ As String = System.String.Empty
    ' 変数：データ種別_商品マスタ
    Private Shared データ種別_商品マスタ As String = System.String.Empty
    ' ヘッダー情報
    Private Shared 百貨店企業コード As String = System.String.Empty
    Private Shared 百貨店企業名 As String = System.String.Empty
    Private Shared 商品マスタバージョン As String = System.String.Empty
    ''' <summary>
    ''' With 店別商品マスタ "02", every profile row is numbered and written. With "01", only the first
    ''' store row of each GTIN group is written, and 一括店舗ＧＬＮ replaces that row's store GLN in the
    ''' CSV.
    ''' </summary>
    Private Shared 店別商品マスタ As String = System.String.Empty
    Private Shared 一括店舗ＧＬＮ As String = System.String.Empty
    ''' <summary>
    ''' Holds the store GLN of the first profile row in the current GTIN group. In "01" mode it is
    ''' compared with each row's store to decide which row is written.
    ''' </summary>
    Private Shared Key_最初の店舗 As String = System.String.Empty
    ' データ件数
    ' プログレスバー
    Private Shared 対象件数 As Long = 0
    '処理件数
    Private Shared 処理件数 As Long = 0
    ' 仕入企業マスタ項目
    Private Shared 仕入企業コード As String = System.String.Empty
    Private Shared 仕入企業名称 As String = System.String.Empty
    ''' <summary>
    ''' Copied into slot 33 of every CSV line by Ps_送信データ出力.
    ''' </summary>
    Private Shared 商品出荷元ＧＬＮ As String = System.String.Empty
    ' インスタンスＩＤ(「データ種別 + 仕入企業ＧＬＮ + yyyyMMddHHmmss」)
    Private Shared インスタンスＩＤ As String = System.String.Empty
    ' 作成日時
    Private Shared 作成日時 As String = System.String.Empty

    ' 変数：送信CSV定義
    Private Shared 送信CSV定義() As clsCommonUtil.outCsvFileMakeType = New clsCommonUtil.outCsvFileMakeType(138) {}
    ' 変数：Item
    Private Shared Item() As Object = New Object(138) {}

    ''' <summary>
    ''' Writes one batch file and marks rows as sent, returning the file path or an empty string. It
    ''' walks the pending (status 1) profile rows for the department store, ordered by 取引先型番, GTIN,
    ''' store, 品別番号 and 有効日, with three nested loops. The outer loop opens the model-level and
    ''' company-level catalogue rows for each 取引先型番, the middle loop opens the item-level row for
    ''' each GTIN, and the inner loop handles each profile row. Every visited row is updated to
    ''' status 2, whether or not a CSV line was written for it.
    ''' </summary>
    Private Shared Function Pf_商品マスタ確定(ByRef 終了フラグ As Boolean, _
                                   ByRef 出力件数 As Long, _
                                     ByVal CN As Connection, _
                                     ByVal 確定送信パラメータ As clsSystemStructure.商品マスタ確定送信, _
                                   ByRef 状況画面 As frmProgress) As String

        Dim StrSQL As New StringBuilder
        Dim StrBuf As String = String.Empty

        Dim RS As Recordset = New Recordset
        Dim RS_型 As Recordset = New Recordset
        Dim RS_単 As Recordset = New Recordset
        Dim RS_企 As Recordset = New Recordset


        Dim 送信ファイル名 As String = ""
        Dim SW_送信データ As StreamWriter = Nothing
        ' Starts at 0 on every call, so each file numbers its lines from 1 independently of
        ' earlier passes.
        Dim データ処理番号 As Long
        ' 保存型番 and 保存単品 always hold the keys of the current row. key型番 and key単品 hold the keys a
        ' group started with, so a difference after MoveNext ends that group's loop.
        Dim 保存型番 As String = System.String.Empty
        Dim 保存単品 As String = System.String.Empty
        Dim key型番 As String = String.Empty
        Dim key単品 As String = String.Empty
        ' Becomes True once 出力件数 reaches 分割件数 with a non-empty version. It ends all three loops so
        ' the batch can be sent before the remaining rows are read on the next call.
        Dim b分割件数終了 As Boolean = False


        出力件数 = 0
        インスタンスＩＤ = データ種別_商品マスタ & "_" & _
                        確定送信パラメータ.仕入企業ＧＬＮ & "_" & _
                        Format(Now, "yyyyMMddHHmmss")
        作成日時 = Format(Now, "yyyy-MM-ddTHH:mm:ss")

        データ処理番号 = 0

        ' プロファイル読込
        StrSQL.Append("SELECT * FROM 商品マスタ_プロファイル ")
        ' Only status 1 rows are selected, so rows committed as status 2 in an earlier pass are
        ' not read again.
        StrSQL.Append("WHERE 百貨店企業ＧＬＮ = '" & Replace(確定送信パラメータ.百貨店企業ＧＬＮ, "'", "''") & "' AND ")
        StrSQL.Append("      送信ステータス = 1 ")
        ' This order keeps rows with the same 取引先型番 and the same GTIN next to each other. The
        ' nested group loops depend on that to open each catalogue lookup once per group.
        StrSQL.Append("ORDER BY 取引先型番,商品コード_ＧＴＩＮ,百貨店店舗ＧＬＮ,品別番号,有効日")
        StrBuf = StrSQL.ToString

        ' A keyset cursor is used so that RecordCount returns the real row count for the progress
        ' bar; a forward-only cursor reports -1.
        RS.Open(StrBuf, CN, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

        ' On any error the Catch closes the file writer and rethrows, so KakuteiRun's handler
        ' rolls back the pass.
        Try
        ' With no pending rows, the end flag is set and an empty name is returned without creating
        ' a file.
        If RS.EOF Then
            終了フラグ = True
        Else
            '2012/01/12 versionが0の時に出力先が空になってしまう不具合に対応
            If 商品マスタバージョン <> "" Then
                送信ファイル名 = 送受信_送信フォルダ & "\" & _
                                 データ種別_商品マスタ & "." & _
                                 確定送信パラメータ.百貨店企業ＧＬＮ & "." & _
                                 Format(Now, "yyyyMMdd") & "." & _
                                 Format(Now, "HHmmss") & ".CSV"

                ' The file is opened for overwrite with Encoding.Default. Its name is the send
                ' folder followed by the data type, the department-store GLN, the date and the
                ' time to the second, with a .CSV extension.
                SW_送信データ = New StreamWriter(送信ファイル名, False, System.Text.Encoding.Default)
            End If

            ' The count is taken only on the first call of a run, while 対象件数 is still 0. Later
            ' passes see fewer pending rows but keep the original total as the progress
            ' denominator.
            If 対象件数 = 0 Then
                対象件数 = RS.RecordCount
            End If

            '保存用に初期情報を格納
            保存型番 = RS.Fields("取引先型番").Value.ToString
            保存単品 = RS.Fields("商品コード_ＧＴＩＮ").Value.ToString
        End If

        ' Outer loop, one iteration per 取引先型番 group. It stops at EOF or when the batch limit is
        ' reached.
        Do Until RS.EOF Or b分割件数終了
            '変更確認用に保存
            key型番 = 保存型番

            'カタログデータの出力処理
            Ps_商品マスタ_カタログ_型番取得(CN, RS_型, 保存型番)

            '@@ 確定追加 2009/05/27 Start 
            Ps_商品マスタ_カタログ_企業別取得(CN, RS_企, 確定送信パラメータ.百貨店企業ＧＬＮ, 保存型番)
            '@@ 確定追加 2009/05/27 End 

            Do Until RS.EOF Or b分割件数終了 Or key型番 <> 保存型番
                '変更確認用
                key単品 = 保存単品

                '商品データの取得処理
                Ps_商品マスタ_カタログ_単品取得(CN, RS_単, 保存単品)

                'キーの最初の店舗を格納
                Key_最初の店舗 = RS.Fields("百貨店店舗ＧＬＮ").Value.ToString

                ' Inner loop, one iteration per profile row. It stops at EOF, at the batch limit,
                ' or when the next row's 型番 or GTIN differs from the group's.
                Do Until RS.EOF Or b分割件数終了 Or key型番 <> 保存型番 Or key単品 <> 保存単品

                    ' 送信情報出力
                    'データ処理番号の採番
                    ' 店別商品マスタが01（一括）の場合は、キーの最初の店舗のみ採番する
                    ' 02の場合は店舗ごとに採番する

                    If ((店別商品マスタ = "02") Or _
                        (店別商品マスタ = "01" And _
                         (Key_最初の店舗 = RS.Fields("百貨店店舗ＧＬＮ").Value.ToString))) Then

                        データ処理番号 = データ処理番号 + 1
                        ' Example: a GTIN group with stores A, B and C gives one numbered line
                        ' (store A) in "01" mode and three in "02" mode. A line is written only
                        ' when a file was opened, that is, when 商品マスタバージョン is not empty.
                        If 送信ファイル名 <> "" Then
                            ' Builds the line from the current profile row and the model, company
                            ' and item recordsets that the enclosing loops opened for this group.
                            Ps_送信データ出力(SW_送信データ, RS, RS_型, RS_単, RS_企, 確定送信パラメータ, データ処理番号)
                            出力件数 = 出力件数 + 1
                        End If
                    End If

                    '送信フラグをON
                    Dim Sb送信Flag As New System.Text.StringBuilder
                    ' Sets the row to status 2 with the current timestamp, matching on GTIN,
                    ' department-store GLN, store GLN, 品別番号 and 有効日. Dates in this SQL are written
                    ' as #...# literals.
                    Sb送信Flag.Append("UPDATE 商品マスタ_プロファイル SET 送信ステータス ='2', 最終更新日 =#" & _
                                      Format(Now, "yyyy/MM/dd HH:mm:ss") & "# ")
                    Sb送信Flag.Append("WHERE 商品コード_ＧＴＩＮ = '" & _
                                      Replace(RS.Fields("商品コード_ＧＴＩＮ").Value.ToString, "'", "''") & "' ")
                    Sb送信Flag.Append("  AND 百貨店企業ＧＬＮ = '" & _
                                      Replace(RS.Fields("百貨店企業ＧＬＮ").Value.ToString, "'", "''") & "' ")
                    Sb送信Flag.Append("  AND 百貨店店舗ＧＬＮ = '" & _
                                      Replace(RS.Fields("百貨店店舗ＧＬＮ").Value.ToString, "'", "''") & "' ")
                    Sb送信Flag.Append("  AND 品別番号 = '" & _
                                      Replace(RS.Fields("品別番号").Value.ToString, "'", "''") & "' ")
                    Sb送信Flag.Append("  AND 有効日 = #" & _
                                      Format(RS.Fields("有効日").Value, "yyyy/MM/dd") & "# ")

                    StrBuf = Sb送信Flag.ToString()
                    ' Runs inside the caller's transaction, so the change lasts only if KakuteiRun
                    ' commits this pass.
                    CN.Execute(StrBuf)

                    '処理件数をカウントアップする 
                    処理件数 = 処理件数 + 1
                    状況画面.pgb_進行状況.Value = CType(処理件数 / 対象件数 * 100, Integer)

                    ' The progress value above is the cumulative 処理件数 over the first-pass total;
                    ' for example, 6,000 done out of 12,000 gives 50. The limit counts written
                    ' lines, not visited rows, and is checked after the row is updated. A full
                    ' batch therefore holds exactly 分割件数 lines, while in "01" mode more rows than
                    ' that may have been marked.
                    If 商品マスタバージョン <> "" And 出力件数 >= 分割件数 Then
                        b分割件数終了 = True
                    End If

                    ' Moves to the next row before its keys are read. At EOF the end flag is set,
                    ' so KakuteiRun stops after sending this batch.
                    RS.MoveNext()

                    If RS.EOF Then
                        終了フラグ = True
                    Else
                        '変更確認用に保存
                        保存型番 = RS.Fields("取引先型番").Value.ToString
                        保存単品 = RS.Fields("商品コード_ＧＴＩＮ").Value.ToString
                    End If

                    ' Lets the progress form repaint and handle input during a long batch.
                    Application.DoEvents()

                Loop

                ' Closed at the end of each GTIN group so the middle loop can reopen RS_単 for the
                ' next GTIN.
                RS_単.Close()
            Loop

            ' The model and company recordsets are closed together at the end of each 取引先型番 group,
            ' matching the two opens at the top of the outer loop.
            RS_型.Close()
            '@@ 確定追加 2009/05/27 Start 
            RS_企.Close()
            '@@ 確定追加 2009/05/27 End 

        Loop
        Catch
            ' The writer is Nothing when no file was opened, either because there was no data or
            ' because the version was empty.
            If SW_送信データ IsNot Nothing Then
                SW_送信データ.Close()
            End If
            Throw
        End Try

        ' Reached only when no exception occurred. The writer is closed only when a file name was
        ' built, because no writer exists otherwise.
        RS.Close()

        '2012/01/12 versionが0の時に出力先が空になってしまう不具合に対応
        If 送信ファイル名 <> "" Then
            SW_送信データ.Close()
        End If

        ' An empty return value, meaning no data or no version, tells KakuteiRun there is nothing
        ' to send for this pass.
        Return 送信ファイル名
    End Function

    ''' <summary>
    ''' Opens the model-level catalogue rows for one 取引先型番 into the caller's recordset. Ps_送信データ出力
    ''' reads the current row for the model columns, and the caller closes the recordset at the end
    ''' of the group.
    ''' </summary>
    Private Shared Sub Ps_商品マスタ_カタログ_型番取得(ByVal CN As Connection, _
                                         ByRef RS As Recordset, _
                                         ByVal 取引先型番 As String)

        Dim StrSQL As New StringBuilder
        Dim StrBuf As String = String.Empty

        ' TBL:商品マスタ_カタログ_型番
        StrSQL.Append("SELECT * FROM 商品マスタ_カタログ_型番 ")
        StrSQL.Append("WHERE 取引先型番 = '" & Replace(取引先型番, "'", "''") & "'")
        StrBuf = StrSQL.ToString
        RS.Open(StrBuf, CN, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
    End Sub

    ''' <summary>
    ''' Opens the company-level catalogue row for the department store and 取引先型番. It may be empty,
    ''' and Ps_送信データ出力 then writes blanks for each company-level column.
    ''' </summary>
    Private Shared Sub Ps_商品マスタ_カタログ_企業別取得(ByVal CN As Connection, _
                                          ByRef RS As Recordset, _
                                          ByVal 百貨店企業ＧＬＮ As String, _
                                          ByVal 取引先型番 As String)

        Dim StrSQL As New StringBuilder
        Dim StrBuf As String = String.Empty

        ' TBL: 商品マスタ_カタログ_企業別
        StrSQL.Append("SELECT * FROM 商品マスタ_カタログ_企業別 ")
        StrSQL.Append("WHERE 百貨店企業ＧＬＮ = '" & Replace(百貨店企業ＧＬＮ, "'", "''") & "' AND ")
        StrSQL.Append("      取引先型番 = '" & Replace(取引先型番, "'", "''") & "'")
        StrBuf = StrSQL.ToString
        RS.Open(StrBuf, CN, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
    End Sub

    ''' <summary>
    ''' Opens the item-level catalogue row for one GTIN. Ps_送信データ出力 reads its current row into slots
    ''' 82 to 120.
    ''' </summary>
    Private Shared Sub Ps_商品マスタ_カタログ_単品取得(ByVal CN As Connection, _
                                         ByRef RS As Recordset, ByVal 商品コード_ＧＴＩＮ As String)
        Dim StrSQL As New StringBuilder
        Dim StrBuf As String = String.Empty

        ' TBL:商品マスタ_カタログ_単品
        StrSQL.Append("SELECT * FROM 商品マスタ_カタログ_単品 ")
        StrSQL.Append("WHERE 商品コード_ＧＴＩＮ = '" & Replace(商品コード_ＧＴＩＮ, "'", "''") & "'")
        StrBuf = StrSQL.ToString
        RS.Open(StrBuf, CN, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
    End Sub

    ''' <summary>
    ''' Fills the shared Item array slot by slot, where slot n is CSV column n+1 as set up in
    ''' Ps_MakeItemDefault, and passes all 139 slots to the CSV generator. One line combines fixed
    ''' header values, run-level shared fields, model columns from RS_型, company columns from RS_企,
    ''' item columns from RS_単 and store-level columns from the profile row RS_プ.
    ''' </summary>
    Private Shared Sub Ps_送信データ出力(ByVal SR As StreamWriter, _
                               ByVal RS_プ As Recordset, _
                               ByRef RS_型 As Recordset, _
                               ByVal RS_単 As Recordset, _
                               ByVal RS_企 As Recordset, _
                            ByVal 確定送信パラメータ As clsSystemStructure.商品マスタ確定送信, _
                               ByVal データ処理番号 As Long)

        Dim OutLine As String = String.Empty


        'データバージョン(ver 1.3)
        Item(0) = "1.3"
        '送信者ID 
        Item(1) = 確定送信パラメータ.仕入企業ＧＬＮ
        '送信者ID発行元 
        Item(2) = "GLN"
        '受信者ID 
        Item(3) = 確定送信パラメータ.百貨店企業ＧＬＮ
        '受信者ID発行元 
        Item(4) = "GLN"
        '標準名 
        Item(5) = "SecondGenEDI"
        'バージョン 
        Item(6) = "2"
        'インスタンスID 
        Item(7) = インスタンスＩＤ
        'メッセージ種 
        Item(8) = "DepartmentStore_CatalogueItem"
        '複数タイプ 
        Item(9) = ""
        '作成日時 
        Item(10) = 作成日時
        'マニフェスト 
        Item(11) = ""
        'テスト区分ID 
        Item(12) = ""
        '最終送信先ID 
        Item(13) = ""
        'メッセージ識別ID 
        Item(14) = "MSG-" & インスタンスＩＤ
        '送信者ステーションアドレス 
        Item(15) = ""
        '最終受信者ステーションアドレス 
        Item(16) = ""
        '直接受信者ステーションアドレス 
        Item(17) = ""
        '取引数 
        Item(18) = "0000000"
        'XML内容バージョン 
        Item(19) = ""
        'XML構造バージョン 
        Item(20) = ""
        '百貨店企業ＧＬＮ 
        Item(21) = Ps_FieldGet(RS_プ.Fields("百貨店企業ＧＬＮ"))
        '百貨店企業コード 
        Item(22) = 百貨店企業コード
        '百貨店企業名 
        Item(23) = 百貨店企業名
        '仕入企業ＧＬＮ 
        Item(24) = 確定送信パラメータ.仕入企業ＧＬＮ
        '仕入企業コード 
        Item(25) = 仕入企業コード
        '仕入企業名 
        Item(26) = 仕入企業名称
        '取引先型番 
        Item(27) = Ps_FieldGet(RS_プ.Fields("取引先型番"))
        '取引先型番補助 
        Item(28) = Ps_FieldGet(RS_型.Fields("取引先型番補助"))
        '取引先型番名称 
        Item(29) = Ps_FieldGet(RS_型.Fields("取引先型番名称"))
        '商品名称 
        Item(30) = Ps_FieldGet(RS_型.Fields("商品名称"))
        '商品名称半角カナ 
        Item(31) = Ps_FieldGet(RS_型.Fields("商品名称半角カナ"))
        '製造元企業ＧＬＮ 
        Item(32) = Ps_FieldGet(RS_型.Fields("製造元企業ＧＬＮ"))

        '商品出荷元ＧＬＮ
        Item(33) = 商品出荷元ＧＬＮ

        '商品管理区分 
        Item(34) = Ps_FieldGet(RS_型.Fields("商品管理区分"))
        'プロパー・セール区分
        Item(35) = Ps_FieldGet(RS_型.Fields("プロパー_セール区分"))

        'バイヤーコード
        If RS_企.EOF Then
            ' With no company-level row for this 型番, the buyer code is left blank. The same EOF
            ' check guards every RS_企 column below.
            Item(36) = ""
        Else
            Item(36) = Ps_FieldGet(RS_企.Fields("バイヤーコード"))
        End If
        '統括条件コード
        If RS_企.EOF Then
            Item(37) = ""
        Else
            Item(37) = Ps_FieldGet(RS_企.Fields("統括条件コード"))
        End If

        '展開予定開始日 
        Item(38) = Ps_DateFieldGet(RS_型.Fields("展開予定開始日"))
        '展開予定終了日 
        Item(39) = Ps_DateFieldGet(RS_型.Fields("展開予定終了日"))
        '展開年度 
        Item(40) = Ps_FieldGet(RS_型.Fields("展開年度"))
        'メーカー希望小売価格税抜（スタイル）
        Item(41) = Ps_FieldGet(RS_型.Fields("メーカー希望小売価格税抜_スタイル"))

        'メーカー希望小売価格税込（スタイル）
        Item(42) = Ps_FieldGet(RS_型.Fields("メーカー希望小売価格税込_スタイル"))

        'スタイル原単価税抜 
        If RS_企.EOF Then
            Item(43) = ""
        Else
            Item(43) = Ps_FieldGet(RS_企.Fields("スタイル原単価税抜"))
        End If

        'スタイル原単価税込 
        If RS_企.EOF Then
            Item(44) = ""
        Else
            Item(44) = Ps_FieldGet(RS_企.Fields("スタイル原単価税込"))
        End If

        'スタイル別目標消化率 
        If RS_企.EOF Then
            Item(45) = ""
        Else
            Item(45) = Ps_FieldGet(RS_企.Fields("スタイル別目標消化率"))
        End If

        '税区分 
        Item(46) = Ps_FieldGet(RS_型.Fields("税区分"))
        '税率 
        Item(47) = Ps_FieldGet(RS_型.Fields("税率"))
        'シーズンコード 
        Item(48) = Ps_FieldGet(RS_型.Fields("シーズンコード"))
        'メーカーブランドコード 
        Item(49) = Ps_FieldGet(RS_型.Fields("メーカーブランド"))
        '商品カテゴリー 
        Item(50) = Ps_FieldGet(RS_型.Fields("商品カテゴリー"))
        '商品標準分類コード 
        Item(51) = Ps_FieldGet(RS_型.Fields("商品標準分類コード"))
        '素材１ 
        Item(52) = Ps_FieldGet(RS_型.Fields("素材１"))
        '素材２ 
        Item(53) = Ps_FieldGet(RS_型.Fields("素材２"))
        '原産国 
        Item(54) = Ps_FieldGet(RS_型.Fields("原産国"))
        '商品属性（スタイル）００ 
        Item(55) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_００"))
        '商品属性（スタイル）０１ 
        Item(56) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_０１"))
        '商品属性（スタイル）０２ 
        Item(57) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_０２"))
        '商品属性（スタイル）０３ 
        Item(58) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_０３"))
        '商品属性（スタイル）０４ 
        Item(59) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_０４"))
        '商品属性（スタイル）０５ 
        Item(60) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_０５"))
        '商品属性（スタイル）０６ 
        Item(61) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_０６"))
        '商品属性（スタイル）０７ 
        Item(62) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_０７"))
        '商品属性（スタイル）０８ 
        Item(63) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_０８"))
        '商品属性（スタイル）０９ 
        Item(64) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_０９"))
        '商品属性（スタイル）１０ 
        Item(65) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１０"))
        '商品属性（スタイル）１１ 
        Item(66) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１１"))
        '商品属性（スタイル）１２ 
        Item(67) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１２"))
        '商品属性（スタイル）１３ 
        Item(68) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１３"))
        '商品属性（スタイル）１４ 
        Item(69) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１４"))
        '商品属性（スタイル）１５ 
        Item(70) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１５"))
        '商品属性（スタイル）１６ 
        Item(71) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１６"))
        '商品属性（スタイル）１７ 
        Item(72) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１７"))
        '商品属性（スタイル）１８ 
        Item(73) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１８"))
        '商品属性（スタイル）１９ 
        Item(74) = Ps_FieldGet(RS_型.Fields("商品属性_スタイル_１９"))
        '有効日 
        Item(75) = Ps_DateFieldGet(RS_型.Fields("有効日"))
        '削除予定日 
        Item(76) = Ps_DateFieldGet(RS_型.Fields("削除予定日"))
        '値札種別 
        If RS_企.EOF Then
            Item(77) = ""
        Else
            Item(77) = Ps_FieldGet(RS_企.Fields("値札種別"))
        End If
        '発注単位入数 
        Item(78) = Ps_FieldGet(RS_型.Fields("発注単位入数"))
        '発注単位数 
        Item(79) = Ps_FieldGet(RS_型.Fields("発注単位数"))
        '最小発注単位 
        Item(80) = Ps_FieldGet(RS_型.Fields("最小発注単位"))
        '納入形態 
        Item(81) = Ps_FieldGet(RS_型.Fields("納入形態"))
        '商品コード（GTINなど） 
        Item(82) = Ps_GTINFieldGet(RS_単.Fields("商品コード_ＧＴＩＮ"))
        'レシート商品名 
        Item(83) = Ps_FieldGet(RS_単.Fields("レシート商品名"))
        'レシート商品名半角カナ 
        Item(84) = Ps_FieldGet(RS_単.Fields("レシート商品名半角カナ"))
        '商品単品名称 
        Item(85) = Ps_FieldGet(RS_単.Fields("商品単品名称"))
        '商品単品名称半角カナ 
        Item(86) = Ps_FieldGet(RS_単.Fields("商品単品名称半角カナ"))
        '標準カラーコード 
        Item(87) = Ps_FieldGet(RS_単.Fields("標準カラーコード"))
        'メーカーカラーコード 
        Item(88) = Ps_FieldGet(RS_単.Fields("メーカーカラーコード"))
        'カラー名称 
        Item(89) = Ps_FieldGet(RS_単.Fields("カラー名称"))
        'カラー名称半角カナ 
        Item(90) = Ps_FieldGet(RS_単.Fields("カラー名称半角カナ"))
        '共通サイズコード 
        Item(91) = Ps_FieldGet(RS_単.Fields("共通サイズコード"))
        'メーカーサイズコード 
        Item(92) = Ps_FieldGet(RS_単.Fields("メーカーサイズコード"))
        'サイズ名称 
        Item(93) = Ps_FieldGet(RS_単.Fields("サイズ名称"))
        'サイズ名称半角カナ 
        Item(94) = Ps_FieldGet(RS_単.Fields("サイズ名称半角カナ"))
        '小売指示売単価税抜 
        Item(95) = Ps_FieldGet(RS_単.Fields("小売指示売単価税抜"))
        '小売指示売単価税込 
        Item(96) = Ps_FieldGet(RS_単.Fields("小売指示売単価税込"))
        'メーカー希望小売価格税抜（ＧＴＩＮ） 
        Item(97) = Ps_FieldGet(RS_単.Fields("メーカー希望小売価格税抜_GTIN"))
        'メーカー希望小売価格税込（ＧＴＩＮ） 
        Item(98) = Ps_FieldGet(RS_単.Fields("メーカー希望小売価格税込_GTIN"))
        'ＧＴＩＮ原単価税抜 
        Item(99) = Ps_FieldGet(RS_単.Fields("ＧＴＩＮ原価税抜"))
        'ＧＴＩＮ原単価税込 
        Item(100) = Ps_FieldGet(RS_単.Fields("ＧＴＩＮ原価税込"))
        '商品属性（単品）００ 
        Item(101) = Ps_FieldGet(RS_単.Fields("商品属性_単品_００"))
        '商品属性（単品）０１ 
        Item(102) = Ps_FieldGet(RS_単.Fields("商品属性_単品_０１"))
        '商品属性（単品）０２ 
        Item(103) = Ps_FieldGet(RS_単.Fields("商品属性_単品_０２"))
        '商品属性（単品）０３ 
        Item(104) = Ps_FieldGet(RS_単.Fields("商品属性_単品_０３"))
        '商品属性（単品）０４ 
        Item(105) = Ps_FieldGet(RS_単.Fields("商品属性_単品_０４"))
        '商品属性（単品）０５ 
        Item(106) = Ps_FieldGet(RS_単.Fields("商品属性_単品_０５"))
        '商品属性（単品）０６ 
        Item(107) = Ps_FieldGet(RS_単.Fields("商品属性_単品_０６"))
        '商品属性（単品）０７ 
        Item(108) = Ps_FieldGet(RS_単.Fields("商品属性_単品_０７"))
        '商品属性（単品）０８ 
        Item(109) = Ps_FieldGet(RS_単.Fields("商品属性_単品_０８"))
        '商品属性（単品）０９ 
        Item(110) = Ps_FieldGet(RS_単.Fields("商品属性_単品_０９"))
        '商品属性（単品）１０ 
        Item(111) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１０"))
        '商品属性（単品）１１ 
        Item(112) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１１"))
        '商品属性（単品）１２ 
        Item(113) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１２"))
        '商品属性（単品）１３ 
        Item(114) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１３"))
        '商品属性（単品）１４ 
        Item(115) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１４"))
        '商品属性（単品）１５ 
        Item(116) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１５"))
        '商品属性（単品）１６ 
        Item(117) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１６"))
        '商品属性（単品）１７ 
        Item(118) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１７"))
        '商品属性（単品）１８ 
        Item(119) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１８"))
        '商品属性（単品）１９ 
        Item(120) = Ps_FieldGet(RS_単.Fields("商品属性_単品_１９"))
        'データ処理番号 
        Item(121) = データ処理番号
        '百貨店店舗ＧＬＮ
        If 店別商品マスタ = "01" Then
            ' In "01" mode the bulk store GLN replaces the row's own store. This matches the
            ' one-line-per-GTIN numbering in Pf_商品マスタ確定.
            Item(122) = 一括店舗ＧＬＮ
        Else
            Item(122) = Ps_FieldGet(RS_プ.Fields("百貨店店舗ＧＬＮ"))
        End If
        '品別番号
        Item(123) = Ps_FieldGet(RS_プ.Fields("品別番号"))
        '百貨店商品コード 
        Item(124) = Ps_FieldGet(RS_プ.Fields("百貨店商品コード"))
        '百貨店商品補助コード 
        Item(125) = Ps_FieldGet(RS_プ.Fields("百貨店補助コード"))


        '取引条件コード
        Item(126) = Ps_FieldGet(RS_プ.Fields("取引条件コード"))
        '仕入区分 
        Item(127) = Ps_FieldGet(RS_プ.Fields("仕入区分"))
        '仕入企業事業所ＧＬＮ 
        Item(128) = Ps_FieldGet(RS_プ.Fields("仕入企業事業所ＧＬＮ"))
        '仕入企業事業所コード
        Item(129) = Ps_FieldGet(RS_プ.Fields("仕入企業事業所コード"))
        '店別原単価税抜 
        Item(130) = Ps_FieldGet(RS_プ.Fields("店別原単価税抜"))
        '店別原単価税込
        Item(131) = Ps_FieldGet(RS_プ.Fields("店別原単価税込"))
        '原価率
        Item(132) = Ps_FieldGet(RS_プ.Fields("原価率"))
        '原価算出区分
        Item(133) = Ps_FieldGet(RS_プ.Fields("原価算出区分"))
        '店別GTIN別計画数
        Item(134) = Ps_FieldGet(RS_プ.Fields("店別ＧＴＩＮ別計画数"))

        '2010/10/20再び新項目 Start
        '発注区分
        Item(135) = Ps_FieldGet(RS_プ.Fields("発注区分"))
        'リードタイム
        Item(136) = Ps_FieldGet(RS_プ.Fields("リードタイム"))
        '基準在庫
        Item(137) = Ps_FieldGet(RS_プ.Fields("基準在庫"))
        '2010/10/20 End
        '有効日
        Item(138) = Ps_DateFieldGet(RS_プ.Fields("有効日"))

        ' 139 is the slot count, 0 to 138, matching the arrays declared with upper bound 138.
        ' Adding a column means enlarging both arrays and updating Ps_MakeItemDefault, this method
        ' and this count.
        clsCommonUtil.CfED_CSVGenerate(Item, 送信CSV定義, 139, OutLine)

        ' One line is written per numbered profile row, so the file's line count equals 出力件数 for
        ' the pass.
        SR.WriteLine(OutLine)

    End Sub

    ''' <summary>
    ''' Used for every plain text or number column; the field's value is converted with ToString.
    ''' </summary>
    Private Shared Function Ps_FieldGet(ByVal Col As Field) As String

        Return IIf(IsDBNull(Col), "", Col.Value.ToString())
    End Function

    ''' <summary>
    ''' Formats a date column as yyyy-MM-dd, or returns an empty string when the value is DBNull.
    ''' </summary>
    Private Shared Function Ps_DateFieldGet(ByVal Col As Field) As String

        Dim Rtn As String

        If IsDBNull(Col.Value) Then
            Rtn = ""
        Else
            Rtn = Format(Col.Value, "yyyy-MM-dd")
        End If

        Return Rtn
    End Function

    ''' <summary>
    ''' Pads the GTIN to 14 digits through a Decimal conversion; for example, 12345 becomes
    ''' 00000000012345. DBNull or an empty string gives an empty column. A non-numeric value makes
    ''' CDec throw, which ends the batch through the Catch in Pf_商品マスタ確定.
    ''' </summary>
    Private Shared Function Ps_GTINFieldGet(ByVal Col As Field) As String
        Dim Rtn As String

        If IsDBNull(Col.Value) OrElse Col.Value.ToString() = "" Then
            Rtn = ""
        Else
            Rtn = Format(CDec(Col.Value), "00000000000000")
        End If
        Return Rtn
    End Function

    ''' <summary>
    ''' Builds the CSV column definition. For each slot i it sets ItemNo to i+1 and assigns a column
    ''' name and a type, then blanks Item(i). KakuteiRun calls it once per run, before any line is
    ''' built.
    ''' </summary>
    Private Shared Sub Ps_MakeItemDefault(ByRef Item As Object(), ByRef csvStructure As clsCommonUtil.outCsvFileMakeType())
        ' ヘッダバージョン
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
        ' バージョン
        csvStructure(6).ItemNo = 7
        csvStructure(6).ItemName = "バージョン"
        csvStructure(6).ItemType = "X"
        Item(6) = ""
        ' インスタンスＩＤ
        csvStructure(7).ItemNo = 8
        csvStructure(7).ItemName = "インスタンスＩＤ"
        csvStructure(7).ItemType = "X"
        Item(7) = ""
        ' メッセージ種
        csvStructure(8).ItemNo = 9
        csvStructure(8).ItemName = "メッセージ種"
        csvStructure(8).ItemType = "X"
        Item(8) = ""
        ' 複数タイプ
        csvStructure(9).ItemNo = 10
        csvStructure(9).ItemName = "複数タイプ"
        csvStructure(9).ItemType = "X"
        Item(9) = ""
        ' 作成日時
        csvStructure(10).ItemNo = 11
        csvStructure(10).ItemName = "作成日時"
        csvStructure(10).ItemType = "X"
        Item(10) = ""
        ' マニフェスト
        csvStructure(11).ItemNo = 12
        csvStructure(11).ItemName = "マニフェスト"
        csvStructure(11).ItemType = "X"
        Item(11) = ""
        ' テスト区分ＩＤ
        csvStructure(12).ItemNo = 13
        csvStructure(12).ItemName = "テスト区分ＩＤ"
        csvStructure(12).ItemType = "X"
        Item(12) = ""
        ' 最終送信先ＩＤ
        csvStructure(13).ItemNo = 14
        csvStructure(13).ItemName = "最終送信先ＩＤ"
        csvStructure(13).ItemType = "X"
        Item(13) = ""
        ' メッセージ識別ＩＤ
        csvStructure(14).ItemNo = 15
        csvStructure(14).ItemName = "メッセージ識別ＩＤ"
        csvStructure(14).ItemType = "X"
        Item(14) = ""
        ' 送信者ステーションアドレス
        csvStructure(15).ItemNo = 16
        csvStructure(15).ItemName = "送信者ステーションアドレス"
        csvStructure(15).ItemType = "X"
        Item(15) = ""
        ' 最終受信者ステーションアドレス
        csvStructure(16).ItemNo = 17
        csvStructure(16).ItemName = "最終受信者ステーションアドレス"
        csvStructure(16).ItemType = "X"
        Item(16) = ""
        ' 直接受信者ステーションアドレス
        csvStructure(17).ItemNo = 18
        csvStructure(17).ItemName = "直接受信者ステーションアドレス"
        csvStructure(17).ItemType = "X"
        Item(17) = ""
        ' 取引数
        csvStructure(18).ItemNo = 19
        csvStructure(18).ItemName = "取引数"
        csvStructure(18).ItemType = "X"
        Item(18) = ""
        ' ＸＭＬ内容バージョン
        csvStructure(19).ItemNo = 20
        csvStructure(19).ItemName = "XML内容バージョン"
        csvStructure(19).ItemType = "X"
        Item(19) = ""
        ' ＸＭＬ構造バージョン
        csvStructure(20).ItemNo = 21
        csvStructure(20).ItemName = "XML構造バージョン"
        csvStructure(20).ItemType = "X"
        Item(20) = ""

        '2008-07 ヘッダ情報の追加 ====================================

        ' 百貨店企業ＧＬＮ
        csvStructure(21).ItemNo = 22
        csvStructure(21).ItemName = "百貨店企業ＧＬＮ"
        csvStructure(21).ItemType = "X"
        Item(21) = ""
        ' 百貨店企業コード
        csvStructure(22).ItemNo = 23
        csvStructure(22).ItemName = "百貨店企業コード"
        csvStructure(22).ItemType = "X"
        Item(22) = ""
        ' 百貨店企業名
        csvStructure(23).ItemNo = 24
        csvStructure(23).ItemName = "百貨店企業名"
        csvStructure(23).ItemType = "X"
        Item(23) = ""
        ' 仕入企業ＧＬＮ
        csvStructure(24).ItemNo = 25
        csvStructure(24).ItemName = "仕入企業ＧＬＮ"
        csvStructure(24).ItemType = "X"
        Item(24) = ""
        ' 仕入企業コード
        csvStructure(25).ItemNo = 26
        csvStructure(25).ItemName = "仕入企業コード"
        csvStructure(25).ItemType = "X"
        Item(25) = ""
        ' 仕入企業名
        csvStructure(26).ItemNo = 27
        csvStructure(26).ItemName = "仕入企業名"
        csvStructure(26).ItemType = "X"
        Item(26) = ""
        '2008-07 ヘッダ情報の追加 ====================================

        ' (カタログ・型番)
        ' 取引先型番
        csvStructure(27).ItemNo = 28
        csvStructure(27).ItemName = "取引先型番"
        ' Type Q is used for the 取引先型番 and name columns (slots 27 to 31), the brand code (slot 49)
        ' and the item name, color and size columns (slots 83 to 94). Every other slot is X.
        csvStructure(27).ItemType = "Q"
        Item(27) = ""
        ' 取引先型番補助
        csvStructure(28).ItemNo = 29
        csvStructure(28).ItemName = "取引先型番補助"
        csvStructure(28).ItemType = "Q"
        Item(28) = ""
        ' 取引先型番名称
        csvStructure(29).ItemNo = 30
        csvStructure(29).ItemName = "取引先型番名称"
        csvStructure(29).ItemType = "Q"
        Item(29) = ""
        ' 商品名称
        csvStructure(30).ItemNo = 31
        csvStructure(30).ItemName = "商品名称"
        csvStructure(30).ItemType = "Q"
        Item(30) = ""
        ' 商品名称半角カナ
        csvStructure(31).ItemNo = 32
        csvStructure(31).ItemName = "商品名称半角カナ"
        csvStructure(31).ItemType = "Q"
        Item(31) = ""
        ' 製造元企業ＧＬＮ
        csvStructure(32).ItemNo = 33
        csvStructure(32).ItemName = "製造元企業ＧＬＮ"
        csvStructure(32).ItemType = "X"
        Item(32) = ""
        '商品出荷元ＧＬＮ
        csvStructure(33).ItemNo = 34
        csvStructure(33).ItemName = "商品出荷元ＧＬＮ"
        csvStructure(33).ItemType = "X"
        Item(33) = ""
        ' 商品管理区分
        csvStructure(34).ItemNo = 35
        csvStructure(34).ItemName = "商品管理区分"
        csvStructure(34).ItemType = "X"
        Item(34) = ""

        'プロパー・セール区分
        csvStructure(35).ItemNo = 36
        csvStructure(35).ItemName = "プロパー・セール区分"
        csvStructure(35).ItemType = "X"
        Item(35) = ""

        'バイヤーコード
        csvStructure(36).ItemNo = 37
        csvStructure(36).ItemName = "バイヤーコード"
        csvStructure(36).ItemType = "X"
        Item(36) = ""

        '統括条件コード
        csvStructure(37).ItemNo = 38
        csvStructure(37).ItemName = "統括条件コード"
        csvStructure(37).ItemType = "X"
        Item(37) = ""

        ' 展開予定開始日
        csvStructure(38).ItemNo = 39
        csvStructure(38).ItemName = "展開予定開始日"
        csvStructure(38).ItemType = "X"
        Item(38) = ""
        ' 展開予定終了日
        csvStructure(39).ItemNo = 40
        csvStructure(39).ItemName = "展開予定終了日"
        csvStructure(39).ItemType = "X"
        Item(39) = ""
        ' 展開年度
        csvStructure(40).ItemNo = 41
        csvStructure(40).ItemName = "展開年度"
        csvStructure(40).ItemType = "X"
        Item(40) = ""
        'メーカー希望小売価格税抜（スタイル）
        csvStructure(41).ItemNo = 42
        csvStructure(41).ItemName = "メーカー希望小売価格税抜（スタイル）"
        csvStructure(41).ItemType = "X"
        Item(41) = ""
        'メーカー希望小売価格税込（スタイル）
        csvStructure(42).ItemNo = 43
        csvStructure(42).ItemName = "メーカー希望小売価格税込（スタイル）"
        csvStructure(42).ItemType = "X"
        Item(42) = ""
        ' スタイル原単価税抜
        csvStructure(43).ItemNo = 44
        csvStructure(43).ItemName = "スタイル原単価税抜"
        csvStructure(43).ItemType = "X"
        Item(43) = ""
        ' スタイル原単価税込
        csvStructure(44).ItemNo = 45
        csvStructure(44).ItemName = "スタイル原単価税込"
        csvStructure(44).ItemType = "X"
        Item(44) = ""
        ' スタイル別目標消化率
        csvStructure(45).ItemNo = 46
        csvStructure(45).ItemName = "スタイル別目標消化率"
        csvStructure(45).ItemType = "X"
        Item(45) = ""
        ' 税区分
        csvStructure(46).ItemNo = 47
        csvStructure(46).ItemName = "税区分"
        csvStructure(46).ItemType = "X"
        Item(46) = ""
        ' 税率
        csvStructure(47).ItemNo = 48
        csvStructure(47).ItemName = "税率"
        csvStructure(47).ItemType = "X"
        Item(47) = ""
        ' シーズンコード
        csvStructure(48).ItemNo = 49
        csvStructure(48).ItemName = "シーズンコード"
        csvStructure(48).ItemType = "X"
        Item(48) = ""
        ' メーカーブランド
        csvStructure(49).ItemNo = 50
        csvStructure(49).ItemName = "メーカーブランドコード"
        csvStructure(49).ItemType = "Q"
        Item(49) = ""
        ' 商品カテゴリー
        csvStructure(50).ItemNo = 51
        csvStructure(50).ItemName = "商品カテゴリー"
        csvStructure(50).ItemType = "X"
        Item(50) = ""
        ' 商品標準分類コード
        csvStructure(51).ItemNo = 52
        csvStructure(51).ItemName = "商品標準分類コード"
        csvStructure(51).ItemType = "X"
        Item(51) = ""
        ' 素材１
        csvStructure(52).ItemNo = 53
        csvStructure(52).ItemName = "素材1"
        csvStructure(52).ItemType = "X"
        Item(52) = ""
        ' 素材２
        csvStructure(53).ItemNo = 54
        csvStructure(53).ItemName = "素材2"
        csvStructure(53).ItemType = "X"
        Item(53) = ""
        ' 原産国
        csvStructure(54).ItemNo = 55
        csvStructure(54).ItemName = "原産国"
        csvStructure(54).ItemType = "X"
        Item(54) = ""
        ' 商品属性（スタイル）００
        csvStructure(55).ItemNo = 56
        csvStructure(55).ItemName = "商品属性（スタイル）00"
        csvStructure(55).ItemType = "X"
        Item(55) = ""
        ' 商品属性（スタイル）０１
        csvStructure(56).ItemNo = 57
        csvStructure(56).ItemName = "商品属性（スタイル）01"
        csvStructure(56).ItemType = "X"
        Item(56) = ""
        ' 商品属性（スタイル）０２
        csvStructure(57).ItemNo = 58
        csvStructure(57).ItemName = "商品属性（スタイル）02"
        csvStructure(57).ItemType = "X"
        Item(57) = ""
        ' 商品属性（スタイル）０３
        csvStructure(58).ItemNo = 59
        csvStructure(58).ItemName = "商品属性（スタイル）03"
        csvStructure(58).ItemType = "X"
        Item(58) = ""
        ' 商品属性（スタイル）０４
        csvStructure(59).ItemNo = 60
        csvStructure(59).ItemName = "商品属性（スタイル）04"
        csvStructure(59).ItemType = "X"
        Item(59) = ""
        ' 商品属性（スタイル）０５
        csvStructure(60).ItemNo = 61
        csvStructure(60).ItemName = "商品属性（スタイル）05"
        csvStructure(60).ItemType = "X"
        Item(60) = ""
        ' 商品属性（スタイル）０６
        csvStructure(61).ItemNo = 62
        csvStructure(61).ItemName = "商品属性（スタイル）06"
        csvStructure(61).ItemType = "X"
        Item(61) = ""
        ' 商品属性（スタイル）０７
        csvStructure(62).ItemNo = 63
        csvStructure(62).ItemName = "商品属性（スタイル）07"
        csvStructure(62).ItemType = "X"
        Item(62) = ""
        ' 商品属性（スタイル）０８
        csvStructure(63).ItemNo = 64
        csvStructure(63).ItemName = "商品属性（スタイル）08"
        csvStructure(63).ItemType = "X"
        Item(63) = ""
        ' 商品属性（スタイル）０９
        csvStructure(64).ItemNo = 65
        csvStructure(64).ItemName = "商品属性（スタイル）09"
        csvStructure(64).ItemType = "X"
        Item(64) = ""
        ' 商品属性（スタイル）１０
        csvStructure(65).ItemNo = 66
        csvStructure(65).ItemName = "商品属性（スタイル）10"
        csvStructure(65).ItemType = "X"
        Item(65) = ""
        ' 商品属性（スタイル）１１
        csvStructure(66).ItemNo = 67
        csvStructure(66).ItemName = "商品属性（スタイル）11"
        csvStructure(66).ItemType = "X"
        Item(66) = ""
        ' 商品属性（スタイル）１２
        csvStructure(67).ItemNo = 68
        csvStructure(67).ItemName = "商品属性（スタイル）12"
        csvStructure(67).ItemType = "X"
        Item(67) = ""
        ' 商品属性（スタイル）１３
        csvStructure(68).ItemNo = 69
        csvStructure(68).ItemName = "商品属性（スタイル）13"
        csvStructure(68).ItemType = "X"
        Item(68) = ""
        ' 商品属性（スタイル）１４
        csvStructure(69).ItemNo = 70
        csvStructure(69).ItemName = "商品属性（スタイル）14"
        csvStructure(69).ItemType = "X"
        Item(69) = ""
        ' 商品属性（スタイル）１５
        csvStructure(70).ItemNo = 71
        csvStructure(70).ItemName = "商品属性（スタイル）15"
        csvStructure(70).ItemType = "X"
        Item(70) = ""
        ' 商品属性（スタイル）１６
        csvStructure(71).ItemNo = 72
        csvStructure(71).ItemName = "商品属性（スタイル）16"
        csvStructure(71).ItemType = "X"
        Item(71) = ""
        ' 商品属性（スタイル）１７
        csvStructure(72).ItemNo = 73
        csvStructure(72).ItemName = "商品属性（スタイル）17"
        csvStructure(72).ItemType = "X"
        Item(72) = ""
        ' 商品属性（スタイル）１８
        csvStructure(73).ItemNo = 74
        csvStructure(73).ItemName = "商品属性（スタイル）18"
        csvStructure(73).ItemType = "X"
        Item(73) = ""
        ' 商品属性（スタイル）１９
        csvStructure(74).ItemNo = 75
        csvStructure(74).ItemName = "商品属性（スタイル）19"
        csvStructure(74).ItemType = "X"
        Item(74) = ""
        ' 有効日
        csvStructure(75).ItemNo = 76
        csvStructure(75).ItemName = "有効日"
        csvStructure(75).ItemType = "X"
        Item(75) = ""
        ' 削除予定日
        csvStructure(76).ItemNo = 77
        csvStructure(76).ItemName = "削除予定日"
        csvStructure(76).ItemType = "X"
        Item(76) = ""
        ' 値札種別
        csvStructure(77).ItemNo = 78
        csvStructure(77).ItemName = "値札種別"
        csvStructure(77).ItemType = "X"
        Item(77) = ""
        ' 発注単位入数
        csvStructure(78).ItemNo = 79
        csvStructure(78).ItemName = "発注単位入数"
        csvStructure(78).ItemType = "X"
        Item(78) = ""
        ' 発注単位数
        csvStructure(79).ItemNo = 80
        csvStructure(79).ItemName = "発注単位数"
        csvStructure(79).ItemType = "X"
        Item(79) = ""
        ' 最小発注単位数
        csvStructure(80).ItemNo = 81
        csvStructure(80).ItemName = "最小発注単位"
        csvStructure(80).ItemType = "X"
        Item(80) = ""
        ' 納入形態
        csvStructure(81).ItemNo = 82
        csvStructure(81).ItemName = "納入形態"
        csvStructure(81).ItemType = "X"
        Item(81) = ""
        ' (カタログ・単品)
        ' 商品コードＧＴＩＮ
        csvStructure(82).ItemNo = 83
        ' The GTIN column is X even though the name columns next to it are Q. Its text is the
        ' 14-digit string from Ps_GTINFieldGet.
        csvStructure(82).ItemName = "商品コード（GTINなど）"
        csvStructure(82).ItemType = "X"
        Item(82) = ""
        ' レシート商品名
        csvStructure(83).ItemNo = 84
        csvStructure(83).ItemName = "レシート商品名"
        csvStructure(83).ItemType = "Q"
        Item(83) = ""
        ' レシート商品名半角カナ
        csvStructure(84).ItemNo = 85
        csvStructure(84).ItemName = "レシート商品名半角カナ"
        csvStructure(84).ItemType = "Q"
        Item(84) = ""
        ' 商品単品名称
        csvStructure(85).ItemNo = 86
        csvStructure(85).ItemName = "商品単品名称"
        csvStructure(85).ItemType = "Q"
        Item(85) = ""
        ' 商品単品名称半角カナ
        csvStructure(86).ItemNo = 87
        csvStructure(86).ItemName = "商品単品名称半角カナ"
        csvStructure(86).ItemType = "Q"
        Item(86) = ""
        ' 標準カラーコード
        csvStructure(87).ItemNo = 88
        csvStructure(87).ItemName = "標準カラーコード"
        csvStructure(87).ItemType = "Q"
        Item(87) = ""
        ' メーカーカラーコード
        csvStructure(88).ItemNo = 89
        csvStructure(88).ItemName = "メーカーカラーコード"
        csvStructure(88).ItemType = "Q"
        Item(88) = ""
        ' カラー名称
        csvStructure(89).ItemNo = 90
        csvStructure(89).ItemName = "カラー名称"
        csvStructure(89).ItemType = "Q"
        Item(89) = ""
        ' カラー名称半角カナ
        csvStructure(90).ItemNo = 91
        csvStructure(90).ItemName = "カラー名称半角カナ"
        csvStructure(90).ItemType = "Q"
        Item(90) = ""
        ' 共通サイズコード
        csvStructure(91).ItemNo = 92
        csvStructure(91).ItemName = "共通サイズコード"
        csvStructure(91).ItemType = "Q"
        Item(91) = ""
        ' メーカーサイズコード
        csvStructure(92).ItemNo = 93
        csvStructure(92).ItemName = "メーカーサイズコード"
        csvStructure(92).ItemType = "Q"
        Item(92) = ""
        ' サイズ名称
        csvStructure(93).ItemNo = 94
        csvStructure(93).ItemName = "サイズ名称"
        csvStructure(93).ItemType = "Q"
        Item(93) = ""
        ' サイズ名称半角カナ
        csvStructure(94).ItemNo = 95
        csvStructure(94).ItemName = "サイズ名称半角カナ"
        csvStructure(94).ItemType = "Q"
        Item(94) = ""
        ' 小売指示売単価税抜
        csvStructure(95).ItemNo = 96
        csvStructure(95).ItemName = "小売指示売単価税抜"
        csvStructure(95).ItemType = "X"
        Item(95) = ""
        ' 小売指示売単価税込
        csvStructure(96).ItemNo = 97
        csvStructure(96).ItemName = "小売指示売単価税込"
        csvStructure(96).ItemType = "X"
        Item(96) = ""
        'メーカー希望小売価格税抜（ＧＴＩＮ）
        csvStructure(97).ItemNo = 98
        csvStructure(97).ItemName = "メーカー希望小売価格税抜（ＧＴＩＮ）"
        csvStructure(97).ItemType = "X"
        Item(97) = ""
        'メーカー希望小売価格税込（ＧＴＩＮ）
        csvStructure(98).ItemNo = 99
        csvStructure(98).ItemName = "メーカー希望小売価格税込（ＧＴＩＮ）"
        csvStructure(98).ItemType = "X"
        Item(98) = ""
        ' ＧＴＩＮ原単価税抜
        csvStructure(99).ItemNo = 100
        csvStructure(99).ItemName = "ＧＴＩＮ原単価税抜"
        csvStructure(99).ItemType = "X"
        Item(99) = ""
        ' ＧＴＩＮ原単価税込
        csvStructure(100).ItemNo = 101
        csvStructure(100).ItemName = "ＧＴＩＮ原単価税込"
        csvStructure(100).ItemType = "X"
        Item(100) = ""
        ' 商品属性（単品）００
        csvStructure(101).ItemNo = 102
        csvStructure(101).ItemName = "商品属性（単品）00"
        csvStructure(101).ItemType = "X"
        Item(101) = ""
        ' 商品属性（単品）０１
        csvStructure(102).ItemNo = 103
        csvStructure(102).ItemName = "商品属性（単品）01"
        csvStructure(102).ItemType = "X"
        Item(102) = ""
        ' 商品属性（単品）０２
        csvStructure(103).ItemNo = 104
        csvStructure(103).ItemName = "商品属性（単品）02"
        csvStructure(103).ItemType = "X"
        Item(103) = ""
        ' 商品属性（単品）０３
        csvStructure(104).ItemNo = 105
        csvStructure(104).ItemName = "商品属性（単品）03"
        csvStructure(104).ItemType = "X"
        Item(104) = ""
        ' 商品属性（単品）０４
        csvStructure(105).ItemNo = 106
        csvStructure(105).ItemName = "商品属性（単品）04"
        csvStructure(105).ItemType = "X"
        Item(105) = ""
        ' 商品属性（単品）０５
        csvStructure(106).ItemNo = 107
        csvStructure(106).ItemName = "商品属性（単品）05"
        csvStructure(106).ItemType = "X"
        Item(106) = ""
        ' 商品属性（単品）０６
        csvStructure(107).ItemNo = 108
        csvStructure(107).ItemName = "商品属性（単品）06"
        csvStructure(107).ItemType = "X"
        Item(107) = ""
        ' 商品属性（単品）０７
        csvStructure(108).ItemNo = 109
        csvStructure(108).ItemName = "商品属性（単品）07"
        csvStructure(108).ItemType = "X"
        Item(108) = ""
        ' 商品属性（単品）０８
        csvStructure(109).ItemNo = 110
        csvStructure(109).ItemName = "商品属性（単品）08"
        csvStructure(109).ItemType = "X"
        Item(109) = ""
        ' 商品属性（単品）０９
        csvStructure(110).ItemNo = 111
        csvStructure(110).ItemName = "商品属性（単品）09"
        csvStructure(110).ItemType = "X"
        Item(110) = ""
        ' 商品属性（単品）１０
        csvStructure(111).ItemNo = 112
        csvStructure(111).ItemName = "商品属性（単品）10"
        csvStructure(111).ItemType = "X"
        Item(111) = ""
        ' 商品属性（単品）１１
        csvStructure(112).ItemNo = 113
        csvStructure(112).ItemName = "商品属性（単品）11"
        csvStructure(112).ItemType = "X"
        Item(112) = ""
        ' 商品属性（単品）１２
        csvStructure(113).ItemNo = 114
        csvStructure(113).ItemName = "商品属性（単品）12"
        csvStructure(113).ItemType = "X"
        Item(113) = ""
        ' 商品属性（単品）１３
        csvStructure(114).ItemNo = 115
        csvStructure(114).ItemName = "商品属性（単品）13"
        csvStructure(114).ItemType = "X"
        Item(114) = ""
        ' 商品属性（単品）１４
        csvStructure(115).ItemNo = 116
        csvStructure(115).ItemName = "商品属性（単品）14"
        csvStructure(115).ItemType = "X"
        Item(115) = ""
        ' 商品属性（単品）１５
        csvStructure(116).ItemNo = 117
        csvStructure(116).ItemName = "商品属性（単品）15"
        csvStructure(116).ItemType = "X"
        Item(116) = ""
        ' 商品属性（単品）１６
        csvStructure(117).ItemNo = 118
        csvStructure(117).ItemName = "商品属性（単品）16"
        csvStructure(117).ItemType = "X"
        Item(117) = ""
        ' 商品属性（単品）１７
        csvStructure(118).ItemNo = 119
        csvStructure(118).ItemName = "商品属性（単品）17"
        csvStructure(118).ItemType = "X"
        Item(118) = ""
        ' 商品属性（単品）１８
        csvStructure(119).ItemNo = 120
        csvStructure(119).ItemName = "商品属性（単品）18"
        csvStructure(119).ItemType = "X"
        Item(119) = ""
        ' 商品属性（単品）１９
        csvStructure(120).ItemNo = 121
        csvStructure(120).ItemName = "商品属性（単品）19"
        csvStructure(120).ItemType = "X"
        Item(120) = ""
        ' データ処理番号
        csvStructure(121).ItemNo = 122
        csvStructure(121).ItemName = "データ処理番号"
        csvStructure(121).ItemType = "X"
        ' Ps_送信データ出力 later stores a Long counter in this slot rather than a string.
        Item(121) = ""

        ' 百貨店店舗ＧＬＮ
        csvStructure(122).ItemNo = 123
        csvStructure(122).ItemName = "百貨店店舗ＧＬＮ"
        csvStructure(122).ItemType = "X"
        Item(122) = ""

        '品別番号
        csvStructure(123).ItemNo = 124
        csvStructure(123).ItemName = "品別番号"
        csvStructure(123).ItemType = "X"
        Item(123) = ""

        ' 百貨店商品コード
        csvStructure(124).ItemNo = 125
        csvStructure(124).ItemName = "百貨店商品コード"
        csvStructure(124).ItemType = "X"
        Item(124) = ""
        ' 百貨店商品補助コード
        csvStructure(125).ItemNo = 126
        csvStructure(125).ItemName = "百貨店商品補助コード"
        csvStructure(125).ItemType = "X"
        Item(125) = ""

        ' 取引条件コード
        csvStructure(126).ItemNo = 127
        csvStructure(126).ItemName = "取引条件コード"
        csvStructure(126).ItemType = "X"
        Item(126) = ""
        ' 仕入区分
        csvStructure(127).ItemNo = 128
        csvStructure(127).ItemName = "仕入区分"
        csvStructure(127).ItemType = "X"
        Item(127) = ""
        ' 仕入企業事業所ＧＬＮ
        csvStructure(128).ItemNo = 129
        csvStructure(128).ItemName = "仕入企業事業所ＧＬＮ"
        csvStructure(128).ItemType = "X"
        Item(128) = ""
        ' 仕入企業事業所コード
        csvStructure(129).ItemNo = 130
        csvStructure(129).ItemName = "仕入企業事業所コード"
        csvStructure(129).ItemType = "X"
        Item(129) = ""
        '店別原単価税抜
        csvStructure(130).ItemNo = 131
        csvStructure(130).ItemName = "店別原単価税抜"
        csvStructure(130).ItemType = "X"
        Item(130) = ""
        '店別原単価税込
        csvStructure(131).ItemNo = 132
        csvStructure(131).ItemName = "店別原単価税込"
        csvStructure(131).ItemType = "X"
        Item(131) = ""
        '原価率
        csvStructure(132).ItemNo = 133
        csvStructure(132).ItemName = "原価率"
        csvStructure(132).ItemType = "X"
        Item(132) = ""
        '原価算出区分
        csvStructure(133).ItemNo = 134
        csvStructure(133).ItemName = "原価算出区分"
        csvStructure(133).ItemType = "X"
        Item(133) = ""
        '店別GTIN別計画数
        csvStructure(134).ItemNo = 135
        csvStructure(134).ItemName = "店別GTIN別計画数"
        csvStructure(134).ItemType = "X"
        Item(134) = ""

        '2010/10/20 再び項目追加 Start
        '発注区分
        csvStructure(135).ItemNo = 136
        csvStructure(135).ItemName = "発注区分"
        csvStructure(135).ItemType = "X"
        Item(135) = ""
        'リードタイム
        csvStructure(136).ItemNo = 137
        csvStructure(136).ItemName = "リードタイム"
        csvStructure(136).ItemType = "X"
        Item(136) = ""
        '基準在庫
        csvStructure(137).ItemNo = 138
        csvStructure(137).ItemName = "基準在庫"
        csvStructure(137).ItemType = "X"
        Item(137) = ""
        '2010/10/20 End

        '店舗別有効日 項目追加 2014/09/24
        '有効日
        csvStructure(138).ItemNo = 139
        ' The last slot, 138. Ps_送信データ出力 fills it with the profile row's 有効日 formatted as
        ' yyyy-MM-dd.
        csvStructure(138).ItemName = "店舗別有効日"
        csvStructure(138).ItemType = "X"
        Item(138) = ""

    End Sub

    ''' <summary>
    ''' Inserts or updates one send/receive log row, keyed by direction, both GLNs, timestamp and
    ''' SeqNo. It uses its own connection, so the write is not part of the batch transaction, which
    ''' KakuteiRun has already committed or rolled back.
    ''' </summary>
    Private Shared Sub Ps_送信ログ出力(ByVal ログ As ログ構造体)

        Dim StrSQL As New StringBuilder
        Dim StrBuf As String = String.Empty

        Dim CN As Connection = New Connection
        Dim RS As Recordset = New Recordset

        StrSQL.Append("SELECT * FROM 送受信ログ ")
        StrSQL.Append("WHERE 送受信区分       = '" & Replace(ログ.送受信区分, "'", "''") & "' AND ")
        StrSQL.Append("      百貨店企業ＧＬＮ = '" & Replace(ログ.百貨店企業ＧＬＮ, "'", "''") & "' AND ")
        StrSQL.Append("      仕入企業ＧＬＮ   = '" & Replace(ログ.仕入企業ＧＬＮ, "'", "''") & "' AND ")
        ' The timestamp is matched to the second. Two log writes for the same GLNs within one
        ' second therefore update the same row instead of adding a new one.
        StrSQL.Append("      日時             = #" & Format(ログ.日時, "yyyy/MM/dd HH:mm:ss") & "# AND ")
        StrSQL.Append("      SeqNo            =  " & ログ.SeqNo)
        StrBuf = StrSQL.ToString

        CN.Open(clsAppConfig.GetDB接続文字列)
        ' A dynamic cursor with optimistic locking allows both AddNew and in-place edits on the
        ' result.
        RS.Open(StrBuf, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        ' EOF means no row exists yet for this key, so a new one is added with every column
        ' filled.
        If RS.EOF Then
            RS.AddNew()
            RS.Fields("送受信区分").Value = ログ.送受信区分
            RS.Fields("百貨店企業ＧＬＮ").Value = ログ.百貨店企業ＧＬＮ
            RS.Fields("仕入企業ＧＬＮ").Value = ログ.仕入企業ＧＬＮ
            RS.Fields("日時").Value = ログ.日時
            RS.Fields("SeqNo").Value = ログ.SeqNo
            RS.Fields("データ種別").Value = ログ.データ種別
            RS.Fields("件数").Value = ログ.件数
            RS.Fields("状況").Value = ログ.状況
            ' The error text is cut to at most 255 characters; for example, a 300-character
            ' message keeps only its first 255.
            If ログ.エラー内容.Length <= 255 Then
                RS.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, ログ.エラー内容.Length)
            Else
                RS.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, 255)
            End If
        Else
            ' An existing row keeps its key columns; only the data type, count, status and error
            ' text are overwritten.
            RS.Fields("データ種別").Value = ログ.データ種別
            RS.Fields("件数").Value = ログ.件数
            RS.Fields("状況").Value = ログ.状況
            If ログ.エラー内容.Length <= 255 Then
                RS.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, ログ.エラー内容.Length)
            Else
                RS.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, 255)
            End If
        End If
        ' Update saves the added or edited row before the connection closes.
        RS.Update()
        CN.Close()
    End Sub

End Class
