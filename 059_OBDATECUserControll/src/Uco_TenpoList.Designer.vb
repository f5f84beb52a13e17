<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uco_TenpoList
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.Tenpo = New System.Windows.Forms.CheckedListBox
        Me.Lbl_TenpoList = New System.Windows.Forms.Label
        Me.Btn_TenpoOff = New System.Windows.Forms.Button
        Me.Btn_TenpoOn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Tenpo
        '
        Me.Tenpo.CheckOnClick = True
        Me.Tenpo.FormattingEnabled = True
        Me.Tenpo.Location = New System.Drawing.Point(69, 3)
        Me.Tenpo.Margin = New System.Windows.Forms.Padding(0)
        Me.Tenpo.MultiColumn = True
        Me.Tenpo.Name = "Tenpo"
        Me.Tenpo.Size = New System.Drawing.Size(488, 74)
        Me.Tenpo.TabIndex = 26
        '
        'Lbl_TenpoList
        '
        Me.Lbl_TenpoList.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_TenpoList.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_TenpoList.Location = New System.Drawing.Point(5, 5)
        Me.Lbl_TenpoList.Name = "Lbl_TenpoList"
        Me.Lbl_TenpoList.Size = New System.Drawing.Size(40, 21)
        Me.Lbl_TenpoList.TabIndex = 25
        Me.Lbl_TenpoList.Text = "店舗"
        Me.Lbl_TenpoList.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_TenpoOff
        '
        Me.Btn_TenpoOff.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_TenpoOff.Location = New System.Drawing.Point(0, 57)
        Me.Btn_TenpoOff.Name = "Btn_TenpoOff"
        Me.Btn_TenpoOff.Size = New System.Drawing.Size(66, 23)
        Me.Btn_TenpoOff.TabIndex = 24
        Me.Btn_TenpoOff.Text = "全店OFF"
        Me.Btn_TenpoOff.UseVisualStyleBackColor = False
        '
        'Btn_TenpoOn
        '
        Me.Btn_TenpoOn.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_TenpoOn.Location = New System.Drawing.Point(0, 29)
        Me.Btn_TenpoOn.Name = "Btn_TenpoOn"
        Me.Btn_TenpoOn.Size = New System.Drawing.Size(66, 23)
        Me.Btn_TenpoOn.TabIndex = 23
        Me.Btn_TenpoOn.Text = "全店ON"
        Me.Btn_TenpoOn.UseVisualStyleBackColor = False
        '
        'Uco_TenpoList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Lbl_TenpoList)
        Me.Controls.Add(Me.Btn_TenpoOff)
        Me.Controls.Add(Me.Btn_TenpoOn)
        Me.Controls.Add(Me.Tenpo)
        Me.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Name = "Uco_TenpoList"
        Me.Size = New System.Drawing.Size(562, 83)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tenpo As System.Windows.Forms.CheckedListBox
    Friend WithEvents Lbl_TenpoList As System.Windows.Forms.Label
    Friend WithEvents Btn_TenpoOff As System.Windows.Forms.Button
    Friend WithEvents Btn_TenpoOn As System.Windows.Forms.Button

End Class
