<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProgress
    Inherits OBDATEC.FW.frmBase.frmDialogBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pgb_進行状況 = New System.Windows.Forms.ProgressBar
        Me.Lbl_状況 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'pgb_進行状況
        '
        Me.pgb_進行状況.Location = New System.Drawing.Point(9, 32)
        Me.pgb_進行状況.Name = "pgb_進行状況"
        Me.pgb_進行状況.Size = New System.Drawing.Size(416, 18)
        Me.pgb_進行状況.TabIndex = 101
        '
        'Lbl_状況
        '
        Me.Lbl_状況.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_状況.Location = New System.Drawing.Point(7, 9)
        Me.Lbl_状況.Name = "Lbl_状況"
        Me.Lbl_状況.Size = New System.Drawing.Size(413, 20)
        Me.Lbl_状況.TabIndex = 102
        Me.Lbl_状況.Text = "Label1"
        Me.Lbl_状況.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmProgress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 62)
        Me.ControlBox = False
        Me.Controls.Add(Me.pgb_進行状況)
        Me.Controls.Add(Me.Lbl_状況)
        Me.Name = "frmProgress"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmProgress"
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.Lbl_状況, 0)
        Me.Controls.SetChildIndex(Me.pgb_進行状況, 0)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pgb_進行状況 As System.Windows.Forms.ProgressBar
    Friend WithEvents Lbl_状況 As System.Windows.Forms.Label
End Class
