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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Btn_TenpoSelectDecision = New System.Windows.Forms.Button
        Me.Btn_ZentenOn = New System.Windows.Forms.Button
        Me.Btn_ZentenOff = New System.Windows.Forms.Button
        Me.Tbl_TenpoSelect = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.tpl_TenpoSelect = New OBDATEC.GV.C10110.tplTenpoSelect
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(12, 591)
        Me.Btn_Close.TabStop = False
        '
        'Btn_TenpoSelectDecision
        '
        Me.Btn_TenpoSelectDecision.Location = New System.Drawing.Point(313, 597)
        Me.Btn_TenpoSelectDecision.Name = "Btn_TenpoSelectDecision"
        Me.Btn_TenpoSelectDecision.Size = New System.Drawing.Size(75, 23)
        Me.Btn_TenpoSelectDecision.TabIndex = 1
        Me.Btn_TenpoSelectDecision.TabStop = False
        Me.Btn_TenpoSelectDecision.Text = "確定"
        Me.Btn_TenpoSelectDecision.UseVisualStyleBackColor = True
        '
        'Btn_ZentenOn
        '
        Me.Btn_ZentenOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_ZentenOn.Location = New System.Drawing.Point(232, 12)
        Me.Btn_ZentenOn.Name = "Btn_ZentenOn"
        Me.Btn_ZentenOn.Size = New System.Drawing.Size(75, 23)
        Me.Btn_ZentenOn.TabIndex = 1
        Me.Btn_ZentenOn.Text = "全店ON"
        Me.Btn_ZentenOn.UseVisualStyleBackColor = True
        '
        'Btn_ZentenOff
        '
        Me.Btn_ZentenOff.Location = New System.Drawing.Point(313, 12)
        Me.Btn_ZentenOff.Name = "Btn_ZentenOff"
        Me.Btn_ZentenOff.Size = New System.Drawing.Size(75, 23)
        Me.Btn_ZentenOff.TabIndex = 2
        Me.Btn_ZentenOff.Text = "全店OFF"
        Me.Btn_ZentenOff.UseVisualStyleBackColor = True
        '
        'Tbl_TenpoSelect
        '
        Me.Tbl_TenpoSelect.AllowUserToAddRows = False
        Me.Tbl_TenpoSelect.AllowUserToDeleteRows = False
        Me.Tbl_TenpoSelect.AllowUserToResize = False
        Me.Tbl_TenpoSelect.Location = New System.Drawing.Point(12, 41)
        Me.Tbl_TenpoSelect.Name = "Tbl_TenpoSelect"
        Me.Tbl_TenpoSelect.Size = New System.Drawing.Size(377, 544)
        Me.Tbl_TenpoSelect.TabIndex = 3
        Me.Tbl_TenpoSelect.Template = Me.tpl_TenpoSelect
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(400, 632)
        Me.Controls.Add(Me.Btn_ZentenOff)
        Me.Controls.Add(Me.Btn_ZentenOn)
        Me.Controls.Add(Me.Btn_TenpoSelectDecision)
        Me.Controls.Add(Me.Tbl_TenpoSelect)
        Me.Name = "frmMain"
        Me.Controls.SetChildIndex(Me.Tbl_TenpoSelect, 0)
        Me.Controls.SetChildIndex(Me.Btn_TenpoSelectDecision, 0)
        Me.Controls.SetChildIndex(Me.Btn_ZentenOn, 0)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Btn_ZentenOff, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn_TenpoSelectDecision As System.Windows.Forms.Button
    Friend WithEvents 選択DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 店舗コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 店舗名称DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 品番数DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tbl_TenpoSelect As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents tpl_TenpoSelect As OBDATEC.GV.C10110.tplTenpoSelect
    Friend WithEvents Btn_ZentenOn As System.Windows.Forms.Button
    Friend WithEvents Btn_ZentenOff As System.Windows.Forms.Button
End Class
