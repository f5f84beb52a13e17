' Defines a GrapeCity MultiRow template whose layout is built by InitializeComponent in the
' constructor.
Imports GrapeCity.Win.MultiRow
Public Class Mrt_TemplateHinInput
    Inherits Template

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
