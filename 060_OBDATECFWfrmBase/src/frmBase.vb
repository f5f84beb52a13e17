Imports OBDATEC.FW.Logger
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 画面基底フォーム
''' 説明      ：全画面の基底。閉じるボタン、メッセージ表示、ボタン押下ログ、タイトル設定、子画面の表示を持つ
''' </summary>
''' <remarks>メッセージは画面のタイトルを見出しにして表示する</remarks>
Public Class frmBase

#Region "Field"

    ''' <summary>ボタン押下ログのログ種別</summary>
    Private Const LOG_KIND_BTN As String = "画面操作"

    ''' <summary>閉じるメッセージ</summary>
    Private Const WM_CLOSE As Integer = &H10

    ''' <summary>ロード時に企業情報マスタの登録を確認するか（登録前に使う画面は False にする）</summary>
    Protected mIsCheckKigyoMst As Boolean = True

    ''' <summary>基底が置いた閉じるボタンの位置（画面が置き直していなければこの位置のまま）と下端からの間隔</summary>
    Private mBtnCloseLocation As Point
    Private mBtnCloseBottom As Integer

#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        mBtnCloseLocation = Btn_Close.Location
        mBtnCloseBottom = Me.ClientSize.Height - Btn_Close.Top
    End Sub

#Region "ロード"

    ''' <summary>
    ''' ロード時処理
    ''' 概要：企業情報マスタの登録を確認してから Load を発生させる。未登録なら rC1008 を出して画面を閉じる
    '''       オーナーなしでモーダルに開いた画面は、Windows と同じく呼出元（開いている最後の画面）をオーナーにする
    '''       画面が置き直していない閉じるボタンは、アンカー（下・左）どおり基底と同じ下端からの間隔に置き、画面のコントロールの前に出す
    '''       （閉じるボックスのない進行状況などの画面では領域の外のまま）
    ''' </summary>
    ''' <remarks>
    ''' Mono の ShowDialog() はオーナーを X の _NET_ACTIVE_WINDOW（ウィンドウマネージャがなければ X の入力フォーカス）の窓に
    ''' するが、ウィンドウマネージャがないとそれは呼出元を指さない。オーナーがないと CenterParent は中央寄せされず、
    ''' X の既定位置（開くたびに 22 px ずつ右下）に出る。
    ''' 派生画面の InitializeComponent は SuspendLayout 中に ClientSize を変え、ResumeLayout(False) で終える。Mono の
    ''' ResumeLayout(False) は保留中のレイアウトをせずに子のアンカー距離を今の大きさから取り直すので、継承した閉じるボタンは
    ''' 基底の位置に残る
    ''' </remarks>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        If Me.Modal AndAlso Me.Owner Is Nothing Then Me.Owner = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f IsNot Me AndAlso f.Visible)
        If mIsCheckKigyoMst AndAlso Not Me.DesignMode Then
            If clsAppConfig.Get仕入企業テーブル().Rows.Count = 0 Then
                CsShowWarningMessage(clsWarningMessage.rC1008, String.Empty)
                Me.Close()
                Exit Sub
            End If
        End If
        If Me.ControlBox AndAlso Btn_Close.Location = mBtnCloseLocation Then Btn_Close.Top = Me.ClientSize.Height - mBtnCloseBottom
        Btn_Close.BringToFront()
        MyBase.OnLoad(e)
    End Sub

#End Region

#Region "閉じる"

    ''' <summary>
    ''' 閉じるボタン押下処理
    ''' 概要：CsCheckCloseBtn が OK を返したときだけ画面を閉じる
    ''' </summary>
    Private Sub Btn_Close_Click_Base(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Close.Click
        Try
            If CsCheckCloseBtn() = DialogResult.OK Then
                Me.Close()
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるメッセージ（Close）の処理
    ''' 概要：モーダルで開いた画面は Windows と同じく DialogResult（未設定なら Cancel）で閉じ、呼出元を有効に戻す
    ''' </summary>
    ''' <remarks>
    ''' Mono の Form.WmClose は Form.ActiveForm が別のモーダル画面なら閉じずに戻る。X の ActiveForm は
    ''' _NET_ACTIVE_WINDOW か、ウィンドウマネージャがなければ X の入力フォーカスの窓で、ダイアログを開いても呼出元に残りうる
    ''' </remarks>
    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_CLOSE AndAlso Me.Modal AndAlso Me.Enabled Then
            Me.DialogResult = If(Me.DialogResult = DialogResult.None, DialogResult.Cancel, Me.DialogResult)
            Exit Sub
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' 閉じてよいかを確認する
    ''' </summary>
    ''' <returns>OK:閉じる それ以外:閉じない</returns>
    ''' <remarks>確定していない入力がある画面は派生クラスで確認メッセージを出す</remarks>
    Protected Overridable Function CsCheckCloseBtn() As DialogResult
        Return DialogResult.OK
    End Function

#End Region

#Region "タイトル・画面遷移"

    ''' <summary>
    ''' 画面タイトルを設定する
    ''' </summary>
    ''' <param name="psTitle">タイトル</param>
    Public Sub setTitle(ByVal psTitle As String)
        Me.Text = psTitle
    End Sub

    ''' <summary>
    ''' 別の画面を開き、閉じられるまで待つ
    ''' </summary>
    ''' <param name="poForm">開く画面</param>
    Public Sub CsOpenWindow(ByVal poForm As Form)
        Using poForm
            poForm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' 有効化・無効化時処理
    ''' 概要：メッセージや子画面を閉じて有効に戻ったら、Windows と同じくアクティブなコントロールにフォーカスを戻す
    ''' </summary>
    ''' <remarks>
    ''' Mono はキー入力を自分の覚えるフォーカス窓に送り、メッセージを閉じるとそれを失う。戻すのは呼出元の活性化だけで、
    ''' X ではウィンドウマネージャへの依頼（_NET_ACTIVE_WINDOW）なので、それがないとキー入力はどこにも届かず、
    ''' フォーカスを失ったアクティブな入力欄はクリックしても戻らない
    ''' </remarks>
    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        MyBase.OnEnabledChanged(e)
        If Me.Enabled AndAlso Me.ActiveControl IsNot Nothing Then Me.ActiveControl.Focus()
    End Sub

#End Region

#Region "メッセージ"

    ''' <summary>
    ''' 例外のメッセージを表示する
    ''' </summary>
    ''' <param name="ex">例外</param>
    Public Sub CsShowExceptionMessage(ByVal ex As Exception)
        MessageBox.Show(Me, clsWarningMessage.rC1003 & vbCrLf & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' エラーメッセージを表示する
    ''' </summary>
    ''' <param name="psMsg">メッセージ</param>
    ''' <param name="psTarget">表示後にフォーカスを移すコントロール名（なければ空）</param>
    Public Sub CsShowErrMessage(ByVal psMsg As String, ByVal psTarget As String)
        MessageBox.Show(Me, psMsg, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        PsFocusTarget(psTarget)
    End Sub

    ''' <summary>
    ''' 警告メッセージを表示する
    ''' </summary>
    ''' <param name="psMsg">メッセージ</param>
    ''' <param name="psTarget">表示後にフォーカスを移すコントロール名（なければ空）</param>
    Public Sub CsShowWarningMessage(ByVal psMsg As String, ByVal psTarget As String)
        MessageBox.Show(Me, psMsg, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        PsFocusTarget(psTarget)
    End Sub

    ''' <summary>
    ''' 情報メッセージを表示する
    ''' </summary>
    ''' <param name="psMsg">メッセージ</param>
    ''' <param name="psTarget">表示後にフォーカスを移すコントロール名（なければ空）</param>
    Public Sub CsShowInfomationMessage(ByVal psMsg As String, ByVal psTarget As String)
        MessageBox.Show(Me, psMsg, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        PsFocusTarget(psTarget)
    End Sub

    ''' <summary>
    ''' 確認メッセージを表示する
    ''' </summary>
    ''' <param name="psMsg">メッセージ</param>
    ''' <param name="psTarget">表示後にフォーカスを移すコントロール名（なければ空）</param>
    ''' <returns>OK または Cancel</returns>
    Public Function CsShowQuestionMessage(ByVal psMsg As String, ByVal psTarget As String) As DialogResult
        Dim oResult As DialogResult = MessageBox.Show(Me, psMsg, Me.Text, MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
        PsFocusTarget(psTarget)
        Return oResult
    End Function

    ''' <summary>
    ''' モデルのメッセージを表示し、対象コントロールにフォーカスを移す
    ''' </summary>
    ''' <param name="poModel">バス実行後のモデル</param>
    ''' <returns>
    ''' メッセージなし:OK、確認（rQ）:選んだボタン、情報（rI）:OK、警告（rC）・エラー:Cancel
    ''' </returns>
    Public Function CsShowModelMsg(ByVal poModel As clsBaseModel) As DialogResult
        Dim strMsg As String = poModel.ModelMsg
        If String.IsNullOrEmpty(strMsg) Then
            Return DialogResult.OK
        End If

        If strMsg.StartsWith("rQ") Then
            Return CsShowQuestionMessage(strMsg, poModel.ModelMsgTarget)
        ElseIf strMsg.StartsWith("rI") Then
            CsShowInfomationMessage(strMsg, poModel.ModelMsgTarget)
            Return DialogResult.OK
        ElseIf strMsg.StartsWith("rC") Then
            CsShowWarningMessage(strMsg, poModel.ModelMsgTarget)
            Return DialogResult.Cancel
        Else
            CsShowErrMessage(strMsg, poModel.ModelMsgTarget)
            Return DialogResult.Cancel
        End If
    End Function

    ''' <summary>
    ''' 名前で指定したコントロールにフォーカスを移す
    ''' </summary>
    ''' <param name="psTarget">コントロール名</param>
    Private Sub PsFocusTarget(ByVal psTarget As String)
        If String.IsNullOrEmpty(psTarget) Then Exit Sub
        Dim oFound() As Control = Me.Controls.Find(psTarget, True)
        If oFound.Length > 0 Then
            oFound(0).Focus()
        End If
    End Sub

#End Region

#Region "ログ"

    ''' <summary>
    ''' ボタン押下のログを書く
    ''' </summary>
    ''' <param name="sender">押されたボタン（Nothing も可）</param>
    ''' <param name="pbFlg">エラーとして書くか</param>
    Public Sub WriteBtnPushLog(ByVal sender As Object, ByVal pbFlg As Boolean)
        Dim strBtn As String = String.Empty
        If TypeOf sender Is Control Then
            strBtn = DirectCast(sender, Control).Text
        ElseIf sender IsNot Nothing Then
            strBtn = sender.ToString()
        End If
        PsWriteLog(strBtn, pbFlg)
    End Sub

    ''' <summary>
    ''' グリッドのボタンセル押下のログを書く
    ''' </summary>
    ''' <param name="psBtnNm">ボタンセルの表示</param>
    ''' <param name="pintIndex">押された行（またはセル）の位置</param>
    Public Sub WriteBtnPushLog(ByVal psBtnNm As String, ByVal pintIndex As Integer)
        PsWriteLog(psBtnNm & "(" & pintIndex.ToString() & ")", False)
    End Sub

    ''' <summary>ボタン押下ログを1件書く</summary>
    Private Sub PsWriteLog(ByVal psBtn As String, ByVal pbIsErr As Boolean)
        Dim oLog As New clsLogWriter With {
            .LogKind = LOG_KIND_BTN,
            .ScreenNm = Me.Text,
            .LogMsg = "【" & psBtn & "】ボタン押下",
            .IsErr = pbIsErr}
        oLog.ExecOnlineLog()
    End Sub

#End Region

End Class
