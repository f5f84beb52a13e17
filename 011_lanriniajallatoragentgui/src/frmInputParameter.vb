''' <summary>
''' Modal dialog that collects a client ID, company code, user ID and password, optionally prefilled
''' through the four-argument constructor. The four read-only properties stay Nothing until the
''' register button copies the trimmed text box values into them. Cancel does not reset those
''' fields. CheckInputValidation reads the stored fields, not the text boxes, so it returns False if
''' it is called before a register click. The whole client area is repainted with a vertical
''' gradient on every Paint event.
''' </summary>
Public Class frmInputParameter

    '会員通番
    Private sClientId As String

    ''' <summary>
    ''' Nothing until btnRegist_Click runs; after that it holds the trimmed client ID text.
    ''' </summary>
    Public ReadOnly Property ClientId() As String
        Get
            Return sClientId
        End Get
    End Property

    '企業コード
    Private sCompanyCode As String

    Public ReadOnly Property CompanyCode() As String
        Get
            Return sCompanyCode
        End Get
    End Property

    'ユーザID
    Private sUserId As String

    Public ReadOnly Property UserId() As String
        Get
            Return sUserId
        End Get
    End Property

    'パスワード
    Private sPassword As String

    Public ReadOnly Property Password() As String
        Get
            Return sPassword
        End Get
    End Property

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.ControlBox = False                                  'フォーム'X'ボタンの非表示
        ' With ControlBox turned off and a fixed border, the window has no close box and cannot be
        ' resized.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog   '大きさ変更のない枠にする
        Me.Text = "取引先情報の入力"                           'タイトル：取引先情報の入力
        ' CenterParent takes effect when the form is shown with ShowDialog and an owner.
        Me.StartPosition = FormStartPosition.CenterParent       'フォーム表示位置：親ウィンドウ中央

    End Sub

    ''' <summary>
    ''' コンストラクタ（入力情報の初期表示）
    ''' </summary>
    ''' <param name="clientId">会員通番</param>
    ''' <param name="companyCode">企業コード</param>
    ''' <param name="userId">ユーザID</param>
    ''' <param name="password">パスワード</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal clientId As String, ByVal companyCode As String, ByVal userId As String, ByVal password As String)
        ' Chains to the parameterless constructor first, so InitializeComponent has created the
        ' text boxes before they are filled.
        Me.New()

        txtClientId.Text = clientId
        txtCompanyCode.Text = companyCode
        txtUserId.Text = userId
        ' Values are shown exactly as given; trimming happens only when registering.
        txtPassword.Text = password

    End Sub

#Region " 背景色設定 Paintイベント "

    ''' <summary>
    ''' オーナードロー形式にてコントロールの背景色を設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmInputParameter_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        'ダイアログの背景色変更
        Dim g As Graphics = e.Graphics

        ' The gradient runs top to bottom, from pale blue (194, 206, 245) to white, across the
        ' full form size.
        Dim brs As New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, Me.Width, Me.Height), Color.FromArgb(194, 206, 245), Color.FromArgb(255, 255, 255), System.Drawing.Drawing2D.LinearGradientMode.Vertical)

        g.FillRectangle(brs, New Rectangle(0, 0, Me.Width, Me.Height))
        ' A new brush is created on every paint, so it is disposed each time.
        brs.Dispose()

    End Sub

#End Region

#Region " テキストボックス Enterイベント "

    ''' <summary>
    ''' テキストボックスの値を全選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClientId.Enter, txtCompanyCode.Enter, txtUserId.Enter, txtPassword.Enter

        ' CType throws InvalidCastException for a sender that is not a TextBox, so the Nothing
        ' test below only catches a Nothing sender.
        Dim txt As TextBox = CType(sender, TextBox)

        If txt Is Nothing Then
            Return
        End If

        'テキストボックス値の全選択
        txt.SelectAll()

    End Sub

#End Region

#Region " ボタンクリックイベント "

    ''' <summary>
    ''' 登録ボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>入力チェックは呼出し元が CheckInputValidation で行う。</remarks>
    Private Sub btnRegist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegist.Click

        '入力値（前後スペース削除）
        sClientId = txtClientId.Text.Trim
        sCompanyCode = txtCompanyCode.Text.Trim
        sUserId = txtUserId.Text.Trim
        ' Trimming turns a field of spaces only into an empty string, which CheckInputValidation
        ' counts as missing.
        sPassword = txtPassword.Text.Trim

        'ダイアログを閉じる
        Me.DialogResult = DialogResult.OK
        ' Setting DialogResult already ends a modal ShowDialog with OK; Close also closes the form
        ' when it is shown modelessly.
        Me.Close()

    End Sub

    ''' <summary>
    ''' キャンセルボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        'ダイアログを閉じる
        Me.DialogResult = DialogResult.Cancel
        ' The stored fields are left untouched, so values from an earlier register click stay
        ' readable after Cancel.
        Me.Close()

    End Sub

#End Region

#Region " 入力チェック機能 "

    ''' <summary>
    ''' 必要項目入力チェック機能
    ''' </summary>
    ''' <returns>True:すべて入力済 False:未入力の項目あり</returns>
    ''' <remarks></remarks>
    Public Function CheckInputValidation() As Boolean

        ' All four fields must be non-empty. Nothing (never registered) and an empty string both
        ' fail; for example, a user ID of "  " is stored as "" and the method returns False.
        If String.IsNullOrEmpty(sClientId) OrElse String.IsNullOrEmpty(sCompanyCode) OrElse _
           String.IsNullOrEmpty(sUserId) OrElse String.IsNullOrEmpty(sPassword) Then
            Return False
        End If

        '正常処理
        Return True

    End Function

#End Region

End Class
