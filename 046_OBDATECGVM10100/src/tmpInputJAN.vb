''' <summary>
''' The JAN code header spans both the maker and item code cells.
''' </summary>
Public Class tmpInputJAN

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    Public Sub Initialize()

    End Sub


End Class
