' Numeric cost cell that observes a selection and reconfigures itself from the first argument row:
' initObserver clears it, and UpdateObserver switches it between free entry and a read-only value.
Imports OBDATEC.FW.Observers

Public Class Tcl_Txt_Genka
    Inherits Tcl_Txt_Numeric
    Implements IObserver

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

        Me.ThousandsSeparator = True
        ' Only code "01" makes the cell editable, cleared and two-decimal; any other code,
        ' including empty, greys the cell, locks it and shows 原価 with five decimals.
        If poArg(0).原価入力区分 = "01" Then
            ''確定額だった場合
            Me.Value = DBNull.Value
            Me.Style.BackColor = Nothing
            Me.ReadOnly = False
            Me.DecimalPlaces = 2

        Else
            ''確定率のばあい
            Me.Style.BackColor = Color.FromArgb(CInt(192), CInt(192), CInt(192))
            Me.ReadOnly = True
            Me.Value = poArg(0).原価
            Me.DecimalPlaces = 5
        End If

    End Sub
End Class
