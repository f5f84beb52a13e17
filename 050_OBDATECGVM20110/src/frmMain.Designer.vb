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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Gbx_SearchCatalog = New System.Windows.Forms.GroupBox()
        Me.Btn_GroupSelect = New System.Windows.Forms.Button()
        Me.Btn_SearchCatalog = New System.Windows.Forms.Button()
        Me.Btn_TenpoSelect = New System.Windows.Forms.Button()
        Me.Lbl_Company = New System.Windows.Forms.Label()
        Me.Cmb_Size = New OBDATEC.UserControll.Cmb_Size()
        Me.Cmb_Depart = New OBDATEC.UserControll.Cmb_Company()
        Me.Cmb_Color = New OBDATEC.UserControll.Cmb_Color()
        Me.Txt_MBrand = New System.Windows.Forms.TextBox()
        Me.Txt_TKataban = New System.Windows.Forms.TextBox()
        Me.Txt_FKataban = New System.Windows.Forms.TextBox()
        Me.Txt_Group = New System.Windows.Forms.TextBox()
        Me.Lbl_Kara = New System.Windows.Forms.Label()
        Me.Lbl_Size = New System.Windows.Forms.Label()
        Me.Lbl_Color = New System.Windows.Forms.Label()
        Me.Lbl_MBrand = New System.Windows.Forms.Label()
        Me.Lbl_Kataban = New System.Windows.Forms.Label()
        Me.Lbl_Group = New System.Windows.Forms.Label()
        Me.Gbx_CatalogLst = New System.Windows.Forms.GroupBox()
        Me.Tbl_Catalog = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Mrt_DispKataJAN1 = New OBDATEC.GV.M20110.Mrt_DispKataJAN()
        Me.Gbx_KataOpt = New System.Windows.Forms.GroupBox()
        Me.Cmb_NehudaSyubetsu = New OBDATEC.UserControll.Cmb_NehudaSyubetsu()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_ToukatuJoken = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_BuyerCd = New System.Windows.Forms.TextBox()
        Me.Txt_StyleMokuhyo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_StyleGentanka = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Gbx_ProfileLst = New System.Windows.Forms.GroupBox()
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.Tbl_Profile = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Mrt_InputProfileTemplate = New OBDATEC.GV.M20110.Mrt_InputProfile()
        Me.Tbl_InputAll = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Mrt_InputAll1 = New OBDATEC.GV.M20110.Mrt_InputAll()
        Me.Btn_Decision = New System.Windows.Forms.Button()
        Me.Gbx_SearchCatalog.SuspendLayout()
        Me.Gbx_CatalogLst.SuspendLayout()
        Me.Gbx_KataOpt.SuspendLayout()
        Me.Gbx_ProfileLst.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(12, 658)
        '
        'Gbx_SearchCatalog
        '
        Me.Gbx_SearchCatalog.BackColor = System.Drawing.Color.Transparent
        Me.Gbx_SearchCatalog.Controls.Add(Me.Btn_GroupSelect)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Btn_SearchCatalog)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Btn_TenpoSelect)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Lbl_Company)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Cmb_Size)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Cmb_Depart)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Cmb_Color)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Txt_MBrand)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Txt_TKataban)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Txt_FKataban)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Txt_Group)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Lbl_Kara)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Lbl_Size)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Lbl_Color)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Lbl_MBrand)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Lbl_Kataban)
        Me.Gbx_SearchCatalog.Controls.Add(Me.Lbl_Group)
        Me.Gbx_SearchCatalog.Location = New System.Drawing.Point(12, 71)
        Me.Gbx_SearchCatalog.Name = "Gbx_SearchCatalog"
        Me.Gbx_SearchCatalog.Size = New System.Drawing.Size(991, 76)
        Me.Gbx_SearchCatalog.TabIndex = 0
        Me.Gbx_SearchCatalog.TabStop = False
        Me.Gbx_SearchCatalog.Text = "■登録商品検索条件"
        '
        'Btn_GroupSelect
        '
        Me.Btn_GroupSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_GroupSelect.Location = New System.Drawing.Point(333, 19)
        Me.Btn_GroupSelect.Name = "Btn_GroupSelect"
        Me.Btn_GroupSelect.Size = New System.Drawing.Size(40, 23)
        Me.Btn_GroupSelect.TabIndex = 3
        Me.Btn_GroupSelect.Text = "選択"
        Me.Btn_GroupSelect.UseVisualStyleBackColor = False
        '
        'Btn_SearchCatalog
        '
        Me.Btn_SearchCatalog.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_SearchCatalog.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_SearchCatalog.Location = New System.Drawing.Point(906, 45)
        Me.Btn_SearchCatalog.Name = "Btn_SearchCatalog"
        Me.Btn_SearchCatalog.Size = New System.Drawing.Size(75, 23)
        Me.Btn_SearchCatalog.TabIndex = 9
        Me.Btn_SearchCatalog.Text = "検索"
        Me.Btn_SearchCatalog.UseVisualStyleBackColor = False
        '
        'Btn_TenpoSelect
        '
        Me.Btn_TenpoSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_TenpoSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_TenpoSelect.Location = New System.Drawing.Point(906, 16)
        Me.Btn_TenpoSelect.Name = "Btn_TenpoSelect"
        Me.Btn_TenpoSelect.Size = New System.Drawing.Size(75, 23)
        Me.Btn_TenpoSelect.TabIndex = 10
        Me.Btn_TenpoSelect.Text = "店舗選択"
        Me.Btn_TenpoSelect.UseVisualStyleBackColor = False
        '
        'Lbl_Company
        '
        Me.Lbl_Company.AutoSize = True
        Me.Lbl_Company.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Company.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Company.Location = New System.Drawing.Point(6, 24)
        Me.Lbl_Company.Name = "Lbl_Company"
        Me.Lbl_Company.Size = New System.Drawing.Size(31, 12)
        Me.Lbl_Company.TabIndex = 0
        Me.Lbl_Company.Text = "小売"
        '
        'Cmb_Size
        '
        Me.Cmb_Size.DisplayMember = "メーカーサイズコード"
        Me.Cmb_Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Size.FormattingEnabled = True
        Me.Cmb_Size.Location = New System.Drawing.Point(777, 46)
        Me.Cmb_Size.Name = "Cmb_Size"
        Me.Cmb_Size.Size = New System.Drawing.Size(106, 20)
        Me.Cmb_Size.TabIndex = 8
        Me.Cmb_Size.ValueMember = "メーカーサイズコード"
        '
        'Cmb_Depart
        '
        Me.Cmb_Depart.DisplayMember = "百貨店"
        Me.Cmb_Depart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Depart.FormattingEnabled = True
        Me.Cmb_Depart.Location = New System.Drawing.Point(64, 21)
        Me.Cmb_Depart.Name = "Cmb_Depart"
        Me.Cmb_Depart.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Depart.TabIndex = 1
        Me.Cmb_Depart.ValueMember = "百貨店企業ＧＬＮ"
        '
        'Cmb_Color
        '
        Me.Cmb_Color.DisplayMember = "リスト表示用"
        Me.Cmb_Color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Color.FormattingEnabled = True
        Me.Cmb_Color.Location = New System.Drawing.Point(617, 46)
        Me.Cmb_Color.Name = "Cmb_Color"
        Me.Cmb_Color.Size = New System.Drawing.Size(100, 20)
        Me.Cmb_Color.TabIndex = 7
        Me.Cmb_Color.ValueMember = "メーカーカラーコード"
        '
        'Txt_MBrand
        '
        Me.Txt_MBrand.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_MBrand.Location = New System.Drawing.Point(499, 47)
        Me.Txt_MBrand.MaxLength = 6
        Me.Txt_MBrand.Name = "Txt_MBrand"
        Me.Txt_MBrand.Size = New System.Drawing.Size(51, 19)
        Me.Txt_MBrand.TabIndex = 6
        '
        'Txt_TKataban
        '
        Me.Txt_TKataban.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_TKataban.Location = New System.Drawing.Point(233, 46)
        Me.Txt_TKataban.MaxLength = 30
        Me.Txt_TKataban.Name = "Txt_TKataban"
        Me.Txt_TKataban.Size = New System.Drawing.Size(140, 19)
        Me.Txt_TKataban.TabIndex = 5
        '
        'Txt_FKataban
        '
        Me.Txt_FKataban.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_FKataban.Location = New System.Drawing.Point(64, 47)
        Me.Txt_FKataban.MaxLength = 30
        Me.Txt_FKataban.Name = "Txt_FKataban"
        Me.Txt_FKataban.Size = New System.Drawing.Size(140, 19)
        Me.Txt_FKataban.TabIndex = 4
        '
        'Txt_Group
        '
        Me.Txt_Group.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Group.Location = New System.Drawing.Point(267, 21)
        Me.Txt_Group.MaxLength = 6
        Me.Txt_Group.Name = "Txt_Group"
        Me.Txt_Group.Size = New System.Drawing.Size(57, 19)
        Me.Txt_Group.TabIndex = 2
        '
        'Lbl_Kara
        '
        Me.Lbl_Kara.AutoSize = True
        Me.Lbl_Kara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Kara.Location = New System.Drawing.Point(210, 50)
        Me.Lbl_Kara.Name = "Lbl_Kara"
        Me.Lbl_Kara.Size = New System.Drawing.Size(17, 12)
        Me.Lbl_Kara.TabIndex = 0
        Me.Lbl_Kara.Text = "～"
        '
        'Lbl_Size
        '
        Me.Lbl_Size.AutoSize = True
        Me.Lbl_Size.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Size.Location = New System.Drawing.Point(730, 50)
        Me.Lbl_Size.Name = "Lbl_Size"
        Me.Lbl_Size.Size = New System.Drawing.Size(41, 12)
        Me.Lbl_Size.TabIndex = 0
        Me.Lbl_Size.Text = "サイズ"
        '
        'Lbl_Color
        '
        Me.Lbl_Color.AutoSize = True
        Me.Lbl_Color.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Color.Location = New System.Drawing.Point(570, 50)
        Me.Lbl_Color.Name = "Lbl_Color"
        Me.Lbl_Color.Size = New System.Drawing.Size(41, 12)
        Me.Lbl_Color.TabIndex = 0
        Me.Lbl_Color.Text = "カラー"
        '
        'Lbl_MBrand
        '
        Me.Lbl_MBrand.AutoSize = True
        Me.Lbl_MBrand.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_MBrand.Location = New System.Drawing.Point(392, 50)
        Me.Lbl_MBrand.Name = "Lbl_MBrand"
        Me.Lbl_MBrand.Size = New System.Drawing.Size(101, 12)
        Me.Lbl_MBrand.TabIndex = 0
        Me.Lbl_MBrand.Text = "メーカーブランド"
        '
        'Lbl_Kataban
        '
        Me.Lbl_Kataban.AutoSize = True
        Me.Lbl_Kataban.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Kataban.Location = New System.Drawing.Point(6, 50)
        Me.Lbl_Kataban.Name = "Lbl_Kataban"
        Me.Lbl_Kataban.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Kataban.TabIndex = 0
        Me.Lbl_Kataban.Text = "型番"
        '
        'Lbl_Group
        '
        Me.Lbl_Group.AutoSize = True
        Me.Lbl_Group.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Group.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Group.Location = New System.Drawing.Point(208, 24)
        Me.Lbl_Group.Name = "Lbl_Group"
        Me.Lbl_Group.Size = New System.Drawing.Size(57, 12)
        Me.Lbl_Group.TabIndex = 0
        Me.Lbl_Group.Text = "グループ"
        '
        'Gbx_CatalogLst
        '
        Me.Gbx_CatalogLst.BackColor = System.Drawing.Color.Transparent
        Me.Gbx_CatalogLst.Controls.Add(Me.Tbl_Catalog)
        Me.Gbx_CatalogLst.Location = New System.Drawing.Point(13, 153)
        Me.Gbx_CatalogLst.Name = "Gbx_CatalogLst"
        Me.Gbx_CatalogLst.Size = New System.Drawing.Size(991, 190)
        Me.Gbx_CatalogLst.TabIndex = 10
        Me.Gbx_CatalogLst.TabStop = False
        Me.Gbx_CatalogLst.Text = "■登録商品一覧"
        '
        'Tbl_Catalog
        '
        Me.Tbl_Catalog.AllowClipboard = False
        Me.Tbl_Catalog.AllowUserToAddRows = False
        Me.Tbl_Catalog.AllowUserToDeleteRows = False
        Me.Tbl_Catalog.AllowUserToResize = False
        Me.Tbl_Catalog.AllowUserToZoom = False
        Me.Tbl_Catalog.FreezeLeftCellName = "Mrt_JANCd"
        Me.Tbl_Catalog.Location = New System.Drawing.Point(11, 18)
        Me.Tbl_Catalog.MultiSelect = False
        Me.Tbl_Catalog.Name = "Tbl_Catalog"
        Me.Tbl_Catalog.Size = New System.Drawing.Size(968, 166)
        Me.Tbl_Catalog.TabIndex = 11
        Me.Tbl_Catalog.Template = Me.Mrt_DispKataJAN1
        Me.Tbl_Catalog.Text = "GcMultiRow1"
        Me.Tbl_Catalog.ViewMode = GrapeCity.Win.MultiRow.ViewMode.ListBox
        '
        'Gbx_KataOpt
        '
        Me.Gbx_KataOpt.BackColor = System.Drawing.Color.Transparent
        Me.Gbx_KataOpt.Controls.Add(Me.Cmb_NehudaSyubetsu)
        Me.Gbx_KataOpt.Controls.Add(Me.Label5)
        Me.Gbx_KataOpt.Controls.Add(Me.Txt_ToukatuJoken)
        Me.Gbx_KataOpt.Controls.Add(Me.Label4)
        Me.Gbx_KataOpt.Controls.Add(Me.Txt_BuyerCd)
        Me.Gbx_KataOpt.Controls.Add(Me.Txt_StyleMokuhyo)
        Me.Gbx_KataOpt.Controls.Add(Me.Label3)
        Me.Gbx_KataOpt.Controls.Add(Me.Label2)
        Me.Gbx_KataOpt.Controls.Add(Me.Txt_StyleGentanka)
        Me.Gbx_KataOpt.Controls.Add(Me.Label1)
        Me.Gbx_KataOpt.Location = New System.Drawing.Point(13, 349)
        Me.Gbx_KataOpt.Name = "Gbx_KataOpt"
        Me.Gbx_KataOpt.Size = New System.Drawing.Size(991, 45)
        Me.Gbx_KataOpt.TabIndex = 20
        Me.Gbx_KataOpt.TabStop = False
        Me.Gbx_KataOpt.Text = "■型番オプション"
        '
        'Cmb_NehudaSyubetsu
        '
        Me.Cmb_NehudaSyubetsu.FormattingEnabled = True
        Me.Cmb_NehudaSyubetsu.Location = New System.Drawing.Point(786, 18)
        Me.Cmb_NehudaSyubetsu.Name = "Cmb_NehudaSyubetsu"
        Me.Cmb_NehudaSyubetsu.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_NehudaSyubetsu.TabIndex = 25
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(727, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "値札種別"
        '
        'Txt_ToukatuJoken
        '
        Me.Txt_ToukatuJoken.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_ToukatuJoken.Location = New System.Drawing.Point(659, 18)
        Me.Txt_ToukatuJoken.MaxLength = 10
        Me.Txt_ToukatuJoken.Name = "Txt_ToukatuJoken"
        Me.Txt_ToukatuJoken.Size = New System.Drawing.Size(57, 19)
        Me.Txt_ToukatuJoken.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(564, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 12)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "統括条件コード"
        '
        'Txt_BuyerCd
        '
        Me.Txt_BuyerCd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_BuyerCd.Location = New System.Drawing.Point(498, 18)
        Me.Txt_BuyerCd.MaxLength = 4
        Me.Txt_BuyerCd.Name = "Txt_BuyerCd"
        Me.Txt_BuyerCd.Size = New System.Drawing.Size(51, 19)
        Me.Txt_BuyerCd.TabIndex = 23
        '
        'Txt_StyleMokuhyo
        '
        Me.Txt_StyleMokuhyo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_StyleMokuhyo.Location = New System.Drawing.Point(329, 18)
        Me.Txt_StyleMokuhyo.MaxLength = 5
        Me.Txt_StyleMokuhyo.Name = "Txt_StyleMokuhyo"
        Me.Txt_StyleMokuhyo.Size = New System.Drawing.Size(58, 19)
        Me.Txt_StyleMokuhyo.TabIndex = 22
        Me.Txt_StyleMokuhyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(403, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 12)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "バイヤーコード"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(198, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 12)
        Me.Label2.TabIndex = 110
        Me.Label2.Text = "スタイル別目標消化率"
        '
        'Txt_StyleGentanka
        '
        Me.Txt_StyleGentanka.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_StyleGentanka.Location = New System.Drawing.Point(104, 18)
        Me.Txt_StyleGentanka.MaxLength = 11
        Me.Txt_StyleGentanka.Name = "Txt_StyleGentanka"
        Me.Txt_StyleGentanka.Size = New System.Drawing.Size(80, 19)
        Me.Txt_StyleGentanka.TabIndex = 21
        Me.Txt_StyleGentanka.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 12)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "スタイル原単価"
        '
        'Gbx_ProfileLst
        '
        Me.Gbx_ProfileLst.BackColor = System.Drawing.Color.Transparent
        Me.Gbx_ProfileLst.Controls.Add(Me.Btn_Delete)
        Me.Gbx_ProfileLst.Controls.Add(Me.Tbl_Profile)
        Me.Gbx_ProfileLst.Controls.Add(Me.Tbl_InputAll)
        Me.Gbx_ProfileLst.Location = New System.Drawing.Point(13, 400)
        Me.Gbx_ProfileLst.Name = "Gbx_ProfileLst"
        Me.Gbx_ProfileLst.Size = New System.Drawing.Size(991, 252)
        Me.Gbx_ProfileLst.TabIndex = 30
        Me.Gbx_ProfileLst.TabStop = False
        Me.Gbx_ProfileLst.Text = "■小売別商品一覧"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Delete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_Delete.Location = New System.Drawing.Point(926, 103)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(53, 23)
        Me.Btn_Delete.TabIndex = 33
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = False
        '
        'Tbl_Profile
        '
        Me.Tbl_Profile.AllowUserToAddRows = False
        Me.Tbl_Profile.AllowUserToDeleteRows = False
        Me.Tbl_Profile.AllowUserToResize = False
        Me.Tbl_Profile.AllowUserToZoom = False
        Me.Tbl_Profile.FreezeLeftCellName = "Mrc_Hinbetsu"
        Me.Tbl_Profile.Location = New System.Drawing.Point(11, 62)
        Me.Tbl_Profile.MultiSelect = False
        Me.Tbl_Profile.Name = "Tbl_Profile"
        Me.Tbl_Profile.Size = New System.Drawing.Size(909, 182)
        Me.Tbl_Profile.SplitMode = GrapeCity.Win.MultiRow.SplitMode.None
        Me.Tbl_Profile.TabIndex = 32
        Me.Tbl_Profile.Template = Me.Mrt_InputProfileTemplate
        '
        'Tbl_InputAll
        '
        Me.Tbl_InputAll.AllowUserToAddRows = False
        Me.Tbl_InputAll.AllowUserToDeleteRows = False
        Me.Tbl_InputAll.AllowUserToResize = False
        Me.Tbl_InputAll.FreezeLeftCellName = "Mht_Hinbetsu"
        Me.Tbl_InputAll.Location = New System.Drawing.Point(11, 17)
        Me.Tbl_InputAll.Name = "Tbl_InputAll"
        Me.Tbl_InputAll.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Tbl_InputAll.Size = New System.Drawing.Size(892, 46)
        Me.Tbl_InputAll.SplitMode = GrapeCity.Win.MultiRow.SplitMode.None
        Me.Tbl_InputAll.TabIndex = 31
        Me.Tbl_InputAll.Template = Me.Mrt_InputAll1
        '
        'Btn_Decision
        '
        Me.Btn_Decision.Location = New System.Drawing.Point(916, 663)
        Me.Btn_Decision.Name = "Btn_Decision"
        Me.Btn_Decision.Size = New System.Drawing.Size(76, 23)
        Me.Btn_Decision.TabIndex = 50
        Me.Btn_Decision.Text = "確定"
        Me.Btn_Decision.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 698)
        Me.Controls.Add(Me.Gbx_KataOpt)
        Me.Controls.Add(Me.Btn_Decision)
        Me.Controls.Add(Me.Gbx_CatalogLst)
        Me.Controls.Add(Me.Gbx_ProfileLst)
        Me.Controls.Add(Me.Gbx_SearchCatalog)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Gbx_SearchCatalog, 0)
        Me.Controls.SetChildIndex(Me.Gbx_ProfileLst, 0)
        Me.Controls.SetChildIndex(Me.Gbx_CatalogLst, 0)
        Me.Controls.SetChildIndex(Me.Btn_Decision, 0)
        Me.Controls.SetChildIndex(Me.Gbx_KataOpt, 0)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Gbx_SearchCatalog.ResumeLayout(False)
        Me.Gbx_SearchCatalog.PerformLayout()
        Me.Gbx_CatalogLst.ResumeLayout(False)
        Me.Gbx_KataOpt.ResumeLayout(False)
        Me.Gbx_KataOpt.PerformLayout()
        Me.Gbx_ProfileLst.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Gbx_SearchCatalog As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_TKataban As System.Windows.Forms.TextBox
    Friend WithEvents Txt_FKataban As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Group As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Kara As System.Windows.Forms.Label
    Friend WithEvents Lbl_MBrand As System.Windows.Forms.Label
    Friend WithEvents Lbl_Kataban As System.Windows.Forms.Label
    Friend WithEvents Lbl_Group As System.Windows.Forms.Label
    Friend WithEvents Txt_MBrand As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Color As System.Windows.Forms.Label
    Friend WithEvents Cmb_Color As OBDATEC.UserControll.Cmb_Color
    Friend WithEvents Lbl_Size As System.Windows.Forms.Label
    Friend WithEvents Cmb_Size As OBDATEC.UserControll.Cmb_Size
    Friend WithEvents Btn_SearchCatalog As System.Windows.Forms.Button
    Friend WithEvents Btn_TenpoSelect As System.Windows.Forms.Button
    Friend WithEvents Gbx_CatalogLst As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Company As System.Windows.Forms.Label
    Friend WithEvents Cmb_Depart As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Gbx_ProfileLst As System.Windows.Forms.GroupBox
    Friend WithEvents Tbl_Profile As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Mrt_InputProfileTemplate As Mrt_InputProfile
    Friend WithEvents Btn_Decision As System.Windows.Forms.Button
    Friend WithEvents Tbl_InputAll As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Mrt_InputAll1 As OBDATEC.GV.M20110.Mrt_InputAll
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
    Friend WithEvents Mrt_DispKataJAN1 As OBDATEC.GV.M20110.Mrt_DispKataJAN
    Friend WithEvents Tbl_Catalog As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Gbx_KataOpt As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_StyleGentanka As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txt_StyleMokuhyo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_BuyerCd As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_ToukatuJoken As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Cmb_NehudaSyubetsu As OBDATEC.UserControll.Cmb_NehudaSyubetsu
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Btn_GroupSelect As System.Windows.Forms.Button

End Class
