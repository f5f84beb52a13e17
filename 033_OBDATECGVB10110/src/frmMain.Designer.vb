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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Group4 = New System.Windows.Forms.GroupBox()
        Me.Btn_AddItem = New System.Windows.Forms.Button()
        Me.Btn_NousuInputAll = New System.Windows.Forms.Button()
        Me.Txt_NouhinSuryo = New System.Windows.Forms.TextBox()
        Me.Lbl_NouhinSuryo = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Txt_Tekiyou = New System.Windows.Forms.TextBox()
        Me.Group1 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Zeiritu = New System.Windows.Forms.Label()
        Me.Cmb_Zeiritu = New OBDATEC.UserControll.Cmb_Zeiritu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cmb_HanbaibasyoKbn = New OBDATEC.UserControll.Cmb_HanbaibasyoKbn()
        Me.Cmb_SiireKbn = New OBDATEC.UserControll.Cmb_Siirebun()
        Me.Cmb_ZeiKbn = New OBDATEC.UserControll.Cmb_Zeikbun()
        Me.Cmb_HatyuKeitai = New OBDATEC.UserControll.Cmb_hatyukeitai()
        Me.Btn_TenpoAdd = New System.Windows.Forms.Button()
        Me.Lbl_ZeiKbn = New System.Windows.Forms.Label()
        Me.Txt_NounyuKiboubi = New OBDATEC.UserControll.Txt_Date()
        Me.Lbl_HanbaibasyoKbn = New System.Windows.Forms.Label()
        Me.Lbl_HanbaiBasyo = New System.Windows.Forms.Label()
        Me.Uco_Tenpo = New OBDATEC.UserControll.Uco_TenpoList()
        Me.Lbl_NounyuKiboubi = New System.Windows.Forms.Label()
        Me.Cmb_Dept = New OBDATEC.UserControll.Cmb_Company()
        Me.Cmb_HanbaiBasyo = New OBDATEC.UserControll.Cmb_Hanbaibasyo()
        Me.Txt_HatyuSyuyakuBangou = New System.Windows.Forms.TextBox()
        Me.Lbl_SirKbn = New System.Windows.Forms.Label()
        Me.Txt_HatyuKiboubi = New OBDATEC.UserControll.Txt_Date()
        Me.Lbl_HatyuKiboubi = New System.Windows.Forms.Label()
        Me.Lbl_HatyuSyuyakuBangou = New System.Windows.Forms.Label()
        Me.Lbl_HatyuKeitai = New System.Windows.Forms.Label()
        Me.Lbl_Tekiyou = New System.Windows.Forms.Label()
        Me.Lbl_Dept = New System.Windows.Forms.Label()
        Me.Btn_Update = New System.Windows.Forms.Button()
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.Tbl_Row = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpNouhinTeian_T_meisai1 = New tmpNouhinTeian_T_meisai()
        Me.Tbl_Head = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpNouhinTeian_T_Header1 = New tmpNouhinTeian_T_Header()
        Me.Group4.SuspendLayout()
        Me.Group1.SuspendLayout()
        CType(Me.Tbl_Row, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_Head, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(12, 657)
        Me.Btn_Close.TabIndex = 6
        '
        'Group4
        '
        Me.Group4.BackColor = System.Drawing.Color.Transparent
        Me.Group4.Controls.Add(Me.Btn_AddItem)
        Me.Group4.Controls.Add(Me.Btn_NousuInputAll)
        Me.Group4.Controls.Add(Me.Txt_NouhinSuryo)
        Me.Group4.Controls.Add(Me.Lbl_NouhinSuryo)
        Me.Group4.Controls.Add(Me.Label14)
        Me.Group4.Location = New System.Drawing.Point(5, 230)
        Me.Group4.Name = "Group4"
        Me.Group4.Size = New System.Drawing.Size(1006, 39)
        Me.Group4.TabIndex = 1
        Me.Group4.TabStop = False
        Me.Group4.Text = "■入力"
        '
        'Btn_AddItem
        '
        Me.Btn_AddItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_AddItem.Location = New System.Drawing.Point(889, 11)
        Me.Btn_AddItem.Name = "Btn_AddItem"
        Me.Btn_AddItem.Size = New System.Drawing.Size(97, 23)
        Me.Btn_AddItem.TabIndex = 0
        Me.Btn_AddItem.Text = "商品追加"
        Me.Btn_AddItem.UseVisualStyleBackColor = False
        '
        'Btn_NousuInputAll
        '
        Me.Btn_NousuInputAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_NousuInputAll.Location = New System.Drawing.Point(161, 11)
        Me.Btn_NousuInputAll.Name = "Btn_NousuInputAll"
        Me.Btn_NousuInputAll.Size = New System.Drawing.Size(75, 23)
        Me.Btn_NousuInputAll.TabIndex = 2
        Me.Btn_NousuInputAll.Text = "一括入力"
        Me.Btn_NousuInputAll.UseVisualStyleBackColor = False
        '
        'Txt_NouhinSuryo
        '
        Me.Txt_NouhinSuryo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_NouhinSuryo.Location = New System.Drawing.Point(69, 13)
        Me.Txt_NouhinSuryo.MaxLength = 5
        Me.Txt_NouhinSuryo.Name = "Txt_NouhinSuryo"
        Me.Txt_NouhinSuryo.Size = New System.Drawing.Size(86, 19)
        Me.Txt_NouhinSuryo.TabIndex = 1
        Me.Txt_NouhinSuryo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_NouhinSuryo
        '
        Me.Lbl_NouhinSuryo.AutoSize = True
        Me.Lbl_NouhinSuryo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_NouhinSuryo.Location = New System.Drawing.Point(10, 16)
        Me.Lbl_NouhinSuryo.Name = "Lbl_NouhinSuryo"
        Me.Lbl_NouhinSuryo.Size = New System.Drawing.Size(53, 12)
        Me.Lbl_NouhinSuryo.TabIndex = 11
        Me.Lbl_NouhinSuryo.Text = "納品数量"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(67, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 12)
        Me.Label14.TabIndex = 1
        '
        'Txt_Tekiyou
        '
        Me.Txt_Tekiyou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Txt_Tekiyou.Location = New System.Drawing.Point(81, 137)
        Me.Txt_Tekiyou.MaxLength = 60
        Me.Txt_Tekiyou.Name = "Txt_Tekiyou"
        Me.Txt_Tekiyou.Size = New System.Drawing.Size(848, 19)
        Me.Txt_Tekiyou.TabIndex = 13
        '
        'Group1
        '
        Me.Group1.BackColor = System.Drawing.Color.Transparent
        Me.Group1.Controls.Add(Me.Lbl_Zeiritu)
        Me.Group1.Controls.Add(Me.Cmb_Zeiritu)
        Me.Group1.Controls.Add(Me.Label1)
        Me.Group1.Controls.Add(Me.Cmb_HanbaibasyoKbn)
        Me.Group1.Controls.Add(Me.Cmb_SiireKbn)
        Me.Group1.Controls.Add(Me.Cmb_ZeiKbn)
        Me.Group1.Controls.Add(Me.Cmb_HatyuKeitai)
        Me.Group1.Controls.Add(Me.Btn_TenpoAdd)
        Me.Group1.Controls.Add(Me.Lbl_ZeiKbn)
        Me.Group1.Controls.Add(Me.Txt_NounyuKiboubi)
        Me.Group1.Controls.Add(Me.Lbl_HanbaibasyoKbn)
        Me.Group1.Controls.Add(Me.Lbl_HanbaiBasyo)
        Me.Group1.Controls.Add(Me.Uco_Tenpo)
        Me.Group1.Controls.Add(Me.Lbl_NounyuKiboubi)
        Me.Group1.Controls.Add(Me.Cmb_Dept)
        Me.Group1.Controls.Add(Me.Cmb_HanbaiBasyo)
        Me.Group1.Controls.Add(Me.Txt_HatyuSyuyakuBangou)
        Me.Group1.Controls.Add(Me.Lbl_SirKbn)
        Me.Group1.Controls.Add(Me.Txt_Tekiyou)
        Me.Group1.Controls.Add(Me.Txt_HatyuKiboubi)
        Me.Group1.Controls.Add(Me.Lbl_HatyuKiboubi)
        Me.Group1.Controls.Add(Me.Lbl_HatyuSyuyakuBangou)
        Me.Group1.Controls.Add(Me.Lbl_HatyuKeitai)
        Me.Group1.Controls.Add(Me.Lbl_Tekiyou)
        Me.Group1.Controls.Add(Me.Lbl_Dept)
        Me.Group1.Location = New System.Drawing.Point(5, 65)
        Me.Group1.Name = "Group1"
        Me.Group1.Size = New System.Drawing.Size(1006, 162)
        Me.Group1.TabIndex = 0
        Me.Group1.TabStop = False
        Me.Group1.Text = "■設定項目"
        '
        'Lbl_Zeiritu
        '
        Me.Lbl_Zeiritu.Cursor = System.Windows.Forms.Cursors.PanNW
        Me.Lbl_Zeiritu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Zeiritu.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Zeiritu.Location = New System.Drawing.Point(635, 62)
        Me.Lbl_Zeiritu.Name = "Lbl_Zeiritu"
        Me.Lbl_Zeiritu.Size = New System.Drawing.Size(53, 20)
        Me.Lbl_Zeiritu.TabIndex = 148
        Me.Lbl_Zeiritu.Text = "税率 "
        Me.Lbl_Zeiritu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Cmb_Zeiritu
        '
        Me.Cmb_Zeiritu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Zeiritu.FormattingEnabled = True
        Me.Cmb_Zeiritu.Location = New System.Drawing.Point(689, 62)
        Me.Cmb_Zeiritu.Name = "Cmb_Zeiritu"
        Me.Cmb_Zeiritu.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Zeiritu.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(6, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 19)
        Me.Label1.TabIndex = 146
        Me.Label1.Text = "店舗"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Cmb_HanbaibasyoKbn
        '
        Me.Cmb_HanbaibasyoKbn.FormattingEnabled = True
        Me.Cmb_HanbaibasyoKbn.Location = New System.Drawing.Point(876, 87)
        Me.Cmb_HanbaibasyoKbn.Name = "Cmb_HanbaibasyoKbn"
        Me.Cmb_HanbaibasyoKbn.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_HanbaibasyoKbn.TabIndex = 10
        '
        'Cmb_SiireKbn
        '
        Me.Cmb_SiireKbn.FormattingEnabled = True
        Me.Cmb_SiireKbn.Location = New System.Drawing.Point(876, 37)
        Me.Cmb_SiireKbn.Name = "Cmb_SiireKbn"
        Me.Cmb_SiireKbn.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_SiireKbn.TabIndex = 7
        '
        'Cmb_ZeiKbn
        '
        Me.Cmb_ZeiKbn.FormattingEnabled = True
        Me.Cmb_ZeiKbn.Location = New System.Drawing.Point(689, 37)
        Me.Cmb_ZeiKbn.Name = "Cmb_ZeiKbn"
        Me.Cmb_ZeiKbn.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_ZeiKbn.TabIndex = 6
        '
        'Cmb_HatyuKeitai
        '
        Me.Cmb_HatyuKeitai.FormattingEnabled = True
        Me.Cmb_HatyuKeitai.Location = New System.Drawing.Point(689, 12)
        Me.Cmb_HatyuKeitai.Name = "Cmb_HatyuKeitai"
        Me.Cmb_HatyuKeitai.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_HatyuKeitai.TabIndex = 4
        '
        'Btn_TenpoAdd
        '
        Me.Btn_TenpoAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_TenpoAdd.Location = New System.Drawing.Point(574, 69)
        Me.Btn_TenpoAdd.Name = "Btn_TenpoAdd"
        Me.Btn_TenpoAdd.Size = New System.Drawing.Size(39, 51)
        Me.Btn_TenpoAdd.TabIndex = 3
        Me.Btn_TenpoAdd.Text = "店舗表示"
        Me.Btn_TenpoAdd.UseVisualStyleBackColor = False
        '
        'Lbl_ZeiKbn
        '
        Me.Lbl_ZeiKbn.Cursor = System.Windows.Forms.Cursors.PanNW
        Me.Lbl_ZeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ZeiKbn.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_ZeiKbn.Location = New System.Drawing.Point(635, 37)
        Me.Lbl_ZeiKbn.Name = "Lbl_ZeiKbn"
        Me.Lbl_ZeiKbn.Size = New System.Drawing.Size(53, 20)
        Me.Lbl_ZeiKbn.TabIndex = 131
        Me.Lbl_ZeiKbn.Text = "税区分"
        Me.Lbl_ZeiKbn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_NounyuKiboubi
        '
        Me.Txt_NounyuKiboubi.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_NounyuKiboubi.Location = New System.Drawing.Point(876, 113)
        Me.Txt_NounyuKiboubi.Mask = "9999/99/99"
        Me.Txt_NounyuKiboubi.Name = "Txt_NounyuKiboubi"
        Me.Txt_NounyuKiboubi.Size = New System.Drawing.Size(100, 19)
        Me.Txt_NounyuKiboubi.TabIndex = 12
        '
        'Lbl_HanbaibasyoKbn
        '
        Me.Lbl_HanbaibasyoKbn.AutoSize = True
        Me.Lbl_HanbaibasyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_HanbaibasyoKbn.Location = New System.Drawing.Point(823, 85)
        Me.Lbl_HanbaibasyoKbn.Name = "Lbl_HanbaibasyoKbn"
        Me.Lbl_HanbaibasyoKbn.Size = New System.Drawing.Size(53, 24)
        Me.Lbl_HanbaibasyoKbn.TabIndex = 18
        Me.Lbl_HanbaibasyoKbn.Text = "販売場所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "区分"
        Me.Lbl_HanbaibasyoKbn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_HanbaiBasyo
        '
        Me.Lbl_HanbaiBasyo.AutoSize = True
        Me.Lbl_HanbaiBasyo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_HanbaiBasyo.Location = New System.Drawing.Point(635, 91)
        Me.Lbl_HanbaiBasyo.Name = "Lbl_HanbaiBasyo"
        Me.Lbl_HanbaiBasyo.Size = New System.Drawing.Size(53, 12)
        Me.Lbl_HanbaiBasyo.TabIndex = 18
        Me.Lbl_HanbaiBasyo.Text = "販売場所"
        '
        'Uco_Tenpo
        '
        Me.Uco_Tenpo.BackColor = System.Drawing.Color.Transparent
        Me.Uco_Tenpo.Location = New System.Drawing.Point(12, 43)
        Me.Uco_Tenpo.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Uco_Tenpo.Name = "Uco_Tenpo"
        Me.Uco_Tenpo.Size = New System.Drawing.Size(575, 83)
        Me.Uco_Tenpo.TabIndex = 2
        '
        'Lbl_NounyuKiboubi
        '
        Me.Lbl_NounyuKiboubi.AutoSize = True
        Me.Lbl_NounyuKiboubi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_NounyuKiboubi.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_NounyuKiboubi.Location = New System.Drawing.Point(806, 116)
        Me.Lbl_NounyuKiboubi.Name = "Lbl_NounyuKiboubi"
        Me.Lbl_NounyuKiboubi.Size = New System.Drawing.Size(70, 12)
        Me.Lbl_NounyuKiboubi.TabIndex = 14
        Me.Lbl_NounyuKiboubi.Text = "納入希望日"
        '
        'Cmb_Dept
        '
        Me.Cmb_Dept.DisplayMember = "百貨店"
        Me.Cmb_Dept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Dept.FormattingEnabled = True
        Me.Cmb_Dept.Location = New System.Drawing.Point(81, 19)
        Me.Cmb_Dept.Name = "Cmb_Dept"
        Me.Cmb_Dept.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Dept.TabIndex = 1
        Me.Cmb_Dept.ValueMember = "百貨店企業ＧＬＮ"
        '
        'Cmb_HanbaiBasyo
        '
        Me.Cmb_HanbaiBasyo.DisplayMember = "リスト表示用"
        Me.Cmb_HanbaiBasyo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_HanbaiBasyo.FormattingEnabled = True
        Me.Cmb_HanbaiBasyo.Location = New System.Drawing.Point(689, 87)
        Me.Cmb_HanbaiBasyo.Name = "Cmb_HanbaiBasyo"
        Me.Cmb_HanbaiBasyo.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_HanbaiBasyo.TabIndex = 9
        Me.Cmb_HanbaiBasyo.ValueMember = "販売場所コード"
        '
        'Txt_HatyuSyuyakuBangou
        '
        Me.Txt_HatyuSyuyakuBangou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_HatyuSyuyakuBangou.Location = New System.Drawing.Point(876, 13)
        Me.Txt_HatyuSyuyakuBangou.MaxLength = 13
        Me.Txt_HatyuSyuyakuBangou.Name = "Txt_HatyuSyuyakuBangou"
        Me.Txt_HatyuSyuyakuBangou.Size = New System.Drawing.Size(121, 19)
        Me.Txt_HatyuSyuyakuBangou.TabIndex = 5
        '
        'Lbl_SirKbn
        '
        Me.Lbl_SirKbn.Cursor = System.Windows.Forms.Cursors.PanNW
        Me.Lbl_SirKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_SirKbn.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_SirKbn.Location = New System.Drawing.Point(813, 37)
        Me.Lbl_SirKbn.Name = "Lbl_SirKbn"
        Me.Lbl_SirKbn.Size = New System.Drawing.Size(63, 20)
        Me.Lbl_SirKbn.TabIndex = 133
        Me.Lbl_SirKbn.Text = "仕入区分"
        Me.Lbl_SirKbn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_HatyuKiboubi
        '
        Me.Txt_HatyuKiboubi.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_HatyuKiboubi.Location = New System.Drawing.Point(689, 113)
        Me.Txt_HatyuKiboubi.Mask = "9999/99/99"
        Me.Txt_HatyuKiboubi.Name = "Txt_HatyuKiboubi"
        Me.Txt_HatyuKiboubi.Size = New System.Drawing.Size(100, 19)
        Me.Txt_HatyuKiboubi.TabIndex = 11
        '
        'Lbl_HatyuKiboubi
        '
        Me.Lbl_HatyuKiboubi.AutoSize = True
        Me.Lbl_HatyuKiboubi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_HatyuKiboubi.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_HatyuKiboubi.Location = New System.Drawing.Point(618, 116)
        Me.Lbl_HatyuKiboubi.Name = "Lbl_HatyuKiboubi"
        Me.Lbl_HatyuKiboubi.Size = New System.Drawing.Size(70, 12)
        Me.Lbl_HatyuKiboubi.TabIndex = 16
        Me.Lbl_HatyuKiboubi.Text = "発注希望日"
        '
        'Lbl_HatyuSyuyakuBangou
        '
        Me.Lbl_HatyuSyuyakuBangou.AutoSize = True
        Me.Lbl_HatyuSyuyakuBangou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_HatyuSyuyakuBangou.Location = New System.Drawing.Point(823, 10)
        Me.Lbl_HatyuSyuyakuBangou.Name = "Lbl_HatyuSyuyakuBangou"
        Me.Lbl_HatyuSyuyakuBangou.Size = New System.Drawing.Size(53, 24)
        Me.Lbl_HatyuSyuyakuBangou.TabIndex = 12
        Me.Lbl_HatyuSyuyakuBangou.Text = "発注集約" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管理番号"
        '
        'Lbl_HatyuKeitai
        '
        Me.Lbl_HatyuKeitai.AutoSize = True
        Me.Lbl_HatyuKeitai.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_HatyuKeitai.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_HatyuKeitai.Location = New System.Drawing.Point(631, 16)
        Me.Lbl_HatyuKeitai.Name = "Lbl_HatyuKeitai"
        Me.Lbl_HatyuKeitai.Size = New System.Drawing.Size(57, 12)
        Me.Lbl_HatyuKeitai.TabIndex = 10
        Me.Lbl_HatyuKeitai.Text = "発注形態"
        '
        'Lbl_Tekiyou
        '
        Me.Lbl_Tekiyou.AutoSize = True
        Me.Lbl_Tekiyou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Tekiyou.Location = New System.Drawing.Point(46, 140)
        Me.Lbl_Tekiyou.Name = "Lbl_Tekiyou"
        Me.Lbl_Tekiyou.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Tekiyou.TabIndex = 8
        Me.Lbl_Tekiyou.Text = "摘要"
        '
        'Lbl_Dept
        '
        Me.Lbl_Dept.AutoSize = True
        Me.Lbl_Dept.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Dept.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Dept.Location = New System.Drawing.Point(45, 22)
        Me.Lbl_Dept.Name = "Lbl_Dept"
        Me.Lbl_Dept.Size = New System.Drawing.Size(31, 12)
        Me.Lbl_Dept.TabIndex = 8
        Me.Lbl_Dept.Text = "小売"
        '
        'Btn_Update
        '
        Me.Btn_Update.Location = New System.Drawing.Point(928, 663)
        Me.Btn_Update.Name = "Btn_Update"
        Me.Btn_Update.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Update.TabIndex = 5
        Me.Btn_Update.Text = "登録"
        Me.Btn_Update.UseVisualStyleBackColor = True
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Location = New System.Drawing.Point(844, 663)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Delete.TabIndex = 4
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'Tbl_Row
        '
        Me.Tbl_Row.AllowClipboard = False
        Me.Tbl_Row.AllowUserToAddRows = False
        Me.Tbl_Row.AllowUserToDeleteRows = False
        Me.Tbl_Row.ClipboardCopyMode = GrapeCity.Win.MultiRow.ClipboardCopyMode.Disable
        Me.Tbl_Row.FreezeLeftCellName = "headerCell1"
        Me.Tbl_Row.Location = New System.Drawing.Point(5, 359)
        Me.Tbl_Row.Name = "Tbl_Row"
        Me.Tbl_Row.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tbl_Row.ShowResizeTip = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Tbl_Row.Size = New System.Drawing.Size(1006, 276)
        Me.Tbl_Row.TabIndex = 3
        Me.Tbl_Row.Template = Me.TmpNouhinTeian_T_meisai1
        '
        'Tbl_Head
        '
        Me.Tbl_Head.AllowUserToAddRows = False
        Me.Tbl_Head.AllowUserToDeleteRows = False
        Me.Tbl_Head.FreezeLeftCellName = "Mrl_HinTitle"
        Me.Tbl_Head.Location = New System.Drawing.Point(5, 274)
        Me.Tbl_Head.Name = "Tbl_Head"
        Me.Tbl_Head.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Tbl_Head.ShowResizeTip = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Tbl_Head.Size = New System.Drawing.Size(989, 379)
        Me.Tbl_Head.TabIndex = 2
        Me.Tbl_Head.Template = Me.TmpNouhinTeian_T_Header1
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 692)
        Me.Controls.Add(Me.Btn_Update)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Controls.Add(Me.Tbl_Row)
        Me.Controls.Add(Me.Group4)
        Me.Controls.Add(Me.Tbl_Head)
        Me.Controls.Add(Me.Group1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Tag = ""
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Group1, 0)
        Me.Controls.SetChildIndex(Me.Tbl_Head, 0)
        Me.Controls.SetChildIndex(Me.Group4, 0)
        Me.Controls.SetChildIndex(Me.Tbl_Row, 0)
        Me.Controls.SetChildIndex(Me.Btn_Delete, 0)
        Me.Controls.SetChildIndex(Me.Btn_Update, 0)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Group4.ResumeLayout(False)
        Me.Group4.PerformLayout()
        Me.Group1.ResumeLayout(False)
        Me.Group1.PerformLayout()
        CType(Me.Tbl_Row, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_Head, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Group4 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Tekiyou As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Tbl_Head As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Group1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Dept As System.Windows.Forms.Label
    Friend WithEvents Txt_HatyuKiboubi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Lbl_HatyuKiboubi As System.Windows.Forms.Label
    Friend WithEvents Txt_NounyuKiboubi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Lbl_NounyuKiboubi As System.Windows.Forms.Label
    Friend WithEvents Lbl_HatyuSyuyakuBangou As System.Windows.Forms.Label
    Friend WithEvents Lbl_HatyuKeitai As System.Windows.Forms.Label
    Friend WithEvents Lbl_HanbaiBasyo As System.Windows.Forms.Label
    Friend WithEvents Btn_NousuInputAll As System.Windows.Forms.Button
    Friend WithEvents Txt_NouhinSuryo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_NouhinSuryo As System.Windows.Forms.Label
    Friend WithEvents Lbl_SirKbn As System.Windows.Forms.Label
    Friend WithEvents Lbl_ZeiKbn As System.Windows.Forms.Label
    Friend WithEvents Btn_AddItem As System.Windows.Forms.Button
    Friend WithEvents TmpNouhinTeian_T_Header1 As tmpNouhinTeian_T_Header
    Friend WithEvents TmpNouhinTeian_T_meisai1 As tmpNouhinTeian_T_meisai
    Friend WithEvents Tbl_Row As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Txt_HatyuSyuyakuBangou As System.Windows.Forms.TextBox
    Friend WithEvents Cmb_HanbaiBasyo As OBDATEC.UserControll.Cmb_Hanbaibasyo
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Uco_Tenpo As OBDATEC.UserControll.Uco_TenpoList
    Friend WithEvents Btn_Update As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tekiyou As System.Windows.Forms.Label
    Friend WithEvents Btn_TenpoAdd As System.Windows.Forms.Button
    Friend WithEvents Cmb_ZeiKbn As OBDATEC.UserControll.Cmb_Zeikbun
    Friend WithEvents Cmb_HatyuKeitai As OBDATEC.UserControll.Cmb_hatyukeitai
    Friend WithEvents Cmb_HanbaibasyoKbn As OBDATEC.UserControll.Cmb_HanbaibasyoKbn
    Friend WithEvents Cmb_SiireKbn As OBDATEC.UserControll.Cmb_Siirebun
    Friend WithEvents Lbl_HanbaibasyoKbn As System.Windows.Forms.Label
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Zeiritu As System.Windows.Forms.Label
    Friend WithEvents Cmb_Zeiritu As OBDATEC.UserControll.Cmb_Zeiritu

End Class
