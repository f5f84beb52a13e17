''' <summary>
''' Declares an empty class, marked so the designer toolbox lists it.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class Mrt_InputAll

End Class
