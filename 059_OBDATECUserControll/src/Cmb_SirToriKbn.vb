''' <summary>
''' 仕入取引区分コンボボックス（コードリスト「仕入取引区分」）
''' </summary>
Public Class Cmb_SirToriKbn
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("仕入取引区分")
    End Sub
End Class
