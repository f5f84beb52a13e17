<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Dgv_Meisai = New System.Windows.Forms.DataGridView()
        Me.Lbl_Count = New System.Windows.Forms.Label()
        Me.Btn_Print = New System.Windows.Forms.Button()
        CType(Me.Dgv_Meisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dgv_Meisai
        '
        Me.Dgv_Meisai.AllowUserToAddRows = False
        Me.Dgv_Meisai.AllowUserToDeleteRows = False
        Me.Dgv_Meisai.Location = New System.Drawing.Point(12, 12)
        Me.Dgv_Meisai.Name = "Dgv_Meisai"
        Me.Dgv_Meisai.ReadOnly = True
        Me.Dgv_Meisai.RowHeadersVisible = False
        Me.Dgv_Meisai.Size = New System.Drawing.Size(770, 500)
        Me.Dgv_Meisai.TabIndex = 0
        '
        'Lbl_Count
        '
        Me.Lbl_Count.Location = New System.Drawing.Point(12, 526)
        Me.Lbl_Count.Name = "Lbl_Count"
        Me.Lbl_Count.Size = New System.Drawing.Size(300, 20)
        '
        'Btn_Print
        '
        Me.Btn_Print.Location = New System.Drawing.Point(590, 526)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Print.TabIndex = 1
        Me.Btn_Print.Text = "印刷"
        Me.Btn_Print.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Dgv_Meisai)
        Me.Controls.Add(Me.Lbl_Count)
        Me.Controls.Add(Me.Btn_Print)
        Me.Name = "frmMain"
        Me.Text = "明細書発行"
        CType(Me.Dgv_Meisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents Dgv_Meisai As System.Windows.Forms.DataGridView
    Protected WithEvents Lbl_Count As System.Windows.Forms.Label
    Protected WithEvents Btn_Print As System.Windows.Forms.Button
End Class
