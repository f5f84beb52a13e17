''' <summary>
''' 値札種別コンボボックス（コードリスト「値札種別」）
''' </summary>
Public Class Cmb_NehudaSyubetsu
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("値札種別")
    End Sub
End Class
