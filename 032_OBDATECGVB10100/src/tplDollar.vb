''' <summary>
''' Defines a class holding one private parameterless method with no statements.
''' </summary>
Public Class tplDollar

    Private Sub nouhin1()
    End Sub

End Class
