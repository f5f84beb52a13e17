''' <summary>
''' 商品管理区分コンボボックス（コードリスト「商品管理区分」）
''' </summary>
Public Class Cmb_SyohinKanriKbn
    Inherits Cmb_CodeList

    Public Sub New()
        ' Item name only; Cmb_CodeList loads this list on control creation.
        MyBase.New("商品管理区分")
    End Sub
End Class
