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

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Lbl_Group = New System.Windows.Forms.Label()
        Me.Txt_Group = New System.Windows.Forms.TextBox()
        Me.Lbl_KatabanCd = New System.Windows.Forms.Label()
        Me.Txt_KatabanCd = New System.Windows.Forms.TextBox()
        Me.Lbl_SyohinN = New System.Windows.Forms.Label()
        Me.Txt_SyohinN = New System.Windows.Forms.TextBox()
        Me.Lbl_ZeiKbn = New System.Windows.Forms.Label()
        Me.Cmb_ZeiKbn = New OBDATEC.UserControll.Cmb_Zeikbun()
        Me.Lbl_Baika = New System.Windows.Forms.Label()
        Me.Txt_Baika = New System.Windows.Forms.TextBox()
        Me.Lbl_Irisu = New System.Windows.Forms.Label()
        Me.Txt_Irisu = New System.Windows.Forms.TextBox()
        Me.Lbl_MBrand = New System.Windows.Forms.Label()
        Me.Txt_MBrand = New System.Windows.Forms.TextBox()
        Me.Lbl_JanMakerCd = New System.Windows.Forms.Label()
        Me.Cmb_JanMakerCd = New System.Windows.Forms.ComboBox()
        Me.Btn_GroupSelect = New System.Windows.Forms.Button()
        Me.Btn_Decision = New System.Windows.Forms.Button()
        Me.Tbl_JanInput = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Template1 = New OBDATEC.GV.M10100.tmpInputJAN()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(880, 560)
        '
        'Lbl_Group
        '
        Me.Lbl_Group.Location = New System.Drawing.Point(12, 18)
        Me.Lbl_Group.Name = "Lbl_Group"
        Me.Lbl_Group.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Group.Text = "グループ"
        '
        'Txt_Group
        '
        Me.Txt_Group.Location = New System.Drawing.Point(150, 15)
        Me.Txt_Group.Name = "Txt_Group"
        Me.Txt_Group.Size = New System.Drawing.Size(70, 20)
        Me.Txt_Group.TabIndex = 0
        '
        'Lbl_KatabanCd
        '
        Me.Lbl_KatabanCd.Location = New System.Drawing.Point(12, 44)
        Me.Lbl_KatabanCd.Name = "Lbl_KatabanCd"
        Me.Lbl_KatabanCd.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_KatabanCd.Text = "型番"
        '
        'Txt_KatabanCd
        '
        Me.Txt_KatabanCd.Location = New System.Drawing.Point(150, 41)
        Me.Txt_KatabanCd.Name = "Txt_KatabanCd"
        Me.Txt_KatabanCd.Size = New System.Drawing.Size(160, 20)
        Me.Txt_KatabanCd.TabIndex = 1
        '
        'Lbl_SyohinN
        '
        Me.Lbl_SyohinN.Location = New System.Drawing.Point(12, 70)
        Me.Lbl_SyohinN.Name = "Lbl_SyohinN"
        Me.Lbl_SyohinN.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_SyohinN.Text = "商品名"
        '
        'Txt_SyohinN
        '
        Me.Txt_SyohinN.Location = New System.Drawing.Point(150, 67)
        Me.Txt_SyohinN.Name = "Txt_SyohinN"
        Me.Txt_SyohinN.Size = New System.Drawing.Size(300, 20)
        Me.Txt_SyohinN.TabIndex = 2
        '
        'Lbl_ZeiKbn
        '
        Me.Lbl_ZeiKbn.Location = New System.Drawing.Point(12, 96)
        Me.Lbl_ZeiKbn.Name = "Lbl_ZeiKbn"
        Me.Lbl_ZeiKbn.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_ZeiKbn.Text = "税区分"
        '
        'Cmb_ZeiKbn
        '
        Me.Cmb_ZeiKbn.Location = New System.Drawing.Point(150, 93)
        Me.Cmb_ZeiKbn.Name = "Cmb_ZeiKbn"
        Me.Cmb_ZeiKbn.Size = New System.Drawing.Size(120, 20)
        Me.Cmb_ZeiKbn.TabIndex = 3
        '
        'Lbl_Baika
        '
        Me.Lbl_Baika.Location = New System.Drawing.Point(12, 122)
        Me.Lbl_Baika.Name = "Lbl_Baika"
        Me.Lbl_Baika.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Baika.Text = "売価"
        '
        'Txt_Baika
        '
        Me.Txt_Baika.Location = New System.Drawing.Point(150, 119)
        Me.Txt_Baika.Name = "Txt_Baika"
        Me.Txt_Baika.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Baika.TabIndex = 4
        '
        'Lbl_Irisu
        '
        Me.Lbl_Irisu.Location = New System.Drawing.Point(12, 148)
        Me.Lbl_Irisu.Name = "Lbl_Irisu"
        Me.Lbl_Irisu.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Irisu.Text = "入数"
        '
        'Txt_Irisu
        '
        Me.Txt_Irisu.Location = New System.Drawing.Point(150, 145)
        Me.Txt_Irisu.Name = "Txt_Irisu"
        Me.Txt_Irisu.Size = New System.Drawing.Size(60, 20)
        Me.Txt_Irisu.TabIndex = 5
        '
        'Lbl_MBrand
        '
        Me.Lbl_MBrand.Location = New System.Drawing.Point(12, 174)
        Me.Lbl_MBrand.Name = "Lbl_MBrand"
        Me.Lbl_MBrand.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_MBrand.Text = "メーカーブランド"
        '
        'Txt_MBrand
        '
        Me.Txt_MBrand.Location = New System.Drawing.Point(150, 171)
        Me.Txt_MBrand.Name = "Txt_MBrand"
        Me.Txt_MBrand.Size = New System.Drawing.Size(80, 20)
        Me.Txt_MBrand.TabIndex = 6
        '
        'Lbl_JanMakerCd
        '
        Me.Lbl_JanMakerCd.Location = New System.Drawing.Point(12, 200)
        Me.Lbl_JanMakerCd.Name = "Lbl_JanMakerCd"
        Me.Lbl_JanMakerCd.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_JanMakerCd.Text = "ＪＡＮメーカーコード"
        '
        'Cmb_JanMakerCd
        '
        Me.Cmb_JanMakerCd.Location = New System.Drawing.Point(150, 197)
        Me.Cmb_JanMakerCd.Name = "Cmb_JanMakerCd"
        Me.Cmb_JanMakerCd.Size = New System.Drawing.Size(120, 20)
        Me.Cmb_JanMakerCd.TabIndex = 7
        Me.Cmb_JanMakerCd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Btn_GroupSelect
        '
        Me.Btn_GroupSelect.Location = New System.Drawing.Point(226, 14)
        Me.Btn_GroupSelect.Name = "Btn_GroupSelect"
        Me.Btn_GroupSelect.Size = New System.Drawing.Size(60, 22)
        Me.Btn_GroupSelect.TabIndex = 20
        Me.Btn_GroupSelect.Text = "選択"
        Me.Btn_GroupSelect.UseVisualStyleBackColor = True
        '
        'Tbl_JanInput
        '
        Me.Tbl_JanInput.Location = New System.Drawing.Point(12, 233)
        Me.Tbl_JanInput.Name = "Tbl_JanInput"
        Me.Tbl_JanInput.Size = New System.Drawing.Size(958, 307)
        Me.Tbl_JanInput.TabIndex = 30
        Me.Tbl_JanInput.Template = Me.Template1
        '
        'Btn_Decision
        '
        Me.Btn_Decision.Location = New System.Drawing.Point(780, 560)
        Me.Btn_Decision.Name = "Btn_Decision"
        Me.Btn_Decision.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Decision.TabIndex = 40
        Me.Btn_Decision.Text = "登録"
        Me.Btn_Decision.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 600)
        Me.Controls.Add(Me.Lbl_Group)
        Me.Controls.Add(Me.Txt_Group)
        Me.Controls.Add(Me.Lbl_KatabanCd)
        Me.Controls.Add(Me.Txt_KatabanCd)
        Me.Controls.Add(Me.Lbl_SyohinN)
        Me.Controls.Add(Me.Txt_SyohinN)
        Me.Controls.Add(Me.Lbl_ZeiKbn)
        Me.Controls.Add(Me.Cmb_ZeiKbn)
        Me.Controls.Add(Me.Lbl_Baika)
        Me.Controls.Add(Me.Txt_Baika)
        Me.Controls.Add(Me.Lbl_Irisu)
        Me.Controls.Add(Me.Txt_Irisu)
        Me.Controls.Add(Me.Lbl_MBrand)
        Me.Controls.Add(Me.Txt_MBrand)
        Me.Controls.Add(Me.Lbl_JanMakerCd)
        Me.Controls.Add(Me.Cmb_JanMakerCd)
        Me.Controls.Add(Me.Btn_GroupSelect)
        Me.Controls.Add(Me.Tbl_JanInput)
        Me.Controls.Add(Me.Btn_Decision)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Template1 As OBDATEC.GV.M10100.tmpInputJAN
    Friend WithEvents Tbl_JanInput As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_GroupSelect As System.Windows.Forms.Button
    Friend WithEvents Btn_Decision As System.Windows.Forms.Button
    Friend WithEvents Lbl_Group As System.Windows.Forms.Label
    Friend WithEvents Txt_Group As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_KatabanCd As System.Windows.Forms.Label
    Friend WithEvents Txt_KatabanCd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_SyohinN As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinN As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ZeiKbn As System.Windows.Forms.Label
    Friend WithEvents Cmb_ZeiKbn As OBDATEC.UserControll.Cmb_Zeikbun
    Friend WithEvents Lbl_Baika As System.Windows.Forms.Label
    Friend WithEvents Txt_Baika As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Irisu As System.Windows.Forms.Label
    Friend WithEvents Txt_Irisu As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_MBrand As System.Windows.Forms.Label
    Friend WithEvents Txt_MBrand As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_JanMakerCd As System.Windows.Forms.Label
    Friend WithEvents Cmb_JanMakerCd As System.Windows.Forms.ComboBox
End Class
