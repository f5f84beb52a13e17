' Form that lists parameter files and lets the user import them. When it loads, it asks the
' Lanrinia SOAP service for the parameter list and shows the returned string in a message box. The
' service client is then closed, or aborted if its channel has faulted. Selecting items and
' pressing the select button runs ImportRetailInformation on each one, shows a success or failure
' message per item, and closes the form.
Imports lanrinia.jallator.agent.gui.LanriniaServiceReference

Public Class frmGetFileNameFromServer

    Private Sub frmGetFileNameFromServer_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g As Graphics = e.Graphics
        ' Me.Width and Me.Height are the outer form size, so the gradient covers at least the
        ' whole client area.
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim linGradBrush As System.Drawing.Drawing2D.LinearGradientBrush = _
                  New System.Drawing.Drawing2D.LinearGradientBrush(rect, _
                  System.Drawing.Color.FromArgb(194, 206, 245), _
                  System.Drawing.Color.FromArgb(255, 255, 255), _
                  System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        g.FillRectangle(linGradBrush, rect)
        ' Paint fires on every redraw, so each brush is disposed to release its GDI+ resources.
        linGradBrush.Dispose()
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelected.Click
        ' Each selected item is treated as a String. If nothing is selected, the loop is skipped
        ' and the form closes without a message.
        For Each acctFileName As String In listFileName.SelectedItems()
            If (ImportRetailInformation(acctFileName)) Then
                MessageBox.Show("パターンファイルを取り込みました", "取り込み成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("パターンファイルの取り込みに失敗しました", "取り込み失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Next
        Me.Close()
    End Sub

    Private Function ImportRetailInformation(ByVal prmFileName As String) As Boolean

    End Function

    Private Sub frmGetFileNameFromServer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ここでサーバからパラメータファイル名を取得して表示を行う
        Dim lanriniaServiceClient As New LanriniaServiceSoapClient
        Try
            Dim retFileName As String = lanriniaServiceClient.GetParameterList
            MessageBox.Show(retFileName)
        Finally
            ' The Finally block runs even if GetParameterList throws. A faulted channel cannot be
            ' closed cleanly, because Close would throw, so it is aborted instead.
            If lanriniaServiceClient.State = System.ServiceModel.CommunicationState.Faulted Then
                lanriniaServiceClient.Abort()
            Else
                lanriniaServiceClient.Close()
            End If
        End Try
    End Sub
End Class
