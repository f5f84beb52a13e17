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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_ShiireKigyoGLN = New System.Windows.Forms.Label()
        Me.Txt_ShiireKigyoGLN = New System.Windows.Forms.TextBox()
        Me.Lbl_ShiireKigyoCd = New System.Windows.Forms.Label()
        Me.Txt_ShiireKigyoCd = New System.Windows.Forms.TextBox()
        Me.Lbl_ShiireKigyoNm = New System.Windows.Forms.Label()
        Me.Txt_ShiireKigyoNm = New System.Windows.Forms.TextBox()
        Me.Lbl_ShiireKigyo_J_GLN = New System.Windows.Forms.Label()
        Me.Txt_ShiireKigyo_J_GLN = New System.Windows.Forms.TextBox()
        Me.Lbl_ShiireKigyo_J_Cd = New System.Windows.Forms.Label()
        Me.Txt_ShiireKigyo_J_Cd = New System.Windows.Forms.TextBox()
        Me.Lbl_ShiireKigyo_J_Nm = New System.Windows.Forms.Label()
        Me.Txt_ShiireKigyo_J_Nm = New System.Windows.Forms.TextBox()
        Me.Lbl_ShukkaMotoGLN = New System.Windows.Forms.Label()
        Me.Txt_ShukkaMotoGLN = New System.Windows.Forms.TextBox()
        Me.Lbl_ItemCategory = New System.Windows.Forms.Label()
        Me.Cmb_ItemCategory = New System.Windows.Forms.ComboBox()
        Me.Lbl_TantoushaNm = New System.Windows.Forms.Label()
        Me.Txt_TantoushaNm = New System.Windows.Forms.TextBox()
        Me.Lbl_TelNo = New System.Windows.Forms.Label()
        Me.Txt_TelNo = New System.Windows.Forms.TextBox()
        Me.Lbl_Printer_Shukka = New System.Windows.Forms.Label()
        Me.Cmb_Printer_Shukka = New System.Windows.Forms.ComboBox()
        Me.Lbl_Printer_Fukusha = New System.Windows.Forms.Label()
        Me.Cmb_Printer_Fukusha = New System.Windows.Forms.ComboBox()
        Me.Lbl_DenpyoDataKeep = New System.Windows.Forms.Label()
        Me.Txt_DenpyoDataKeep = New System.Windows.Forms.TextBox()
        Me.Lbl_JouhouDataKeep = New System.Windows.Forms.Label()
        Me.Txt_JouhouDataKeep = New System.Windows.Forms.TextBox()
        Me.Lbl_TaxNow = New System.Windows.Forms.Label()
        Me.Txt_TaxNow = New System.Windows.Forms.TextBox()
        Me.Lbl_TaxNew = New System.Windows.Forms.Label()
        Me.Txt_TaxNew = New System.Windows.Forms.TextBox()
        Me.Lbl_TaxTekiyoubi = New System.Windows.Forms.Label()
        Me.Txt_TaxTekiyoubi = New System.Windows.Forms.TextBox()
        Me.Lbl_JANMakerCd = New System.Windows.Forms.Label()
        Me.Lst_JANMakerCd = New System.Windows.Forms.ListBox()
        Me.Txt_JANMakerCd = New System.Windows.Forms.TextBox()
        Me.Btn_JanAdd = New System.Windows.Forms.Button()
        Me.Btn_JanDelete = New System.Windows.Forms.Button()
        Me.Lbl_NouhinTeianNo = New System.Windows.Forms.Label()
        Me.Dgv_NouhinTeianNo = New System.Windows.Forms.DataGridView()
        Me.Btn_Deside = New System.Windows.Forms.Button()
        CType(Me.Dgv_NouhinTeianNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_ShiireKigyoGLN
        '
        Me.Lbl_ShiireKigyoGLN.Location = New System.Drawing.Point(20, 23)
        Me.Lbl_ShiireKigyoGLN.Name = "Lbl_ShiireKigyoGLN"
        Me.Lbl_ShiireKigyoGLN.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_ShiireKigyoGLN.Text = "仕入企業ＧＬＮ"
        '
        'Txt_ShiireKigyoGLN
        '
        Me.Txt_ShiireKigyoGLN.Location = New System.Drawing.Point(175, 20)
        Me.Txt_ShiireKigyoGLN.Name = "Txt_ShiireKigyoGLN"
        Me.Txt_ShiireKigyoGLN.Size = New System.Drawing.Size(200, 20)
        Me.Txt_ShiireKigyoGLN.TabIndex = 0
        Me.Txt_ShiireKigyoGLN.MaxLength = 13
        '
        'Lbl_ShiireKigyoCd
        '
        Me.Lbl_ShiireKigyoCd.Location = New System.Drawing.Point(20, 53)
        Me.Lbl_ShiireKigyoCd.Name = "Lbl_ShiireKigyoCd"
        Me.Lbl_ShiireKigyoCd.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_ShiireKigyoCd.Text = "仕入企業コード"
        '
        'Txt_ShiireKigyoCd
        '
        Me.Txt_ShiireKigyoCd.Location = New System.Drawing.Point(175, 50)
        Me.Txt_ShiireKigyoCd.Name = "Txt_ShiireKigyoCd"
        Me.Txt_ShiireKigyoCd.Size = New System.Drawing.Size(200, 20)
        Me.Txt_ShiireKigyoCd.TabIndex = 1
        Me.Txt_ShiireKigyoCd.MaxLength = 6
        '
        'Lbl_ShiireKigyoNm
        '
        Me.Lbl_ShiireKigyoNm.Location = New System.Drawing.Point(20, 83)
        Me.Lbl_ShiireKigyoNm.Name = "Lbl_ShiireKigyoNm"
        Me.Lbl_ShiireKigyoNm.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_ShiireKigyoNm.Text = "仕入企業名"
        '
        'Txt_ShiireKigyoNm
        '
        Me.Txt_ShiireKigyoNm.Location = New System.Drawing.Point(175, 80)
        Me.Txt_ShiireKigyoNm.Name = "Txt_ShiireKigyoNm"
        Me.Txt_ShiireKigyoNm.Size = New System.Drawing.Size(200, 20)
        Me.Txt_ShiireKigyoNm.TabIndex = 2
        Me.Txt_ShiireKigyoNm.MaxLength = 30
        '
        'Lbl_ShiireKigyo_J_GLN
        '
        Me.Lbl_ShiireKigyo_J_GLN.Location = New System.Drawing.Point(20, 113)
        Me.Lbl_ShiireKigyo_J_GLN.Name = "Lbl_ShiireKigyo_J_GLN"
        Me.Lbl_ShiireKigyo_J_GLN.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_ShiireKigyo_J_GLN.Text = "事業所ＧＬＮ"
        '
        'Txt_ShiireKigyo_J_GLN
        '
        Me.Txt_ShiireKigyo_J_GLN.Location = New System.Drawing.Point(175, 110)
        Me.Txt_ShiireKigyo_J_GLN.Name = "Txt_ShiireKigyo_J_GLN"
        Me.Txt_ShiireKigyo_J_GLN.Size = New System.Drawing.Size(200, 20)
        Me.Txt_ShiireKigyo_J_GLN.TabIndex = 3
        Me.Txt_ShiireKigyo_J_GLN.MaxLength = 13
        '
        'Lbl_ShiireKigyo_J_Cd
        '
        Me.Lbl_ShiireKigyo_J_Cd.Location = New System.Drawing.Point(20, 143)
        Me.Lbl_ShiireKigyo_J_Cd.Name = "Lbl_ShiireKigyo_J_Cd"
        Me.Lbl_ShiireKigyo_J_Cd.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_ShiireKigyo_J_Cd.Text = "事業所コード"
        '
        'Txt_ShiireKigyo_J_Cd
        '
        Me.Txt_ShiireKigyo_J_Cd.Location = New System.Drawing.Point(175, 140)
        Me.Txt_ShiireKigyo_J_Cd.Name = "Txt_ShiireKigyo_J_Cd"
        Me.Txt_ShiireKigyo_J_Cd.Size = New System.Drawing.Size(200, 20)
        Me.Txt_ShiireKigyo_J_Cd.TabIndex = 4
        Me.Txt_ShiireKigyo_J_Cd.MaxLength = 8
        '
        'Lbl_ShiireKigyo_J_Nm
        '
        Me.Lbl_ShiireKigyo_J_Nm.Location = New System.Drawing.Point(20, 173)
        Me.Lbl_ShiireKigyo_J_Nm.Name = "Lbl_ShiireKigyo_J_Nm"
        Me.Lbl_ShiireKigyo_J_Nm.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_ShiireKigyo_J_Nm.Text = "事業所名"
        '
        'Txt_ShiireKigyo_J_Nm
        '
        Me.Txt_ShiireKigyo_J_Nm.Location = New System.Drawing.Point(175, 170)
        Me.Txt_ShiireKigyo_J_Nm.Name = "Txt_ShiireKigyo_J_Nm"
        Me.Txt_ShiireKigyo_J_Nm.Size = New System.Drawing.Size(200, 20)
        Me.Txt_ShiireKigyo_J_Nm.TabIndex = 5
        Me.Txt_ShiireKigyo_J_Nm.MaxLength = 30
        '
        'Lbl_ShukkaMotoGLN
        '
        Me.Lbl_ShukkaMotoGLN.Location = New System.Drawing.Point(20, 203)
        Me.Lbl_ShukkaMotoGLN.Name = "Lbl_ShukkaMotoGLN"
        Me.Lbl_ShukkaMotoGLN.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_ShukkaMotoGLN.Text = "出荷元ＧＬＮ"
        '
        'Txt_ShukkaMotoGLN
        '
        Me.Txt_ShukkaMotoGLN.Location = New System.Drawing.Point(175, 200)
        Me.Txt_ShukkaMotoGLN.Name = "Txt_ShukkaMotoGLN"
        Me.Txt_ShukkaMotoGLN.Size = New System.Drawing.Size(200, 20)
        Me.Txt_ShukkaMotoGLN.TabIndex = 6
        Me.Txt_ShukkaMotoGLN.MaxLength = 13
        '
        'Lbl_ItemCategory
        '
        Me.Lbl_ItemCategory.Location = New System.Drawing.Point(20, 233)
        Me.Lbl_ItemCategory.Name = "Lbl_ItemCategory"
        Me.Lbl_ItemCategory.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_ItemCategory.Text = "商品カテゴリー"
        '
        'Cmb_ItemCategory
        '
        Me.Cmb_ItemCategory.Location = New System.Drawing.Point(175, 230)
        Me.Cmb_ItemCategory.Name = "Cmb_ItemCategory"
        Me.Cmb_ItemCategory.Size = New System.Drawing.Size(200, 20)
        Me.Cmb_ItemCategory.TabIndex = 7
        '
        'Lbl_TantoushaNm
        '
        Me.Lbl_TantoushaNm.Location = New System.Drawing.Point(20, 263)
        Me.Lbl_TantoushaNm.Name = "Lbl_TantoushaNm"
        Me.Lbl_TantoushaNm.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_TantoushaNm.Text = "担当者名"
        '
        'Txt_TantoushaNm
        '
        Me.Txt_TantoushaNm.Location = New System.Drawing.Point(175, 260)
        Me.Txt_TantoushaNm.Name = "Txt_TantoushaNm"
        Me.Txt_TantoushaNm.Size = New System.Drawing.Size(200, 20)
        Me.Txt_TantoushaNm.TabIndex = 8
        Me.Txt_TantoushaNm.MaxLength = 20
        '
        'Lbl_TelNo
        '
        Me.Lbl_TelNo.Location = New System.Drawing.Point(20, 293)
        Me.Lbl_TelNo.Name = "Lbl_TelNo"
        Me.Lbl_TelNo.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_TelNo.Text = "電話番号"
        '
        'Txt_TelNo
        '
        Me.Txt_TelNo.Location = New System.Drawing.Point(175, 290)
        Me.Txt_TelNo.Name = "Txt_TelNo"
        Me.Txt_TelNo.Size = New System.Drawing.Size(200, 20)
        Me.Txt_TelNo.TabIndex = 9
        Me.Txt_TelNo.MaxLength = 20
        '
        'Lbl_Printer_Shukka
        '
        Me.Lbl_Printer_Shukka.Location = New System.Drawing.Point(420, 23)
        Me.Lbl_Printer_Shukka.Name = "Lbl_Printer_Shukka"
        Me.Lbl_Printer_Shukka.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_Printer_Shukka.Text = "出荷明細書プリンタ"
        '
        'Cmb_Printer_Shukka
        '
        Me.Cmb_Printer_Shukka.Location = New System.Drawing.Point(575, 20)
        Me.Cmb_Printer_Shukka.Name = "Cmb_Printer_Shukka"
        Me.Cmb_Printer_Shukka.Size = New System.Drawing.Size(200, 20)
        Me.Cmb_Printer_Shukka.TabIndex = 10
        '
        'Lbl_Printer_Fukusha
        '
        Me.Lbl_Printer_Fukusha.Location = New System.Drawing.Point(420, 53)
        Me.Lbl_Printer_Fukusha.Name = "Lbl_Printer_Fukusha"
        Me.Lbl_Printer_Fukusha.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_Printer_Fukusha.Text = "複写式伝票プリンタ"
        '
        'Cmb_Printer_Fukusha
        '
        Me.Cmb_Printer_Fukusha.Location = New System.Drawing.Point(575, 50)
        Me.Cmb_Printer_Fukusha.Name = "Cmb_Printer_Fukusha"
        Me.Cmb_Printer_Fukusha.Size = New System.Drawing.Size(200, 20)
        Me.Cmb_Printer_Fukusha.TabIndex = 11
        '
        'Lbl_DenpyoDataKeep
        '
        Me.Lbl_DenpyoDataKeep.Location = New System.Drawing.Point(420, 83)
        Me.Lbl_DenpyoDataKeep.Name = "Lbl_DenpyoDataKeep"
        Me.Lbl_DenpyoDataKeep.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_DenpyoDataKeep.Text = "伝票データ保存期間"
        '
        'Txt_DenpyoDataKeep
        '
        Me.Txt_DenpyoDataKeep.Location = New System.Drawing.Point(575, 80)
        Me.Txt_DenpyoDataKeep.Name = "Txt_DenpyoDataKeep"
        Me.Txt_DenpyoDataKeep.Size = New System.Drawing.Size(200, 20)
        Me.Txt_DenpyoDataKeep.TabIndex = 12
        Me.Txt_DenpyoDataKeep.MaxLength = 3
        '
        'Lbl_JouhouDataKeep
        '
        Me.Lbl_JouhouDataKeep.Location = New System.Drawing.Point(420, 113)
        Me.Lbl_JouhouDataKeep.Name = "Lbl_JouhouDataKeep"
        Me.Lbl_JouhouDataKeep.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_JouhouDataKeep.Text = "情報系データ保存期間"
        '
        'Txt_JouhouDataKeep
        '
        Me.Txt_JouhouDataKeep.Location = New System.Drawing.Point(575, 110)
        Me.Txt_JouhouDataKeep.Name = "Txt_JouhouDataKeep"
        Me.Txt_JouhouDataKeep.Size = New System.Drawing.Size(200, 20)
        Me.Txt_JouhouDataKeep.TabIndex = 13
        Me.Txt_JouhouDataKeep.MaxLength = 3
        '
        'Lbl_TaxNow
        '
        Me.Lbl_TaxNow.Location = New System.Drawing.Point(420, 143)
        Me.Lbl_TaxNow.Name = "Lbl_TaxNow"
        Me.Lbl_TaxNow.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_TaxNow.Text = "現行税率"
        '
        'Txt_TaxNow
        '
        Me.Txt_TaxNow.Location = New System.Drawing.Point(575, 140)
        Me.Txt_TaxNow.Name = "Txt_TaxNow"
        Me.Txt_TaxNow.Size = New System.Drawing.Size(200, 20)
        Me.Txt_TaxNow.TabIndex = 14
        Me.Txt_TaxNow.MaxLength = 20
        '
        'Lbl_TaxNew
        '
        Me.Lbl_TaxNew.Location = New System.Drawing.Point(420, 173)
        Me.Lbl_TaxNew.Name = "Lbl_TaxNew"
        Me.Lbl_TaxNew.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_TaxNew.Text = "新税率"
        '
        'Txt_TaxNew
        '
        Me.Txt_TaxNew.Location = New System.Drawing.Point(575, 170)
        Me.Txt_TaxNew.Name = "Txt_TaxNew"
        Me.Txt_TaxNew.Size = New System.Drawing.Size(200, 20)
        Me.Txt_TaxNew.TabIndex = 15
        Me.Txt_TaxNew.MaxLength = 20
        '
        'Lbl_TaxTekiyoubi
        '
        Me.Lbl_TaxTekiyoubi.Location = New System.Drawing.Point(420, 203)
        Me.Lbl_TaxTekiyoubi.Name = "Lbl_TaxTekiyoubi"
        Me.Lbl_TaxTekiyoubi.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_TaxTekiyoubi.Text = "新税率適用開始日"
        '
        'Txt_TaxTekiyoubi
        '
        Me.Txt_TaxTekiyoubi.Location = New System.Drawing.Point(575, 200)
        Me.Txt_TaxTekiyoubi.Name = "Txt_TaxTekiyoubi"
        Me.Txt_TaxTekiyoubi.Size = New System.Drawing.Size(200, 20)
        Me.Txt_TaxTekiyoubi.TabIndex = 16
        Me.Txt_TaxTekiyoubi.MaxLength = 10
        '
        'Lbl_JANMakerCd
        '
        Me.Lbl_JANMakerCd.Location = New System.Drawing.Point(440, 236)
        Me.Lbl_JANMakerCd.Name = "Lbl_JANMakerCd"
        Me.Lbl_JANMakerCd.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_JANMakerCd.Text = "ＪＡＮメーカーコード"
        '
        'Txt_JANMakerCd
        '
        Me.Txt_JANMakerCd.Location = New System.Drawing.Point(595, 233)
        Me.Txt_JANMakerCd.MaxLength = 13
        Me.Txt_JANMakerCd.Name = "Txt_JANMakerCd"
        Me.Txt_JANMakerCd.Size = New System.Drawing.Size(120, 20)
        Me.Txt_JANMakerCd.TabIndex = 20
        '
        'Btn_JanAdd
        '
        Me.Btn_JanAdd.Location = New System.Drawing.Point(720, 231)
        Me.Btn_JanAdd.Name = "Btn_JanAdd"
        Me.Btn_JanAdd.Size = New System.Drawing.Size(50, 24)
        Me.Btn_JanAdd.TabIndex = 21
        Me.Btn_JanAdd.Text = "追加"
        '
        'Btn_JanDelete
        '
        Me.Btn_JanDelete.Location = New System.Drawing.Point(720, 261)
        Me.Btn_JanDelete.Name = "Btn_JanDelete"
        Me.Btn_JanDelete.Size = New System.Drawing.Size(50, 24)
        Me.Btn_JanDelete.TabIndex = 23
        Me.Btn_JanDelete.Text = "削除"
        '
        'Lst_JANMakerCd
        '
        Me.Lst_JANMakerCd.Location = New System.Drawing.Point(595, 261)
        Me.Lst_JANMakerCd.Name = "Lst_JANMakerCd"
        Me.Lst_JANMakerCd.Size = New System.Drawing.Size(120, 80)
        Me.Lst_JANMakerCd.TabIndex = 22
        '
        'Lbl_NouhinTeianNo
        '
        Me.Lbl_NouhinTeianNo.Location = New System.Drawing.Point(20, 330)
        Me.Lbl_NouhinTeianNo.Name = "Lbl_NouhinTeianNo"
        Me.Lbl_NouhinTeianNo.Size = New System.Drawing.Size(200, 20)
        Me.Lbl_NouhinTeianNo.Text = "納品提案番号"
        '
        'Dgv_NouhinTeianNo
        '
        Me.Dgv_NouhinTeianNo.AllowUserToAddRows = False
        Me.Dgv_NouhinTeianNo.AllowUserToDeleteRows = False
        Me.Dgv_NouhinTeianNo.Location = New System.Drawing.Point(20, 352)
        Me.Dgv_NouhinTeianNo.Name = "Dgv_NouhinTeianNo"
        Me.Dgv_NouhinTeianNo.Size = New System.Drawing.Size(560, 160)
        Me.Dgv_NouhinTeianNo.TabIndex = 30
        '
        'Btn_Deside
        '
        Me.Btn_Deside.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Deside.Location = New System.Drawing.Point(596, 526)
        Me.Btn_Deside.Name = "Btn_Deside"
        Me.Btn_Deside.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Deside.TabIndex = 98
        Me.Btn_Deside.Text = "確定"
        Me.Btn_Deside.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 568)
        Me.Controls.Add(Me.Lbl_ShiireKigyoGLN)
        Me.Controls.Add(Me.Txt_ShiireKigyoGLN)
        Me.Controls.Add(Me.Lbl_ShiireKigyoCd)
        Me.Controls.Add(Me.Txt_ShiireKigyoCd)
        Me.Controls.Add(Me.Lbl_ShiireKigyoNm)
        Me.Controls.Add(Me.Txt_ShiireKigyoNm)
        Me.Controls.Add(Me.Lbl_ShiireKigyo_J_GLN)
        Me.Controls.Add(Me.Txt_ShiireKigyo_J_GLN)
        Me.Controls.Add(Me.Lbl_ShiireKigyo_J_Cd)
        Me.Controls.Add(Me.Txt_ShiireKigyo_J_Cd)
        Me.Controls.Add(Me.Lbl_ShiireKigyo_J_Nm)
        Me.Controls.Add(Me.Txt_ShiireKigyo_J_Nm)
        Me.Controls.Add(Me.Lbl_ShukkaMotoGLN)
        Me.Controls.Add(Me.Txt_ShukkaMotoGLN)
        Me.Controls.Add(Me.Lbl_ItemCategory)
        Me.Controls.Add(Me.Cmb_ItemCategory)
        Me.Controls.Add(Me.Lbl_TantoushaNm)
        Me.Controls.Add(Me.Txt_TantoushaNm)
        Me.Controls.Add(Me.Lbl_TelNo)
        Me.Controls.Add(Me.Txt_TelNo)
        Me.Controls.Add(Me.Lbl_Printer_Shukka)
        Me.Controls.Add(Me.Cmb_Printer_Shukka)
        Me.Controls.Add(Me.Lbl_Printer_Fukusha)
        Me.Controls.Add(Me.Cmb_Printer_Fukusha)
        Me.Controls.Add(Me.Lbl_DenpyoDataKeep)
        Me.Controls.Add(Me.Txt_DenpyoDataKeep)
        Me.Controls.Add(Me.Lbl_JouhouDataKeep)
        Me.Controls.Add(Me.Txt_JouhouDataKeep)
        Me.Controls.Add(Me.Lbl_TaxNow)
        Me.Controls.Add(Me.Txt_TaxNow)
        Me.Controls.Add(Me.Lbl_TaxNew)
        Me.Controls.Add(Me.Txt_TaxNew)
        Me.Controls.Add(Me.Lbl_TaxTekiyoubi)
        Me.Controls.Add(Me.Txt_TaxTekiyoubi)
        Me.Controls.Add(Me.Lbl_JANMakerCd)
        Me.Controls.Add(Me.Txt_JANMakerCd)
        Me.Controls.Add(Me.Btn_JanAdd)
        Me.Controls.Add(Me.Btn_JanDelete)
        Me.Controls.Add(Me.Lst_JANMakerCd)
        Me.Controls.Add(Me.Lbl_NouhinTeianNo)
        Me.Controls.Add(Me.Dgv_NouhinTeianNo)
        Me.Controls.Add(Me.Btn_Deside)
        Me.Name = "frmMain"
        Me.Btn_Close.Location = New System.Drawing.Point(692, 526)
        Me.Btn_Close.Size = New System.Drawing.Size(90, 30)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        CType(Me.Dgv_NouhinTeianNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_ShiireKigyoGLN As System.Windows.Forms.Label
    Friend WithEvents Txt_ShiireKigyoGLN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ShiireKigyoCd As System.Windows.Forms.Label
    Friend WithEvents Txt_ShiireKigyoCd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ShiireKigyoNm As System.Windows.Forms.Label
    Friend WithEvents Txt_ShiireKigyoNm As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ShiireKigyo_J_GLN As System.Windows.Forms.Label
    Friend WithEvents Txt_ShiireKigyo_J_GLN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ShiireKigyo_J_Cd As System.Windows.Forms.Label
    Friend WithEvents Txt_ShiireKigyo_J_Cd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ShiireKigyo_J_Nm As System.Windows.Forms.Label
    Friend WithEvents Txt_ShiireKigyo_J_Nm As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ShukkaMotoGLN As System.Windows.Forms.Label
    Friend WithEvents Txt_ShukkaMotoGLN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ItemCategory As System.Windows.Forms.Label
    Friend WithEvents Cmb_ItemCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_TantoushaNm As System.Windows.Forms.Label
    Friend WithEvents Txt_TantoushaNm As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_TelNo As System.Windows.Forms.Label
    Friend WithEvents Txt_TelNo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Printer_Shukka As System.Windows.Forms.Label
    Friend WithEvents Cmb_Printer_Shukka As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Printer_Fukusha As System.Windows.Forms.Label
    Friend WithEvents Cmb_Printer_Fukusha As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_DenpyoDataKeep As System.Windows.Forms.Label
    Friend WithEvents Txt_DenpyoDataKeep As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_JouhouDataKeep As System.Windows.Forms.Label
    Friend WithEvents Txt_JouhouDataKeep As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_TaxNow As System.Windows.Forms.Label
    Friend WithEvents Txt_TaxNow As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_TaxNew As System.Windows.Forms.Label
    Friend WithEvents Txt_TaxNew As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_TaxTekiyoubi As System.Windows.Forms.Label
    Friend WithEvents Txt_TaxTekiyoubi As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_JANMakerCd As System.Windows.Forms.Label
    Friend WithEvents Lst_JANMakerCd As System.Windows.Forms.ListBox
    Friend WithEvents Txt_JANMakerCd As System.Windows.Forms.TextBox
    Friend WithEvents Btn_JanAdd As System.Windows.Forms.Button
    Friend WithEvents Btn_JanDelete As System.Windows.Forms.Button
    Friend WithEvents Lbl_NouhinTeianNo As System.Windows.Forms.Label
    Friend WithEvents Dgv_NouhinTeianNo As System.Windows.Forms.DataGridView
    Friend WithEvents Btn_Deside As System.Windows.Forms.Button
End Class
