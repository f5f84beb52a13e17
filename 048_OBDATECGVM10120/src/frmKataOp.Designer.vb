<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKataOp
    Inherits OBDATEC.FW.frmBase.frmDialogBase

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.Txt_SeizomotoGLN = New System.Windows.Forms.TextBox()
        Me.Lbl_SeizomotoGLN = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Txt_SaisyoHattyuTani = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Txt_HattyuTanisu = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Txt_Tebkainendo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txt_Gensankoku = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Txt_Sozai2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt_Sozai1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle00 = New System.Windows.Forms.TextBox()
        Me.Lbl_Baika = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle01 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle02 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle03 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle04 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle05 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle06 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle07 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle08 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle09 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle19 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle18 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle17 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle16 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle15 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle14 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle13 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle12 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle11 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Txt_SyohinStyle10 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Cmb_SyohinKanriKbn = New OBDATEC.UserControll.Cmb_SyohinKanriKbn()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Cmb_PBKbn = New OBDATEC.UserControll.Cmb_PBKbn()
        Me.Cmb_NounyuKeitai = New OBDATEC.UserControll.Cmb_NounyuKeitai()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Txt_SyohinNHalf = New System.Windows.Forms.TextBox()
        Me.Txt_KatabanN = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(5, 677)
        Me.Btn_Close.Size = New System.Drawing.Size(36, 32)
        Me.Btn_Close.TabIndex = 34
        '
        'Btn_Decision
        '
        Me.Btn_Decision.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Decision.Location = New System.Drawing.Point(338, 686)
        Me.Btn_Decision.Name = "Btn_Decision"
        Me.Btn_Decision.Size = New System.Drawing.Size(80, 23)
        Me.Btn_Decision.TabIndex = 33
        Me.Btn_Decision.Text = "確定"
        Me.Btn_Decision.UseVisualStyleBackColor = False
        '
        'Txt_SeizomotoGLN
        '
        Me.Txt_SeizomotoGLN.BackColor = System.Drawing.Color.White
        Me.Txt_SeizomotoGLN.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SeizomotoGLN.Location = New System.Drawing.Point(85, 71)
        Me.Txt_SeizomotoGLN.MaxLength = 13
        Me.Txt_SeizomotoGLN.Name = "Txt_SeizomotoGLN"
        Me.Txt_SeizomotoGLN.Size = New System.Drawing.Size(108, 19)
        Me.Txt_SeizomotoGLN.TabIndex = 3
        '
        'Lbl_SeizomotoGLN
        '
        Me.Lbl_SeizomotoGLN.AutoSize = True
        Me.Lbl_SeizomotoGLN.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_SeizomotoGLN.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_SeizomotoGLN.ForeColor = System.Drawing.Color.Black
        Me.Lbl_SeizomotoGLN.Location = New System.Drawing.Point(12, 74)
        Me.Lbl_SeizomotoGLN.Name = "Lbl_SeizomotoGLN"
        Me.Lbl_SeizomotoGLN.Size = New System.Drawing.Size(67, 12)
        Me.Lbl_SeizomotoGLN.TabIndex = 102
        Me.Lbl_SeizomotoGLN.Text = "製造元ＧＬＮ"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(79, 267)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 12)
        Me.Label22.TabIndex = 122
        Me.Label22.Text = "納入形態"
        '
        'Txt_SaisyoHattyuTani
        '
        Me.Txt_SaisyoHattyuTani.BackColor = System.Drawing.Color.White
        Me.Txt_SaisyoHattyuTani.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SaisyoHattyuTani.Location = New System.Drawing.Point(347, 223)
        Me.Txt_SaisyoHattyuTani.MaxLength = 4
        Me.Txt_SaisyoHattyuTani.Name = "Txt_SaisyoHattyuTani"
        Me.Txt_SaisyoHattyuTani.Size = New System.Drawing.Size(45, 19)
        Me.Txt_SaisyoHattyuTani.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(251, 226)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(83, 12)
        Me.Label20.TabIndex = 120
        Me.Label20.Text = "最小発注単位"
        '
        'Txt_HattyuTanisu
        '
        Me.Txt_HattyuTanisu.BackColor = System.Drawing.Color.White
        Me.Txt_HattyuTanisu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_HattyuTanisu.Location = New System.Drawing.Point(148, 223)
        Me.Txt_HattyuTanisu.MaxLength = 6
        Me.Txt_HattyuTanisu.Name = "Txt_HattyuTanisu"
        Me.Txt_HattyuTanisu.Size = New System.Drawing.Size(45, 19)
        Me.Txt_HattyuTanisu.TabIndex = 10
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(62, 226)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 12)
        Me.Label19.TabIndex = 118
        Me.Label19.Text = "発注単位数"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(212, 74)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 12)
        Me.Label18.TabIndex = 116
        Me.Label18.Text = "商品管理区分"
        '
        'Txt_Tebkainendo
        '
        Me.Txt_Tebkainendo.BackColor = System.Drawing.Color.White
        Me.Txt_Tebkainendo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Tebkainendo.Location = New System.Drawing.Point(347, 153)
        Me.Txt_Tebkainendo.MaxLength = 4
        Me.Txt_Tebkainendo.Name = "Txt_Tebkainendo"
        Me.Txt_Tebkainendo.Size = New System.Drawing.Size(40, 19)
        Me.Txt_Tebkainendo.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(281, 156)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 112
        Me.Label15.Text = "展開年度"
        '
        'Txt_Gensankoku
        '
        Me.Txt_Gensankoku.BackColor = System.Drawing.Color.White
        Me.Txt_Gensankoku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Gensankoku.Location = New System.Drawing.Point(148, 153)
        Me.Txt_Gensankoku.MaxLength = 2
        Me.Txt_Gensankoku.Name = "Txt_Gensankoku"
        Me.Txt_Gensankoku.Size = New System.Drawing.Size(33, 19)
        Me.Txt_Gensankoku.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(91, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 12)
        Me.Label14.TabIndex = 110
        Me.Label14.Text = "原産国"
        '
        'Txt_Sozai2
        '
        Me.Txt_Sozai2.BackColor = System.Drawing.Color.White
        Me.Txt_Sozai2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Sozai2.Location = New System.Drawing.Point(347, 190)
        Me.Txt_Sozai2.MaxLength = 10
        Me.Txt_Sozai2.Name = "Txt_Sozai2"
        Me.Txt_Sozai2.Size = New System.Drawing.Size(71, 19)
        Me.Txt_Sozai2.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(299, 193)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 12)
        Me.Label13.TabIndex = 108
        Me.Label13.Text = "素材2"
        '
        'Txt_Sozai1
        '
        Me.Txt_Sozai1.BackColor = System.Drawing.Color.White
        Me.Txt_Sozai1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Sozai1.Location = New System.Drawing.Point(148, 190)
        Me.Txt_Sozai1.MaxLength = 10
        Me.Txt_Sozai1.Name = "Txt_Sozai1"
        Me.Txt_Sozai1.Size = New System.Drawing.Size(81, 19)
        Me.Txt_Sozai1.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(97, 193)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 12)
        Me.Label12.TabIndex = 106
        Me.Label12.Text = "素材1"
        '
        'Txt_SyohinStyle00
        '
        Me.Txt_SyohinStyle00.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle00.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle00.Location = New System.Drawing.Point(148, 298)
        Me.Txt_SyohinStyle00.MaxLength = 5
        Me.Txt_SyohinStyle00.Name = "Txt_SyohinStyle00"
        Me.Txt_SyohinStyle00.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle00.TabIndex = 13
        '
        'Lbl_Baika
        '
        Me.Lbl_Baika.AutoSize = True
        Me.Lbl_Baika.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Baika.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Baika.Location = New System.Drawing.Point(19, 305)
        Me.Lbl_Baika.Name = "Lbl_Baika"
        Me.Lbl_Baika.Size = New System.Drawing.Size(113, 12)
        Me.Lbl_Baika.TabIndex = 104
        Me.Lbl_Baika.Text = "商品属性スタイル00"
        '
        'Txt_SyohinStyle01
        '
        Me.Txt_SyohinStyle01.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle01.Location = New System.Drawing.Point(347, 298)
        Me.Txt_SyohinStyle01.MaxLength = 5
        Me.Txt_SyohinStyle01.Name = "Txt_SyohinStyle01"
        Me.Txt_SyohinStyle01.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle01.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(221, 305)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 12)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "商品属性スタイル01"
        '
        'Txt_SyohinStyle02
        '
        Me.Txt_SyohinStyle02.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle02.Location = New System.Drawing.Point(148, 335)
        Me.Txt_SyohinStyle02.MaxLength = 5
        Me.Txt_SyohinStyle02.Name = "Txt_SyohinStyle02"
        Me.Txt_SyohinStyle02.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle02.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 342)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 12)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "商品属性スタイル02"
        '
        'Txt_SyohinStyle03
        '
        Me.Txt_SyohinStyle03.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle03.Location = New System.Drawing.Point(347, 335)
        Me.Txt_SyohinStyle03.MaxLength = 5
        Me.Txt_SyohinStyle03.Name = "Txt_SyohinStyle03"
        Me.Txt_SyohinStyle03.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle03.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(221, 342)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 12)
        Me.Label3.TabIndex = 128
        Me.Label3.Text = "商品属性スタイル03"
        '
        'Txt_SyohinStyle04
        '
        Me.Txt_SyohinStyle04.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle04.Location = New System.Drawing.Point(148, 377)
        Me.Txt_SyohinStyle04.MaxLength = 5
        Me.Txt_SyohinStyle04.Name = "Txt_SyohinStyle04"
        Me.Txt_SyohinStyle04.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle04.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 380)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 12)
        Me.Label4.TabIndex = 130
        Me.Label4.Text = "商品属性スタイル04"
        '
        'Txt_SyohinStyle05
        '
        Me.Txt_SyohinStyle05.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle05.Location = New System.Drawing.Point(347, 377)
        Me.Txt_SyohinStyle05.MaxLength = 5
        Me.Txt_SyohinStyle05.Name = "Txt_SyohinStyle05"
        Me.Txt_SyohinStyle05.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle05.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(221, 380)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 12)
        Me.Label5.TabIndex = 132
        Me.Label5.Text = "商品属性スタイル05"
        '
        'Txt_SyohinStyle06
        '
        Me.Txt_SyohinStyle06.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle06.Location = New System.Drawing.Point(148, 414)
        Me.Txt_SyohinStyle06.MaxLength = 5
        Me.Txt_SyohinStyle06.Name = "Txt_SyohinStyle06"
        Me.Txt_SyohinStyle06.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle06.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 417)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 12)
        Me.Label6.TabIndex = 134
        Me.Label6.Text = "商品属性スタイル06"
        '
        'Txt_SyohinStyle07
        '
        Me.Txt_SyohinStyle07.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle07.Location = New System.Drawing.Point(347, 414)
        Me.Txt_SyohinStyle07.MaxLength = 5
        Me.Txt_SyohinStyle07.Name = "Txt_SyohinStyle07"
        Me.Txt_SyohinStyle07.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle07.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(221, 417)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 12)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "商品属性スタイル07"
        '
        'Txt_SyohinStyle08
        '
        Me.Txt_SyohinStyle08.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle08.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle08.Location = New System.Drawing.Point(148, 453)
        Me.Txt_SyohinStyle08.MaxLength = 5
        Me.Txt_SyohinStyle08.Name = "Txt_SyohinStyle08"
        Me.Txt_SyohinStyle08.Size = New System.Drawing.Size(41, 19)
        Me.Txt_SyohinStyle08.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(19, 456)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 12)
        Me.Label8.TabIndex = 138
        Me.Label8.Text = "商品属性スタイル08"
        '
        'Txt_SyohinStyle09
        '
        Me.Txt_SyohinStyle09.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle09.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle09.Location = New System.Drawing.Point(347, 453)
        Me.Txt_SyohinStyle09.MaxLength = 5
        Me.Txt_SyohinStyle09.Name = "Txt_SyohinStyle09"
        Me.Txt_SyohinStyle09.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle09.TabIndex = 22
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(221, 456)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 12)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "商品属性スタイル09"
        '
        'Txt_SyohinStyle19
        '
        Me.Txt_SyohinStyle19.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle19.Location = New System.Drawing.Point(347, 650)
        Me.Txt_SyohinStyle19.MaxLength = 5
        Me.Txt_SyohinStyle19.Name = "Txt_SyohinStyle19"
        Me.Txt_SyohinStyle19.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle19.TabIndex = 32
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(221, 653)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(113, 12)
        Me.Label10.TabIndex = 160
        Me.Label10.Text = "商品属性スタイル19"
        '
        'Txt_SyohinStyle18
        '
        Me.Txt_SyohinStyle18.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle18.Location = New System.Drawing.Point(148, 650)
        Me.Txt_SyohinStyle18.MaxLength = 5
        Me.Txt_SyohinStyle18.Name = "Txt_SyohinStyle18"
        Me.Txt_SyohinStyle18.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle18.TabIndex = 31
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 653)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 12)
        Me.Label11.TabIndex = 158
        Me.Label11.Text = "商品属性スタイル18"
        '
        'Txt_SyohinStyle17
        '
        Me.Txt_SyohinStyle17.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle17.Location = New System.Drawing.Point(347, 613)
        Me.Txt_SyohinStyle17.MaxLength = 5
        Me.Txt_SyohinStyle17.Name = "Txt_SyohinStyle17"
        Me.Txt_SyohinStyle17.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle17.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(221, 616)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 12)
        Me.Label16.TabIndex = 156
        Me.Label16.Text = "商品属性スタイル17"
        '
        'Txt_SyohinStyle16
        '
        Me.Txt_SyohinStyle16.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle16.Location = New System.Drawing.Point(148, 613)
        Me.Txt_SyohinStyle16.MaxLength = 5
        Me.Txt_SyohinStyle16.Name = "Txt_SyohinStyle16"
        Me.Txt_SyohinStyle16.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle16.TabIndex = 29
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(19, 616)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(113, 12)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "商品属性スタイル16"
        '
        'Txt_SyohinStyle15
        '
        Me.Txt_SyohinStyle15.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle15.Location = New System.Drawing.Point(347, 572)
        Me.Txt_SyohinStyle15.MaxLength = 5
        Me.Txt_SyohinStyle15.Name = "Txt_SyohinStyle15"
        Me.Txt_SyohinStyle15.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle15.TabIndex = 28
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(221, 575)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(113, 12)
        Me.Label23.TabIndex = 152
        Me.Label23.Text = "商品属性スタイル15"
        '
        'Txt_SyohinStyle14
        '
        Me.Txt_SyohinStyle14.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle14.Location = New System.Drawing.Point(148, 572)
        Me.Txt_SyohinStyle14.MaxLength = 5
        Me.Txt_SyohinStyle14.Name = "Txt_SyohinStyle14"
        Me.Txt_SyohinStyle14.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle14.TabIndex = 27
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(19, 575)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(113, 12)
        Me.Label24.TabIndex = 150
        Me.Label24.Text = "商品属性スタイル14"
        '
        'Txt_SyohinStyle13
        '
        Me.Txt_SyohinStyle13.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle13.Location = New System.Drawing.Point(347, 528)
        Me.Txt_SyohinStyle13.MaxLength = 5
        Me.Txt_SyohinStyle13.Name = "Txt_SyohinStyle13"
        Me.Txt_SyohinStyle13.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle13.TabIndex = 26
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(221, 531)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(113, 12)
        Me.Label25.TabIndex = 148
        Me.Label25.Text = "商品属性スタイル13"
        '
        'Txt_SyohinStyle12
        '
        Me.Txt_SyohinStyle12.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle12.Location = New System.Drawing.Point(148, 528)
        Me.Txt_SyohinStyle12.MaxLength = 5
        Me.Txt_SyohinStyle12.Name = "Txt_SyohinStyle12"
        Me.Txt_SyohinStyle12.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle12.TabIndex = 25
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(19, 531)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 12)
        Me.Label26.TabIndex = 146
        Me.Label26.Text = "商品属性スタイル12"
        '
        'Txt_SyohinStyle11
        '
        Me.Txt_SyohinStyle11.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle11.Location = New System.Drawing.Point(347, 490)
        Me.Txt_SyohinStyle11.MaxLength = 5
        Me.Txt_SyohinStyle11.Name = "Txt_SyohinStyle11"
        Me.Txt_SyohinStyle11.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle11.TabIndex = 24
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(221, 493)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(113, 12)
        Me.Label27.TabIndex = 144
        Me.Label27.Text = "商品属性スタイル11"
        '
        'Txt_SyohinStyle10
        '
        Me.Txt_SyohinStyle10.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinStyle10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinStyle10.Location = New System.Drawing.Point(148, 490)
        Me.Txt_SyohinStyle10.MaxLength = 5
        Me.Txt_SyohinStyle10.Name = "Txt_SyohinStyle10"
        Me.Txt_SyohinStyle10.Size = New System.Drawing.Size(40, 19)
        Me.Txt_SyohinStyle10.TabIndex = 23
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(19, 493)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(113, 12)
        Me.Label28.TabIndex = 142
        Me.Label28.Text = "商品属性スタイル10"
        '
        'Cmb_SyohinKanriKbn
        '
        Me.Cmb_SyohinKanriKbn.BackColor = System.Drawing.Color.White
        Me.Cmb_SyohinKanriKbn.DisplayMember = "リスト表示用"
        Me.Cmb_SyohinKanriKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_SyohinKanriKbn.FormattingEnabled = True
        Me.Cmb_SyohinKanriKbn.Location = New System.Drawing.Point(297, 71)
        Me.Cmb_SyohinKanriKbn.Name = "Cmb_SyohinKanriKbn"
        Me.Cmb_SyohinKanriKbn.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_SyohinKanriKbn.TabIndex = 4
        Me.Cmb_SyohinKanriKbn.ValueMember = "コード"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(11, 112)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(129, 12)
        Me.Label29.TabIndex = 114
        Me.Label29.Text = "プロパー/セール区分"
        '
        'Cmb_PBKbn
        '
        Me.Cmb_PBKbn.BackColor = System.Drawing.Color.White
        Me.Cmb_PBKbn.DisplayMember = "リスト表示用"
        Me.Cmb_PBKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_PBKbn.Location = New System.Drawing.Point(147, 109)
        Me.Cmb_PBKbn.Name = "Cmb_PBKbn"
        Me.Cmb_PBKbn.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_PBKbn.TabIndex = 5
        Me.Cmb_PBKbn.ValueMember = "コード"
        '
        'Cmb_NounyuKeitai
        '
        Me.Cmb_NounyuKeitai.FormattingEnabled = True
        Me.Cmb_NounyuKeitai.Location = New System.Drawing.Point(148, 259)
        Me.Cmb_NounyuKeitai.Name = "Cmb_NounyuKeitai"
        Me.Cmb_NounyuKeitai.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_NounyuKeitai.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(43, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 161
        Me.Label17.Text = "型番名称"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(12, 43)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 12)
        Me.Label30.TabIndex = 162
        Me.Label30.Text = "商品名半角カナ"
        '
        'Txt_SyohinNHalf
        '
        Me.Txt_SyohinNHalf.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinNHalf.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.Txt_SyohinNHalf.Location = New System.Drawing.Point(102, 40)
        Me.Txt_SyohinNHalf.MaxLength = 25
        Me.Txt_SyohinNHalf.Name = "Txt_SyohinNHalf"
        Me.Txt_SyohinNHalf.Size = New System.Drawing.Size(316, 19)
        Me.Txt_SyohinNHalf.TabIndex = 2
        '
        'Txt_KatabanN
        '
        Me.Txt_KatabanN.BackColor = System.Drawing.Color.White
        Me.Txt_KatabanN.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Txt_KatabanN.Location = New System.Drawing.Point(102, 11)
        Me.Txt_KatabanN.MaxLength = 15
        Me.Txt_KatabanN.Name = "Txt_KatabanN"
        Me.Txt_KatabanN.Size = New System.Drawing.Size(316, 19)
        Me.Txt_KatabanN.TabIndex = 1
        '
        'frmKataOp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(435, 721)
        Me.Controls.Add(Me.Txt_KatabanN)
        Me.Controls.Add(Me.Txt_SyohinNHalf)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Cmb_NounyuKeitai)
        Me.Controls.Add(Me.Cmb_PBKbn)
        Me.Controls.Add(Me.Cmb_SyohinKanriKbn)
        Me.Controls.Add(Me.Txt_SyohinStyle19)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Txt_SyohinStyle18)
        Me.Controls.Add(Me.Txt_SyohinStyle17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Txt_SyohinStyle16)
        Me.Controls.Add(Me.Txt_SyohinStyle15)
        Me.Controls.Add(Me.Txt_SyohinStyle14)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Txt_SyohinStyle13)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Txt_SyohinStyle11)
        Me.Controls.Add(Me.Txt_SyohinStyle12)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Txt_SyohinStyle10)
        Me.Controls.Add(Me.Txt_SyohinStyle09)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Txt_SyohinStyle07)
        Me.Controls.Add(Me.Txt_SyohinStyle08)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txt_SyohinStyle06)
        Me.Controls.Add(Me.Txt_SyohinStyle05)
        Me.Controls.Add(Me.Txt_SyohinStyle04)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Txt_SyohinStyle03)
        Me.Controls.Add(Me.Txt_SyohinStyle02)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txt_SyohinStyle01)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt_SaisyoHattyuTani)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Txt_HattyuTanisu)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Txt_Tebkainendo)
        Me.Controls.Add(Me.Txt_Gensankoku)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Txt_Sozai1)
        Me.Controls.Add(Me.Txt_SyohinStyle00)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Txt_Sozai2)
        Me.Controls.Add(Me.Lbl_Baika)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Btn_Decision)
        Me.Controls.Add(Me.Txt_SeizomotoGLN)
        Me.Controls.Add(Me.Lbl_SeizomotoGLN)
        Me.Controls.Add(Me.Label12)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmKataOp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "RetailXpert BMSOL"
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.Lbl_SeizomotoGLN, 0)
        Me.Controls.SetChildIndex(Me.Txt_SeizomotoGLN, 0)
        Me.Controls.SetChildIndex(Me.Btn_Decision, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Lbl_Baika, 0)
        Me.Controls.SetChildIndex(Me.Txt_Sozai2, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle00, 0)
        Me.Controls.SetChildIndex(Me.Txt_Sozai1, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.Txt_Gensankoku, 0)
        Me.Controls.SetChildIndex(Me.Txt_Tebkainendo, 0)
        Me.Controls.SetChildIndex(Me.Label19, 0)
        Me.Controls.SetChildIndex(Me.Label20, 0)
        Me.Controls.SetChildIndex(Me.Txt_HattyuTanisu, 0)
        Me.Controls.SetChildIndex(Me.Label22, 0)
        Me.Controls.SetChildIndex(Me.Label29, 0)
        Me.Controls.SetChildIndex(Me.Txt_SaisyoHattyuTani, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle01, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle02, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle03, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle04, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle05, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle06, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle08, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle07, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle09, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle10, 0)
        Me.Controls.SetChildIndex(Me.Label28, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label27, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle12, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle11, 0)
        Me.Controls.SetChildIndex(Me.Label26, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle13, 0)
        Me.Controls.SetChildIndex(Me.Label25, 0)
        Me.Controls.SetChildIndex(Me.Label24, 0)
        Me.Controls.SetChildIndex(Me.Label23, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle14, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle15, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle16, 0)
        Me.Controls.SetChildIndex(Me.Label21, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.Label18, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle17, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle18, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinStyle19, 0)
        Me.Controls.SetChildIndex(Me.Cmb_SyohinKanriKbn, 0)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Cmb_PBKbn, 0)
        Me.Controls.SetChildIndex(Me.Cmb_NounyuKeitai, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.Label30, 0)
        Me.Controls.SetChildIndex(Me.Txt_SyohinNHalf, 0)
        Me.Controls.SetChildIndex(Me.Txt_KatabanN, 0)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Btn_Decision As System.Windows.Forms.Button
    Friend WithEvents Txt_SeizomotoGLN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_SeizomotoGLN As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Txt_SaisyoHattyuTani As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Txt_HattyuTanisu As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Txt_Tebkainendo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Txt_Gensankoku As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Txt_Sozai2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Txt_Sozai1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle00 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Baika As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle01 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle02 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle03 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle04 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle05 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle06 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle07 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle08 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle09 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle19 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle18 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle17 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle16 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle15 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle14 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle13 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle12 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle11 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinStyle10 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Cmb_SyohinKanriKbn As UserControll.Cmb_SyohinKanriKbn
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Cmb_PBKbn As UserControll.Cmb_PBKbn
    Friend WithEvents Cmb_NounyuKeitai As UserControll.Cmb_NounyuKeitai
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinNHalf As System.Windows.Forms.TextBox
    Friend WithEvents Txt_KatabanN As System.Windows.Forms.TextBox
End Class
