''' <summary>
''' Constructs the class, calling InitializeComponent before the new instance is used.
''' </summary>
Public Class Mrt_DispKataJAN

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
