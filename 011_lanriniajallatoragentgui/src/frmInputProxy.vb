' Modal dialog for entering proxy settings: whether a proxy is used, plus host, port, user ID and
' password. The second constructor loads an InputInformation into the controls, and ChangeMode
' enables the four text boxes only while the check box is ticked. On Register, the text is trimmed
' and validated, but only when the proxy is enabled. The values are then copied into private
' fields, exposed through read-only properties, and the form closes with DialogResult.OK. Cancel
' closes with DialogResult.Cancel and leaves those fields untouched, so the caller should read the
' properties only after OK.
Imports System.Text.RegularExpressions
Imports lanrinia.jallator.agent.xml
Imports lanrinia.jallator.agent.gui.LanriniaServiceReference

Public Class frmInputProxy

    'プロキシ利用設定
    Private sProxyEnable As String

    ''' <summary>
    ''' The backing fields of all five properties are written only in btnRegist_Click, so each
    ''' property is Nothing until the user confirms the dialog.
    ''' </summary>
    Public ReadOnly Property ProxyEnable() As String
        Get
            Return sProxyEnable
        End Get
    End Property

    'ホスト名
    Private sHostName As String

    ''' <summary>
    ''' When the proxy box is unticked, the host text is copied without validation, so this can hold
    ''' whatever was left in the disabled box, including an empty string.
    ''' </summary>
    Public ReadOnly Property HostName() As String
        Get
            Return sHostName
        End Get
    End Property

    'ポート番号
    Private sPortNumber As String

    Public ReadOnly Property PortNumber() As String
        Get
            Return sPortNumber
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

    ''' <summary>
    ''' Returned as plain text, trimmed by TrimInputValue before it is stored.
    ''' </summary>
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
        ' The title bar has no close button, so the dialog normally closes through btnRegist or
        ' btnCancel, and both set DialogResult before closing.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog   '大きさ変更のない枠にする（いわゆる普通のダイアログボックス枠になる）
        Me.Text = "プロキシ情報の入力"                         'タイトル：プロキシ情報の入力
        ' CenterParent takes effect when the form is shown modally with ShowDialog.
        Me.StartPosition = FormStartPosition.CenterParent       'フォーム表示位置：親ウィンドウ中央

    End Sub

    ''' <summary>
    ''' コンストラクタ（入力情報の初期表示）
    ''' </summary>
    ''' <param name="inputInfo">入力情報</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal inputInfo As InputInformation)
        ' Chaining to the parameterless constructor runs InitializeComponent first, so the
        ' controls exist before the assignments below.
        Me.New()

        'プロキシ利用設定
        If inputInfo.ProxyEnable = Boolean.TrueString.ToLower Then
            chkProxyEnable.Checked = True
        Else
            chkProxyEnable.Checked = False
        End If

        'ホスト名
        txtHostName.Text = inputInfo.Host

        'ポート番号
        txtPortNumber.Text = inputInfo.Port

        'ユーザID
        txtUserId.Text = inputInfo.UserId

        'パスワード
        txtPassword.Text = inputInfo.Password

        '編集可能・不能の制御
        ChangeMode(chkProxyEnable.Checked)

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

        ' The gradient covers the full form size, including the border, and runs vertically from
        ' light blue at the top to white at the bottom.
        Dim brs As New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, Me.Width, Me.Height), Color.FromArgb(194, 206, 245), Color.FromArgb(255, 255, 255), System.Drawing.Drawing2D.LinearGradientMode.Vertical)

        g.FillRectangle(brs, New Rectangle(0, 0, Me.Width, Me.Height))
        ' A new brush is created on every Paint, so it is disposed here to release its GDI+
        ' resources each time.
        brs.Dispose()

    End Sub

#End Region

#Region " チェックボックス・テキストボックス Enter/変更・チェックイベント "

    ''' <summary>
    ''' プロキシ使用設定のチェック状態に応じて入力項目の編集可・不能を制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkProxyEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProxyEnable.CheckedChanged

        ' CType throws InvalidCastException for a sender that is not a CheckBox, so the Nothing
        ' check below only catches a null sender.
        Dim chk As CheckBox = CType(sender, CheckBox)
        Dim bChk As Boolean

        If chk Is Nothing Then
            Return
        End If

        bChk = chk.Checked

        ChangeMode(bChk)

    End Sub

    ''' <summary>
    ''' テキストボックスの値を全選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHostName.Enter, txtPortNumber.Enter, txtUserId.Enter, txtPassword.Enter

        ' One handler serves all four text boxes; selecting all the text means typing replaces the
        ' old value instead of appending to it.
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
    ''' <remarks></remarks>
    Private Sub btnRegist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegist.Click

        'テキストボックス入力値の前後スペースの削除
        TrimInputValue()

        'テキストボックスの入力チェック
        If Me.CheckInputValidation() = False Then
            ' The check that failed has already shown its MessageBox, so the dialog simply stays
            ' open and the stored fields keep their earlier values.
            Return
        End If

        'プロキシ利用設定のチェック状態
        If chkProxyEnable.Checked Then
            ' The flag is stored as lowercase "true" or "false", the same form the
            ' InputInformation constructor compares against when the dialog is reopened.
            sProxyEnable = Boolean.TrueString.ToLower
        Else
            sProxyEnable = Boolean.FalseString.ToLower
        End If

        'ホスト名
        sHostName = txtHostName.Text

        'ポート番号
        sPortNumber = txtPortNumber.Text

        'ユーザID
        sUserId = txtUserId.Text

        'パスワード
        sPassword = txtPassword.Text

        'ダイアログを閉じる
        Me.DialogResult = DialogResult.OK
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
        Me.Close()

    End Sub

#End Region

#Region " 文字列操作関連 "

    ''' <summary>
    ''' TextBox入力値の前後スペースを削除する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TrimInputValue()

        'ホスト名
        If txtHostName.Text <> String.Empty Then
            ' Trim removes leading and trailing white space from each box; the empty check only
            ' skips boxes that have no text.
            txtHostName.Text = txtHostName.Text.Trim
        End If

        'ポート番号
        If txtPortNumber.Text <> String.Empty Then
            txtPortNumber.Text = txtPortNumber.Text.Trim
        End If

        'ユーザID
        If txtUserId.Text <> String.Empty Then
            txtUserId.Text = txtUserId.Text.Trim
        End If

        'パスワード
        If txtPassword.Text <> String.Empty Then
            ' Spaces at either end of the password are removed as well, so " pw " is stored as
            ' "pw".
            txtPassword.Text = txtPassword.Text.Trim
        End If

    End Sub

#End Region

#Region " 入力チェック機能 "

    ''' <summary>
    ''' 各テキストエリア入力チェック機能
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckInputValidation() As Boolean

        ' Checks run in the order host, port, user ID, password and stop at the first failure, so
        ' at most one warning is shown per click; with the proxy off, every field is accepted.
        If chkProxyEnable.Checked Then

            'ホスト名
            If CheckInputValidation_HostName() = False Then Return False

            'ポート番号
            If CheckInputValidation_PortNumber() = False Then Return False

            'ユーザID
            If CheckInputValidation_UserId() = False Then Return False

            'パスワード
            If CheckInputValidation_Password() = False Then Return False

        End If

        '正常処理
        Return True

    End Function

    ''' <summary>
    ''' ホスト名/IPアドレス入力チェック機能
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckInputValidation_HostName() As Boolean

        'ホスト名/IPアドレスエリア値の取得
        Dim sValue As String = txtHostName.Text

        '必須入力項目チェック：ホスト名/IPアドレスの入力確認
        If sValue = String.Empty Then
            ' The host is required; an empty value fails before the length and character checks.
            MessageBox.Show("【ホスト名/IPアドレス】入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        '文字数チェック：50文字以内であるか否か
        If sValue.Length > 50 Then
            ' Length counts UTF-16 characters; 51 or more is rejected.
            MessageBox.Show("【ホスト名/IPアドレス】50文字以内で入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        '入力文字種チェック：半角文字以外が入力されていないか(半角文字ならtrue)
        If CheckWordType(sValue, WordType.半角英数記号) = False Then
            MessageBox.Show("【ホスト名/IPアドレス】半角英数記号で入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        '入力文字種チェック："<>"が入力されていないか(半角文字ならtrue)
        If CheckWordType(sValue, WordType.半角タグ以外) = False Then
            MessageBox.Show("【ホスト名/IPアドレス】<>は使用しないでください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        'チェックOK
        Return True

    End Function

    ''' <summary>
    ''' ポート番号入力チェック機能
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckInputValidation_PortNumber() As Boolean

        'ポート番号エリア値の取得
        Dim sValue As String = txtPortNumber.Text

        '必須入力項目チェック：ポート番号の入力確認
        If sValue = String.Empty Then
            ' The port is required, like the host.
            MessageBox.Show("【ポート番号】入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        '文字数チェック：5文字以内であるか否か
        If sValue.Length > 5 Then
            ' Together with the digits-only check below, "8080" passes, "123456" fails here, and
            ' "80a" fails at the digit check.
            MessageBox.Show("【ポート番号】5文字以内で入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        '入力文字種チェック：半角数字が入力されているか否か(半角数字ならTrue)
        If CheckWordType(sValue, WordType.半角数字) = False Then
            MessageBox.Show("【ポート番号】半角数字で入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        'チェックOK
        Return True

    End Function

    ''' <summary>
    ''' ユーザID入力チェック機能
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckInputValidation_UserId() As Boolean

        'ユーザIDエリア値の取得
        Dim sValue As String = txtUserId.Text

        '必須入力項目チェック：ユーザIDの入力確認
        If sValue = String.Empty Then
            ' The user ID is optional: an empty value is accepted at once and skips the remaining
            ' checks.
            Return True
        End If

        '文字数チェック：50文字以内であるか否か
        If sValue.Length > 50 Then
            MessageBox.Show("【ユーザID】50文字以内で入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        '入力文字種チェック：半角文字以外が入力されていないか(半角文字ならTrue)
        If CheckWordType(sValue, WordType.半角英数記号) = False Then
            MessageBox.Show("【ユーザID】半角英数記号で入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        '入力文字種チェック："<>"が入力されていないか(半角文字ならTrue)
        If CheckWordType(sValue, WordType.半角タグ以外) = False Then
            MessageBox.Show("【ユーザID】<>は使用しないでください", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        'チェックOK
        Return True

    End Function

    ''' <summary>
    ''' パスワード入力チェック機能
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckInputValidation_Password() As Boolean

        'パスワードエリア値の取得
        Dim sValue As String = txtPassword.Text

        '必須入力項目チェック：パスワードの入力確認
        If sValue = String.Empty Then
            ' The password is optional, handled the same way as the user ID.
            Return True
        End If

        '文字数チェック：50文字以内であるか否か
        If sValue.Length > 50 Then
            MessageBox.Show("【パスワード】50文字以内で入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        '入力文字種チェック：半角文字以外が入力されていないか(半角文字ならTrue)
        If CheckWordType(sValue, WordType.半角英数記号) = False Then
            MessageBox.Show("【パスワード】半角英数記号で入力してください。", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        '入力文字種チェック："<>"が入力されていないか(半角文字ならTrue)
        If CheckWordType(sValue, WordType.半角タグ以外) = False Then
            MessageBox.Show("【パスワード】<>は使用しないでください", _
                            "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        'チェックOK
        Return True

    End Function

    ''' <summary>
    ''' 内部入力チェックメソッド
    ''' </summary>
    ''' <param name="target">チェック対象文字列</param>
    ''' <param name="pattern">正規表現文字列</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckWordType(ByVal target As String, ByVal pattern As String) As Boolean
        ' Each WordType pattern is anchored ^...+$, so the whole value must consist of allowed
        ' characters. The ranges in 半角英数記号 (space to '/', ':' to '@', '[' to '`', '{' to '~', plus
        ' letters and digits) together cover every printable ASCII character, so "proxy.local"
        ' passes and full-width "ｐｒｏｘｙ" fails. 半角タグ以外 then rejects any '<' or '>', and 半角数字
        ' accepts digits only.
        Return System.Text.RegularExpressions.Regex.IsMatch(target, pattern)
    End Function

#End Region

#Region " 画面入力コントロール設定メソッド "

    ''' <summary>
    ''' 編集可能・不能の制御
    ''' </summary>
    ''' <param name="ModeEnable"></param>
    ''' <remarks></remarks>
    Private Sub ChangeMode(ByVal ModeEnable As Boolean)

        ' Disabling a box keeps its text, and btnRegist_Click still copies that text into the
        ' fields.
        If ModeEnable Then
            txtHostName.Enabled = True
            txtPortNumber.Enabled = True
            txtUserId.Enabled = True
            txtPassword.Enabled = True
        Else
            txtHostName.Enabled = False
            txtPortNumber.Enabled = False
            txtUserId.Enabled = False
            txtPassword.Enabled = False
        End If

    End Sub

#End Region

#Region " 補助クラス "

    ''' <summary>
    ''' 文字の種類を定義する
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure WordType

        ''' <summary>半角英数記号</summary>
        Public Const 半角英数記号 As String = "^[a-zA-Z0-9 -/:-@\[-\`\{-\~]+$"
        ''' <summary>半角タグ以外</summary>
        Public Const 半角タグ以外 As String = "^[^<>]+$"
        ''' <summary>半角数字</summary>
        Public Const 半角数字 As String = "^[0-9]+$"

        '構造体に必要なメンバ
        Private dummy As Boolean

    End Structure

#End Region

End Class
