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
        Me.Lbl_Company = New System.Windows.Forms.Label
        Me.Cmb_CompanyCd = New OBDATEC.UserControll.Cmb_Company
        Me.Lbl_Jokyo = New System.Windows.Forms.Label
        Me.Cmb_Jokyo = New System.Windows.Forms.ComboBox
        Me.Lbl_Group = New System.Windows.Forms.Label
        Me.Txt_GroupCd = New System.Windows.Forms.TextBox
        Me.Lbl_Kataban = New System.Windows.Forms.Label
        Me.Txt_FKatabanCd = New System.Windows.Forms.TextBox
        Me.Lbl_Kara1 = New System.Windows.Forms.Label
        Me.Txt_TKatabanCd = New System.Windows.Forms.TextBox
        Me.Lbl_MBrand = New System.Windows.Forms.Label
        Me.Txt_MBrand = New System.Windows.Forms.TextBox
        Me.Lbl_Tourokubi = New System.Windows.Forms.Label
        Me.Txt_FTourokubi = New System.Windows.Forms.TextBox
        Me.Lbl_Kara2 = New System.Windows.Forms.Label
        Me.Txt_TTourokubi = New System.Windows.Forms.TextBox
        Me.Lbl_Yukobi = New System.Windows.Forms.Label
        Me.Txt_FYukobi = New System.Windows.Forms.TextBox
        Me.Lbl_Kara3 = New System.Windows.Forms.Label
        Me.Txt_TYukobi = New System.Windows.Forms.TextBox
        Me.Btn_Search = New System.Windows.Forms.Button
        Me.Btn_CSV = New System.Windows.Forms.Button
        Me.Lbl_Tenpo = New System.Windows.Forms.Label
        Me.Tenpo = New OBDATEC.UserControll.Uco_TenpoList
        Me.Tbl_Profile = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.Lbl_Change = New System.Windows.Forms.Label
        Me.Lbl_Bef = New System.Windows.Forms.Label
        Me.Cmb_BHinbetsu = New System.Windows.Forms.ComboBox
        Me.Cmb_BHSyohin = New System.Windows.Forms.ComboBox
        Me.Cmb_BTrjk = New System.Windows.Forms.ComboBox
        Me.Lbl_Af = New System.Windows.Forms.Label
        Me.Cmb_AHinbetsu = New System.Windows.Forms.ComboBox
        Me.Cmb_AHSyohin = New System.Windows.Forms.ComboBox
        Me.Cmb_ATrjk = New System.Windows.Forms.ComboBox
        Me.Lbl_AYukobi = New System.Windows.Forms.Label
        Me.Txt_AYukobi = New System.Windows.Forms.TextBox
        Me.Btn_ChangeCd = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Lbl_Company
        '
        Me.Lbl_Company.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_Company.Name = "Lbl_Company"
        Me.Lbl_Company.Size = New System.Drawing.Size(40, 18)
        Me.Lbl_Company.TabIndex = 0
        Me.Lbl_Company.Text = "小売"
        '
        'Cmb_CompanyCd
        '
        Me.Cmb_CompanyCd.Location = New System.Drawing.Point(50, 9)
        Me.Cmb_CompanyCd.Name = "Cmb_CompanyCd"
        Me.Cmb_CompanyCd.Size = New System.Drawing.Size(150, 20)
        Me.Cmb_CompanyCd.TabIndex = 1
        '
        'Lbl_Jokyo
        '
        Me.Lbl_Jokyo.Location = New System.Drawing.Point(210, 12)
        Me.Lbl_Jokyo.Name = "Lbl_Jokyo"
        Me.Lbl_Jokyo.Size = New System.Drawing.Size(36, 18)
        Me.Lbl_Jokyo.TabIndex = 2
        Me.Lbl_Jokyo.Text = "状況"
        '
        'Cmb_Jokyo
        '
        Me.Cmb_Jokyo.Location = New System.Drawing.Point(248, 9)
        Me.Cmb_Jokyo.Name = "Cmb_Jokyo"
        Me.Cmb_Jokyo.Size = New System.Drawing.Size(90, 20)
        Me.Cmb_Jokyo.TabIndex = 3
        Me.Cmb_Jokyo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Lbl_Group
        '
        Me.Lbl_Group.Location = New System.Drawing.Point(348, 12)
        Me.Lbl_Group.Name = "Lbl_Group"
        Me.Lbl_Group.Size = New System.Drawing.Size(52, 18)
        Me.Lbl_Group.TabIndex = 4
        Me.Lbl_Group.Text = "グループ"
        '
        'Txt_GroupCd
        '
        Me.Txt_GroupCd.Location = New System.Drawing.Point(402, 9)
        Me.Txt_GroupCd.Name = "Txt_GroupCd"
        Me.Txt_GroupCd.Size = New System.Drawing.Size(60, 19)
        Me.Txt_GroupCd.TabIndex = 5
        '
        'Lbl_Kataban
        '
        Me.Lbl_Kataban.Location = New System.Drawing.Point(472, 12)
        Me.Lbl_Kataban.Name = "Lbl_Kataban"
        Me.Lbl_Kataban.Size = New System.Drawing.Size(36, 18)
        Me.Lbl_Kataban.TabIndex = 6
        Me.Lbl_Kataban.Text = "型番"
        '
        'Txt_FKatabanCd
        '
        Me.Txt_FKatabanCd.Location = New System.Drawing.Point(510, 9)
        Me.Txt_FKatabanCd.Name = "Txt_FKatabanCd"
        Me.Txt_FKatabanCd.Size = New System.Drawing.Size(100, 19)
        Me.Txt_FKatabanCd.TabIndex = 7
        '
        'Lbl_Kara1
        '
        Me.Lbl_Kara1.Location = New System.Drawing.Point(612, 12)
        Me.Lbl_Kara1.Name = "Lbl_Kara1"
        Me.Lbl_Kara1.Size = New System.Drawing.Size(18, 18)
        Me.Lbl_Kara1.TabIndex = 8
        Me.Lbl_Kara1.Text = "～"
        '
        'Txt_TKatabanCd
        '
        Me.Txt_TKatabanCd.Location = New System.Drawing.Point(632, 9)
        Me.Txt_TKatabanCd.Name = "Txt_TKatabanCd"
        Me.Txt_TKatabanCd.Size = New System.Drawing.Size(100, 19)
        Me.Txt_TKatabanCd.TabIndex = 9
        '
        'Lbl_MBrand
        '
        Me.Lbl_MBrand.Location = New System.Drawing.Point(742, 12)
        Me.Lbl_MBrand.Name = "Lbl_MBrand"
        Me.Lbl_MBrand.Size = New System.Drawing.Size(96, 18)
        Me.Lbl_MBrand.TabIndex = 10
        Me.Lbl_MBrand.Text = "メーカーブランド"
        '
        'Txt_MBrand
        '
        Me.Txt_MBrand.Location = New System.Drawing.Point(840, 9)
        Me.Txt_MBrand.Name = "Txt_MBrand"
        Me.Txt_MBrand.Size = New System.Drawing.Size(110, 19)
        Me.Txt_MBrand.TabIndex = 11
        '
        'Lbl_Tourokubi
        '
        Me.Lbl_Tourokubi.Location = New System.Drawing.Point(8, 40)
        Me.Lbl_Tourokubi.Name = "Lbl_Tourokubi"
        Me.Lbl_Tourokubi.Size = New System.Drawing.Size(80, 18)
        Me.Lbl_Tourokubi.TabIndex = 12
        Me.Lbl_Tourokubi.Text = "登録対象日"
        '
        'Txt_FTourokubi
        '
        Me.Txt_FTourokubi.Location = New System.Drawing.Point(90, 37)
        Me.Txt_FTourokubi.Name = "Txt_FTourokubi"
        Me.Txt_FTourokubi.Size = New System.Drawing.Size(80, 19)
        Me.Txt_FTourokubi.TabIndex = 13
        '
        'Lbl_Kara2
        '
        Me.Lbl_Kara2.Location = New System.Drawing.Point(172, 40)
        Me.Lbl_Kara2.Name = "Lbl_Kara2"
        Me.Lbl_Kara2.Size = New System.Drawing.Size(18, 18)
        Me.Lbl_Kara2.TabIndex = 14
        Me.Lbl_Kara2.Text = "～"
        '
        'Txt_TTourokubi
        '
        Me.Txt_TTourokubi.Location = New System.Drawing.Point(192, 37)
        Me.Txt_TTourokubi.Name = "Txt_TTourokubi"
        Me.Txt_TTourokubi.Size = New System.Drawing.Size(80, 19)
        Me.Txt_TTourokubi.TabIndex = 15
        '
        'Lbl_Yukobi
        '
        Me.Lbl_Yukobi.Location = New System.Drawing.Point(284, 40)
        Me.Lbl_Yukobi.Name = "Lbl_Yukobi"
        Me.Lbl_Yukobi.Size = New System.Drawing.Size(48, 18)
        Me.Lbl_Yukobi.TabIndex = 16
        Me.Lbl_Yukobi.Text = "有効日"
        '
        'Txt_FYukobi
        '
        Me.Txt_FYukobi.Location = New System.Drawing.Point(334, 37)
        Me.Txt_FYukobi.Name = "Txt_FYukobi"
        Me.Txt_FYukobi.Size = New System.Drawing.Size(80, 19)
        Me.Txt_FYukobi.TabIndex = 17
        '
        'Lbl_Kara3
        '
        Me.Lbl_Kara3.Location = New System.Drawing.Point(416, 40)
        Me.Lbl_Kara3.Name = "Lbl_Kara3"
        Me.Lbl_Kara3.Size = New System.Drawing.Size(18, 18)
        Me.Lbl_Kara3.TabIndex = 18
        Me.Lbl_Kara3.Text = "～"
        '
        'Txt_TYukobi
        '
        Me.Txt_TYukobi.Location = New System.Drawing.Point(436, 37)
        Me.Txt_TYukobi.Name = "Txt_TYukobi"
        Me.Txt_TYukobi.Size = New System.Drawing.Size(80, 19)
        Me.Txt_TYukobi.TabIndex = 19
        '
        'Btn_Search
        '
        Me.Btn_Search.Location = New System.Drawing.Point(830, 35)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Search.TabIndex = 20
        Me.Btn_Search.Text = "検索"
        '
        'Btn_CSV
        '
        Me.Btn_CSV.Location = New System.Drawing.Point(910, 35)
        Me.Btn_CSV.Name = "Btn_CSV"
        Me.Btn_CSV.Size = New System.Drawing.Size(75, 23)
        Me.Btn_CSV.TabIndex = 21
        Me.Btn_CSV.Text = "CSV出力"
        '
        'Lbl_Tenpo
        '
        Me.Lbl_Tenpo.Location = New System.Drawing.Point(8, 66)
        Me.Lbl_Tenpo.Name = "Lbl_Tenpo"
        Me.Lbl_Tenpo.Size = New System.Drawing.Size(40, 18)
        Me.Lbl_Tenpo.TabIndex = 22
        Me.Lbl_Tenpo.Text = "店舗"
        '
        'Tenpo
        '
        Me.Tenpo.Location = New System.Drawing.Point(50, 64)
        Me.Tenpo.Name = "Tenpo"
        Me.Tenpo.Size = New System.Drawing.Size(940, 60)
        Me.Tenpo.TabIndex = 23
        '
        'Tbl_Profile
        '
        Me.Tbl_Profile.Location = New System.Drawing.Point(8, 130)
        Me.Tbl_Profile.Name = "Tbl_Profile"
        Me.Tbl_Profile.Size = New System.Drawing.Size(984, 360)
        Me.Tbl_Profile.TabIndex = 24
        Me.Tbl_Profile.Template = New tplProfileList
        Me.Tbl_Profile.AllowUserToAddRows = False
        '
        'Lbl_Change
        '
        Me.Lbl_Change.Location = New System.Drawing.Point(8, 500)
        Me.Lbl_Change.Name = "Lbl_Change"
        Me.Lbl_Change.Size = New System.Drawing.Size(120, 18)
        Me.Lbl_Change.TabIndex = 25
        Me.Lbl_Change.Text = "■コード変換"
        '
        'Lbl_Bef
        '
        Me.Lbl_Bef.Location = New System.Drawing.Point(8, 527)
        Me.Lbl_Bef.Name = "Lbl_Bef"
        Me.Lbl_Bef.Size = New System.Drawing.Size(48, 18)
        Me.Lbl_Bef.TabIndex = 26
        Me.Lbl_Bef.Text = "変換前"
        '
        'Cmb_BHinbetsu
        '
        Me.Cmb_BHinbetsu.Location = New System.Drawing.Point(60, 524)
        Me.Cmb_BHinbetsu.Name = "Cmb_BHinbetsu"
        Me.Cmb_BHinbetsu.Size = New System.Drawing.Size(90, 20)
        Me.Cmb_BHinbetsu.TabIndex = 27
        '
        'Cmb_BHSyohin
        '
        Me.Cmb_BHSyohin.Location = New System.Drawing.Point(156, 524)
        Me.Cmb_BHSyohin.Name = "Cmb_BHSyohin"
        Me.Cmb_BHSyohin.Size = New System.Drawing.Size(120, 20)
        Me.Cmb_BHSyohin.TabIndex = 28
        '
        'Cmb_BTrjk
        '
        Me.Cmb_BTrjk.Location = New System.Drawing.Point(282, 524)
        Me.Cmb_BTrjk.Name = "Cmb_BTrjk"
        Me.Cmb_BTrjk.Size = New System.Drawing.Size(90, 20)
        Me.Cmb_BTrjk.TabIndex = 29
        '
        'Lbl_Af
        '
        Me.Lbl_Af.Location = New System.Drawing.Point(8, 553)
        Me.Lbl_Af.Name = "Lbl_Af"
        Me.Lbl_Af.Size = New System.Drawing.Size(48, 18)
        Me.Lbl_Af.TabIndex = 30
        Me.Lbl_Af.Text = "変換後"
        '
        'Cmb_AHinbetsu
        '
        Me.Cmb_AHinbetsu.Location = New System.Drawing.Point(60, 550)
        Me.Cmb_AHinbetsu.Name = "Cmb_AHinbetsu"
        Me.Cmb_AHinbetsu.Size = New System.Drawing.Size(90, 20)
        Me.Cmb_AHinbetsu.TabIndex = 31
        '
        'Cmb_AHSyohin
        '
        Me.Cmb_AHSyohin.Location = New System.Drawing.Point(156, 550)
        Me.Cmb_AHSyohin.Name = "Cmb_AHSyohin"
        Me.Cmb_AHSyohin.Size = New System.Drawing.Size(120, 20)
        Me.Cmb_AHSyohin.TabIndex = 32
        '
        'Cmb_ATrjk
        '
        Me.Cmb_ATrjk.Location = New System.Drawing.Point(282, 550)
        Me.Cmb_ATrjk.Name = "Cmb_ATrjk"
        Me.Cmb_ATrjk.Size = New System.Drawing.Size(90, 20)
        Me.Cmb_ATrjk.TabIndex = 33
        '
        'Lbl_AYukobi
        '
        Me.Lbl_AYukobi.Location = New System.Drawing.Point(380, 553)
        Me.Lbl_AYukobi.Name = "Lbl_AYukobi"
        Me.Lbl_AYukobi.Size = New System.Drawing.Size(60, 18)
        Me.Lbl_AYukobi.TabIndex = 34
        Me.Lbl_AYukobi.Text = "新有効日"
        '
        'Txt_AYukobi
        '
        Me.Txt_AYukobi.Location = New System.Drawing.Point(442, 550)
        Me.Txt_AYukobi.Name = "Txt_AYukobi"
        Me.Txt_AYukobi.Size = New System.Drawing.Size(80, 19)
        Me.Txt_AYukobi.TabIndex = 35
        '
        'Btn_ChangeCd
        '
        Me.Btn_ChangeCd.Location = New System.Drawing.Point(530, 548)
        Me.Btn_ChangeCd.Name = "Btn_ChangeCd"
        Me.Btn_ChangeCd.Size = New System.Drawing.Size(90, 23)
        Me.Btn_ChangeCd.TabIndex = 36
        Me.Btn_ChangeCd.Text = "コード変換"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 620)
        Me.Controls.Add(Me.Lbl_Company)
        Me.Controls.Add(Me.Cmb_CompanyCd)
        Me.Controls.Add(Me.Lbl_Jokyo)
        Me.Controls.Add(Me.Cmb_Jokyo)
        Me.Controls.Add(Me.Lbl_Group)
        Me.Controls.Add(Me.Txt_GroupCd)
        Me.Controls.Add(Me.Lbl_Kataban)
        Me.Controls.Add(Me.Txt_FKatabanCd)
        Me.Controls.Add(Me.Lbl_Kara1)
        Me.Controls.Add(Me.Txt_TKatabanCd)
        Me.Controls.Add(Me.Lbl_MBrand)
        Me.Controls.Add(Me.Txt_MBrand)
        Me.Controls.Add(Me.Lbl_Tourokubi)
        Me.Controls.Add(Me.Txt_FTourokubi)
        Me.Controls.Add(Me.Lbl_Kara2)
        Me.Controls.Add(Me.Txt_TTourokubi)
        Me.Controls.Add(Me.Lbl_Yukobi)
        Me.Controls.Add(Me.Txt_FYukobi)
        Me.Controls.Add(Me.Lbl_Kara3)
        Me.Controls.Add(Me.Txt_TYukobi)
        Me.Controls.Add(Me.Btn_Search)
        Me.Controls.Add(Me.Btn_CSV)
        Me.Controls.Add(Me.Lbl_Tenpo)
        Me.Controls.Add(Me.Tenpo)
        Me.Controls.Add(Me.Tbl_Profile)
        Me.Controls.Add(Me.Lbl_Change)
        Me.Controls.Add(Me.Lbl_Bef)
        Me.Controls.Add(Me.Cmb_BHinbetsu)
        Me.Controls.Add(Me.Cmb_BHSyohin)
        Me.Controls.Add(Me.Cmb_BTrjk)
        Me.Controls.Add(Me.Lbl_Af)
        Me.Controls.Add(Me.Cmb_AHinbetsu)
        Me.Controls.Add(Me.Cmb_AHSyohin)
        Me.Controls.Add(Me.Cmb_ATrjk)
        Me.Controls.Add(Me.Lbl_AYukobi)
        Me.Controls.Add(Me.Txt_AYukobi)
        Me.Controls.Add(Me.Btn_ChangeCd)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Btn_Close.Location = New System.Drawing.Point(902, 580)
        Me.Btn_Close.Size = New System.Drawing.Size(90, 30)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Company As System.Windows.Forms.Label
    Friend WithEvents Cmb_CompanyCd As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Lbl_Jokyo As System.Windows.Forms.Label
    Friend WithEvents Cmb_Jokyo As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Group As System.Windows.Forms.Label
    Friend WithEvents Txt_GroupCd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Kataban As System.Windows.Forms.Label
    Friend WithEvents Txt_FKatabanCd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Kara1 As System.Windows.Forms.Label
    Friend WithEvents Txt_TKatabanCd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_MBrand As System.Windows.Forms.Label
    Friend WithEvents Txt_MBrand As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tourokubi As System.Windows.Forms.Label
    Friend WithEvents Txt_FTourokubi As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Kara2 As System.Windows.Forms.Label
    Friend WithEvents Txt_TTourokubi As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Yukobi As System.Windows.Forms.Label
    Friend WithEvents Txt_FYukobi As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Kara3 As System.Windows.Forms.Label
    Friend WithEvents Txt_TYukobi As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Btn_CSV As System.Windows.Forms.Button
    Friend WithEvents Lbl_Tenpo As System.Windows.Forms.Label
    Friend WithEvents Tenpo As OBDATEC.UserControll.Uco_TenpoList
    Friend WithEvents Tbl_Profile As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Lbl_Change As System.Windows.Forms.Label
    Friend WithEvents Lbl_Bef As System.Windows.Forms.Label
    Friend WithEvents Cmb_BHinbetsu As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_BHSyohin As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_BTrjk As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Af As System.Windows.Forms.Label
    Friend WithEvents Cmb_AHinbetsu As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_AHSyohin As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_ATrjk As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_AYukobi As System.Windows.Forms.Label
    Friend WithEvents Txt_AYukobi As System.Windows.Forms.TextBox
    Friend WithEvents Btn_ChangeCd As System.Windows.Forms.Button
End Class
