''' <summary>マスタ参照マルチロウ（型番、JAN一覧)</summary>
Public Class Mrt_DispKataJAN
    Inherits GrapeCity.Win.MultiRow.Template

    ''' <summary>
    ''' Calls InitializeComponent so the template is set up before any use.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
