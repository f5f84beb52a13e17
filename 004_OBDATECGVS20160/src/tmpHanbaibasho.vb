''' <summary>
''' A GrapeCity MultiRow template whose constructor calls InitializeComponent to set it up.
''' </summary>
Public Class tmpHanbaibasho
    Inherits GrapeCity.Win.MultiRow.Template
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
