''' <summary>
''' プロパー・セール区分コンボボックス（コードリスト「プロパー・セール区分」）
''' </summary>
Public Class Cmb_PBKbn
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("プロパー・セール区分")
    End Sub
End Class
