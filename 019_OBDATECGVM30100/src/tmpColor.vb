''' <summary>
''' Declares a public class that holds no members, state or behavior.
''' </summary>
Public Class tmpColor
End Class
