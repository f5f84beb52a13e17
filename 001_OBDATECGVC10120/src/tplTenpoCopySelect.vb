''' <summary>
''' Class body with no members; nothing in it runs or holds state.
''' </summary>
Public Class tplTenpoCopySelect

End Class
