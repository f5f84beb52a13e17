<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.Btn_ZentenOff = New System.Windows.Forms.Button
        Me.Btn_ZentenOn = New System.Windows.Forms.Button
        Me.Btn_TenpoSelectDecision = New System.Windows.Forms.Button
        Me.Tbl_TenpoSelect = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.TplTenpoCopySelect = New OBDATEC.GV.C10120.tplTenpoCopySelect
        Me.Lbl_Instruction = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(12, 592)
        '
        'Btn_ZentenOff
        '
        Me.Btn_ZentenOff.Location = New System.Drawing.Point(316, 35)
        Me.Btn_ZentenOff.Name = "Btn_ZentenOff"
        Me.Btn_ZentenOff.Size = New System.Drawing.Size(72, 27)
        Me.Btn_ZentenOff.TabIndex = 2
        Me.Btn_ZentenOff.Text = "全店OFF"
        Me.Btn_ZentenOff.UseVisualStyleBackColor = True
        '
        'Btn_ZentenOn
        '
        Me.Btn_ZentenOn.Location = New System.Drawing.Point(238, 35)
        Me.Btn_ZentenOn.Name = "Btn_ZentenOn"
        Me.Btn_ZentenOn.Size = New System.Drawing.Size(72, 27)
        Me.Btn_ZentenOn.TabIndex = 1
        Me.Btn_ZentenOn.Text = "全店ON"
        Me.Btn_ZentenOn.UseVisualStyleBackColor = True
        '
        'Btn_TenpoSelectDecision
        '
        Me.Btn_TenpoSelectDecision.Location = New System.Drawing.Point(316, 599)
        Me.Btn_TenpoSelectDecision.Name = "Btn_TenpoSelectDecision"
        Me.Btn_TenpoSelectDecision.Size = New System.Drawing.Size(72, 27)
        Me.Btn_TenpoSelectDecision.TabIndex = 99
        Me.Btn_TenpoSelectDecision.Text = "コピー実行"
        Me.Btn_TenpoSelectDecision.UseVisualStyleBackColor = True
        '
        'Tbl_TenpoSelect
        '
        Me.Tbl_TenpoSelect.AllowUserToAddRows = False
        Me.Tbl_TenpoSelect.AllowUserToDeleteRows = False
        Me.Tbl_TenpoSelect.AllowUserToResize = False
        Me.Tbl_TenpoSelect.Location = New System.Drawing.Point(37, 68)
        Me.Tbl_TenpoSelect.Name = "Tbl_TenpoSelect"
        Me.Tbl_TenpoSelect.Size = New System.Drawing.Size(322, 518)
        Me.Tbl_TenpoSelect.TabIndex = 3
        Me.Tbl_TenpoSelect.Template = Me.TplTenpoCopySelect
        '
        'Lbl_Instruction
        '
        Me.Lbl_Instruction.AutoSize = True
        Me.Lbl_Instruction.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Instruction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Instruction.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Instruction.Location = New System.Drawing.Point(12, 9)
        Me.Lbl_Instruction.Name = "Lbl_Instruction"
        Me.Lbl_Instruction.Size = New System.Drawing.Size(245, 13)
        Me.Lbl_Instruction.TabIndex = 10
        Me.Lbl_Instruction.Text = "コピーする店舗を選択してください。"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 638)
        Me.Controls.Add(Me.Lbl_Instruction)
        Me.Controls.Add(Me.Tbl_TenpoSelect)
        Me.Controls.Add(Me.Btn_ZentenOff)
        Me.Controls.Add(Me.Btn_ZentenOn)
        Me.Controls.Add(Me.Btn_TenpoSelectDecision)
        Me.Name = "frmMain"
        Me.RightToLeftLayout = True
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_TenpoSelectDecision, 0)
        Me.Controls.SetChildIndex(Me.Btn_ZentenOn, 0)
        Me.Controls.SetChildIndex(Me.Btn_ZentenOff, 0)
        Me.Controls.SetChildIndex(Me.Tbl_TenpoSelect, 0)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Lbl_Instruction, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_ZentenOff As System.Windows.Forms.Button
    Friend WithEvents Btn_ZentenOn As System.Windows.Forms.Button
    Friend WithEvents Btn_TenpoSelectDecision As System.Windows.Forms.Button
    Friend WithEvents Tbl_TenpoSelect As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents TplTenpoCopySelect As OBDATEC.GV.C10120.tplTenpoCopySelect
    Friend WithEvents Lbl_Instruction As System.Windows.Forms.Label

End Class
