''' <summary>
''' Code-list combo cell whose Init loads the 原価入力区分 entries.
''' </summary>
Public Class Tcl_Cmb_GenkaInputKbn
    Inherits Tcl_Cmb_CodeList

    ''' <summary>
    ''' コンボボックスを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Init()
        PsSetListItem("原価入力区分")
    End Sub
End Class
