''' <summary>
''' 税区分コンボボックスセル（コードリスト「税区分」）
''' </summary>
Public Class Tcl_Cmb_ZeiKbn
    Inherits Tcl_Cmb_CodeList

    ''' <summary>
    ''' コンボボックスを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Init()
        PsSetListItem("税区分")
    End Sub
End Class
