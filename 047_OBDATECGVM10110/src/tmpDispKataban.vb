''' <summary>
''' Declares a public class that has no members, so its instances carry no state or behavior.
''' </summary>
Public Class tmpDispKataban

End Class
