' A GrapeCity MultiRow grid template, set up by InitializeComponent on construction.
Public Partial Class tmpShiireMeisaiHeader2
    Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
