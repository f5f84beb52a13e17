<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_小売 = New System.Windows.Forms.Label()
        Me.Cmb_Kouri = New OBDATEC.UserControll.Cmb_Company()
        Me.Btn_受信実行 = New System.Windows.Forms.Button()
        Me.Mrs_送受信状況 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpSendState1 = New OBDATEC.GV.S80100.tmpSendState()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(12, 520)
        '
        'Lbl_小売
        '
        Me.Lbl_小売.AutoSize = True
        Me.Lbl_小売.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_小売.Location = New System.Drawing.Point(12, 16)
        Me.Lbl_小売.Name = "Lbl_小売"
        Me.Lbl_小売.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_小売.TabIndex = 101
        Me.Lbl_小売.Text = "小売"
        '
        'Cmb_Kouri
        '
        Me.Cmb_Kouri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Kouri.Location = New System.Drawing.Point(56, 12)
        Me.Cmb_Kouri.Name = "Cmb_Kouri"
        Me.Cmb_Kouri.Size = New System.Drawing.Size(180, 20)
        Me.Cmb_Kouri.TabIndex = 1
        '
        'Btn_受信実行
        '
        Me.Btn_受信実行.Location = New System.Drawing.Point(252, 11)
        Me.Btn_受信実行.Name = "Btn_受信実行"
        Me.Btn_受信実行.Size = New System.Drawing.Size(90, 23)
        Me.Btn_受信実行.TabIndex = 2
        Me.Btn_受信実行.Text = "受信実行"
        Me.Btn_受信実行.UseVisualStyleBackColor = True
        '
        'Mrs_送受信状況
        '
        Me.Mrs_送受信状況.AllowUserToAddRows = False
        Me.Mrs_送受信状況.AllowUserToDeleteRows = False
        Me.Mrs_送受信状況.Location = New System.Drawing.Point(12, 44)
        Me.Mrs_送受信状況.Name = "Mrs_送受信状況"
        Me.Mrs_送受信状況.ReadOnly = True
        Me.Mrs_送受信状況.Size = New System.Drawing.Size(1000, 460)
        Me.Mrs_送受信状況.TabIndex = 3
        Me.Mrs_送受信状況.Template = Me.TmpSendState1
        Me.Mrs_送受信状況.Text = "GcMultiRow1"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 560)
        Me.Controls.Add(Me.Mrs_送受信状況)
        Me.Controls.Add(Me.Btn_受信実行)
        Me.Controls.Add(Me.Cmb_Kouri)
        Me.Controls.Add(Me.Lbl_小売)
        Me.Name = "frmMain"
        Me.Text = "送受信状況"
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Lbl_小売, 0)
        Me.Controls.SetChildIndex(Me.Cmb_Kouri, 0)
        Me.Controls.SetChildIndex(Me.Btn_受信実行, 0)
        Me.Controls.SetChildIndex(Me.Mrs_送受信状況, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_小売 As System.Windows.Forms.Label
    Friend WithEvents Cmb_Kouri As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Btn_受信実行 As System.Windows.Forms.Button
    Friend WithEvents Mrs_送受信状況 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents TmpSendState1 As OBDATEC.GV.S80100.tmpSendState
End Class
