' Defines a GrapeCity MultiRow template whose layout is built by InitializeComponent in the
' constructor.
Imports GrapeCity.Win.MultiRow
Imports OBDATEC.UserControll

Public Class Mrt_TemplateHinTenpoInput
    Inherits Template

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
