''' <summary>
''' Declares an empty MultiRow grid template, exposed to the designer toolbox.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class tmpSalesInfo
    Inherits GrapeCity.Win.MultiRow.Template
End Class
