''' <summary>
''' Defines a MultiRow template type; all behavior comes from the inherited Template.
''' </summary>
Public Class tmpSalesInfo
    Inherits GrapeCity.Win.MultiRow.Template

End Class
