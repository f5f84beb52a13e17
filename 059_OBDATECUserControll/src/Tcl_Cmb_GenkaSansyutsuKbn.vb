' Combo cell listing 原価算出区分 codes that also acts as an observer: initObserver clears the
' selection, and UpdateObserver selects the 原価入力区分 value carried in the first row of the argument
' table.
Imports OBDATEC.FW.Observers

Public Class Tcl_Cmb_GenkaSansyutsuKbn
    Inherits Tcl_Cmb_CodeList
    Implements IObserver

    ''' <summary>
    ''' コンボボックスを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Init()
        Me.PsSetListItem("原価算出区分")
    End Sub

    ''' <summary>
    ''' Observerを初期化する
    ''' </summary>
    ''' <param name="poSender"></param>
    ''' <remarks></remarks>
    Public Overloads Sub initObserver(ByVal poSender As Object) Implements OBDATEC.FW.Observers.IObserver.initObserver
        Me.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' 更新時の処理を定義する
    ''' </summary>
    ''' <param name="poSender"></param>
    ''' <remarks></remarks>
    Public Overloads Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable) Implements OBDATEC.FW.Observers.IObserver.UpdateObserver
        ' Needs at least one row in poArg; a value with no matching コード in the list is formatted
        ' as blank.
        Me.Value = poArg(0).原価入力区分
    End Sub
End Class
