' Runs one receive session for a single retailer inside a progress dialog. On load it reads
' folders, data-type codes and retry settings from system configuration. Once shown, it loops
' until the translator agent returns anything other than a received file. Each pass first asks
' Pf_未処理ファイルチェック whether an earlier file is still waiting; if none is, it runs the agent's receive
' request on a worker thread. It then copies the file, hands it to the updater that matches its
' data-type code, and writes the outcome to the 送受信ログ table through Ps_受信ログ出力. DeptMeisyo and
' DeptGLN must be set before the form is shown.
Option Strict Off
Imports System.Text
Imports lanrinia.jallator.agent.batch
Imports ADODB

Public Class frmSub
    Inherits OBDATEC.FW.frmBase.frmDialogBase

    ''' <summary>
    ''' Retailer display name, used in on-screen messages and in the names of copied files; it is
    ''' read only when the form is shown.
    ''' </summary>
    Public DeptMeisyo As String
    ''' <summary>
    ''' Retailer GLN, passed to the agent, used in the unprocessed-file search pattern and stored as
    ''' 百貨店企業ＧＬＮ in every log row.
    ''' </summary>
    Public DeptGLN As String
    ''' <summary>
    ''' Loaded from the first row of the supplier table on each load, so a changed value is picked
    ''' up without a restart.
    ''' </summary>
    Private ログ_仕入企業ＧＬＮ As String = String.Empty
    ''' <summary>
    ''' Folder the agent writes into; imported or discarded files move into its bkup subfolder,
    ''' which the unprocessed-file search does not look into.
    ''' </summary>
    Private 送受信_受信フォルダ As String = String.Empty
    Private 送受信_コピー先フォルダ As String = String.Empty

    ''' <summary>
    ''' Configured data-type codes. The receive loop, the name lookup and the unprocessed-file check
    ''' all compare against these values, so if two are configured alike, the first matching Case in
    ''' each Select wins.
    ''' </summary>
    Private データ種別_発注 As String = String.Empty
    Private データ種別_搬入依頼 As String = String.Empty
    Private データ種別_検品受領 As String = String.Empty
    Private データ種別_搬入確認 As String = String.Empty
    Private データ種別_仕入計上 As String = String.Empty
    Private データ種別_支払案内 As String = String.Empty
    Private データ種別_ＰＯＳ売上 As String = String.Empty
    Private データ種別_店頭在庫 As String = String.Empty
    Private データ種別_値札発行指示 As String = String.Empty
    Private データ種別_在庫需要状況 As String = String.Empty
    Private データ種別_ＰＯＳ売上_商品別集計 As String = String.Empty
    Private データ種別_店頭在庫移動 As String = String.Empty
    Private データ種別_返品 As String = String.Empty
    Private データ種別_返送 As String = String.Empty
    ''' <summary>
    ''' Set on the first Shown event so the receive loop starts only once.
    ''' </summary>
    Private mShown As Boolean = False
    ''' <summary>
    ''' Defaults used when the configuration entry is empty. With 1 second and 3 retries, a locked
    ''' file gets up to four attempts, about four seconds in all, before X901 is logged.
    ''' </summary>
    Private スリープ秒数 As Integer = 1
    Private リトライ回数 As Integer = 3

    ''' <summary>
    ''' Return codes of Pf_未処理ファイルチェック that the receive loop branches on.
    ''' </summary>
    Private Const C_未処理ファイルなし As Integer = 0
    Private Const C_再処理実施 As Integer = 1
    Private Const C_再処理しない As Integer = 2
    Private Const C_キャンセル As Integer = 9

    ''' <summary>
    ''' One row of the 送受信ログ table. The first five fields are the key Ps_受信ログ出力 uses to decide
    ''' between insert and update. Because this is a structure passed ByVal, the loop keeps reusing
    ''' its single local copy between writes.
    ''' </summary>
    Private Structure ログ構造体
        Public 送受信区分 As String
        Public 百貨店企業ＧＬＮ As String
        Public 仕入企業ＧＬＮ As String
        Public 日時 As Date
        Public SeqNo As Long
        Public データ種別 As String
        Public 件数 As Long
        Public 状況 As String
        Public エラー内容 As String
        '----------------------------------------------------------------------------
        'ログへのデータセット
        '----------------------------------------------------------------------------
        Public Sub Setログ(ByVal p送受信区分 As String, _
                           ByVal p百貨店企業ＧＬＮ As String, _
                           ByVal p仕入企業ＧＬＮ As String, _
                           ByVal p日時 As Date, _
                           ByVal pSeqNo As Long, _
                           ByVal pデータ種別 As String, _
                           ByVal p件数 As Long, _
                           ByVal p状況 As String, _
                           ByVal pエラー内容 As String)
            Me.送受信区分 = p送受信区分
            Me.百貨店企業ＧＬＮ = p百貨店企業ＧＬＮ
            Me.仕入企業ＧＬＮ = p仕入企業ＧＬＮ
            Me.日時 = p日時
            Me.SeqNo = pSeqNo
            Me.データ種別 = pデータ種別
            Me.件数 = p件数
            Me.状況 = p状況
            Me.エラー内容 = pエラー内容
        End Sub
    End Structure

    ''' <summary>
    ''' Any failure here, such as an empty supplier table making Rows(0) throw or a non-numeric
    ''' sleep or retry setting, stops the remaining settings from loading; the handler only shows
    ''' the message, and the form still opens.
    ''' </summary>
    Private Sub frmSub_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '初期処理
            Me.Text = "受信処理中"

            '仕入企業ＧＬＮを読込む。変更可能性ある為に動的に保持
            Dim dt As DataTable = OBDATEC.FW.SystemInfo.clsAppConfig.Get仕入企業テーブル()
            ログ_仕入企業ＧＬＮ = dt.Rows(0).Item("仕入企業ＧＬＮ").ToString()
            ' Creating bkup up front means the later File.Move calls into it cannot fail for a
            ' missing folder.
            dt.Dispose()

            送受信_受信フォルダ = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("送受信", "受信フォルダ")
            ' 取込んだファイル・破棄したファイルの移動先
            System.IO.Directory.CreateDirectory(送受信_受信フォルダ & "\bkup")
            送受信_コピー先フォルダ = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("送受信", "コピー先フォルダ")

            データ種別_発注 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "発注")
            データ種別_搬入依頼 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "搬入依頼")
            データ種別_検品受領 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "検品受領_伝票")
            データ種別_搬入確認 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "搬入確認_伝票")
            データ種別_仕入計上 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "仕入計上")
            データ種別_支払案内 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "支払案内")
            データ種別_ＰＯＳ売上 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "ＰＯＳ売上")
            データ種別_店頭在庫 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "店頭在庫")
            データ種別_値札発行指示 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "値札発行指示")
            データ種別_在庫需要状況 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "在庫需要状況")
            データ種別_ＰＯＳ売上_商品別集計 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "POS売上（商品別集計）")
            データ種別_店頭在庫移動 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "店頭在庫移動")
            データ種別_返品 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "返品")
            データ種別_返送 = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ種別", "返送")

            ' An empty setting keeps the field default; a non-numeric one throws from CType and is
            ' reported by the catch below.
            Dim strCnt As String = String.Empty
            strCnt = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ受信", "スリープ秒数")
            If strCnt <> String.Empty Then
                スリープ秒数 = CType(strCnt, Integer)
            End If
            strCnt = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("データ受信", "リトライ回数")
            If strCnt <> String.Empty Then
                リトライ回数 = CType(strCnt, Integer)
            End If

        Catch ex As Exception
            '例外処理
            'アプリケーションエラー
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    '----------------------------------------------------------------------------
    'フォーム表示後処理
    '----------------------------------------------------------------------------
    Private Sub frmSub_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        ' Mono raises Shown again each time the receive loop makes the form visible; the receive runs once.
        If mShown Then Exit Sub
        ' The flag is set before the call because Ps_受信処理 pumps messages for its whole run and
        ' shows the form again on every pass.
        mShown = True
        Try
            Call Ps_受信処理(Me.DeptMeisyo, Me.DeptGLN)
        Catch ex As Exception
            '例外処理
            'アプリケーションエラー
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each pass handles at most one file, and control leaves the loop only through Exit Do, the
    ''' cancel branch or an exception. The log row for the ending condition is filled in at the Exit
    ''' Do and written after the loop by whichever branch matches it. Example: the agent returns
    ''' B000 after two imported files, so seqno is 2 and the completion message is shown; if B000
    ''' comes on the very first pass, seqno is 0 and the no-files message is shown.
    ''' </summary>
    Private Sub Ps_受信処理(ByVal 小売名称 As String, ByVal PartyId As String)

        Dim r As New OBDATEC.FW.Logger.clsLogWriter
        Dim stb As New Text.StringBuilder()
        Dim s As String = String.Empty
        'トランスレータエージェント用構造体
        Dim RI As New ResultInfo()
        ' Counts files handled in this session, discarded ones included, and supplies SeqNo for
        ' each log row; zero at the end means nothing was received.
        Dim seqno As Long = 0
        Dim func As String = String.Empty   'ログのデータ種別
        Dim srcfile As String = String.Empty
        Dim dstfile As String = String.Empty
        Dim ログ As ログ構造体
        Dim 処理結果 As OBDATEC.FW.SystemInfo.clsSystemStructure.処理結果
        処理結果 = Nothing
        ' Set by any import that does not return X000 and never cleared, so one failure selects
        ' the error message at the end even if later files succeed.
        Dim 受信処理エラー As Boolean = False
        Dim retry As Integer = 0
        Dim bolRetryResult As Boolean = False

        ログ.送受信区分 = "1"
        ログ.百貨店企業ＧＬＮ = PartyId
        ログ.仕入企業ＧＬＮ = ログ_仕入企業ＧＬＮ
        ログ.件数 = 0
        ログ.状況 = ""
        ログ.エラー内容 = ""

        処理結果.ExecCount = 0
        処理結果.ReturnCode = ""
        処理結果.ErrorMessage = ""

        r.LogKind = "EDI通信"
        r.ScreenNm = "送受信状況画面"

        Try
            Do While (True)
                ' The form is shown while waiting on the agent and hidden again before importing,
                ' so the question and message boxes appear without it.
                Me.Visible = True
                stb = New Text.StringBuilder()
                stb.Remove(0, stb.Length)
                stb.Append(小売名称)
                stb.Append(" から受信中です。お待ちください。")
                s = stb.ToString
                Lbl_Message.Text = s

                ' Forces the new label text to paint before the blocking work below starts.
                Me.Refresh()
                Application.DoEvents()

                '未処理ファイルの状況を確認する
                Select Case Pf_未処理ファイルチェック(PartyId, RI)
                    ' Only this branch contacts the agent; the other cases use the file and RI
                    ' values that the check function filled in.
                    Case C_未処理ファイルなし
                        'TAへの受信依頼
                        r.IsErr = False
                        r.LogMsg = "トランスレータエージェントに受信依頼(" & 小売名称 & ")"
                        r.LogInfo = ""
                        r.ExecOnlineLog()

                        PictureBox1.Visible = True

                        Dim bxar As BizXAgentRapper = New BizXAgentRapper()
                        bxar.DataType = ""
                        bxar.gln = PartyId
                        bxar.RecieveFolderPath = 送受信_受信フォルダ

                        '別スレッドで通信
                        Dim TA通信 As System.Threading.Thread = New System.Threading.Thread(AddressOf bxar.ReceiveRequest)
                        ' The receive call runs on its own thread while this thread polls every
                        ' 100 ms with DoEvents, keeping the dialog and its PictureBox responsive.
                        ' RI is read only after the thread has ended.
                        TA通信.Start()

                        '通信中はビジーループ
                        While TA通信.IsAlive
                            System.Threading.Thread.Sleep(100)
                            Application.DoEvents()
                        End While

                        PictureBox1.Visible = False

                        RI = bxar.RI
                        bxar = Nothing

                        r.IsErr = False
                        r.LogMsg = "トランスレータエージェントより返答"
                        r.LogInfo = RI.ErrorMessage
                        r.ExecOnlineLog()

                    Case C_再処理しない
                        ' The user chose to discard, so the file goes to bkup without import and
                        ' an X903 row is written. The jump then starts the next pass, which checks
                        ' again for waiting files.
                        func = Pf_データ種別名称取得(RI.ReceiveDataType)
                        seqno = seqno + 1

                        'バックアップに移動
                        srcfile = 送受信_受信フォルダ & "\" & RI.ReceiveFile
                        ' File.Move throws if bkup already holds a file of that name; that
                        ' exception reaches the outer handler and ends the session with X902.
                        System.IO.File.Move(srcfile, 送受信_受信フォルダ & "\bkup\" & RI.ReceiveFile)

                        ログ.件数 = 0
                        ログ.状況 = "X903"
                        ログ.エラー内容 = "受信済・未更新ファイルの処理をキャンセルし、削除(ﾊﾞｯｸｱｯﾌﾟ)しました。(" & srcfile & ")"
                        ログ.日時 = Now
                        ログ.SeqNo = seqno
                        ログ.データ種別 = func

                        Call Ps_受信ログ出力(ログ)
                        GoTo Label_Continue

                    Case C_キャンセル
                        Me.Close()
                        Exit Sub

                    ' RI already carries the waiting file's type, name and A000 from the check
                    ' function, so processing continues below as if the agent had just delivered
                    ' it.
                    Case C_再処理実施
                        '未処理ファイルをそのまま取込む

                End Select

                Me.Visible = False
                Application.DoEvents()
                'データ種別を評価
                func = Pf_データ種別名称取得(RI.ReceiveDataType)
                ' Only A000 leads to processing a file; any other code ends the loop, and its row
                ' is written after the loop, except when 受信処理エラー is already set.
                If RI.ReturnCode <> "A000" Then
                    'エラー発生
                    ログ.日時 = Now
                    ログ.SeqNo = seqno + 1
                    ログ.データ種別 = func
                    ログ.件数 = 0
                    ログ.状況 = RI.ReturnCode
                    ログ.エラー内容 = RI.ErrorMessage
                    Exit Do
                End If

                seqno = seqno + 1
                srcfile = 送受信_受信フォルダ & "\" & RI.ReceiveFile


                '受信ファイルのロック解除の待機のため、複数回トライアルを繰り返す
                retry = 0
                bolRetryResult = False
                While Not ((retry > リトライ回数) Or bolRetryResult)
                    Try
                        ' The wait runs before every attempt, including the first, so even an
                        ' unlocked file is delayed by the configured number of seconds.
                        System.Threading.Thread.Sleep(スリープ秒数 * 1000) 'XML変換完了を考慮し、指定秒数待機
                        '値札発行指示以外の場合、ファイルコピー実施
                        If RI.ReceiveDataType <> データ種別_値札発行指示 Then
                            Call Ps_受信ファイルコピー(srcfile, func, 小売名称)
                        End If
                        bolRetryResult = True

                    Catch e As UnauthorizedAccessException
                        r.IsErr = True
                        If retry = 0 Then
                            r.LogMsg = "アクセス拒否例外(" & srcfile & ") "
                        Else
                            r.LogMsg = "アクセス拒否例外(" & srcfile & ") " & "リトライ" & retry & "回目"
                        End If
                        r.LogInfo = e.Message
                        r.ExecOnlineLog()

                        retry = retry + 1
                    End Try
                End While

                'ファイル読み込みエラーが発生した場合の処理
                If bolRetryResult = False Then
                    ログ.日時 = Now
                    ログ.SeqNo = seqno + 1
                    ログ.データ種別 = func
                    ログ.件数 = 0
                    ログ.状況 = "X901"
                    ログ.エラー内容 = "受信ファイルの読込ができませんでした。再受信を行ってください。(" & srcfile & ")】"
                    Exit Do
                End If

                ' Each type goes to its own updater. Those that produce an output file get a
                ' destination named type, retailer and timestamp to the second, in the copy
                ' folder; the price-tag case uses the fixed prefix 値札 instead of the type name.
                Select Case RI.ReceiveDataType

                    Case データ種別_発注  '(DL)
                        処理結果 = B90120.clsOrderUpdate.OrderUpdate(srcfile)

                    Case データ種別_搬入依頼  '(DL)
                        処理結果 = B90120.clsOrderUpdate.OrderUpdate(srcfile)

                    Case データ種別_検品受領  '(DL)
                        処理結果 = B90130.clsReceivingUpdate.ReceivingUpdate(srcfile)

                    Case データ種別_搬入確認  '(DL)
                        処理結果 = B90130.clsReceivingUpdate.ReceivingUpdate(srcfile)

                    Case データ種別_値札発行指示  '(TP)
                        'ファイル制御のため、TAにて
                        '変換が完了していると思われる値札発行指示ファイルの
                        '表示時間まで１．５秒待機する
                        System.Threading.Thread.Sleep(1500)
                        'コピー先ファイル名作成
                        dstfile = 送受信_コピー先フォルダ & "\値札" & "." & 小売名称 & "." & Format(Now, "yyyy.MM.dd.HH.mm.ss") & ".csv"
                        'データ受信＆移送処理実行
                        処理結果 = B90140.clsPriceTagMove.PriceTagMove(srcfile, dstfile)

                    Case データ種別_返品
                        dstfile = 送受信_コピー先フォルダ & "\" & func & "." & 小売名称 & "." & Format(Now, "yyyy.MM.dd.HH.mm.ss") & ".csv"
                        処理結果 = B90150.clsPriceTagMove.PriceTagMove(srcfile, dstfile)

                    Case データ種別_返送
                        dstfile = 送受信_コピー先フォルダ & "\" & func & "." & 小売名称 & "." & Format(Now, "yyyy.MM.dd.HH.mm.ss") & ".csv"
                        処理結果 = B90160.clsPriceTagMove.PriceTagMove(srcfile, dstfile)


                    Case データ種別_仕入計上
                        処理結果 = I90100.clsPurchaseUpdate.PurchaseUpdate(srcfile)

                    Case データ種別_支払案内
                        処理結果 = I90110.clsPaymentUpdate.PaymentUpdate(srcfile)

                    Case データ種別_ＰＯＳ売上
                        処理結果 = I90120.clsSalesDataUpdate.SalesDataUpdate(srcfile)

                    Case データ種別_店頭在庫
                        処理結果 = I90130.clsInventoryUpdate.InventoryUpdate(srcfile)

                    Case データ種別_在庫需要状況
                        処理結果 = I90140.clsStockDemandUpdate.StockDemandUpdate(srcfile)

                    Case データ種別_ＰＯＳ売上_商品別集計
                        処理結果 = I90150.clsSalesDataSUpdate.SalesDataSUpdate(srcfile)

                    Case データ種別_店頭在庫移動
                        dstfile = 送受信_コピー先フォルダ & "\" & func & "." & 小売名称 & "." & Format(Now, "yyyy.MM.dd.HH.mm.ss") & ".csv"
                        処理結果 = I90160.clsPriceTagMove.PriceTagMove(srcfile, dstfile)

                    ' RI.ReturnCode is A000 here, so the check below fails. The unknown file is
                    ' flagged as an error, logged under 対象外メッセージ and left in the receive folder,
                    ' where the next pass will find it only if its name starts with a configured
                    ' type code.
                    Case Else
                        '想定外のトランスファー
                        '対象外メッセージ
                        func = "対象外メッセージ"
                        処理結果.ExecCount = 0
                        処理結果.ReturnCode = RI.ReturnCode
                        処理結果.ErrorMessage = "対象外メッセージが受信されました。(" & RI.ReceiveFile & ")"

                End Select

                ' Only X000 moves the file to bkup. A failed file stays in the receive folder, so
                ' the next pass's check finds it again and asks the user whether to retry or
                ' discard it.
                If 処理結果.ReturnCode = "X000" Then
                    'バックアップに移動
                    System.IO.File.Move(srcfile, 送受信_受信フォルダ & "\bkup\" & RI.ReceiveFile)
                Else
                    '処理でエラーが発生している場合
                    受信処理エラー = True
                End If

                'ログ登録
                ログ.件数 = 処理結果.ExecCount
                ログ.状況 = 処理結果.ReturnCode
                ログ.エラー内容 = 処理結果.ErrorMessage

                ログ.日時 = Now
                ログ.SeqNo = seqno
                ログ.データ種別 = func
                ' Unlike the error paths, this row is written right away with the current seqno.
                Call Ps_受信ログ出力(ログ)
Label_Continue:

            Loop

            ' The branches are checked in order: any import error comes first, then the agent's
            ' B000 with or without files handled, then A210, then the X901 read failure, and
            ' anything else falls to the generic error.
            If 受信処理エラー Then
                'エラー
                Me.CsShowErrMessage("rE2028：受信処理中に何らかのエラーが発生しました。受信状況一覧を確認してください。", String.Empty)
            ElseIf seqno <> 0 And RI.ReturnCode = "B000" Then
                '正常終了
                r.IsErr = False
                r.LogMsg = "受信処理完了(" & 小売名称 & ")"
                r.LogInfo = ""
                r.ExecOnlineLog()
                Me.CsShowInfomationMessage("rI1001：処理が終了しました。", String.Empty)
            ElseIf seqno = 0 And RI.ReturnCode = "B000" Then
                r.IsErr = False
                r.LogMsg = "受信ファイルなし(" & 小売名称 & ")"
                r.LogInfo = ""
                r.ExecOnlineLog()
                ' ログ still holds the row filled in at the Exit Do, with SeqNo 1 and status B000.
                Call Ps_受信ログ出力(ログ)
                Me.CsShowInfomationMessage("rI1023：受信ファイルがありませんでした。", String.Empty)
            ElseIf RI.ReturnCode = "A210" Then
                'データ受信していない
                Call Ps_受信ログ出力(ログ)
                MsgBox("rE2040：受信処理に失敗した可能性があります。" & vbCrLf & "このままの状態でデータセンターへ連絡し、データの受信状況を確認してください。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "受信エラー")
            ElseIf ログ.状況 = "X901" Then
                'ファイル読み込みエラー
                Call Ps_受信ログ出力(ログ)
                MsgBox("rE2042：受信ファイルの読取ができませんでした。" & vbCrLf & "再度【受信実行】ボタンをクリックし、受信ファイルの取込を実施してください。" & vbCrLf & "何度もこのメッセージが表示される場合は、販売店にお問い合わせ下さい。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "受信エラー")
            Else
                'エラー
                Call Ps_受信ログ出力(ログ)
                Me.CsShowErrMessage("rE2028：受信処理中に何らかのエラーが発生しました。受信状況一覧を確認してください。", String.Empty)
            End If

            Me.Close()

        Catch ex As Exception
            ' Any unexpected exception ends the session with an X902 row whose data type is 不明 and
            ' whose SeqNo is one past the last counter value.
            CsShowExceptionMessage(ex)
            ログ.件数 = 0
            ログ.状況 = "X902"
            ログ.エラー内容 = "障害が発生しました！販売店にお問い合わせ下さい。" _
                              & "【例外発生 :" & ex.Message & "】"
            ログ.日時 = Now
            ログ.SeqNo = seqno + 1
            ログ.データ種別 = "不明"
            Call Ps_受信ログ出力(ログ)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Maps a configured type code to the display name used in log rows, file names and the
    ''' unprocessed-file prompt. An unmatched code gives an empty string.
    ''' </summary>
    Private Function Pf_データ種別名称取得(ByVal データ種別 As String) As String
        Dim 戻り値 As String

        Select Case データ種別
            Case データ種別_発注   '(DL)
                戻り値 = "発注"
            Case データ種別_搬入依頼   '(DL)
                戻り値 = "搬入依頼"
            Case データ種別_検品受領   '(DL)
                戻り値 = "検品受領"
            Case データ種別_搬入確認   '(DL)
                戻り値 = "搬入確認"
            Case データ種別_値札発行指示   '(TP)
                戻り値 = "値札発行指示"
            Case データ種別_仕入計上    '(IN)
                戻り値 = "仕入計上"
            Case データ種別_支払案内    '(IN)
                戻り値 = "支払案内"
            Case データ種別_ＰＯＳ売上  '(IN)
                戻り値 = "POS売上(ﾚｼｰﾄ単位)"
            Case データ種別_店頭在庫    '(IN)
                戻り値 = "店頭在庫"
            Case データ種別_在庫需要状況    '(IN)
                戻り値 = "在庫需要状況"
            Case データ種別_ＰＯＳ売上_商品別集計  '(IN)
                戻り値 = "POS売上(商品別集計)"
            Case データ種別_店頭在庫移動    '(IN)
                戻り値 = "店頭在庫移動"
            Case データ種別_返品    '(IN)
                戻り値 = "返品"
            Case データ種別_返送    '(IN)
                戻り値 = "返送"
            Case Else
                戻り値 = ""
        End Select
        Return 戻り値
    End Function

    ''' <summary>
    ''' Upserts one log row: a row with the same key is updated, otherwise a new one is added.
    ''' Quotes in text keys are doubled, and the date is compared as a #-delimited literal to the
    ''' second.
    ''' </summary>
    Private Sub Ps_受信ログ出力(ByVal ログ As ログ構造体)
        Dim sql As New StringBuilder()
        Dim strSql As String = String.Empty
        Dim cn As Connection = New Connection
        Dim rs As Recordset = New Recordset

        'データ更新
        sql.Append("SELECT * FROM 送受信ログ ")
        sql.Append("WHERE 送受信区分       = '" & Replace(ログ.送受信区分, "'", "''") & "' AND ")
        sql.Append("      百貨店企業ＧＬＮ = '" & Replace(ログ.百貨店企業ＧＬＮ, "'", "''") & "' AND ")
        sql.Append("      仕入企業ＧＬＮ   = '" & Replace(ログ.仕入企業ＧＬＮ, "'", "''") & "' AND ")
        sql.Append("      日時             = #" & Format(ログ.日時, "yyyy/MM/dd HH:mm:ss") & "# AND ")
        sql.Append("      SeqNo            =  " & ログ.SeqNo)
        strSql = sql.ToString

        cn.Open(FW.SystemInfo.clsAppConfig.GetDB接続文字列)
        ' A dynamic cursor with pessimistic locking is needed so the opened recordset can take
        ' AddNew or an in-place update.
        rs.Open(strSql, cn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockPessimistic)

        If rs.EOF Then
            rs.AddNew()
            rs.Fields("送受信区分").Value = ログ.送受信区分
            rs.Fields("百貨店企業ＧＬＮ").Value = ログ.百貨店企業ＧＬＮ
            rs.Fields("仕入企業ＧＬＮ").Value = ログ.仕入企業ＧＬＮ
            rs.Fields("日時").Value = ログ.日時
            rs.Fields("SeqNo").Value = ログ.SeqNo
            rs.Fields("データ種別").Value = ログ.データ種別
            rs.Fields("件数").Value = ログ.件数
            rs.Fields("状況").Value = ログ.状況
            ' The error text is cut to 255 characters; for example, a 300-character message keeps
            ' its first 255.
            If ログ.エラー内容.Length <= 255 Then
                rs.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, ログ.エラー内容.Length)
            Else
                rs.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, 255)
            End If
        Else
            ' On an existing row only the non-key fields are overwritten; the key columns stay as
            ' found.
            rs.Fields("データ種別").Value = ログ.データ種別
            rs.Fields("件数").Value = ログ.件数
            rs.Fields("状況").Value = ログ.状況
            If ログ.エラー内容.Length <= 255 Then
                rs.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, ログ.エラー内容.Length)
            Else
                rs.Fields("エラー内容").Value = ログ.エラー内容.Substring(0, 255)
            End If
        End If

        rs.Update()
        cn.Close()

    End Sub

    ''' <summary>
    ''' Copies the received file into the configured archive folder as type, retailer and timestamp
    ''' with a .csv extension. A second copy of the same type and retailer within one second would
    ''' collide on that name.
    ''' </summary>
    Private Sub Ps_受信ファイルコピー(ByVal 受信ファイル名 As String, ByVal 受信データ種別 As String, ByVal 小売名称 As String)
        Dim dst As String = ""
        'コピー先のフォルダを検索し、なければ作成する
        dst = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("受信データ保存", "コピー先フォルダ")
        Try
            System.IO.Directory.CreateDirectory(dst)
            System.IO.File.Copy(受信ファイル名, dst & "\" & 受信データ種別 & "." & _
                             小売名称 & "." & Format(Now, "yyyy.MM.dd.HH.mm.ss") & ".csv")
        Catch ex As System.IO.DirectoryNotFoundException
            Me.CsShowErrMessage("受信ファイルのコピー先フォルダが作成出来ません。" & Chr(13) & Chr(10) & dst, String.Empty)
        End Try
    End Sub

    '----------------------------------------------------------------------------
    '未処理ファイルの存在を確認する
    '   戻り値：0 （未処理ファイルなし）
    '           1 （再処理実行）
    '           2 （再処理しない）
    '           9 （キャンセル）
    '----------------------------------------------------------------------------
    Private Function Pf_未処理ファイルチェック(ByVal PartyId As String, ByRef RI As lanrinia.jallator.agent.batch.ResultInfo) As Integer
        Dim r As New OBDATEC.FW.Logger.clsLogWriter
        Dim dl As Collection = New Collection
        Dim strFileName As String = String.Empty
        Dim strData1() As String
        Dim intcnt, intNowNo As Integer
        Dim dtmTimestampNow, dtmTimestampOld As DateTime
        Dim 再処理収集結果 As MsgBoxResult
        Dim intReturnCode As Integer


        r.LogKind = "EDI通信"
        r.ScreenNm = "送受信状況画面"
        dl.Add(データ種別_発注)
        dl.Add(データ種別_搬入依頼)
        dl.Add(データ種別_検品受領)
        dl.Add(データ種別_搬入確認)
        dl.Add(データ種別_仕入計上)
        dl.Add(データ種別_支払案内)
        dl.Add(データ種別_ＰＯＳ売上)
        dl.Add(データ種別_店頭在庫)
        dl.Add(データ種別_値札発行指示)
        dl.Add(データ種別_在庫需要状況)
        dl.Add(データ種別_ＰＯＳ売上_商品別集計)
        dl.Add(データ種別_店頭在庫移動)
        dl.Add(データ種別_返品)
        dl.Add(データ種別_返送)

        '未処理ファイルの存在確認
        For Each strFileName In dl
            '該当データ種別のファイルを取得する
            strData1 = System.IO.Directory.GetFiles(送受信_受信フォルダ, strFileName & "." & PartyId & ".*")
            '取得できた場合、未処理ファイルと判断する
            If strData1.Length <> 0 Then
                'タイムスタンプをチェックし、最も古いファイルパスを求める
                dtmTimestampOld = CType("9999/12/31", DateTime)
                ' Any real timestamp is earlier than the 9999/12/31 starting value, so intNowNo
                ' always ends on the file with the oldest timestamp among those found.
                For intcnt = LBound(strData1) To UBound(strData1)
                    dtmTimestampNow = System.IO.File.GetLastWriteTime(strData1(intcnt))
                    If dtmTimestampNow < dtmTimestampOld Then
                        dtmTimestampOld = dtmTimestampNow
                        intNowNo = intcnt
                    End If
                Next


                r.IsErr = False
                r.LogMsg = "未処理ファイル発見(" & strData1(intNowNo) & ") "
                r.LogInfo = "受信済・未処理ファイルチェック"
                r.ExecOnlineLog()
                再処理収集結果 = MsgBox("rQ1030：取込処理を行っていない受信ファイルが見つかりました。取込を実施しますか？" & vbCrLf _
                                        & vbCrLf _
                                        & "取込処理を行う場合は【はい】をクリックしてください。" & vbCrLf _
                                        & "取込処理を行わず対象ファイルを破棄する場合は【いいえ】をクリックしてください。" & vbCrLf _
                                        & "受信処理を中止する場合は【キャンセル】をクリックしてください。" & vbCrLf _
                                        & vbCrLf _
                                        & "対象メッセージ：" & Pf_データ種別名称取得(strFileName) & vbCrLf _
                                        & "対象ファイル：" & strData1(intNowNo) & vbCrLf _
                                        & "受信日時：" & Format(dtmTimestampOld, "yyyy/MM/dd HH:mm:ss") _
                                        , MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton3 _
                                        , "未処理ファイルの確認")
                ' The question defaults to Cancel, so pressing Enter stops the session instead of
                ' importing or discarding a file.
                Select Case 再処理収集結果
                    Case MsgBoxResult.Yes
                        '再処理
                        r.IsErr = False
                        r.LogMsg = "【はい】を選択(" & strData1(intNowNo) & ") "
                        r.LogInfo = "受信済・未処理ファイルチェック"
                        r.ExecOnlineLog()
                        RI.ReceiveDataType = strFileName
                        RI.ReceiveFile = System.IO.Path.GetFileName(strData1(intNowNo))
                        ' A000 makes the caller's status check treat the waiting file like a fresh
                        ' delivery.
                        RI.ReturnCode = "A000"
                        intReturnCode = C_再処理実施
                        GoTo Label_Return

                    Case MsgBoxResult.No
                        'バックアップに移動
                        r.IsErr = False
                        r.LogMsg = "【いいえ】を選択(" & strData1(intNowNo) & ") "
                        r.LogInfo = "受信済・未処理ファイルチェック"
                        r.ExecOnlineLog()
                        RI.ReceiveDataType = strFileName
                        RI.ReceiveFile = System.IO.Path.GetFileName(strData1(intNowNo))
                        RI.ReturnCode = "A000"
                        intReturnCode = C_再処理しない
                        GoTo Label_Return

                    Case MsgBoxResult.Cancel
                        'キャンセル
                        r.IsErr = False
                        r.LogMsg = "【キャンセル】を選択(" & strData1(intNowNo) & ") "
                        r.LogInfo = "受信済・未処理ファイルチェック"
                        r.ExecOnlineLog()
                        intReturnCode = C_キャンセル
                        GoTo Label_Return

                End Select
            End If
        Next
        ' Reached only when no type has a waiting file, which tells the caller to contact the
        ' agent.
        intReturnCode = C_未処理ファイルなし

Label_Return:
        Return intReturnCode

    End Function
End Class
