' When notified, this observer cell loads the 仕入区分 code list and shows the リスト表示用 text of the row
' whose コード equals the first argument row's 仕入区分. initObserver clears both the value and the
' display text.
Imports OBDATEC.FW.Observers
Imports OBDATEC.FW.Observers.dsDao
Public Class Tcl_Txt_SirKbn
    Inherits Tcl_Lbl_CodeList
    Implements IObserver

    Public Sub initObserver(ByVal poSender As Object) Implements IObserver.initObserver
        Me.Value = DBNull.Value
        Me.msDisplayText = String.Empty
    End Sub

    Public Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As FW.Observers.dsDao.ObserverArgsDataTable) Implements IObserver.UpdateObserver
        Dim da As New dsDaoTableAdapters.コードリストTableAdapter
        Dim dt As New dsDao.コードリストDataTable
        Dim dv As DataView = Nothing

        da.FillByKoumokuNm(dt, "仕入区分")

        dt.DefaultView.RowFilter = "内容 = '" & poArg(0).仕入区分 & "'"
        dv = dt.DefaultView
        ' This filter replaces the one set two lines above, so only the コード match counts. If no
        ' row matches, Item(0) throws.
        dv.RowFilter = "コード = '" & poArg(0).仕入区分 & "'"


        Me.msDisplayText = dv.Item(0).Item("リスト表示用").ToString()

        Me.Value = Me.msDisplayText

    End Sub

End Class
