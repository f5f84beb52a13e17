''' <summary>
''' ダイアログ基底フォーム
''' 説明      ：画面から ShowDialog で開く選択・確認ダイアログの基底。メッセージ、ログ、閉じるボタンは frmBase と同じ
''' </summary>
Public Class frmDialogBase
    Inherits frmBase

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.MaximizeBox = False
        Me.MinimizeBox = False
    End Sub

End Class
