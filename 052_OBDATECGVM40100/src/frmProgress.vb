Public Class frmProgress

#Region "New()"

    ''' <summary>
    ''' New()
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' The dialog base is built before this form's own controls are created.
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
#End Region

End Class
