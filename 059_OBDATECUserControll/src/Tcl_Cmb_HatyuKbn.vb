''' <summary>
''' 発注区分コンボボックスセル（コードリスト「発注区分」）
''' </summary>
Public Class Tcl_Cmb_HatyuKbn
    Inherits Tcl_Cmb_CodeList

    ''' <summary>
    ''' コンボボックスを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Init()
        PsSetListItem("発注区分")
    End Sub
End Class
