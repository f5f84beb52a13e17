''' <summary>
''' Derives from the GrapeCity MultiRow grid template without adding any members of its own.
''' </summary>
Public Class Mrt_InputProfile
    Inherits GrapeCity.Win.MultiRow.Template


End Class
