''' <summary>
''' Numeric cell whose decimal places follow the number typed or stored. On each key press it runs
''' the base handling, then, if the editing text already holds a point, sets DecimalPlaces to one
''' more than GetDecimalPrice returns for that text, which does not yet include the pressed key. The
''' shared SetDecimalPlace applies GetDecimalPrice to stored values containing a point, without the
''' extra place, for each non-new row whose named cell is set. That cell must be a
''' Tcl_Txt_AutoDecimalNumeric.
''' </summary>
Public Class Tcl_Txt_AutoDecimalNumeric
    Inherits Tcl_Txt_Numeric
    ''' <summary>
    ''' キー押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub Control_KeyPress(ByVal sender As System.Object, _
                                             ByVal e As System.Windows.Forms.KeyPressEventArgs)
        MyBase.Control_KeyPress(sender, e)

        Dim loMultiRow As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast((sender), GrapeCity.Win.MultiRow.NumericUpDownEditingControl).GcMultiRow
        Dim lsValue As String = loMultiRow.EditingControl.Text

        ''値が「.」を含むか
        If lsValue.IndexOf(".") <> -1 Then
            Me.DecimalPlaces = 1 + GetDecimalPrice(loMultiRow.EditingControl.Text)
        End If

    End Sub

    ''' <summary>
    ''' 指定したセルの小数点桁数をそのデータの状態に設定する
    ''' </summary>
    ''' <param name="poGrid">処理対象のグリッド</param>
    ''' <param name="psCellNm">処理対象グリッドの設定セル」</param>
    ''' <remarks></remarks>
    Public Shared Sub SetDecimalPlace(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, _
                                      ByVal psCellNm As String)

        For Each loMrow As GrapeCity.Win.MultiRow.Row In poGrid.Rows
            If loMrow.IsNewRow OrElse loMrow.Cells(psCellNm).Value Is Nothing Then Continue For

            Dim lsValue As String = loMrow.Cells(psCellNm).Value.ToString
            If lsValue.IndexOf(".") <> -1 Then
                Dim loCustomCell As Tcl_Txt_AutoDecimalNumeric
                loCustomCell = loMrow.Cells(psCellNm)
                loCustomCell.DecimalPlaces = GetDecimalPrice(loMrow.Cells(psCellNm).Value.ToString)
            End If

        Next

    End Sub
End Class
