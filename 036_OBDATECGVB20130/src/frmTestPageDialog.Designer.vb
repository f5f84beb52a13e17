<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestPageDialog
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_PageCnt = New System.Windows.Forms.Label()
        Me.Num_PageCnt = New System.Windows.Forms.NumericUpDown()
        Me.Btn_OK = New System.Windows.Forms.Button()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        CType(Me.Num_PageCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_PageCnt
        '
        Me.Lbl_PageCnt.AutoSize = True
        Me.Lbl_PageCnt.Location = New System.Drawing.Point(20, 24)
        Me.Lbl_PageCnt.Name = "Lbl_PageCnt"
        Me.Lbl_PageCnt.Text = "テスト印字ページ数"
        '
        'Num_PageCnt
        '
        Me.Num_PageCnt.Location = New System.Drawing.Point(150, 20)
        Me.Num_PageCnt.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Num_PageCnt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_PageCnt.Name = "Num_PageCnt"
        Me.Num_PageCnt.Size = New System.Drawing.Size(60, 19)
        Me.Num_PageCnt.TabIndex = 0
        Me.Num_PageCnt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Btn_OK
        '
        Me.Btn_OK.Location = New System.Drawing.Point(40, 64)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(80, 28)
        Me.Btn_OK.TabIndex = 1
        Me.Btn_OK.Text = "OK"
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Location = New System.Drawing.Point(130, 64)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(80, 28)
        Me.Btn_Cancel.TabIndex = 2
        Me.Btn_Cancel.Text = "キャンセル"
        '
        'frmTestPageDialog
        '
        Me.AcceptButton = Me.Btn_OK
        Me.CancelButton = Me.Btn_Cancel
        Me.ClientSize = New System.Drawing.Size(250, 110)
        Me.Controls.Add(Me.Lbl_PageCnt)
        Me.Controls.Add(Me.Num_PageCnt)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTestPageDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "テスト印字"
        CType(Me.Num_PageCnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Lbl_PageCnt As System.Windows.Forms.Label
    Friend WithEvents Num_PageCnt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
End Class
