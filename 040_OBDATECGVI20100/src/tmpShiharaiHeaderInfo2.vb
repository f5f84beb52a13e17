''' <summary>
''' Declares a second member-less public class, likewise marked eligible for the designer Toolbox.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class tmpShiharaiHeaderInfo2

End Class
