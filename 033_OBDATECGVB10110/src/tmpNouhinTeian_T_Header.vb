''' <summary>
''' An empty class flagged to appear in the designer toolbox.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class tmpNouhinTeian_T_Header

End Class
