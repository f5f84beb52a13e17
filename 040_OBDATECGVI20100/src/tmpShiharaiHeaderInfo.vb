''' <summary>
''' Declares a public class with no members, with an attribute marking it eligible for the designer
''' Toolbox.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class tmpShiharaiHeaderInfo

End Class
