<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJANOp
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_JANCd = New System.Windows.Forms.Label()
        Me.Lbl_JANCd_Disp = New System.Windows.Forms.Label()
        Me.Btn_Decision = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_ReciptNHalf = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpinN = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpinNHalf = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin00 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin01 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin02 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin03 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin04 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin05 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin06 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin07 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin08 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin09 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin10 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin11 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin12 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin13 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin14 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin15 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin16 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin17 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin18 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Txt_SyohinTanpin19 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(370, 560)
        Me.Btn_Close.TabIndex = 99
        '
        'Lbl_JANCd
        '
        Me.Lbl_JANCd.Location = New System.Drawing.Point(12, 15)
        Me.Lbl_JANCd.Name = "Lbl_JANCd"
        Me.Lbl_JANCd.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_JANCd.Text = "ＪＡＮコード"
        '
        'Lbl_JANCd_Disp
        '
        Me.Lbl_JANCd_Disp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_JANCd_Disp.Location = New System.Drawing.Point(170, 12)
        Me.Lbl_JANCd_Disp.Name = "Lbl_JANCd_Disp"
        Me.Lbl_JANCd_Disp.Size = New System.Drawing.Size(150, 20)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.Text = "レシート商品名半角カナ"
        '
        'Txt_ReciptNHalf
        '
        Me.Txt_ReciptNHalf.Location = New System.Drawing.Point(170, 38)
        Me.Txt_ReciptNHalf.Name = "Txt_ReciptNHalf"
        Me.Txt_ReciptNHalf.Size = New System.Drawing.Size(290, 19)
        Me.Txt_ReciptNHalf.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 20)
        Me.Label2.Text = "商品単品名称"
        '
        'Txt_SyohinTanpinN
        '
        Me.Txt_SyohinTanpinN.Location = New System.Drawing.Point(170, 60)
        Me.Txt_SyohinTanpinN.Name = "Txt_SyohinTanpinN"
        Me.Txt_SyohinTanpinN.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpinN.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 20)
        Me.Label3.Text = "商品単品名称半角カナ"
        '
        'Txt_SyohinTanpinNHalf
        '
        Me.Txt_SyohinTanpinNHalf.Location = New System.Drawing.Point(170, 82)
        Me.Txt_SyohinTanpinNHalf.Name = "Txt_SyohinTanpinNHalf"
        Me.Txt_SyohinTanpinNHalf.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpinNHalf.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 20)
        Me.Label4.Text = "商品属性（単品）０"
        '
        'Txt_SyohinTanpin00
        '
        Me.Txt_SyohinTanpin00.Location = New System.Drawing.Point(170, 104)
        Me.Txt_SyohinTanpin00.Name = "Txt_SyohinTanpin00"
        Me.Txt_SyohinTanpin00.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin00.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.Text = "商品属性（単品）１"
        '
        'Txt_SyohinTanpin01
        '
        Me.Txt_SyohinTanpin01.Location = New System.Drawing.Point(170, 126)
        Me.Txt_SyohinTanpin01.Name = "Txt_SyohinTanpin01"
        Me.Txt_SyohinTanpin01.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin01.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.Text = "商品属性（単品）２"
        '
        'Txt_SyohinTanpin02
        '
        Me.Txt_SyohinTanpin02.Location = New System.Drawing.Point(170, 148)
        Me.Txt_SyohinTanpin02.Name = "Txt_SyohinTanpin02"
        Me.Txt_SyohinTanpin02.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin02.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 20)
        Me.Label7.Text = "商品属性（単品）３"
        '
        'Txt_SyohinTanpin03
        '
        Me.Txt_SyohinTanpin03.Location = New System.Drawing.Point(170, 170)
        Me.Txt_SyohinTanpin03.Name = "Txt_SyohinTanpin03"
        Me.Txt_SyohinTanpin03.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin03.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 20)
        Me.Label8.Text = "商品属性（単品）４"
        '
        'Txt_SyohinTanpin04
        '
        Me.Txt_SyohinTanpin04.Location = New System.Drawing.Point(170, 192)
        Me.Txt_SyohinTanpin04.Name = "Txt_SyohinTanpin04"
        Me.Txt_SyohinTanpin04.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin04.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 217)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 20)
        Me.Label9.Text = "商品属性（単品）５"
        '
        'Txt_SyohinTanpin05
        '
        Me.Txt_SyohinTanpin05.Location = New System.Drawing.Point(170, 214)
        Me.Txt_SyohinTanpin05.Name = "Txt_SyohinTanpin05"
        Me.Txt_SyohinTanpin05.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin05.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 239)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 20)
        Me.Label10.Text = "商品属性（単品）６"
        '
        'Txt_SyohinTanpin06
        '
        Me.Txt_SyohinTanpin06.Location = New System.Drawing.Point(170, 236)
        Me.Txt_SyohinTanpin06.Name = "Txt_SyohinTanpin06"
        Me.Txt_SyohinTanpin06.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin06.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 261)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 20)
        Me.Label11.Text = "商品属性（単品）７"
        '
        'Txt_SyohinTanpin07
        '
        Me.Txt_SyohinTanpin07.Location = New System.Drawing.Point(170, 258)
        Me.Txt_SyohinTanpin07.Name = "Txt_SyohinTanpin07"
        Me.Txt_SyohinTanpin07.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin07.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 283)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 20)
        Me.Label12.Text = "商品属性（単品）８"
        '
        'Txt_SyohinTanpin08
        '
        Me.Txt_SyohinTanpin08.Location = New System.Drawing.Point(170, 280)
        Me.Txt_SyohinTanpin08.Name = "Txt_SyohinTanpin08"
        Me.Txt_SyohinTanpin08.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin08.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 305)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 20)
        Me.Label13.Text = "商品属性（単品）９"
        '
        'Txt_SyohinTanpin09
        '
        Me.Txt_SyohinTanpin09.Location = New System.Drawing.Point(170, 302)
        Me.Txt_SyohinTanpin09.Name = "Txt_SyohinTanpin09"
        Me.Txt_SyohinTanpin09.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin09.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 327)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 20)
        Me.Label14.Text = "商品属性（単品）１０"
        '
        'Txt_SyohinTanpin10
        '
        Me.Txt_SyohinTanpin10.Location = New System.Drawing.Point(170, 324)
        Me.Txt_SyohinTanpin10.Name = "Txt_SyohinTanpin10"
        Me.Txt_SyohinTanpin10.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin10.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 349)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 20)
        Me.Label15.Text = "商品属性（単品）１１"
        '
        'Txt_SyohinTanpin11
        '
        Me.Txt_SyohinTanpin11.Location = New System.Drawing.Point(170, 346)
        Me.Txt_SyohinTanpin11.Name = "Txt_SyohinTanpin11"
        Me.Txt_SyohinTanpin11.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin11.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 371)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 20)
        Me.Label16.Text = "商品属性（単品）１２"
        '
        'Txt_SyohinTanpin12
        '
        Me.Txt_SyohinTanpin12.Location = New System.Drawing.Point(170, 368)
        Me.Txt_SyohinTanpin12.Name = "Txt_SyohinTanpin12"
        Me.Txt_SyohinTanpin12.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin12.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(12, 393)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(150, 20)
        Me.Label17.Text = "商品属性（単品）１３"
        '
        'Txt_SyohinTanpin13
        '
        Me.Txt_SyohinTanpin13.Location = New System.Drawing.Point(170, 390)
        Me.Txt_SyohinTanpin13.Name = "Txt_SyohinTanpin13"
        Me.Txt_SyohinTanpin13.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin13.TabIndex = 16
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(12, 415)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 20)
        Me.Label18.Text = "商品属性（単品）１４"
        '
        'Txt_SyohinTanpin14
        '
        Me.Txt_SyohinTanpin14.Location = New System.Drawing.Point(170, 412)
        Me.Txt_SyohinTanpin14.Name = "Txt_SyohinTanpin14"
        Me.Txt_SyohinTanpin14.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin14.TabIndex = 17
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(12, 437)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 20)
        Me.Label19.Text = "商品属性（単品）１５"
        '
        'Txt_SyohinTanpin15
        '
        Me.Txt_SyohinTanpin15.Location = New System.Drawing.Point(170, 434)
        Me.Txt_SyohinTanpin15.Name = "Txt_SyohinTanpin15"
        Me.Txt_SyohinTanpin15.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin15.TabIndex = 18
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(12, 459)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 20)
        Me.Label20.Text = "商品属性（単品）１６"
        '
        'Txt_SyohinTanpin16
        '
        Me.Txt_SyohinTanpin16.Location = New System.Drawing.Point(170, 456)
        Me.Txt_SyohinTanpin16.Name = "Txt_SyohinTanpin16"
        Me.Txt_SyohinTanpin16.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin16.TabIndex = 19
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(12, 481)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(150, 20)
        Me.Label21.Text = "商品属性（単品）１７"
        '
        'Txt_SyohinTanpin17
        '
        Me.Txt_SyohinTanpin17.Location = New System.Drawing.Point(170, 478)
        Me.Txt_SyohinTanpin17.Name = "Txt_SyohinTanpin17"
        Me.Txt_SyohinTanpin17.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin17.TabIndex = 20
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(12, 503)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 20)
        Me.Label22.Text = "商品属性（単品）１８"
        '
        'Txt_SyohinTanpin18
        '
        Me.Txt_SyohinTanpin18.Location = New System.Drawing.Point(170, 500)
        Me.Txt_SyohinTanpin18.Name = "Txt_SyohinTanpin18"
        Me.Txt_SyohinTanpin18.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin18.TabIndex = 21
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(12, 525)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(150, 20)
        Me.Label23.Text = "商品属性（単品）１９"
        '
        'Txt_SyohinTanpin19
        '
        Me.Txt_SyohinTanpin19.Location = New System.Drawing.Point(170, 522)
        Me.Txt_SyohinTanpin19.Name = "Txt_SyohinTanpin19"
        Me.Txt_SyohinTanpin19.Size = New System.Drawing.Size(290, 19)
        Me.Txt_SyohinTanpin19.TabIndex = 22
        '
        'Btn_Decision
        '
        Me.Btn_Decision.Location = New System.Drawing.Point(270, 560)
        Me.Btn_Decision.Name = "Btn_Decision"
        Me.Btn_Decision.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Decision.TabIndex = 50
        Me.Btn_Decision.Text = "確定"
        Me.Btn_Decision.UseVisualStyleBackColor = True
        '
        'frmJANOp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 600)
        Me.Controls.Add(Me.Lbl_JANCd)
        Me.Controls.Add(Me.Lbl_JANCd_Disp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt_ReciptNHalf)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txt_SyohinTanpinN)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Txt_SyohinTanpinNHalf)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Txt_SyohinTanpin00)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Txt_SyohinTanpin01)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Txt_SyohinTanpin02)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txt_SyohinTanpin03)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Txt_SyohinTanpin04)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Txt_SyohinTanpin05)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Txt_SyohinTanpin06)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Txt_SyohinTanpin07)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Txt_SyohinTanpin08)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Txt_SyohinTanpin09)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Txt_SyohinTanpin10)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Txt_SyohinTanpin11)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Txt_SyohinTanpin12)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Txt_SyohinTanpin13)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Txt_SyohinTanpin14)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Txt_SyohinTanpin15)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Txt_SyohinTanpin16)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Txt_SyohinTanpin17)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Txt_SyohinTanpin18)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Txt_SyohinTanpin19)
        Me.Controls.Add(Me.Btn_Decision)
        Me.Name = "frmJANOp"
        Me.Text = "frmJANOp"
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_JANCd As System.Windows.Forms.Label
    Friend WithEvents Lbl_JANCd_Disp As System.Windows.Forms.Label
    Friend WithEvents Btn_Decision As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txt_ReciptNHalf As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpinN As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpinNHalf As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin00 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin01 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin02 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin03 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin04 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin05 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin06 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin07 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin08 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin09 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin10 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin11 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin12 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin13 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin14 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin15 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin16 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin17 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin18 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinTanpin19 As System.Windows.Forms.TextBox
End Class
