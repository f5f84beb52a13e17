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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Gbx_Search = New System.Windows.Forms.GroupBox
        Me.Lbl_Company = New System.Windows.Forms.Label
        Me.Cmb_Depart = New OBDATEC.UserControll.Cmb_Company
        Me.Lbl_Group = New System.Windows.Forms.Label
        Me.Txt_Group = New System.Windows.Forms.TextBox
        Me.Btn_GroupSelect = New System.Windows.Forms.Button
        Me.Lbl_Kataban = New System.Windows.Forms.Label
        Me.Txt_FKataban = New System.Windows.Forms.TextBox
        Me.Lbl_Kara = New System.Windows.Forms.Label
        Me.Txt_TKataban = New System.Windows.Forms.TextBox
        Me.Lbl_MBrand = New System.Windows.Forms.Label
        Me.Txt_MBrand = New System.Windows.Forms.TextBox
        Me.Btn_Search = New System.Windows.Forms.Button
        Me.Lbl_Color = New System.Windows.Forms.Label
        Me.Cmb_Color = New OBDATEC.UserControll.Cmb_Color
        Me.Lbl_Size = New System.Windows.Forms.Label
        Me.Cmb_Size = New OBDATEC.UserControll.Cmb_Size
        Me.Lbl_Baika = New System.Windows.Forms.Label
        Me.Txt_Baika = New System.Windows.Forms.TextBox
        Me.Tbl_InputAll = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.Tbl_Catalog = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.Btn_TenpoSelect = New System.Windows.Forms.Button
        Me.Tbl_Profile = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.Btn_Decision = New System.Windows.Forms.Button
        Me.Gbx_Search.SuspendLayout()
        Me.SuspendLayout()
        '
        'Gbx_Search
        '
        Me.Gbx_Search.Controls.Add(Me.Lbl_Company)
        Me.Gbx_Search.Controls.Add(Me.Cmb_Depart)
        Me.Gbx_Search.Controls.Add(Me.Lbl_Group)
        Me.Gbx_Search.Controls.Add(Me.Txt_Group)
        Me.Gbx_Search.Controls.Add(Me.Btn_GroupSelect)
        Me.Gbx_Search.Controls.Add(Me.Lbl_Kataban)
        Me.Gbx_Search.Controls.Add(Me.Txt_FKataban)
        Me.Gbx_Search.Controls.Add(Me.Lbl_Kara)
        Me.Gbx_Search.Controls.Add(Me.Txt_TKataban)
        Me.Gbx_Search.Controls.Add(Me.Lbl_MBrand)
        Me.Gbx_Search.Controls.Add(Me.Txt_MBrand)
        Me.Gbx_Search.Controls.Add(Me.Btn_Search)
        Me.Gbx_Search.Controls.Add(Me.Lbl_Color)
        Me.Gbx_Search.Controls.Add(Me.Cmb_Color)
        Me.Gbx_Search.Controls.Add(Me.Lbl_Size)
        Me.Gbx_Search.Controls.Add(Me.Cmb_Size)
        Me.Gbx_Search.Controls.Add(Me.Lbl_Baika)
        Me.Gbx_Search.Controls.Add(Me.Txt_Baika)
        Me.Gbx_Search.Location = New System.Drawing.Point(8, 8)
        Me.Gbx_Search.Name = "Gbx_Search"
        Me.Gbx_Search.Size = New System.Drawing.Size(984, 76)
        Me.Gbx_Search.TabIndex = 0
        Me.Gbx_Search.TabStop = False
        Me.Gbx_Search.Text = "■登録商品検索条件"
        '
        'Lbl_Company
        '
        Me.Lbl_Company.Location = New System.Drawing.Point(8, 22)
        Me.Lbl_Company.Name = "Lbl_Company"
        Me.Lbl_Company.Size = New System.Drawing.Size(36, 18)
        Me.Lbl_Company.Text = "小売"
        '
        'Cmb_Depart
        '
        Me.Cmb_Depart.Location = New System.Drawing.Point(46, 19)
        Me.Cmb_Depart.Name = "Cmb_Depart"
        Me.Cmb_Depart.Size = New System.Drawing.Size(140, 20)
        Me.Cmb_Depart.TabIndex = 1
        '
        'Lbl_Group
        '
        Me.Lbl_Group.Location = New System.Drawing.Point(196, 22)
        Me.Lbl_Group.Name = "Lbl_Group"
        Me.Lbl_Group.Size = New System.Drawing.Size(52, 18)
        Me.Lbl_Group.Text = "グループ"
        '
        'Txt_Group
        '
        Me.Txt_Group.Location = New System.Drawing.Point(250, 19)
        Me.Txt_Group.MaxLength = 6
        Me.Txt_Group.Name = "Txt_Group"
        Me.Txt_Group.Size = New System.Drawing.Size(60, 19)
        Me.Txt_Group.TabIndex = 2
        '
        'Btn_GroupSelect
        '
        Me.Btn_GroupSelect.Location = New System.Drawing.Point(312, 17)
        Me.Btn_GroupSelect.Name = "Btn_GroupSelect"
        Me.Btn_GroupSelect.Size = New System.Drawing.Size(44, 23)
        Me.Btn_GroupSelect.TabIndex = 3
        Me.Btn_GroupSelect.Text = "選択"
        '
        'Lbl_Kataban
        '
        Me.Lbl_Kataban.Location = New System.Drawing.Point(366, 22)
        Me.Lbl_Kataban.Name = "Lbl_Kataban"
        Me.Lbl_Kataban.Size = New System.Drawing.Size(36, 18)
        Me.Lbl_Kataban.Text = "型番"
        '
        'Txt_FKataban
        '
        Me.Txt_FKataban.Location = New System.Drawing.Point(404, 19)
        Me.Txt_FKataban.Name = "Txt_FKataban"
        Me.Txt_FKataban.Size = New System.Drawing.Size(110, 19)
        Me.Txt_FKataban.TabIndex = 4
        '
        'Lbl_Kara
        '
        Me.Lbl_Kara.Location = New System.Drawing.Point(516, 22)
        Me.Lbl_Kara.Name = "Lbl_Kara"
        Me.Lbl_Kara.Size = New System.Drawing.Size(18, 18)
        Me.Lbl_Kara.Text = "～"
        '
        'Txt_TKataban
        '
        Me.Txt_TKataban.Location = New System.Drawing.Point(536, 19)
        Me.Txt_TKataban.Name = "Txt_TKataban"
        Me.Txt_TKataban.Size = New System.Drawing.Size(110, 19)
        Me.Txt_TKataban.TabIndex = 5
        '
        'Lbl_MBrand
        '
        Me.Lbl_MBrand.Location = New System.Drawing.Point(656, 22)
        Me.Lbl_MBrand.Name = "Lbl_MBrand"
        Me.Lbl_MBrand.Size = New System.Drawing.Size(96, 18)
        Me.Lbl_MBrand.Text = "メーカーブランド"
        '
        'Txt_MBrand
        '
        Me.Txt_MBrand.Location = New System.Drawing.Point(754, 19)
        Me.Txt_MBrand.Name = "Txt_MBrand"
        Me.Txt_MBrand.Size = New System.Drawing.Size(120, 19)
        Me.Txt_MBrand.TabIndex = 6
        '
        'Btn_Search
        '
        Me.Btn_Search.Location = New System.Drawing.Point(900, 17)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Search.TabIndex = 10
        Me.Btn_Search.Text = "検索"
        '
        'Lbl_Color
        '
        Me.Lbl_Color.Location = New System.Drawing.Point(8, 49)
        Me.Lbl_Color.Name = "Lbl_Color"
        Me.Lbl_Color.Size = New System.Drawing.Size(36, 18)
        Me.Lbl_Color.Text = "カラー"
        '
        'Cmb_Color
        '
        Me.Cmb_Color.Location = New System.Drawing.Point(46, 46)
        Me.Cmb_Color.Name = "Cmb_Color"
        Me.Cmb_Color.Size = New System.Drawing.Size(140, 20)
        Me.Cmb_Color.TabIndex = 7
        '
        'Lbl_Size
        '
        Me.Lbl_Size.Location = New System.Drawing.Point(196, 49)
        Me.Lbl_Size.Name = "Lbl_Size"
        Me.Lbl_Size.Size = New System.Drawing.Size(52, 18)
        Me.Lbl_Size.Text = "サイズ"
        '
        'Cmb_Size
        '
        Me.Cmb_Size.Location = New System.Drawing.Point(250, 46)
        Me.Cmb_Size.Name = "Cmb_Size"
        Me.Cmb_Size.Size = New System.Drawing.Size(106, 20)
        Me.Cmb_Size.TabIndex = 8
        '
        'Lbl_Baika
        '
        Me.Lbl_Baika.Location = New System.Drawing.Point(366, 49)
        Me.Lbl_Baika.Name = "Lbl_Baika"
        Me.Lbl_Baika.Size = New System.Drawing.Size(36, 18)
        Me.Lbl_Baika.Text = "売価"
        '
        'Txt_Baika
        '
        Me.Txt_Baika.Location = New System.Drawing.Point(404, 46)
        Me.Txt_Baika.Name = "Txt_Baika"
        Me.Txt_Baika.Size = New System.Drawing.Size(110, 19)
        Me.Txt_Baika.TabIndex = 9
        '
        'Tbl_Catalog
        '
        Me.Tbl_Catalog.Location = New System.Drawing.Point(8, 90)
        Me.Tbl_Catalog.Name = "Tbl_Catalog"
        Me.Tbl_Catalog.Size = New System.Drawing.Size(984, 176)
        Me.Tbl_Catalog.TabIndex = 8
        Me.Tbl_Catalog.Template = New Mrt_DispKataJAN
        Me.Tbl_Catalog.AllowUserToAddRows = False
        '
        'Btn_TenpoSelect
        '
        Me.Btn_TenpoSelect.Location = New System.Drawing.Point(8, 272)
        Me.Btn_TenpoSelect.Name = "Btn_TenpoSelect"
        Me.Btn_TenpoSelect.Size = New System.Drawing.Size(90, 23)
        Me.Btn_TenpoSelect.TabIndex = 9
        Me.Btn_TenpoSelect.Text = "店舗選択"
        '
        'Tbl_InputAll
        '
        Me.Tbl_InputAll.Location = New System.Drawing.Point(8, 300)
        Me.Tbl_InputAll.Name = "Tbl_InputAll"
        Me.Tbl_InputAll.Size = New System.Drawing.Size(984, 46)
        Me.Tbl_InputAll.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Tbl_InputAll.Template = New Mrt_InputAll
        Me.Tbl_InputAll.AllowUserToAddRows = False
        Me.Tbl_InputAll.TabIndex = 10
        '
        'Tbl_Profile
        '
        Me.Tbl_Profile.Location = New System.Drawing.Point(8, 348)
        Me.Tbl_Profile.Name = "Tbl_Profile"
        Me.Tbl_Profile.Size = New System.Drawing.Size(984, 222)
        Me.Tbl_Profile.TabIndex = 10
        Me.Tbl_Profile.Template = New Mrt_InputProfile
        Me.Tbl_Profile.AllowUserToAddRows = False
        '
        'Btn_Decision
        '
        Me.Btn_Decision.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Decision.Location = New System.Drawing.Point(806, 580)
        Me.Btn_Decision.Name = "Btn_Decision"
        Me.Btn_Decision.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Decision.TabIndex = 11
        Me.Btn_Decision.Text = "確定"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 620)
        Me.Controls.Add(Me.Gbx_Search)
        Me.Controls.Add(Me.Tbl_Catalog)
        Me.Controls.Add(Me.Btn_TenpoSelect)
        Me.Controls.Add(Me.Tbl_InputAll)
        Me.Controls.Add(Me.Tbl_Profile)
        Me.Controls.Add(Me.Btn_Decision)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Btn_Close.Location = New System.Drawing.Point(902, 580)
        Me.Btn_Close.Size = New System.Drawing.Size(90, 30)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Gbx_Search.ResumeLayout(False)
        Me.Gbx_Search.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Gbx_Search As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Company As System.Windows.Forms.Label
    Friend WithEvents Cmb_Depart As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Lbl_Group As System.Windows.Forms.Label
    Friend WithEvents Txt_Group As System.Windows.Forms.TextBox
    Friend WithEvents Btn_GroupSelect As System.Windows.Forms.Button
    Friend WithEvents Lbl_Kataban As System.Windows.Forms.Label
    Friend WithEvents Txt_FKataban As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Kara As System.Windows.Forms.Label
    Friend WithEvents Txt_TKataban As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_MBrand As System.Windows.Forms.Label
    Friend WithEvents Txt_MBrand As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Lbl_Color As System.Windows.Forms.Label
    Friend WithEvents Cmb_Color As OBDATEC.UserControll.Cmb_Color
    Friend WithEvents Lbl_Size As System.Windows.Forms.Label
    Friend WithEvents Cmb_Size As OBDATEC.UserControll.Cmb_Size
    Friend WithEvents Lbl_Baika As System.Windows.Forms.Label
    Friend WithEvents Txt_Baika As System.Windows.Forms.TextBox
    Friend WithEvents Tbl_InputAll As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Tbl_Catalog As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_TenpoSelect As System.Windows.Forms.Button
    Friend WithEvents Tbl_Profile As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_Decision As System.Windows.Forms.Button
End Class
