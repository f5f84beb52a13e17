''' <summary>
''' 仕入区分コンボボックスセル（コードリスト「仕入区分」）
''' </summary>
Public Class Tcl_Cmb_SirKbn
    Inherits Tcl_Cmb_CodeList

    ''' <summary>
    ''' コンボボックスを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Init()
        PsSetListItem("仕入区分")
    End Sub
End Class
