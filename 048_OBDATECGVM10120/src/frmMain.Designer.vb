<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.Btn_Decision = New System.Windows.Forms.Button()
        Me.Gbx_InputGroup = New System.Windows.Forms.GroupBox()
        Me.Btn_GroupSelect = New System.Windows.Forms.Button()
        Me.Txt_Group = New System.Windows.Forms.TextBox()
        Me.Lbl_Group = New System.Windows.Forms.Label()
        Me.Gbx_InputKataban = New System.Windows.Forms.GroupBox()
        Me.Lbl_Kata_Disp = New System.Windows.Forms.Label()
        Me.Cmb_ZeiKbn = New OBDATEC.UserControll.Cmb_Zeikbun()
        Me.Cmb_SeasonCd = New OBDATEC.UserControll.Cmb_Season()
        Me.Btn_KatabanOp = New System.Windows.Forms.Button()
        Me.Txt_SyohinBunruiCd = New System.Windows.Forms.TextBox()
        Me.Lbl_SyohinBunrui = New System.Windows.Forms.Label()
        Me.Txt_KatabanHojoCd = New System.Windows.Forms.TextBox()
        Me.Lbl_KatabanHojo = New System.Windows.Forms.Label()
        Me.Txt_Irisu = New System.Windows.Forms.TextBox()
        Me.Txt_MBrand = New System.Windows.Forms.TextBox()
        Me.Lbl_Irisu = New System.Windows.Forms.Label()
        Me.Lbl_MBrand = New System.Windows.Forms.Label()
        Me.Lbl_DelYoteibi = New System.Windows.Forms.Label()
        Me.Txt_TYSyuryobi = New OBDATEC.UserControll.Txt_Date()
        Me.Txt_TYKaisibi = New OBDATEC.UserControll.Txt_Date()
        Me.Txt_DelYoteibi = New OBDATEC.UserControll.Txt_Date()
        Me.Txt_Yukobi = New OBDATEC.UserControll.Txt_Date()
        Me.Txt_Baika = New System.Windows.Forms.TextBox()
        Me.Lbl_TYSyuryobi = New System.Windows.Forms.Label()
        Me.Lbl_TYKaisibi = New System.Windows.Forms.Label()
        Me.Lbl_ZeiKbn = New System.Windows.Forms.Label()
        Me.Lbl_Yukobi = New System.Windows.Forms.Label()
        Me.Txt_KatabanN = New System.Windows.Forms.TextBox()
        Me.Lbl_KatabanN = New System.Windows.Forms.Label()
        Me.Lbl_Baika = New System.Windows.Forms.Label()
        Me.Lbl_SeasonCd = New System.Windows.Forms.Label()
        Me.Lbl_KatabanCd = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Zeiritu = New System.Windows.Forms.Label()
        Me.Txt_Zeiritu = New System.Windows.Forms.TextBox()
        Me.Tbl_JanDetailInfo = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpInputJAN1 = New OBDATEC.GV.M10120.tmpInputJAN()
        Me.Gbx_InputGroup.SuspendLayout()
        Me.Gbx_InputKataban.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Tbl_JanDetailInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.TabIndex = 18
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Location = New System.Drawing.Point(800, 663)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(76, 23)
        Me.Btn_Delete.TabIndex = 16
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'Btn_Decision
        '
        Me.Btn_Decision.Location = New System.Drawing.Point(903, 663)
        Me.Btn_Decision.Name = "Btn_Decision"
        Me.Btn_Decision.Size = New System.Drawing.Size(76, 23)
        Me.Btn_Decision.TabIndex = 17
        Me.Btn_Decision.Text = "確定"
        Me.Btn_Decision.UseVisualStyleBackColor = True
        '
        'Gbx_InputGroup
        '
        Me.Gbx_InputGroup.BackColor = System.Drawing.Color.Transparent
        Me.Gbx_InputGroup.Controls.Add(Me.Btn_GroupSelect)
        Me.Gbx_InputGroup.Controls.Add(Me.Txt_Group)
        Me.Gbx_InputGroup.Controls.Add(Me.Lbl_Group)
        Me.Gbx_InputGroup.Location = New System.Drawing.Point(12, 71)
        Me.Gbx_InputGroup.Name = "Gbx_InputGroup"
        Me.Gbx_InputGroup.Size = New System.Drawing.Size(988, 49)
        Me.Gbx_InputGroup.TabIndex = 0
        Me.Gbx_InputGroup.TabStop = False
        Me.Gbx_InputGroup.Text = "■グループ設定"
        '
        'Btn_GroupSelect
        '
        Me.Btn_GroupSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_GroupSelect.Location = New System.Drawing.Point(125, 20)
        Me.Btn_GroupSelect.Name = "Btn_GroupSelect"
        Me.Btn_GroupSelect.Size = New System.Drawing.Size(40, 23)
        Me.Btn_GroupSelect.TabIndex = 2
        Me.Btn_GroupSelect.Text = "選択"
        Me.Btn_GroupSelect.UseVisualStyleBackColor = False
        '
        'Txt_Group
        '
        Me.Txt_Group.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Group.Location = New System.Drawing.Point(65, 22)
        Me.Txt_Group.MaxLength = 6
        Me.Txt_Group.Name = "Txt_Group"
        Me.Txt_Group.Size = New System.Drawing.Size(57, 19)
        Me.Txt_Group.TabIndex = 1
        '
        'Lbl_Group
        '
        Me.Lbl_Group.AutoSize = True
        Me.Lbl_Group.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Group.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Group.Location = New System.Drawing.Point(6, 25)
        Me.Lbl_Group.Name = "Lbl_Group"
        Me.Lbl_Group.Size = New System.Drawing.Size(47, 12)
        Me.Lbl_Group.TabIndex = 0
        Me.Lbl_Group.Text = "グループ"
        '
        'Gbx_InputKataban
        '
        Me.Gbx_InputKataban.BackColor = System.Drawing.Color.Transparent
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_Zeiritu)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_Zeiritu)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_Kata_Disp)
        Me.Gbx_InputKataban.Controls.Add(Me.Cmb_ZeiKbn)
        Me.Gbx_InputKataban.Controls.Add(Me.Cmb_SeasonCd)
        Me.Gbx_InputKataban.Controls.Add(Me.Btn_KatabanOp)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_SyohinBunruiCd)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_SyohinBunrui)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_KatabanHojoCd)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_KatabanHojo)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_Irisu)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_MBrand)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_Irisu)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_MBrand)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_DelYoteibi)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_TYSyuryobi)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_TYKaisibi)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_DelYoteibi)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_Yukobi)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_Baika)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_TYSyuryobi)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_TYKaisibi)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_ZeiKbn)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_Yukobi)
        Me.Gbx_InputKataban.Controls.Add(Me.Txt_KatabanN)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_KatabanN)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_Baika)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_SeasonCd)
        Me.Gbx_InputKataban.Controls.Add(Me.Lbl_KatabanCd)
        Me.Gbx_InputKataban.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Gbx_InputKataban.Location = New System.Drawing.Point(12, 126)
        Me.Gbx_InputKataban.Name = "Gbx_InputKataban"
        Me.Gbx_InputKataban.Size = New System.Drawing.Size(988, 92)
        Me.Gbx_InputKataban.TabIndex = 1
        Me.Gbx_InputKataban.TabStop = False
        Me.Gbx_InputKataban.Text = "■型番内容設定"
        '
        'Lbl_Kata_Disp
        '
        Me.Lbl_Kata_Disp.AutoSize = True
        Me.Lbl_Kata_Disp.Location = New System.Drawing.Point(73, 19)
        Me.Lbl_Kata_Disp.Name = "Lbl_Kata_Disp"
        Me.Lbl_Kata_Disp.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Kata_Disp.TabIndex = 1
        Me.Lbl_Kata_Disp.Text = "aaaa"
        '
        'Cmb_ZeiKbn
        '
        Me.Cmb_ZeiKbn.DisplayMember = "リスト表示用"
        Me.Cmb_ZeiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_ZeiKbn.FormattingEnabled = True
        Me.Cmb_ZeiKbn.Location = New System.Drawing.Point(65, 65)
        Me.Cmb_ZeiKbn.Name = "Cmb_ZeiKbn"
        Me.Cmb_ZeiKbn.Size = New System.Drawing.Size(100, 20)
        Me.Cmb_ZeiKbn.TabIndex = 9
        Me.Cmb_ZeiKbn.ValueMember = "コード"
        '
        'Cmb_SeasonCd
        '
        Me.Cmb_SeasonCd.DisplayMember = "リスト表示用"
        Me.Cmb_SeasonCd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_SeasonCd.FormattingEnabled = True
        Me.Cmb_SeasonCd.Location = New System.Drawing.Point(677, 15)
        Me.Cmb_SeasonCd.Name = "Cmb_SeasonCd"
        Me.Cmb_SeasonCd.Size = New System.Drawing.Size(110, 20)
        Me.Cmb_SeasonCd.TabIndex = 3
        Me.Cmb_SeasonCd.ValueMember = "コード"
        '
        'Btn_KatabanOp
        '
        Me.Btn_KatabanOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_KatabanOp.Location = New System.Drawing.Point(887, 62)
        Me.Btn_KatabanOp.Name = "Btn_KatabanOp"
        Me.Btn_KatabanOp.Size = New System.Drawing.Size(80, 23)
        Me.Btn_KatabanOp.TabIndex = 14
        Me.Btn_KatabanOp.Text = "型番オプション"
        Me.Btn_KatabanOp.UseVisualStyleBackColor = False
        '
        'Txt_SyohinBunruiCd
        '
        Me.Txt_SyohinBunruiCd.BackColor = System.Drawing.Color.White
        Me.Txt_SyohinBunruiCd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SyohinBunruiCd.Location = New System.Drawing.Point(649, 65)
        Me.Txt_SyohinBunruiCd.MaxLength = 6
        Me.Txt_SyohinBunruiCd.Name = "Txt_SyohinBunruiCd"
        Me.Txt_SyohinBunruiCd.Size = New System.Drawing.Size(52, 19)
        Me.Txt_SyohinBunruiCd.TabIndex = 12
        '
        'Lbl_SyohinBunrui
        '
        Me.Lbl_SyohinBunrui.AutoSize = True
        Me.Lbl_SyohinBunrui.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_SyohinBunrui.Location = New System.Drawing.Point(566, 69)
        Me.Lbl_SyohinBunrui.Name = "Lbl_SyohinBunrui"
        Me.Lbl_SyohinBunrui.Size = New System.Drawing.Size(77, 12)
        Me.Lbl_SyohinBunrui.TabIndex = 0
        Me.Lbl_SyohinBunrui.Text = "商品標準分類"
        '
        'Txt_KatabanHojoCd
        '
        Me.Txt_KatabanHojoCd.BackColor = System.Drawing.Color.White
        Me.Txt_KatabanHojoCd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_KatabanHojoCd.Location = New System.Drawing.Point(788, 66)
        Me.Txt_KatabanHojoCd.MaxLength = 10
        Me.Txt_KatabanHojoCd.Name = "Txt_KatabanHojoCd"
        Me.Txt_KatabanHojoCd.Size = New System.Drawing.Size(75, 19)
        Me.Txt_KatabanHojoCd.TabIndex = 13
        '
        'Lbl_KatabanHojo
        '
        Me.Lbl_KatabanHojo.AutoSize = True
        Me.Lbl_KatabanHojo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_KatabanHojo.Location = New System.Drawing.Point(725, 68)
        Me.Lbl_KatabanHojo.Name = "Lbl_KatabanHojo"
        Me.Lbl_KatabanHojo.Size = New System.Drawing.Size(53, 12)
        Me.Lbl_KatabanHojo.TabIndex = 0
        Me.Lbl_KatabanHojo.Text = "型番補助"
        '
        'Txt_Irisu
        '
        Me.Txt_Irisu.BackColor = System.Drawing.Color.White
        Me.Txt_Irisu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Irisu.Location = New System.Drawing.Point(300, 66)
        Me.Txt_Irisu.MaxLength = 4
        Me.Txt_Irisu.Name = "Txt_Irisu"
        Me.Txt_Irisu.Size = New System.Drawing.Size(75, 19)
        Me.Txt_Irisu.TabIndex = 10
        Me.Txt_Irisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_MBrand
        '
        Me.Txt_MBrand.BackColor = System.Drawing.Color.White
        Me.Txt_MBrand.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_MBrand.Location = New System.Drawing.Point(887, 15)
        Me.Txt_MBrand.MaxLength = 6
        Me.Txt_MBrand.Name = "Txt_MBrand"
        Me.Txt_MBrand.Size = New System.Drawing.Size(88, 19)
        Me.Txt_MBrand.TabIndex = 4
        '
        'Lbl_Irisu
        '
        Me.Lbl_Irisu.AutoSize = True
        Me.Lbl_Irisu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Irisu.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Irisu.Location = New System.Drawing.Point(270, 69)
        Me.Lbl_Irisu.Name = "Lbl_Irisu"
        Me.Lbl_Irisu.Size = New System.Drawing.Size(31, 12)
        Me.Lbl_Irisu.TabIndex = 0
        Me.Lbl_Irisu.Text = "入数"
        '
        'Lbl_MBrand
        '
        Me.Lbl_MBrand.AutoSize = True
        Me.Lbl_MBrand.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_MBrand.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_MBrand.Location = New System.Drawing.Point(804, 19)
        Me.Lbl_MBrand.Name = "Lbl_MBrand"
        Me.Lbl_MBrand.Size = New System.Drawing.Size(85, 12)
        Me.Lbl_MBrand.TabIndex = 13
        Me.Lbl_MBrand.Text = "メーカーブランド"
        '
        'Lbl_DelYoteibi
        '
        Me.Lbl_DelYoteibi.AutoSize = True
        Me.Lbl_DelYoteibi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_DelYoteibi.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_DelYoteibi.Location = New System.Drawing.Point(712, 44)
        Me.Lbl_DelYoteibi.Name = "Lbl_DelYoteibi"
        Me.Lbl_DelYoteibi.Size = New System.Drawing.Size(70, 12)
        Me.Lbl_DelYoteibi.TabIndex = 0
        Me.Lbl_DelYoteibi.Text = "削除予定日"
        '
        'Txt_TYSyuryobi
        '
        Me.Txt_TYSyuryobi.BackColor = System.Drawing.Color.White
        Me.Txt_TYSyuryobi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_TYSyuryobi.Location = New System.Drawing.Point(569, 41)
        Me.Txt_TYSyuryobi.Mask = "9999/99/99"
        Me.Txt_TYSyuryobi.Name = "Txt_TYSyuryobi"
        Me.Txt_TYSyuryobi.Size = New System.Drawing.Size(75, 19)
        Me.Txt_TYSyuryobi.TabIndex = 7
        '
        'Txt_TYKaisibi
        '
        Me.Txt_TYKaisibi.BackColor = System.Drawing.Color.White
        Me.Txt_TYKaisibi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_TYKaisibi.Location = New System.Drawing.Point(300, 41)
        Me.Txt_TYKaisibi.Mask = "9999/99/99"
        Me.Txt_TYKaisibi.Name = "Txt_TYKaisibi"
        Me.Txt_TYKaisibi.Size = New System.Drawing.Size(75, 19)
        Me.Txt_TYKaisibi.TabIndex = 6
        '
        'Txt_DelYoteibi
        '
        Me.Txt_DelYoteibi.BackColor = System.Drawing.Color.White
        Me.Txt_DelYoteibi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_DelYoteibi.Location = New System.Drawing.Point(788, 41)
        Me.Txt_DelYoteibi.Mask = "9999/99/99"
        Me.Txt_DelYoteibi.Name = "Txt_DelYoteibi"
        Me.Txt_DelYoteibi.Size = New System.Drawing.Size(75, 19)
        Me.Txt_DelYoteibi.TabIndex = 8
        '
        'Txt_Yukobi
        '
        Me.Txt_Yukobi.BackColor = System.Drawing.Color.White
        Me.Txt_Yukobi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_Yukobi.Location = New System.Drawing.Point(65, 41)
        Me.Txt_Yukobi.Mask = "9999/99/99"
        Me.Txt_Yukobi.Name = "Txt_Yukobi"
        Me.Txt_Yukobi.Size = New System.Drawing.Size(75, 19)
        Me.Txt_Yukobi.TabIndex = 5
        '
        'Txt_Baika
        '
        Me.Txt_Baika.BackColor = System.Drawing.Color.White
        Me.Txt_Baika.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Baika.Location = New System.Drawing.Point(430, 66)
        Me.Txt_Baika.MaxLength = 8
        Me.Txt_Baika.Name = "Txt_Baika"
        Me.Txt_Baika.Size = New System.Drawing.Size(109, 19)
        Me.Txt_Baika.TabIndex = 11
        Me.Txt_Baika.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_TYSyuryobi
        '
        Me.Lbl_TYSyuryobi.AutoSize = True
        Me.Lbl_TYSyuryobi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_TYSyuryobi.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_TYSyuryobi.Location = New System.Drawing.Point(470, 44)
        Me.Lbl_TYSyuryobi.Name = "Lbl_TYSyuryobi"
        Me.Lbl_TYSyuryobi.Size = New System.Drawing.Size(96, 12)
        Me.Lbl_TYSyuryobi.TabIndex = 0
        Me.Lbl_TYSyuryobi.Text = "展開予定終了日"
        '
        'Lbl_TYKaisibi
        '
        Me.Lbl_TYKaisibi.AutoSize = True
        Me.Lbl_TYKaisibi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_TYKaisibi.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_TYKaisibi.Location = New System.Drawing.Point(205, 44)
        Me.Lbl_TYKaisibi.Name = "Lbl_TYKaisibi"
        Me.Lbl_TYKaisibi.Size = New System.Drawing.Size(96, 12)
        Me.Lbl_TYKaisibi.TabIndex = 0
        Me.Lbl_TYKaisibi.Text = "展開予定開始日"
        '
        'Lbl_ZeiKbn
        '
        Me.Lbl_ZeiKbn.AutoSize = True
        Me.Lbl_ZeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ZeiKbn.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_ZeiKbn.Location = New System.Drawing.Point(19, 69)
        Me.Lbl_ZeiKbn.Name = "Lbl_ZeiKbn"
        Me.Lbl_ZeiKbn.Size = New System.Drawing.Size(44, 12)
        Me.Lbl_ZeiKbn.TabIndex = 0
        Me.Lbl_ZeiKbn.Text = "税区分"
        '
        'Lbl_Yukobi
        '
        Me.Lbl_Yukobi.AutoSize = True
        Me.Lbl_Yukobi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Yukobi.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Yukobi.Location = New System.Drawing.Point(19, 44)
        Me.Lbl_Yukobi.Name = "Lbl_Yukobi"
        Me.Lbl_Yukobi.Size = New System.Drawing.Size(44, 12)
        Me.Lbl_Yukobi.TabIndex = 0
        Me.Lbl_Yukobi.Text = "有効日"
        '
        'Txt_KatabanN
        '
        Me.Txt_KatabanN.BackColor = System.Drawing.Color.White
        Me.Txt_KatabanN.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Txt_KatabanN.Location = New System.Drawing.Point(312, 16)
        Me.Txt_KatabanN.MaxLength = 50
        Me.Txt_KatabanN.Name = "Txt_KatabanN"
        Me.Txt_KatabanN.Size = New System.Drawing.Size(309, 19)
        Me.Txt_KatabanN.TabIndex = 2
        '
        'Lbl_KatabanN
        '
        Me.Lbl_KatabanN.AutoSize = True
        Me.Lbl_KatabanN.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_KatabanN.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_KatabanN.Location = New System.Drawing.Point(265, 19)
        Me.Lbl_KatabanN.Name = "Lbl_KatabanN"
        Me.Lbl_KatabanN.Size = New System.Drawing.Size(44, 12)
        Me.Lbl_KatabanN.TabIndex = 0
        Me.Lbl_KatabanN.Text = "商品名"
        '
        'Lbl_Baika
        '
        Me.Lbl_Baika.AutoSize = True
        Me.Lbl_Baika.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Baika.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Baika.Location = New System.Drawing.Point(395, 69)
        Me.Lbl_Baika.Name = "Lbl_Baika"
        Me.Lbl_Baika.Size = New System.Drawing.Size(31, 12)
        Me.Lbl_Baika.TabIndex = 0
        Me.Lbl_Baika.Text = "売価"
        '
        'Lbl_SeasonCd
        '
        Me.Lbl_SeasonCd.AutoSize = True
        Me.Lbl_SeasonCd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_SeasonCd.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_SeasonCd.Location = New System.Drawing.Point(627, 19)
        Me.Lbl_SeasonCd.Name = "Lbl_SeasonCd"
        Me.Lbl_SeasonCd.Size = New System.Drawing.Size(48, 12)
        Me.Lbl_SeasonCd.TabIndex = 0
        Me.Lbl_SeasonCd.Text = "シーズン"
        '
        'Lbl_KatabanCd
        '
        Me.Lbl_KatabanCd.AutoSize = True
        Me.Lbl_KatabanCd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_KatabanCd.ForeColor = System.Drawing.Color.Black
        Me.Lbl_KatabanCd.Location = New System.Drawing.Point(32, 19)
        Me.Lbl_KatabanCd.Name = "Lbl_KatabanCd"
        Me.Lbl_KatabanCd.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_KatabanCd.TabIndex = 0
        Me.Lbl_KatabanCd.Text = "型番"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Tbl_JanDetailInfo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 224)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(988, 420)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "■JAN詳細情報"
        '
        'Lbl_Zeiritu
        '
        Me.Lbl_Zeiritu.AutoSize = True
        Me.Lbl_Zeiritu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Zeiritu.Location = New System.Drawing.Point(183, 69)
        Me.Lbl_Zeiritu.Name = "Lbl_Zeiritu"
        Me.Lbl_Zeiritu.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Zeiritu.TabIndex = 15
        Me.Lbl_Zeiritu.Text = "税率"
        '
        'Txt_Zeiritu
        '
        Me.Txt_Zeiritu.BackColor = System.Drawing.Color.LightGray
        Me.Txt_Zeiritu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Zeiritu.Location = New System.Drawing.Point(218, 66)
        Me.Txt_Zeiritu.MaxLength = 4
        Me.Txt_Zeiritu.Name = "Txt_Zeiritu"
        Me.Txt_Zeiritu.Size = New System.Drawing.Size(40, 19)
        Me.Txt_Zeiritu.TabIndex = 16
        Me.Txt_Zeiritu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tbl_JanDetailInfo
        '
        Me.Tbl_JanDetailInfo.AllowClipboard = False
        Me.Tbl_JanDetailInfo.AllowUserToAddRows = False
        Me.Tbl_JanDetailInfo.AllowUserToDeleteRows = False
        Me.Tbl_JanDetailInfo.AllowUserToZoom = False
        Me.Tbl_JanDetailInfo.ClipboardCopyMode = GrapeCity.Win.MultiRow.ClipboardCopyMode.Disable
        Me.Tbl_JanDetailInfo.Location = New System.Drawing.Point(65, 18)
        Me.Tbl_JanDetailInfo.Name = "Tbl_JanDetailInfo"
        Me.Tbl_JanDetailInfo.ShowResizeTip = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Tbl_JanDetailInfo.Size = New System.Drawing.Size(865, 385)
        Me.Tbl_JanDetailInfo.TabIndex = 15
        Me.Tbl_JanDetailInfo.Template = Me.TmpInputJAN1
        Me.Tbl_JanDetailInfo.Text = "GcMultiRow1"
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(1008, 692)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Gbx_InputKataban)
        Me.Controls.Add(Me.Gbx_InputGroup)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Controls.Add(Me.Btn_Decision)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Btn_Decision, 0)
        Me.Controls.SetChildIndex(Me.Btn_Delete, 0)
        Me.Controls.SetChildIndex(Me.Gbx_InputGroup, 0)
        Me.Controls.SetChildIndex(Me.Gbx_InputKataban, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Gbx_InputGroup.ResumeLayout(False)
        Me.Gbx_InputGroup.PerformLayout()
        Me.Gbx_InputKataban.ResumeLayout(False)
        Me.Gbx_InputKataban.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Tbl_JanDetailInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
    Friend WithEvents Btn_Decision As System.Windows.Forms.Button
    Friend WithEvents Gbx_InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Group As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Group As System.Windows.Forms.Label
    Friend WithEvents Gbx_InputKataban As System.Windows.Forms.GroupBox
    Friend WithEvents Cmb_ZeiKbn As OBDATEC.UserControll.Cmb_Zeikbun
    Friend WithEvents Cmb_SeasonCd As OBDATEC.UserControll.Cmb_Season
    Friend WithEvents Btn_KatabanOp As System.Windows.Forms.Button
    Friend WithEvents Txt_SyohinBunruiCd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_SyohinBunrui As System.Windows.Forms.Label
    Friend WithEvents Txt_KatabanHojoCd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_KatabanHojo As System.Windows.Forms.Label
    Friend WithEvents Txt_Irisu As System.Windows.Forms.TextBox
    Friend WithEvents Txt_MBrand As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Irisu As System.Windows.Forms.Label
    Friend WithEvents Lbl_MBrand As System.Windows.Forms.Label
    Friend WithEvents Lbl_DelYoteibi As System.Windows.Forms.Label
    Friend WithEvents Txt_TYSyuryobi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Txt_TYKaisibi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Txt_DelYoteibi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Txt_Yukobi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Txt_Baika As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_TYSyuryobi As System.Windows.Forms.Label
    Friend WithEvents Lbl_TYKaisibi As System.Windows.Forms.Label
    Friend WithEvents Lbl_ZeiKbn As System.Windows.Forms.Label
    Friend WithEvents Lbl_Yukobi As System.Windows.Forms.Label
    Friend WithEvents Txt_KatabanN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_KatabanN As System.Windows.Forms.Label
    Friend WithEvents Lbl_Baika As System.Windows.Forms.Label
    Friend WithEvents Lbl_SeasonCd As System.Windows.Forms.Label
    Friend WithEvents Lbl_KatabanCd As System.Windows.Forms.Label
    Friend WithEvents Lbl_Kata_Disp As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Tbl_JanDetailInfo As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents TmpInputJAN1 As OBDATEC.GV.M10120.tmpInputJAN
    Friend WithEvents Btn_GroupSelect As System.Windows.Forms.Button
    Friend WithEvents Txt_Zeiritu As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Zeiritu As System.Windows.Forms.Label

End Class
