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
        Me.Lbl_Yukobi = New System.Windows.Forms.Label()
        Me.Txt_Yukobi = New OBDATEC.UserControll.Txt_Date()
        Me.Lbl_DelYoteibi = New System.Windows.Forms.Label()
        Me.Txt_DelYoteibi = New OBDATEC.UserControll.Txt_Date()
        Me.Lbl_TYKaisibi = New System.Windows.Forms.Label()
        Me.Txt_TYKaisibi = New OBDATEC.UserControll.Txt_Date()
        Me.Lbl_TYSyuryobi = New System.Windows.Forms.Label()
        Me.Txt_TYSyuryobi = New OBDATEC.UserControll.Txt_Date()
        Me.Lbl_SeasonCd = New System.Windows.Forms.Label()
        Me.Cmb_SeasonCd = New OBDATEC.UserControll.Cmb_Season()
        Me.Lbl_KatabanHojoCd = New System.Windows.Forms.Label()
        Me.Txt_KatabanHojoCd = New System.Windows.Forms.TextBox()
        Me.Lbl_SyohinBunruiCd = New System.Windows.Forms.Label()
        Me.Txt_SyohinBunruiCd = New System.Windows.Forms.TextBox()
        Me.Btn_KatabanOp = New System.Windows.Forms.Button()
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
        Me.Txt_Group.MaxLength = 6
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
        Me.Txt_KatabanCd.MaxLength = 30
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
        Me.Txt_SyohinN.MaxLength = 50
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
        Me.Txt_Baika.MaxLength = 8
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
        Me.Txt_Irisu.MaxLength = 4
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
        Me.Txt_MBrand.MaxLength = 6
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
        'Lbl_Yukobi
        '
        Me.Lbl_Yukobi.Location = New System.Drawing.Point(480, 18)
        Me.Lbl_Yukobi.Name = "Lbl_Yukobi"
        Me.Lbl_Yukobi.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Yukobi.Text = "有効日"
        '
        'Txt_Yukobi
        '
        Me.Txt_Yukobi.Location = New System.Drawing.Point(620, 15)
        Me.Txt_Yukobi.Name = "Txt_Yukobi"
        Me.Txt_Yukobi.Size = New System.Drawing.Size(80, 20)
        Me.Txt_Yukobi.TabIndex = 8
        '
        'Lbl_DelYoteibi
        '
        Me.Lbl_DelYoteibi.Location = New System.Drawing.Point(480, 44)
        Me.Lbl_DelYoteibi.Name = "Lbl_DelYoteibi"
        Me.Lbl_DelYoteibi.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_DelYoteibi.Text = "削除予定日"
        '
        'Txt_DelYoteibi
        '
        Me.Txt_DelYoteibi.Location = New System.Drawing.Point(620, 41)
        Me.Txt_DelYoteibi.Name = "Txt_DelYoteibi"
        Me.Txt_DelYoteibi.Size = New System.Drawing.Size(80, 20)
        Me.Txt_DelYoteibi.TabIndex = 9
        '
        'Lbl_TYKaisibi
        '
        Me.Lbl_TYKaisibi.Location = New System.Drawing.Point(480, 70)
        Me.Lbl_TYKaisibi.Name = "Lbl_TYKaisibi"
        Me.Lbl_TYKaisibi.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_TYKaisibi.Text = "展開予定開始日"
        '
        'Txt_TYKaisibi
        '
        Me.Txt_TYKaisibi.Location = New System.Drawing.Point(620, 67)
        Me.Txt_TYKaisibi.Name = "Txt_TYKaisibi"
        Me.Txt_TYKaisibi.Size = New System.Drawing.Size(80, 20)
        Me.Txt_TYKaisibi.TabIndex = 10
        '
        'Lbl_TYSyuryobi
        '
        Me.Lbl_TYSyuryobi.Location = New System.Drawing.Point(480, 96)
        Me.Lbl_TYSyuryobi.Name = "Lbl_TYSyuryobi"
        Me.Lbl_TYSyuryobi.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_TYSyuryobi.Text = "展開予定終了日"
        '
        'Txt_TYSyuryobi
        '
        Me.Txt_TYSyuryobi.Location = New System.Drawing.Point(620, 93)
        Me.Txt_TYSyuryobi.Name = "Txt_TYSyuryobi"
        Me.Txt_TYSyuryobi.Size = New System.Drawing.Size(80, 20)
        Me.Txt_TYSyuryobi.TabIndex = 11
        '
        'Lbl_SeasonCd
        '
        Me.Lbl_SeasonCd.Location = New System.Drawing.Point(480, 122)
        Me.Lbl_SeasonCd.Name = "Lbl_SeasonCd"
        Me.Lbl_SeasonCd.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_SeasonCd.Text = "シーズン"
        '
        'Cmb_SeasonCd
        '
        Me.Cmb_SeasonCd.Location = New System.Drawing.Point(620, 119)
        Me.Cmb_SeasonCd.Name = "Cmb_SeasonCd"
        Me.Cmb_SeasonCd.Size = New System.Drawing.Size(120, 20)
        Me.Cmb_SeasonCd.TabIndex = 12
        '
        'Lbl_KatabanHojoCd
        '
        Me.Lbl_KatabanHojoCd.Location = New System.Drawing.Point(480, 148)
        Me.Lbl_KatabanHojoCd.Name = "Lbl_KatabanHojoCd"
        Me.Lbl_KatabanHojoCd.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_KatabanHojoCd.Text = "型番補助"
        '
        'Txt_KatabanHojoCd
        '
        Me.Txt_KatabanHojoCd.Location = New System.Drawing.Point(620, 145)
        Me.Txt_KatabanHojoCd.MaxLength = 10
        Me.Txt_KatabanHojoCd.Name = "Txt_KatabanHojoCd"
        Me.Txt_KatabanHojoCd.Size = New System.Drawing.Size(100, 20)
        Me.Txt_KatabanHojoCd.TabIndex = 13
        '
        'Lbl_SyohinBunruiCd
        '
        Me.Lbl_SyohinBunruiCd.Location = New System.Drawing.Point(480, 174)
        Me.Lbl_SyohinBunruiCd.Name = "Lbl_SyohinBunruiCd"
        Me.Lbl_SyohinBunruiCd.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_SyohinBunruiCd.Text = "商品標準分類"
        '
        'Txt_SyohinBunruiCd
        '
        Me.Txt_SyohinBunruiCd.Location = New System.Drawing.Point(620, 171)
        Me.Txt_SyohinBunruiCd.MaxLength = 6
        Me.Txt_SyohinBunruiCd.Name = "Txt_SyohinBunruiCd"
        Me.Txt_SyohinBunruiCd.Size = New System.Drawing.Size(70, 20)
        Me.Txt_SyohinBunruiCd.TabIndex = 14
        '
        'Btn_KatabanOp
        '
        Me.Btn_KatabanOp.Location = New System.Drawing.Point(620, 196)
        Me.Btn_KatabanOp.Name = "Btn_KatabanOp"
        Me.Btn_KatabanOp.Size = New System.Drawing.Size(110, 22)
        Me.Btn_KatabanOp.TabIndex = 15
        Me.Btn_KatabanOp.Text = "型番オプション"
        Me.Btn_KatabanOp.UseVisualStyleBackColor = True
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
        Me.Controls.Add(Me.Lbl_Yukobi)
        Me.Controls.Add(Me.Txt_Yukobi)
        Me.Controls.Add(Me.Lbl_DelYoteibi)
        Me.Controls.Add(Me.Txt_DelYoteibi)
        Me.Controls.Add(Me.Lbl_TYKaisibi)
        Me.Controls.Add(Me.Txt_TYKaisibi)
        Me.Controls.Add(Me.Lbl_TYSyuryobi)
        Me.Controls.Add(Me.Txt_TYSyuryobi)
        Me.Controls.Add(Me.Lbl_SeasonCd)
        Me.Controls.Add(Me.Cmb_SeasonCd)
        Me.Controls.Add(Me.Lbl_KatabanHojoCd)
        Me.Controls.Add(Me.Txt_KatabanHojoCd)
        Me.Controls.Add(Me.Lbl_SyohinBunruiCd)
        Me.Controls.Add(Me.Txt_SyohinBunruiCd)
        Me.Controls.Add(Me.Btn_KatabanOp)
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
    Friend WithEvents Lbl_Yukobi As System.Windows.Forms.Label
    Friend WithEvents Txt_Yukobi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Lbl_DelYoteibi As System.Windows.Forms.Label
    Friend WithEvents Txt_DelYoteibi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Lbl_TYKaisibi As System.Windows.Forms.Label
    Friend WithEvents Txt_TYKaisibi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Lbl_TYSyuryobi As System.Windows.Forms.Label
    Friend WithEvents Txt_TYSyuryobi As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Lbl_SeasonCd As System.Windows.Forms.Label
    Friend WithEvents Cmb_SeasonCd As OBDATEC.UserControll.Cmb_Season
    Friend WithEvents Lbl_KatabanHojoCd As System.Windows.Forms.Label
    Friend WithEvents Txt_KatabanHojoCd As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_SyohinBunruiCd As System.Windows.Forms.Label
    Friend WithEvents Txt_SyohinBunruiCd As System.Windows.Forms.TextBox
    Friend WithEvents Btn_KatabanOp As System.Windows.Forms.Button
End Class
