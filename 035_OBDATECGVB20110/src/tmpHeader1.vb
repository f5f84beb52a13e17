''' <summary>
''' Empty public class, marked with ToolboxItem(True) so visual designers may offer it in their
''' toolbox.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> Public Class tmpHeader1
End Class
