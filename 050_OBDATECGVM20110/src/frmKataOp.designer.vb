<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKataOp
    Inherits OBDATEC.FW.frmBase.frmDialogBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Btn_Decision = New System.Windows.Forms.Button()
        Me.Lbl_Kataban = New System.Windows.Forms.Label()
        Me.Lbl_Company = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lbl_KouriDisp = New System.Windows.Forms.Label()
        Me.Lbl_KatabanDisp = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_StyleGentanka = New System.Windows.Forms.TextBox()
        Me.Txt_StyleMokuhyo = New System.Windows.Forms.TextBox()
        Me.Txt_BuyerCd = New System.Windows.Forms.TextBox()
        Me.Txt_ToukatuJoken = New System.Windows.Forms.TextBox()
        Me.Cmb_NehudaSyubetsu = New OBDATEC.UserControll.Cmb_NehudaSyubetsu()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Decision
        '
        Me.Btn_Decision.Location = New System.Drawing.Point(411, 352)
        Me.Btn_Decision.Name = "Btn_Decision"
        Me.Btn_Decision.Size = New System.Drawing.Size(76, 23)
        Me.Btn_Decision.TabIndex = 5
        Me.Btn_Decision.Text = "確定"
        Me.Btn_Decision.UseVisualStyleBackColor = True
        '
        'Lbl_Kataban
        '
        Me.Lbl_Kataban.AutoSize = True
        Me.Lbl_Kataban.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Kataban.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Kataban.Location = New System.Drawing.Point(27, 24)
        Me.Lbl_Kataban.Name = "Lbl_Kataban"
        Me.Lbl_Kataban.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Kataban.TabIndex = 102
        Me.Lbl_Kataban.Text = "型番"
        '
        'Lbl_Company
        '
        Me.Lbl_Company.AutoSize = True
        Me.Lbl_Company.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Company.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Company.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Company.Location = New System.Drawing.Point(27, 58)
        Me.Lbl_Company.Name = "Lbl_Company"
        Me.Lbl_Company.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Company.TabIndex = 103
        Me.Lbl_Company.Text = "小売"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Lbl_KouriDisp)
        Me.GroupBox1.Controls.Add(Me.Lbl_KatabanDisp)
        Me.GroupBox1.Controls.Add(Me.Lbl_Kataban)
        Me.GroupBox1.Controls.Add(Me.Lbl_Company)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(484, 86)
        Me.GroupBox1.TabIndex = 104
        Me.GroupBox1.TabStop = False
        '
        'Lbl_KouriDisp
        '
        Me.Lbl_KouriDisp.Location = New System.Drawing.Point(86, 53)
        Me.Lbl_KouriDisp.Name = "Lbl_KouriDisp"
        Me.Lbl_KouriDisp.Size = New System.Drawing.Size(170, 23)
        Me.Lbl_KouriDisp.TabIndex = 105
        '
        'Lbl_KatabanDisp
        '
        Me.Lbl_KatabanDisp.Location = New System.Drawing.Point(86, 20)
        Me.Lbl_KatabanDisp.Name = "Lbl_KatabanDisp"
        Me.Lbl_KatabanDisp.Size = New System.Drawing.Size(170, 24)
        Me.Lbl_KatabanDisp.TabIndex = 104
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(39, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 12)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "スタイル原単価"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(39, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 12)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "スタイル別目標消化率"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(39, 213)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 12)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "バイヤーコード"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(39, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 12)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "統括条件コード"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(39, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "値札種別"
        '
        'Txt_StyleGentanka
        '
        Me.Txt_StyleGentanka.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_StyleGentanka.Location = New System.Drawing.Point(182, 128)
        Me.Txt_StyleGentanka.MaxLength = 10
        Me.Txt_StyleGentanka.Name = "Txt_StyleGentanka"
        Me.Txt_StyleGentanka.Size = New System.Drawing.Size(100, 19)
        Me.Txt_StyleGentanka.TabIndex = 0
        '
        'Txt_StyleMokuhyo
        '
        Me.Txt_StyleMokuhyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_StyleMokuhyo.Location = New System.Drawing.Point(182, 169)
        Me.Txt_StyleMokuhyo.MaxLength = 4
        Me.Txt_StyleMokuhyo.Name = "Txt_StyleMokuhyo"
        Me.Txt_StyleMokuhyo.Size = New System.Drawing.Size(100, 19)
        Me.Txt_StyleMokuhyo.TabIndex = 1
        '
        'Txt_BuyerCd
        '
        Me.Txt_BuyerCd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_BuyerCd.Location = New System.Drawing.Point(182, 210)
        Me.Txt_BuyerCd.MaxLength = 4
        Me.Txt_BuyerCd.Name = "Txt_BuyerCd"
        Me.Txt_BuyerCd.Size = New System.Drawing.Size(100, 19)
        Me.Txt_BuyerCd.TabIndex = 2
        '
        'Txt_ToukatuJoken
        '
        Me.Txt_ToukatuJoken.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_ToukatuJoken.Location = New System.Drawing.Point(182, 245)
        Me.Txt_ToukatuJoken.MaxLength = 10
        Me.Txt_ToukatuJoken.Name = "Txt_ToukatuJoken"
        Me.Txt_ToukatuJoken.Size = New System.Drawing.Size(100, 19)
        Me.Txt_ToukatuJoken.TabIndex = 3
        '
        'Cmb_NehudaSyubetsu
        '
        Me.Cmb_NehudaSyubetsu.FormattingEnabled = True
        Me.Cmb_NehudaSyubetsu.Location = New System.Drawing.Point(182, 285)
        Me.Cmb_NehudaSyubetsu.Name = "Cmb_NehudaSyubetsu"
        Me.Cmb_NehudaSyubetsu.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_NehudaSyubetsu.TabIndex = 4
        '
        'frmKataOp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(508, 387)
        Me.Controls.Add(Me.Txt_ToukatuJoken)
        Me.Controls.Add(Me.Cmb_NehudaSyubetsu)
        Me.Controls.Add(Me.Txt_BuyerCd)
        Me.Controls.Add(Me.Txt_StyleMokuhyo)
        Me.Controls.Add(Me.Txt_StyleGentanka)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Btn_Decision)
        Me.Name = "frmKataOp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Controls.SetChildIndex(Me.Btn_Decision, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Txt_StyleGentanka, 0)
        Me.Controls.SetChildIndex(Me.Txt_StyleMokuhyo, 0)
        Me.Controls.SetChildIndex(Me.Txt_BuyerCd, 0)
        Me.Controls.SetChildIndex(Me.Cmb_NehudaSyubetsu, 0)
        Me.Controls.SetChildIndex(Me.Txt_ToukatuJoken, 0)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_Decision As System.Windows.Forms.Button
    Friend WithEvents Lbl_Kataban As System.Windows.Forms.Label
    Friend WithEvents Lbl_Company As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_KatabanDisp As System.Windows.Forms.Label
    Friend WithEvents Lbl_KouriDisp As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_StyleGentanka As System.Windows.Forms.TextBox
    Friend WithEvents Txt_StyleMokuhyo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_BuyerCd As System.Windows.Forms.TextBox
    Friend WithEvents Txt_ToukatuJoken As System.Windows.Forms.TextBox
    Friend WithEvents Cmb_NehudaSyubetsu As OBDATEC.UserControll.Cmb_NehudaSyubetsu

End Class
