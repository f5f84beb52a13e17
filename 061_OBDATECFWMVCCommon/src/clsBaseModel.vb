''' <summary>
''' モデル基底クラス
''' 説明      ：画面とバスの間で受け渡すモデルの基底。バスの実行結果（メッセージ、対象コントロール、状態）を持つ
''' </summary>
''' <remarks>
''' ModelStatus は -1 が正常（未設定）。SetErrObj でメッセージを設定すると -1 以外になる
''' </remarks>
Public Class clsBaseModel

    ''' <summary>
    ''' 入力状態区分
    ''' </summary>
    ''' <remarks>-1:新規入力済（登録済・未変更） 0:新規入力（変更） 1:新規入力状態（新規行） 2:削除状態</remarks>
    Public Enum InputType
        ''' <summary>登録済で変更なし</summary>
        新規入力済 = -1
        ''' <summary>登録済の行を変更した</summary>
        新規入力 = 0
        ''' <summary>新規に入力した行</summary>
        新規入力状態 = 1
        ''' <summary>削除した行</summary>
        削除状態 = 2
    End Enum

    ''' <summary>状態：正常（メッセージなし）</summary>
    Private Const STATUS_OK As Integer = -1
    ''' <summary>状態：メッセージあり</summary>
    Private Const STATUS_MSG As Integer = 1

    ''' <summary>実行結果メッセージ</summary>
    Protected mModelMsg As String = String.Empty
    ''' <summary>メッセージの対象コントロール名</summary>
    Protected mModelMsgTarget As String = String.Empty
    ''' <summary>実行状態（-1:正常）</summary>
    Protected mModelStatus As Integer = STATUS_OK

    ''' <summary>実行結果メッセージ</summary>
    Public ReadOnly Property ModelMsg As String
        Get
            Return mModelMsg
        End Get
    End Property

    ''' <summary>メッセージの対象コントロール名</summary>
    Public ReadOnly Property ModelMsgTarget As String
        Get
            Return mModelMsgTarget
        End Get
    End Property

    ''' <summary>実行状態（-1:正常）</summary>
    Public ReadOnly Property ModelStatus As Integer
        Get
            Return mModelStatus
        End Get
    End Property

    ''' <summary>
    ''' メッセージと対象コントロールを設定する
    ''' </summary>
    ''' <param name="psCtrlNm">対象コントロール名（フォーカスを移すコントロール）</param>
    ''' <param name="psMsg">メッセージ（先頭にメッセージコード）</param>
    Public Sub SetErrObj(ByVal psCtrlNm As String, ByVal psMsg As String)
        mModelMsgTarget = psCtrlNm
        mModelMsg = psMsg
        mModelStatus = STATUS_MSG
    End Sub

    ''' <summary>
    ''' モデルの実行状態を格納する変数を初期化する
    ''' </summary>
    Public Overridable Sub InitModelMsg()
        mModelMsgTarget = String.Empty
        mModelMsg = String.Empty
        mModelStatus = STATUS_OK
    End Sub

End Class
