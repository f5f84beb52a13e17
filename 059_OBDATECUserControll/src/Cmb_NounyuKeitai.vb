''' <summary>
''' 納入形態コンボボックス（コードリスト「納入形態」）
''' </summary>
Public Class Cmb_NounyuKeitai
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("納入形態")
    End Sub
End Class
