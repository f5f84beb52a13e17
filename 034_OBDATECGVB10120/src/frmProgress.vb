''' <summary>
''' Builds the progress form and clears the mIsCheckKigyoMst flag after component initialization.
''' </summary>
Public Class frmProgress
    Public Sub New()
        InitializeComponent()
        mIsCheckKigyoMst = False
    End Sub

End Class
