''' <summary>
''' Dialog that shows a progress label and bar while the purge runs (the form of B10120's import).
''' It is shown at the menu's start, before a company may be entered, so it does not check 企業情報マスタ.
''' </summary>
Public Class frmProgress
    Public Sub New()
        InitializeComponent()
        mIsCheckKigyoMst = False
    End Sub

End Class
