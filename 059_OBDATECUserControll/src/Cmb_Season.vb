''' <summary>
''' シーズンコンボボックス（コードリスト「シーズンコード」）
''' </summary>
Public Class Cmb_Season
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("シーズンコード")
    End Sub
End Class
