''' <summary>
''' テスト印字ページ数入力ダイアログ
''' </summary>
''' <remarks>OK で閉じたときだけ IsOkButtonClick が True になり、PageCnt に入力したページ数を返す。</remarks>
Public Class frmTestPageDialog

    ''' <summary>OK ボタンで閉じたか</summary>
    Public ReadOnly Property IsOkButtonClick As Boolean
        Get
            Return mIsOk
        End Get
    End Property

    ''' <summary>印字するテストページ数</summary>
    Public ReadOnly Property PageCnt As Integer
        Get
            Return CInt(Num_PageCnt.Value)
        End Get
    End Property

    ''' <summary>
    ''' The flag stays False unless OK is pressed, so closing the dialog any other way reads as not
    ''' OK.
    ''' </summary>
    Private mIsOk As Boolean = False

    Private Sub Btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OK.Click
        mIsOk = True
        Me.Close()
    End Sub

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        mIsOk = False
        Me.Close()
    End Sub

End Class
