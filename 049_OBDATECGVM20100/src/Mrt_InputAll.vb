''' <summary>
''' Declares a public class with no members, state or behavior beyond those inherited from Object.
''' </summary>
Public Class Mrt_InputAll

End Class
