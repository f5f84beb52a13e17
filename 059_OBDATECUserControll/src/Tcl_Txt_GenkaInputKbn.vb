Imports OBDATEC.FW.Observers

''' <summary>
''' 原価入力区分の表示セル。取引条件セルから通知された原価入力区分を、コードリスト「原価入力区分」の表示（コード 内容）で示す。
''' </summary>
Public Class Tcl_Txt_GenkaInputKbn
    Inherits Tcl_Lbl_CodeList
    Implements IObserver

    ''' <summary>
    ''' 値と表示を空にする
    ''' </summary>
    Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
        ' Both the value and the text the label shows are cleared, so nothing stale remains after
        ' the trade condition is reset.
        Me.Value = DBNull.Value
        Me.msDisplayText = String.Empty
    End Sub

    ''' <summary>
    ''' 通知された原価入力区分のリスト表示用を表示する（コードリストに無いコードは空）
    ''' </summary>
    Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As OBDATEC.FW.Observers.dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
        Dim da As New dsDaoTableAdapters.コードリストTableAdapter
        Dim dt As New dsDao.コードリストDataTable

        ' The code list is read again on every notification.
        da.FillByKoumokuNm(dt, "原価入力区分")

        ' Only the first argument row is read. Its 原価入力区分 code is looked up in the code list's
        ' リスト表示用 column.
        Me.msDisplayText = dt.GetAttr(poArg(0).原価入力区分, "リスト表示用")
        ' The cell value becomes the display text, not the code.
        Me.Value = Me.msDisplayText
    End Sub
End Class
