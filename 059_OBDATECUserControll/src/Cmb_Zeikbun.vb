''' <summary>
''' 税区分コンボボックス（コードリスト「税区分」）
''' </summary>
Public Class Cmb_Zeikbun
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("税区分")
    End Sub
End Class
