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

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.Tbl_Kataban = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Template1 = New OBDATEC.GV.M10110.tmpDispKataban()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(898, 558)
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Delete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_Delete.Location = New System.Drawing.Point(798, 558)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Delete.TabIndex = 1
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'Tbl_Kataban
        '
        Me.Tbl_Kataban.AllowUserToAddRows = False
        Me.Tbl_Kataban.AllowUserToDeleteRows = False
        Me.Tbl_Kataban.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tbl_Kataban.Location = New System.Drawing.Point(12, 12)
        Me.Tbl_Kataban.Name = "Tbl_Kataban"
        Me.Tbl_Kataban.Size = New System.Drawing.Size(976, 536)
        Me.Tbl_Kataban.TabIndex = 0
        Me.Tbl_Kataban.Template = Me.Template1
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Tbl_Kataban)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Btn_Delete, 0)
        Me.Controls.SetChildIndex(Me.Tbl_Kataban, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Template1 As OBDATEC.GV.M10110.tmpDispKataban
    Friend WithEvents Tbl_Kataban As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
End Class
