''' <summary>
''' Empty GrapeCity MultiRow template that ToolboxItem(True) exposes in the designer toolbox.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class tplTenpoSelect
    Inherits GrapeCity.Win.MultiRow.Template


End Class
