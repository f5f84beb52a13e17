''' <summary>
''' Declares a MultiRow grid template that adds nothing to the inherited Template.
''' </summary>
Public Class tmpSalesInfo
    Inherits GrapeCity.Win.MultiRow.Template

End Class
