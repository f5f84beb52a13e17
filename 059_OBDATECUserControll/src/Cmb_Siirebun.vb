''' <summary>
''' 仕入区分コンボボックス（コードリスト「仕入区分」）
''' </summary>
Public Class Cmb_Siirebun
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("仕入区分")
    End Sub
End Class
