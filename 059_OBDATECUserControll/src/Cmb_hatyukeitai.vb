''' <summary>
''' 発注形態コンボボックス（コードリスト「発注形態」）
''' </summary>
Public Class Cmb_hatyukeitai
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("発注形態")
    End Sub
End Class
