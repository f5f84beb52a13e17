''' <summary>
''' 販売場所区分コンボボックス（コードリスト「販売場所区分」）
''' </summary>
Public Class Cmb_HanbaibasyoKbn
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("販売場所区分")
    End Sub
End Class
