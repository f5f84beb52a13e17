Imports System.ComponentModel
''' <summary>
''' tmpInputJAN
''' </summary>
<ToolboxItem(True)> _
Public Class tmpInputJAN

End Class
