Partial Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Grp_Jyouken = New System.Windows.Forms.GroupBox()
        Me.Cmb_Zeiritu = New OBDATEC.UserControll.Cmb_Zeiritu()
        Me.Lbl_Zeiritu = New System.Windows.Forms.Label()
        Me.Btn_AddItems = New System.Windows.Forms.Button()
        Me.Txt_NounyuDate = New OBDATEC.UserControll.Txt_Date()
        Me.Txt_HattyuDate = New OBDATEC.UserControll.Txt_Date()
        Me.Cmb_HanbaibasyoKbn = New OBDATEC.UserControll.Cmb_HanbaibasyoKbn()
        Me.Cmb_Misedashi = New OBDATEC.UserControll.Cmb_Misedashi()
        Me.Cmb_Nouhinbasyo = New OBDATEC.UserControll.Cmb_Nouhinbasyo()
        Me.Cmb_Hanbaibasyo = New OBDATEC.UserControll.Cmb_Hanbaibasyo()
        Me.Cmb_Siirebun = New OBDATEC.UserControll.Cmb_Siirebun()
        Me.Cmb_Zeikbun = New OBDATEC.UserControll.Cmb_Zeikbun()
        Me.Cmb_hachukeitai = New OBDATEC.UserControll.Cmb_hatyukeitai()
        Me.Cmb_Hinbetsu = New OBDATEC.UserControll.Cmb_Hinbetsu()
        Me.Cmb_Tenpo = New OBDATEC.UserControll.Cmb_Tenpo()
        Me.Cmb_Company = New OBDATEC.UserControll.Cmb_Company()
        Me.Lbl_HanbaiBasyoKbn = New System.Windows.Forms.Label()
        Me.Lbl_Siirekbn = New System.Windows.Forms.Label()
        Me.Lbl_Zeikbn = New System.Windows.Forms.Label()
        Me.Lbl_Hanbaibasyo = New System.Windows.Forms.Label()
        Me.Txt_SyuyakuNo = New System.Windows.Forms.TextBox()
        Me.Lbl_HattyuYMD = New System.Windows.Forms.Label()
        Me.Lbl_NounyuYMD = New System.Windows.Forms.Label()
        Me.Lbl_HacyuSyuyakuNo = New System.Windows.Forms.Label()
        Me.Lbl_HachuKeitai = New System.Windows.Forms.Label()
        Me.Lbl_Misedashi = New System.Windows.Forms.Label()
        Me.Lbl_NouhinBasyo = New System.Windows.Forms.Label()
        Me.Lbl_Hinbetsu = New System.Windows.Forms.Label()
        Me.Lbl_Tenpo = New System.Windows.Forms.Label()
        Me.Lbl_Depart = New System.Windows.Forms.Label()
        Me.Grp_Nyuryoku = New System.Windows.Forms.GroupBox()
        Me.Txt_Tekiyou = New System.Windows.Forms.TextBox()
        Me.Txt_Yakujou = New System.Windows.Forms.TextBox()
        Me.Lbl_Tekiyou = New System.Windows.Forms.Label()
        Me.Lbl_Yakujou = New System.Windows.Forms.Label()
        Me.Lbl_SuryoTotal = New System.Windows.Forms.Label()
        Me.Txt_SuryoTotal = New System.Windows.Forms.TextBox()
        Me.Lbl_TeianTotal = New System.Windows.Forms.Label()
        Me.Lbl_GenkaTotal = New System.Windows.Forms.Label()
        Me.Txt_TeianTotal = New System.Windows.Forms.TextBox()
        Me.Txt_genkaTotal = New System.Windows.Forms.TextBox()
        Me.Btn_Touroku = New System.Windows.Forms.Button()
        Me.Lbl_TaiyakuSagaku = New System.Windows.Forms.Label()
        Me.Lbl_TaiyakuSagaku_Print = New System.Windows.Forms.Label()
        Me.Lbl_DenpyouNumber = New System.Windows.Forms.Label()
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.Lbl_DenpyouNTitle = New System.Windows.Forms.Label()
        Me.MlcR_Denpyou = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TplTanpin1 = New OBDATEC.GV.B10100.tplTanpin()
        Me.Template11 = New OBDATEC.GV.B10100.tplDollar()
        Me.Grp_Jyouken.SuspendLayout()
        Me.Grp_Nyuryoku.SuspendLayout()
        CType(Me.MlcR_Denpyou, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.TabIndex = 5
        '
        'Grp_Jyouken
        '
        Me.Grp_Jyouken.BackColor = System.Drawing.Color.Transparent
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_Zeiritu)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_Zeiritu)
        Me.Grp_Jyouken.Controls.Add(Me.Btn_AddItems)
        Me.Grp_Jyouken.Controls.Add(Me.Txt_NounyuDate)
        Me.Grp_Jyouken.Controls.Add(Me.Txt_HattyuDate)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_HanbaibasyoKbn)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_Misedashi)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_Nouhinbasyo)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_Hanbaibasyo)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_Siirebun)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_Zeikbun)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_hachukeitai)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_Hinbetsu)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_Tenpo)
        Me.Grp_Jyouken.Controls.Add(Me.Cmb_Company)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_HanbaiBasyoKbn)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_Siirekbn)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_Zeikbn)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_Hanbaibasyo)
        Me.Grp_Jyouken.Controls.Add(Me.Txt_SyuyakuNo)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_HattyuYMD)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_NounyuYMD)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_HacyuSyuyakuNo)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_HachuKeitai)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_Misedashi)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_NouhinBasyo)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_Hinbetsu)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_Tenpo)
        Me.Grp_Jyouken.Controls.Add(Me.Lbl_Depart)
        Me.Grp_Jyouken.Location = New System.Drawing.Point(12, 85)
        Me.Grp_Jyouken.Name = "Grp_Jyouken"
        Me.Grp_Jyouken.Size = New System.Drawing.Size(992, 126)
        Me.Grp_Jyouken.TabIndex = 0
        Me.Grp_Jyouken.TabStop = False
        Me.Grp_Jyouken.Text = "■設定項目"
        '
        'Cmb_Zeiritu
        '
        Me.Cmb_Zeiritu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Zeiritu.FormattingEnabled = True
        Me.Cmb_Zeiritu.Location = New System.Drawing.Point(589, 39)
        Me.Cmb_Zeiritu.Name = C_税率
        Me.Cmb_Zeiritu.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Zeiritu.TabIndex = 7
        '
        'Lbl_Zeiritu
        '
        Me.Lbl_Zeiritu.AutoSize = True
        Me.Lbl_Zeiritu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Zeiritu.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Zeiritu.Location = New System.Drawing.Point(552, 44)
        Me.Lbl_Zeiritu.Name = "Lbl_Zeiritu"
        Me.Lbl_Zeiritu.Size = New System.Drawing.Size(31, 12)
        Me.Lbl_Zeiritu.TabIndex = 16
        Me.Lbl_Zeiritu.Text = "税率"
        Me.Lbl_Zeiritu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_AddItems
        '
        Me.Btn_AddItems.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_AddItems.Location = New System.Drawing.Point(911, 97)
        Me.Btn_AddItems.Name = "Btn_AddItems"
        Me.Btn_AddItems.Size = New System.Drawing.Size(75, 23)
        Me.Btn_AddItems.TabIndex = 15
        Me.Btn_AddItems.Text = "商品追加"
        Me.Btn_AddItems.UseVisualStyleBackColor = False
        '
        'Txt_NounyuDate
        '
        Me.Txt_NounyuDate.BackColor = System.Drawing.Color.White
        Me.Txt_NounyuDate.Location = New System.Drawing.Point(331, 97)
        Me.Txt_NounyuDate.Mask = "9999/99/99"
        Me.Txt_NounyuDate.Name = "Txt_NounyuDate"
        Me.Txt_NounyuDate.Size = New System.Drawing.Size(100, 19)
        Me.Txt_NounyuDate.TabIndex = 14
        '
        'Txt_HattyuDate
        '
        Me.Txt_HattyuDate.BackColor = System.Drawing.Color.White
        Me.Txt_HattyuDate.Location = New System.Drawing.Point(74, 96)
        Me.Txt_HattyuDate.Mask = "9999/99/99"
        Me.Txt_HattyuDate.Name = "Txt_HattyuDate"
        Me.Txt_HattyuDate.Size = New System.Drawing.Size(100, 19)
        Me.Txt_HattyuDate.TabIndex = 13
        '
        'Cmb_HanbaibasyoKbn
        '
        Me.Cmb_HanbaibasyoKbn.BackColor = System.Drawing.Color.White
        Me.Cmb_HanbaibasyoKbn.DisplayMember = "リスト表示用"
        Me.Cmb_HanbaibasyoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_HanbaibasyoKbn.FormattingEnabled = True
        Me.Cmb_HanbaibasyoKbn.Location = New System.Drawing.Point(865, 69)
        Me.Cmb_HanbaibasyoKbn.Name = "Cmb_HanbaibasyoKbn"
        Me.Cmb_HanbaibasyoKbn.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_HanbaibasyoKbn.TabIndex = 12
        Me.Cmb_HanbaibasyoKbn.ValueMember = "コード"
        '
        'Cmb_Misedashi
        '
        Me.Cmb_Misedashi.BackColor = System.Drawing.Color.White
        Me.Cmb_Misedashi.DisplayMember = "リスト表示用"
        Me.Cmb_Misedashi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Misedashi.FormattingEnabled = True
        Me.Cmb_Misedashi.Location = New System.Drawing.Point(625, 69)
        Me.Cmb_Misedashi.Name = "Cmb_Misedashi"
        Me.Cmb_Misedashi.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Misedashi.TabIndex = 11
        Me.Cmb_Misedashi.ValueMember = "店出場所コード"
        '
        'Cmb_Nouhinbasyo
        '
        Me.Cmb_Nouhinbasyo.BackColor = System.Drawing.Color.White
        Me.Cmb_Nouhinbasyo.DisplayMember = "リスト表示用"
        Me.Cmb_Nouhinbasyo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Nouhinbasyo.FormattingEnabled = True
        Me.Cmb_Nouhinbasyo.Location = New System.Drawing.Point(331, 70)
        Me.Cmb_Nouhinbasyo.Name = "Cmb_Nouhinbasyo"
        Me.Cmb_Nouhinbasyo.Size = New System.Drawing.Size(210, 20)
        Me.Cmb_Nouhinbasyo.TabIndex = 10
        Me.Cmb_Nouhinbasyo.ValueMember = "納品場所ＧＬＮ"
        '
        'Cmb_Hanbaibasyo
        '
        Me.Cmb_Hanbaibasyo.BackColor = System.Drawing.Color.White
        Me.Cmb_Hanbaibasyo.DisplayMember = "リスト表示用"
        Me.Cmb_Hanbaibasyo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Hanbaibasyo.FormattingEnabled = True
        Me.Cmb_Hanbaibasyo.Location = New System.Drawing.Point(74, 70)
        Me.Cmb_Hanbaibasyo.Name = "Cmb_Hanbaibasyo"
        Me.Cmb_Hanbaibasyo.Size = New System.Drawing.Size(188, 20)
        Me.Cmb_Hanbaibasyo.TabIndex = 9
        Me.Cmb_Hanbaibasyo.ValueMember = "販売場所コード"
        '
        'Cmb_Siirebun
        '
        Me.Cmb_Siirebun.BackColor = System.Drawing.Color.White
        Me.Cmb_Siirebun.DisplayMember = "リスト表示用"
        Me.Cmb_Siirebun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Siirebun.FormattingEnabled = True
        Me.Cmb_Siirebun.Location = New System.Drawing.Point(863, 39)
        Me.Cmb_Siirebun.Name = C_仕入区分
        Me.Cmb_Siirebun.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Siirebun.TabIndex = 8
        Me.Cmb_Siirebun.ValueMember = "コード"
        '
        'Cmb_Zeikbun
        '
        Me.Cmb_Zeikbun.BackColor = System.Drawing.Color.White
        Me.Cmb_Zeikbun.DisplayMember = "リスト表示用"
        Me.Cmb_Zeikbun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Zeikbun.FormattingEnabled = True
        Me.Cmb_Zeikbun.Location = New System.Drawing.Point(331, 39)
        Me.Cmb_Zeikbun.Name = C_税区分
        Me.Cmb_Zeikbun.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Zeikbun.TabIndex = 6
        Me.Cmb_Zeikbun.ValueMember = "コード"
        '
        'Cmb_hachukeitai
        '
        Me.Cmb_hachukeitai.BackColor = System.Drawing.Color.White
        Me.Cmb_hachukeitai.DisplayMember = "リスト表示用"
        Me.Cmb_hachukeitai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_hachukeitai.FormattingEnabled = True
        Me.Cmb_hachukeitai.Location = New System.Drawing.Point(865, 13)
        Me.Cmb_hachukeitai.Name = "Cmb_hachukeitai"
        Me.Cmb_hachukeitai.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_hachukeitai.TabIndex = 4
        Me.Cmb_hachukeitai.ValueMember = "コード"
        '
        'Cmb_Hinbetsu
        '
        Me.Cmb_Hinbetsu.BackColor = System.Drawing.Color.White
        Me.Cmb_Hinbetsu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Hinbetsu.FormattingEnabled = True
        Me.Cmb_Hinbetsu.Location = New System.Drawing.Point(589, 13)
        Me.Cmb_Hinbetsu.Name = C_品別番号
        Me.Cmb_Hinbetsu.Size = New System.Drawing.Size(192, 20)
        Me.Cmb_Hinbetsu.TabIndex = 3
        '
        'Cmb_Tenpo
        '
        Me.Cmb_Tenpo.BackColor = System.Drawing.Color.White
        Me.Cmb_Tenpo.DisplayMember = "リスト表示用"
        Me.Cmb_Tenpo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Tenpo.FormattingEnabled = True
        Me.Cmb_Tenpo.Location = New System.Drawing.Point(331, 13)
        Me.Cmb_Tenpo.Name = C_店舗
        Me.Cmb_Tenpo.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Tenpo.TabIndex = 2
        Me.Cmb_Tenpo.ValueMember = "百貨店店舗ＧＬＮ"
        '
        'Cmb_Company
        '
        Me.Cmb_Company.BackColor = System.Drawing.Color.White
        Me.Cmb_Company.DisplayMember = "リスト表示用"
        Me.Cmb_Company.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Company.FormattingEnabled = True
        Me.Cmb_Company.Location = New System.Drawing.Point(73, 13)
        Me.Cmb_Company.Name = C_小売
        Me.Cmb_Company.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Company.TabIndex = 1
        Me.Cmb_Company.ValueMember = "百貨店企業ＧＬＮ"
        '
        'Lbl_HanbaiBasyoKbn
        '
        Me.Lbl_HanbaiBasyoKbn.AutoSize = True
        Me.Lbl_HanbaiBasyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_HanbaiBasyoKbn.Location = New System.Drawing.Point(784, 73)
        Me.Lbl_HanbaiBasyoKbn.Name = "Lbl_HanbaiBasyoKbn"
        Me.Lbl_HanbaiBasyoKbn.Size = New System.Drawing.Size(77, 12)
        Me.Lbl_HanbaiBasyoKbn.TabIndex = 11
        Me.Lbl_HanbaiBasyoKbn.Text = "販売場所区分"
        Me.Lbl_HanbaiBasyoKbn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Siirekbn
        '
        Me.Lbl_Siirekbn.AutoSize = True
        Me.Lbl_Siirekbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Siirekbn.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Siirekbn.Location = New System.Drawing.Point(802, 44)
        Me.Lbl_Siirekbn.Name = "Lbl_Siirekbn"
        Me.Lbl_Siirekbn.Size = New System.Drawing.Size(57, 12)
        Me.Lbl_Siirekbn.TabIndex = 7
        Me.Lbl_Siirekbn.Text = "仕入区分"
        Me.Lbl_Siirekbn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Zeikbn
        '
        Me.Lbl_Zeikbn.AutoSize = True
        Me.Lbl_Zeikbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Zeikbn.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Zeikbn.Location = New System.Drawing.Point(285, 44)
        Me.Lbl_Zeikbn.Name = "Lbl_Zeikbn"
        Me.Lbl_Zeikbn.Size = New System.Drawing.Size(44, 12)
        Me.Lbl_Zeikbn.TabIndex = 6
        Me.Lbl_Zeikbn.Text = "税区分"
        Me.Lbl_Zeikbn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Hanbaibasyo
        '
        Me.Lbl_Hanbaibasyo.AutoSize = True
        Me.Lbl_Hanbaibasyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Hanbaibasyo.Location = New System.Drawing.Point(14, 73)
        Me.Lbl_Hanbaibasyo.Name = "Lbl_Hanbaibasyo"
        Me.Lbl_Hanbaibasyo.Size = New System.Drawing.Size(53, 12)
        Me.Lbl_Hanbaibasyo.TabIndex = 8
        Me.Lbl_Hanbaibasyo.Text = "販売場所"
        Me.Lbl_Hanbaibasyo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_SyuyakuNo
        '
        Me.Txt_SyuyakuNo.BackColor = System.Drawing.Color.White
        Me.Txt_SyuyakuNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyuyakuNo.Location = New System.Drawing.Point(74, 40)
        Me.Txt_SyuyakuNo.MaxLength = 13
        Me.Txt_SyuyakuNo.Name = "Txt_SyuyakuNo"
        Me.Txt_SyuyakuNo.Size = New System.Drawing.Size(131, 19)
        Me.Txt_SyuyakuNo.TabIndex = 5
        '
        'Lbl_HattyuYMD
        '
        Me.Lbl_HattyuYMD.AutoSize = True
        Me.Lbl_HattyuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_HattyuYMD.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_HattyuYMD.Location = New System.Drawing.Point(6, 100)
        Me.Lbl_HattyuYMD.Name = "Lbl_HattyuYMD"
        Me.Lbl_HattyuYMD.Size = New System.Drawing.Size(70, 12)
        Me.Lbl_HattyuYMD.TabIndex = 12
        Me.Lbl_HattyuYMD.Text = "発注希望日"
        Me.Lbl_HattyuYMD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_NounyuYMD
        '
        Me.Lbl_NounyuYMD.AutoSize = True
        Me.Lbl_NounyuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_NounyuYMD.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_NounyuYMD.Location = New System.Drawing.Point(255, 100)
        Me.Lbl_NounyuYMD.Name = "Lbl_NounyuYMD"
        Me.Lbl_NounyuYMD.Size = New System.Drawing.Size(70, 12)
        Me.Lbl_NounyuYMD.TabIndex = 13
        Me.Lbl_NounyuYMD.Text = "納入希望日"
        Me.Lbl_NounyuYMD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HacyuSyuyakuNo
        '
        Me.Lbl_HacyuSyuyakuNo.AutoSize = True
        Me.Lbl_HacyuSyuyakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_HacyuSyuyakuNo.Location = New System.Drawing.Point(14, 37)
        Me.Lbl_HacyuSyuyakuNo.Name = "Lbl_HacyuSyuyakuNo"
        Me.Lbl_HacyuSyuyakuNo.Size = New System.Drawing.Size(53, 24)
        Me.Lbl_HacyuSyuyakuNo.TabIndex = 5
        Me.Lbl_HacyuSyuyakuNo.Text = "発注集約" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管理番号"
        Me.Lbl_HacyuSyuyakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HachuKeitai
        '
        Me.Lbl_HachuKeitai.AutoSize = True
        Me.Lbl_HachuKeitai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_HachuKeitai.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_HachuKeitai.Location = New System.Drawing.Point(802, 16)
        Me.Lbl_HachuKeitai.Name = "Lbl_HachuKeitai"
        Me.Lbl_HachuKeitai.Size = New System.Drawing.Size(57, 12)
        Me.Lbl_HachuKeitai.TabIndex = 4
        Me.Lbl_HachuKeitai.Text = "発注形態"
        Me.Lbl_HachuKeitai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Misedashi
        '
        Me.Lbl_Misedashi.AutoSize = True
        Me.Lbl_Misedashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Misedashi.Location = New System.Drawing.Point(565, 73)
        Me.Lbl_Misedashi.Name = "Lbl_Misedashi"
        Me.Lbl_Misedashi.Size = New System.Drawing.Size(53, 12)
        Me.Lbl_Misedashi.TabIndex = 10
        Me.Lbl_Misedashi.Text = "店出場所"
        Me.Lbl_Misedashi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_NouhinBasyo
        '
        Me.Lbl_NouhinBasyo.AutoSize = True
        Me.Lbl_NouhinBasyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_NouhinBasyo.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_NouhinBasyo.Location = New System.Drawing.Point(268, 73)
        Me.Lbl_NouhinBasyo.Name = "Lbl_NouhinBasyo"
        Me.Lbl_NouhinBasyo.Size = New System.Drawing.Size(57, 12)
        Me.Lbl_NouhinBasyo.TabIndex = 9
        Me.Lbl_NouhinBasyo.Text = "納品場所"
        Me.Lbl_NouhinBasyo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Hinbetsu
        '
        Me.Lbl_Hinbetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Hinbetsu.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Hinbetsu.Location = New System.Drawing.Point(458, 17)
        Me.Lbl_Hinbetsu.Name = "Lbl_Hinbetsu"
        Me.Lbl_Hinbetsu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_Hinbetsu.Size = New System.Drawing.Size(131, 16)
        Me.Lbl_Hinbetsu.TabIndex = 3
        Me.Lbl_Hinbetsu.Text = "Lbl品別"
        Me.Lbl_Hinbetsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Tenpo
        '
        Me.Lbl_Tenpo.AutoSize = True
        Me.Lbl_Tenpo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Tenpo.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Tenpo.Location = New System.Drawing.Point(294, 17)
        Me.Lbl_Tenpo.Name = "Lbl_Tenpo"
        Me.Lbl_Tenpo.Size = New System.Drawing.Size(31, 12)
        Me.Lbl_Tenpo.TabIndex = 2
        Me.Lbl_Tenpo.Text = "店舗"
        Me.Lbl_Tenpo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Depart
        '
        Me.Lbl_Depart.AutoSize = True
        Me.Lbl_Depart.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Depart.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Depart.Location = New System.Drawing.Point(23, 17)
        Me.Lbl_Depart.Name = "Lbl_Depart"
        Me.Lbl_Depart.Size = New System.Drawing.Size(31, 12)
        Me.Lbl_Depart.TabIndex = 1
        Me.Lbl_Depart.Text = "小売"
        Me.Lbl_Depart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Grp_Nyuryoku
        '
        Me.Grp_Nyuryoku.BackColor = System.Drawing.Color.Transparent
        Me.Grp_Nyuryoku.Controls.Add(Me.Txt_Tekiyou)
        Me.Grp_Nyuryoku.Controls.Add(Me.Txt_Yakujou)
        Me.Grp_Nyuryoku.Controls.Add(Me.Lbl_Tekiyou)
        Me.Grp_Nyuryoku.Controls.Add(Me.Lbl_Yakujou)
        Me.Grp_Nyuryoku.Location = New System.Drawing.Point(12, 214)
        Me.Grp_Nyuryoku.Name = "Grp_Nyuryoku"
        Me.Grp_Nyuryoku.Size = New System.Drawing.Size(992, 44)
        Me.Grp_Nyuryoku.TabIndex = 1
        Me.Grp_Nyuryoku.TabStop = False
        Me.Grp_Nyuryoku.Text = "■入力"
        '
        'Txt_Tekiyou
        '
        Me.Txt_Tekiyou.BackColor = System.Drawing.Color.White
        Me.Txt_Tekiyou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Txt_Tekiyou.Location = New System.Drawing.Point(238, 17)
        Me.Txt_Tekiyou.MaxLength = 60
        Me.Txt_Tekiyou.Name = "Txt_Tekiyou"
        Me.Txt_Tekiyou.Size = New System.Drawing.Size(636, 19)
        Me.Txt_Tekiyou.TabIndex = 2
        '
        'Txt_Yakujou
        '
        Me.Txt_Yakujou.BackColor = System.Drawing.Color.White
        Me.Txt_Yakujou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Yakujou.Location = New System.Drawing.Point(73, 17)
        Me.Txt_Yakujou.MaxLength = 10
        Me.Txt_Yakujou.Name = C_約定
        Me.Txt_Yakujou.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Txt_Yakujou.Size = New System.Drawing.Size(111, 19)
        Me.Txt_Yakujou.TabIndex = 1
        Me.Txt_Yakujou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tekiyou
        '
        Me.Lbl_Tekiyou.AutoSize = True
        Me.Lbl_Tekiyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Tekiyou.Location = New System.Drawing.Point(203, 20)
        Me.Lbl_Tekiyou.Name = "Lbl_Tekiyou"
        Me.Lbl_Tekiyou.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Tekiyou.TabIndex = 2
        Me.Lbl_Tekiyou.Text = "摘要"
        '
        'Lbl_Yakujou
        '
        Me.Lbl_Yakujou.AutoSize = True
        Me.Lbl_Yakujou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Yakujou.Location = New System.Drawing.Point(14, 20)
        Me.Lbl_Yakujou.Name = "Lbl_Yakujou"
        Me.Lbl_Yakujou.Size = New System.Drawing.Size(53, 12)
        Me.Lbl_Yakujou.TabIndex = 1
        Me.Lbl_Yakujou.Text = "約定金額"
        '
        'Lbl_SuryoTotal
        '
        Me.Lbl_SuryoTotal.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Lbl_SuryoTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_SuryoTotal.Location = New System.Drawing.Point(333, 618)
        Me.Lbl_SuryoTotal.Name = "Lbl_SuryoTotal"
        Me.Lbl_SuryoTotal.Size = New System.Drawing.Size(72, 19)
        Me.Lbl_SuryoTotal.TabIndex = 103
        Me.Lbl_SuryoTotal.Text = "数量合計"
        Me.Lbl_SuryoTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_SuryoTotal
        '
        Me.Txt_SuryoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Txt_SuryoTotal.Location = New System.Drawing.Point(404, 618)
        Me.Txt_SuryoTotal.Name = "Txt_SuryoTotal"
        Me.Txt_SuryoTotal.ReadOnly = True
        Me.Txt_SuryoTotal.Size = New System.Drawing.Size(100, 19)
        Me.Txt_SuryoTotal.TabIndex = 16
        Me.Txt_SuryoTotal.TabStop = False
        Me.Txt_SuryoTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_TeianTotal
        '
        Me.Lbl_TeianTotal.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Lbl_TeianTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_TeianTotal.Location = New System.Drawing.Point(707, 618)
        Me.Lbl_TeianTotal.Name = "Lbl_TeianTotal"
        Me.Lbl_TeianTotal.Size = New System.Drawing.Size(91, 19)
        Me.Lbl_TeianTotal.TabIndex = 105
        Me.Lbl_TeianTotal.Text = "提案金額合計"
        Me.Lbl_TeianTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_GenkaTotal
        '
        Me.Lbl_GenkaTotal.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Lbl_GenkaTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_GenkaTotal.Location = New System.Drawing.Point(514, 618)
        Me.Lbl_GenkaTotal.Name = "Lbl_GenkaTotal"
        Me.Lbl_GenkaTotal.Size = New System.Drawing.Size(87, 19)
        Me.Lbl_GenkaTotal.TabIndex = 106
        Me.Lbl_GenkaTotal.Text = "原価金額合計"
        Me.Lbl_GenkaTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_TeianTotal
        '
        Me.Txt_TeianTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Txt_TeianTotal.Location = New System.Drawing.Point(797, 618)
        Me.Txt_TeianTotal.Name = "Txt_TeianTotal"
        Me.Txt_TeianTotal.ReadOnly = True
        Me.Txt_TeianTotal.Size = New System.Drawing.Size(100, 19)
        Me.Txt_TeianTotal.TabIndex = 18
        Me.Txt_TeianTotal.TabStop = False
        Me.Txt_TeianTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_genkaTotal
        '
        Me.Txt_genkaTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Txt_genkaTotal.Location = New System.Drawing.Point(600, 618)
        Me.Txt_genkaTotal.Name = "Txt_genkaTotal"
        Me.Txt_genkaTotal.ReadOnly = True
        Me.Txt_genkaTotal.Size = New System.Drawing.Size(100, 19)
        Me.Txt_genkaTotal.TabIndex = 17
        Me.Txt_genkaTotal.TabStop = False
        Me.Txt_genkaTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Touroku
        '
        Me.Btn_Touroku.Location = New System.Drawing.Point(929, 663)
        Me.Btn_Touroku.Name = "Btn_Touroku"
        Me.Btn_Touroku.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Touroku.TabIndex = 4
        Me.Btn_Touroku.Text = "登録"
        Me.Btn_Touroku.UseVisualStyleBackColor = True
        '
        'Lbl_TaiyakuSagaku
        '
        Me.Lbl_TaiyakuSagaku.AutoSize = True
        Me.Lbl_TaiyakuSagaku.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_TaiyakuSagaku.Location = New System.Drawing.Point(716, 645)
        Me.Lbl_TaiyakuSagaku.Name = "Lbl_TaiyakuSagaku"
        Me.Lbl_TaiyakuSagaku.Size = New System.Drawing.Size(95, 12)
        Me.Lbl_TaiyakuSagaku.TabIndex = 111
        Me.Lbl_TaiyakuSagaku.Text = "対約定金額差額："
        '
        'Lbl_TaiyakuSagaku_Print
        '
        Me.Lbl_TaiyakuSagaku_Print.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_TaiyakuSagaku_Print.ForeColor = System.Drawing.Color.Red
        Me.Lbl_TaiyakuSagaku_Print.Location = New System.Drawing.Point(815, 640)
        Me.Lbl_TaiyakuSagaku_Print.Name = "Lbl_TaiyakuSagaku_Print"
        Me.Lbl_TaiyakuSagaku_Print.Size = New System.Drawing.Size(87, 17)
        Me.Lbl_TaiyakuSagaku_Print.TabIndex = 112
        Me.Lbl_TaiyakuSagaku_Print.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_DenpyouNumber
        '
        Me.Lbl_DenpyouNumber.AutoSize = True
        Me.Lbl_DenpyouNumber.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_DenpyouNumber.Location = New System.Drawing.Point(882, 71)
        Me.Lbl_DenpyouNumber.Name = "Lbl_DenpyouNumber"
        Me.Lbl_DenpyouNumber.Size = New System.Drawing.Size(88, 12)
        Me.Lbl_DenpyouNumber.TabIndex = 114
        Me.Lbl_DenpyouNumber.Text = "denpyou number"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Location = New System.Drawing.Point(848, 663)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Delete.TabIndex = 3
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'Lbl_DenpyouNTitle
        '
        Me.Lbl_DenpyouNTitle.AutoSize = True
        Me.Lbl_DenpyouNTitle.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_DenpyouNTitle.Location = New System.Drawing.Point(790, 71)
        Me.Lbl_DenpyouNTitle.Name = "Lbl_DenpyouNTitle"
        Me.Lbl_DenpyouNTitle.Size = New System.Drawing.Size(83, 12)
        Me.Lbl_DenpyouNTitle.TabIndex = 116
        Me.Lbl_DenpyouNTitle.Text = "納品提案番号："
        '
        'MlcR_Denpyou
        '
        Me.MlcR_Denpyou.AllowUserToAddRows = False
        Me.MlcR_Denpyou.AllowUserToDeleteRows = False
        Me.MlcR_Denpyou.Location = New System.Drawing.Point(3, 263)
        Me.MlcR_Denpyou.Name = "MlcR_Denpyou"
        Me.MlcR_Denpyou.ShowResizeTip = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.MlcR_Denpyou.Size = New System.Drawing.Size(1011, 347)
        Me.MlcR_Denpyou.TabIndex = 2
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 692)
        Me.Controls.Add(Me.Lbl_DenpyouNTitle)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Controls.Add(Me.Lbl_DenpyouNumber)
        Me.Controls.Add(Me.Lbl_TaiyakuSagaku_Print)
        Me.Controls.Add(Me.Lbl_TaiyakuSagaku)
        Me.Controls.Add(Me.Btn_Touroku)
        Me.Controls.Add(Me.Txt_genkaTotal)
        Me.Controls.Add(Me.Txt_TeianTotal)
        Me.Controls.Add(Me.Lbl_GenkaTotal)
        Me.Controls.Add(Me.Lbl_TeianTotal)
        Me.Controls.Add(Me.Txt_SuryoTotal)
        Me.Controls.Add(Me.Lbl_SuryoTotal)
        Me.Controls.Add(Me.MlcR_Denpyou)
        Me.Controls.Add(Me.Grp_Nyuryoku)
        Me.Controls.Add(Me.Grp_Jyouken)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "発注系処理(DV)"
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Grp_Jyouken, 0)
        Me.Controls.SetChildIndex(Me.Grp_Nyuryoku, 0)
        Me.Controls.SetChildIndex(Me.MlcR_Denpyou, 0)
        Me.Controls.SetChildIndex(Me.Lbl_SuryoTotal, 0)
        Me.Controls.SetChildIndex(Me.Txt_SuryoTotal, 0)
        Me.Controls.SetChildIndex(Me.Lbl_TeianTotal, 0)
        Me.Controls.SetChildIndex(Me.Lbl_GenkaTotal, 0)
        Me.Controls.SetChildIndex(Me.Txt_TeianTotal, 0)
        Me.Controls.SetChildIndex(Me.Txt_genkaTotal, 0)
        Me.Controls.SetChildIndex(Me.Btn_Touroku, 0)
        Me.Controls.SetChildIndex(Me.Lbl_TaiyakuSagaku, 0)
        Me.Controls.SetChildIndex(Me.Lbl_TaiyakuSagaku_Print, 0)
        Me.Controls.SetChildIndex(Me.Lbl_DenpyouNumber, 0)
        Me.Controls.SetChildIndex(Me.Btn_Delete, 0)
        Me.Controls.SetChildIndex(Me.Lbl_DenpyouNTitle, 0)
        Me.Grp_Jyouken.ResumeLayout(False)
        Me.Grp_Jyouken.PerformLayout()
        Me.Grp_Nyuryoku.ResumeLayout(False)
        Me.Grp_Nyuryoku.PerformLayout()
        CType(Me.MlcR_Denpyou, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
