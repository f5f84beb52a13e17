''' <summary>
''' Masked text cell for dates with the mask 0000/00/00, so digit positions sit around fixed
''' slashes. Each time editing starts, the KeyPress handler is removed and then re-added on the
''' grid's editing control, so it stays attached once however often editing restarts.
''' TerminateEditingControl detaches it when the grid and its editing control still exist.
''' Control_KeyPress cancels full-width digits and both half-width and full-width spaces by marking
''' the key handled and replacing it with Chr(0). Being Overridable, it can be replaced in derived
''' cells.
''' </summary>
Public Class Tcl_Txt_Date
    Inherits GrapeCity.Win.MultiRow.MaskedTextBoxCell

    Public Sub New()
        Me.Mask = "0000/00/00"
    End Sub

    ''' <summary>
    ''' キー押下イベント設定
    ''' </summary>
    ''' <param name="rowIndex">行</param>
    ''' <param name="formattedValue">セル値</param>
    ''' <param name="style">セルスタイル</param>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal formattedValue As Object, ByVal style As GrapeCity.Win.MultiRow.CellStyle)
        '既存のイベントの登録を解除する
        RemoveHandler Me.GcMultiRow.EditingControl.KeyPress, AddressOf Me.Control_KeyPress
        '指定のイベントを登録する
        AddHandler Me.GcMultiRow.EditingControl.KeyPress, AddressOf Me.Control_KeyPress
        MyBase.InitializeEditingControl(rowIndex, formattedValue, style)
    End Sub

    ''' <summary>
    ''' キー押下イベント解除
    ''' </summary>
    ''' <param name="rowIndex">行</param>
    ''' <remarks></remarks>
    Protected Overrides Sub TerminateEditingControl(ByVal rowIndex As Integer)
        If Me.GcMultiRow IsNot Nothing AndAlso Me.GcMultiRow.EditingControl IsNot Nothing Then
            RemoveHandler Me.GcMultiRow.EditingControl.KeyPress, AddressOf Me.Control_KeyPress
        End If
        MyBase.TerminateEditingControl(rowIndex)
    End Sub

    ''' <summary>
    ''' キー押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overridable Sub Control_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Dim loMultiRow As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast((sender), GrapeCity.Win.MultiRow.MaskedTextBoxEditingControl).GcMultiRow
        Dim lsAfterKey As String = String.Empty
        Dim lsHantei As String = String.Empty
        Dim lsCell As String = String.Empty

        If loMultiRow IsNot Nothing Then
            Dim i As Integer = 1
            ' Rejects the full-width digits produced by StrConv for 0 to 9.
            For i = 0 To 9
                If CStr(e.KeyChar) = StrConv(i.ToString, VbStrConv.Wide) Then
                    e.Handled = True
                End If
            Next
            If e.KeyChar = " "c Or e.KeyChar = "　"c Then
                e.Handled = True
            End If
            If e.Handled = True Then
                e.KeyChar = Chr(0)
                Exit Sub
            End If

            lsHantei = New String(e.KeyChar, 1)
            lsAfterKey = loMultiRow.EditingControl.Text & (CStr(e.KeyChar))
        End If
    End Sub
End Class
