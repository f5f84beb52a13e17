''' <summary>
''' Declares a public class that defines no members, fields or behavior.
''' </summary>
Public Class tpl_SyohinSelect

End Class
