''' <summary>
''' Declares a GrapeCity MultiRow grid template that the designer toolbox can offer.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class tmpShiireInfoMeisai
    Inherits GrapeCity.Win.MultiRow.Template

End Class
