<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTenbetuJANOp
    Inherits OBDATEC.FW.frmBase.frmDialogBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Lbl_Kataban As System.Windows.Forms.Label

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_Kataban = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Lbl_SizeDisp = New System.Windows.Forms.Label
        Me.Lbl_ColorDisp = New System.Windows.Forms.Label
        Me.Lbl_ReciptNDisp = New System.Windows.Forms.Label
        Me.Lbl_JANDisp = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Lbl_KouriDisp = New System.Windows.Forms.Label
        Me.Lbl_KatabanDisp = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lbl_Company = New System.Windows.Forms.Label
        Me.Btn_Decision = New System.Windows.Forms.Button
        Me.DsSyohinMstDao = New OBDATEC.GV.M20110.dsSyohinMstDao
        Me.Tbl_TenbetuJAN = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.Mrt_TenbetuJANOp = New OBDATEC.GV.M20110.Mrt_TenbetuJANOp
        Me.GroupBox1.SuspendLayout()
        CType(Me.DsSyohinMstDao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Kataban
        '
        Me.Lbl_Kataban.AutoSize = True
        Me.Lbl_Kataban.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Kataban.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Kataban.Location = New System.Drawing.Point(63, 19)
        Me.Lbl_Kataban.Name = "Lbl_Kataban"
        Me.Lbl_Kataban.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Kataban.TabIndex = 102
        Me.Lbl_Kataban.Text = "型番"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Lbl_SizeDisp)
        Me.GroupBox1.Controls.Add(Me.Lbl_ColorDisp)
        Me.GroupBox1.Controls.Add(Me.Lbl_ReciptNDisp)
        Me.GroupBox1.Controls.Add(Me.Lbl_JANDisp)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Lbl_KouriDisp)
        Me.GroupBox1.Controls.Add(Me.Lbl_KatabanDisp)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Lbl_Kataban)
        Me.GroupBox1.Controls.Add(Me.Lbl_Company)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(484, 135)
        Me.GroupBox1.TabIndex = 105
        Me.GroupBox1.TabStop = False
        '
        'Lbl_SizeDisp
        '
        Me.Lbl_SizeDisp.Location = New System.Drawing.Point(301, 43)
        Me.Lbl_SizeDisp.Name = "Lbl_SizeDisp"
        Me.Lbl_SizeDisp.Size = New System.Drawing.Size(86, 20)
        Me.Lbl_SizeDisp.TabIndex = 107
        Me.Lbl_SizeDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_ColorDisp
        '
        Me.Lbl_ColorDisp.Location = New System.Drawing.Point(98, 44)
        Me.Lbl_ColorDisp.Name = "Lbl_ColorDisp"
        Me.Lbl_ColorDisp.Size = New System.Drawing.Size(85, 20)
        Me.Lbl_ColorDisp.TabIndex = 111
        Me.Lbl_ColorDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_ReciptNDisp
        '
        Me.Lbl_ReciptNDisp.Location = New System.Drawing.Point(301, 73)
        Me.Lbl_ReciptNDisp.Name = "Lbl_ReciptNDisp"
        Me.Lbl_ReciptNDisp.Size = New System.Drawing.Size(177, 20)
        Me.Lbl_ReciptNDisp.TabIndex = 110
        Me.Lbl_ReciptNDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_JANDisp
        '
        Me.Lbl_JANDisp.Location = New System.Drawing.Point(98, 73)
        Me.Lbl_JANDisp.Name = "Lbl_JANDisp"
        Me.Lbl_JANDisp.Size = New System.Drawing.Size(102, 20)
        Me.Lbl_JANDisp.TabIndex = 109
        Me.Lbl_JANDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(254, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "サイズ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(51, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "カラー"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(206, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 12)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "レシート商品名"
        '
        'Lbl_KouriDisp
        '
        Me.Lbl_KouriDisp.Location = New System.Drawing.Point(98, 100)
        Me.Lbl_KouriDisp.Name = "Lbl_KouriDisp"
        Me.Lbl_KouriDisp.Size = New System.Drawing.Size(156, 20)
        Me.Lbl_KouriDisp.TabIndex = 105
        Me.Lbl_KouriDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_KatabanDisp
        '
        Me.Lbl_KatabanDisp.Location = New System.Drawing.Point(98, 15)
        Me.Lbl_KatabanDisp.Name = "Lbl_KatabanDisp"
        Me.Lbl_KatabanDisp.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_KatabanDisp.TabIndex = 104
        Me.Lbl_KatabanDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "ＪＡＮコード"
        '
        'Lbl_Company
        '
        Me.Lbl_Company.AutoSize = True
        Me.Lbl_Company.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Company.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Company.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Company.Location = New System.Drawing.Point(63, 103)
        Me.Lbl_Company.Name = "Lbl_Company"
        Me.Lbl_Company.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Company.TabIndex = 103
        Me.Lbl_Company.Text = "小売"
        '
        'Btn_Decision
        '
        Me.Btn_Decision.Location = New System.Drawing.Point(420, 354)
        Me.Btn_Decision.Name = "Btn_Decision"
        Me.Btn_Decision.Size = New System.Drawing.Size(76, 23)
        Me.Btn_Decision.TabIndex = 2
        Me.Btn_Decision.Text = "確定"
        Me.Btn_Decision.UseVisualStyleBackColor = True
        '
        'DsSyohinMstDao
        '
        Me.DsSyohinMstDao.DataSetName = "dsSyohinMstDao"
        Me.DsSyohinMstDao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tbl_TenbetuJAN
        '
        Me.Tbl_TenbetuJAN.AllowClipboard = False
        Me.Tbl_TenbetuJAN.AllowUserToAddRows = False
        Me.Tbl_TenbetuJAN.AllowUserToDeleteRows = False
        Me.Tbl_TenbetuJAN.AllowUserToResize = False
        Me.Tbl_TenbetuJAN.AllowUserToZoom = False
        Me.Tbl_TenbetuJAN.Location = New System.Drawing.Point(35, 153)
        Me.Tbl_TenbetuJAN.MultiSelect = False
        Me.Tbl_TenbetuJAN.Name = "Tbl_TenbetuJAN"
        Me.Tbl_TenbetuJAN.Size = New System.Drawing.Size(445, 180)
        Me.Tbl_TenbetuJAN.SplitMode = GrapeCity.Win.MultiRow.SplitMode.None
        Me.Tbl_TenbetuJAN.TabIndex = 1
        Me.Tbl_TenbetuJAN.Template = Me.Mrt_TenbetuJANOp
        '
        'frmTenbetuJANOp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(508, 387)
        Me.Controls.Add(Me.Tbl_TenbetuJAN)
        Me.Controls.Add(Me.Btn_Decision)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmTenbetuJANOp"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.Btn_Decision, 0)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Tbl_TenbetuJAN, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DsSyohinMstDao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_KatabanDisp As System.Windows.Forms.Label
    Friend WithEvents Lbl_KouriDisp As System.Windows.Forms.Label
    Friend WithEvents Lbl_Company As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Decision As System.Windows.Forms.Button
    Friend WithEvents Lbl_JANDisp As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_SizeDisp As System.Windows.Forms.Label
    Friend WithEvents Lbl_ColorDisp As System.Windows.Forms.Label
    Friend WithEvents Lbl_ReciptNDisp As System.Windows.Forms.Label
    Friend WithEvents Tbl_TenbetuJAN As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents DsSyohinMstDao As OBDATEC.GV.M20110.dsSyohinMstDao
    Friend WithEvents Mrt_TenbetuJANOp As OBDATEC.GV.M20110.Mrt_TenbetuJANOp
End Class
