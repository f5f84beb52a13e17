Imports GrapeCity.Win.MultiRow

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpShiireInfo
    Inherits Template

    'Control は Template をオーバーライドして、コンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim cellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.headerCell8 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell3 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell4 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Hcl_Hinban = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell6 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell7 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell2 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell9 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell10 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell11 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell12 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell1 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Lbl_Hanbaibasho = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_Keijyoubi = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_DenpyouNo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_HDenpyouNo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_TenpoName = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_Torikubun = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_Shiirekbn = New GrapeCity.Win.MultiRow.LabelCell
        Me.Chk_Choice = New GrapeCity.Win.MultiRow.CheckBoxCell
        Me.Lbl_Hinban = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_Genka = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_Baika = New GrapeCity.Win.MultiRow.LabelCell
        Me.Btn_DMeisai = New GrapeCity.Win.MultiRow.ButtonCell
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Hanbaibasho)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Keijyoubi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_DenpyouNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HDenpyouNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_TenpoName)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Torikubun)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Shiirekbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Chk_Choice)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Hinban)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Genka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Baika)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Btn_DMeisai)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell8)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Hcl_Hinban)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell6)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell7)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell9)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell10)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell11)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell12)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 31
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.headerCell8.Location = New System.Drawing.Point(709, 0)
        Me.headerCell8.Name = "headerCell8"
        Me.headerCell8.Size = New System.Drawing.Size(87, 31)
        cellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell8.Style = cellStyle19
        Me.headerCell8.TabIndex = 1
        Me.headerCell8.Value = "売価金額合計"
        Me.headerCell3.Location = New System.Drawing.Point(0, 0)
        Me.headerCell3.Name = "headerCell3"
        Me.headerCell3.Size = New System.Drawing.Size(72, 31)
        cellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell3.Style = cellStyle1
        Me.headerCell3.TabIndex = 3
        Me.headerCell3.Value = "計上日"
        Me.headerCell4.Location = New System.Drawing.Point(341, 0)
        Me.headerCell4.Name = "headerCell4"
        Me.headerCell4.Size = New System.Drawing.Size(83, 31)
        cellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell4.Style = cellStyle2
        Me.headerCell4.TabIndex = 4
        Me.headerCell4.Value = "仕入取引区分"
        Me.Hcl_Hinban.Location = New System.Drawing.Point(553, 0)
        Me.Hcl_Hinban.Name = "Hcl_Hinban"
        Me.Hcl_Hinban.Size = New System.Drawing.Size(69, 31)
        cellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Hcl_Hinban.Style = cellStyle3
        Me.Hcl_Hinban.TabIndex = 5
        Me.Hcl_Hinban.Value = "品別番号"
        Me.headerCell6.Location = New System.Drawing.Point(72, 0)
        Me.headerCell6.Name = "headerCell6"
        Me.headerCell6.Size = New System.Drawing.Size(117, 31)
        cellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell6.Style = cellStyle4
        Me.headerCell6.TabIndex = 6
        Me.headerCell6.Value = "伝票番号"
        Me.headerCell7.Location = New System.Drawing.Point(622, 0)
        Me.headerCell7.Name = "headerCell7"
        Me.headerCell7.Size = New System.Drawing.Size(87, 31)
        cellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell7.Style = cellStyle5
        Me.headerCell7.TabIndex = 7
        Me.headerCell7.Value = "原価金額合計"
        Me.headerCell2.Location = New System.Drawing.Point(189, 0)
        Me.headerCell2.Name = "headerCell2"
        Me.headerCell2.Size = New System.Drawing.Size(84, 31)
        cellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell2.Style = cellStyle6
        Me.headerCell2.TabIndex = 8
        Me.headerCell2.Value = "発注伝票番号"
        Me.headerCell9.Location = New System.Drawing.Point(482, 0)
        Me.headerCell9.Name = "headerCell9"
        Me.headerCell9.Size = New System.Drawing.Size(71, 31)
        cellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell9.Style = cellStyle7
        Me.headerCell9.TabIndex = 9
        Me.headerCell9.Value = "販売場所"
        Me.headerCell10.Location = New System.Drawing.Point(424, 0)
        Me.headerCell10.Name = "headerCell10"
        Me.headerCell10.Size = New System.Drawing.Size(58, 31)
        cellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell10.Style = cellStyle8
        Me.headerCell10.TabIndex = 10
        Me.headerCell10.Value = "仕入区分"
        Me.headerCell11.Location = New System.Drawing.Point(273, 0)
        Me.headerCell11.Name = "headerCell11"
        Me.headerCell11.Size = New System.Drawing.Size(68, 31)
        cellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell11.Style = cellStyle9
        Me.headerCell11.TabIndex = 11
        Me.headerCell11.Value = "店舗名"
        Me.headerCell12.Location = New System.Drawing.Point(796, 0)
        Me.headerCell12.Name = "headerCell12"
        Me.headerCell12.Size = New System.Drawing.Size(80, 31)
        cellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell12.Style = cellStyle10
        Me.headerCell12.TabIndex = 12
        Me.headerCell12.Value = "伝票明細"
        Me.headerCell1.Location = New System.Drawing.Point(876, 0)
        Me.headerCell1.Name = "headerCell1"
        Me.headerCell1.Size = New System.Drawing.Size(36, 31)
        cellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell1.Style = cellStyle11
        Me.headerCell1.TabIndex = 13
        Me.headerCell1.Value = "選択"
        Me.Lbl_Hanbaibasho.DataField = "販売場所"
        Me.Lbl_Hanbaibasho.Location = New System.Drawing.Point(482, 0)
        Me.Lbl_Hanbaibasho.Name = "Lbl_Hanbaibasho"
        Me.Lbl_Hanbaibasho.Selectable = False
        Me.Lbl_Hanbaibasho.Size = New System.Drawing.Size(71, 21)
        cellStyle12.BackColor = System.Drawing.Color.White
        cellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_Hanbaibasho.Style = cellStyle12
        Me.Lbl_Hanbaibasho.TabIndex = 7
        Me.Lbl_Keijyoubi.DataField = "買掛計上日"
        Me.Lbl_Keijyoubi.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Keijyoubi.Name = "Lbl_Keijyoubi"
        Me.Lbl_Keijyoubi.Selectable = False
        Me.Lbl_Keijyoubi.Size = New System.Drawing.Size(72, 21)
        cellStyle13.BackColor = System.Drawing.Color.White
        cellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle13.Format = "yyyy/MM/dd"
        cellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Keijyoubi.Style = cellStyle13
        Me.Lbl_Keijyoubi.TabIndex = 1
        Me.Lbl_DenpyouNo.DataField = "伝票番号_仕入_返品"
        Me.Lbl_DenpyouNo.Location = New System.Drawing.Point(72, 0)
        Me.Lbl_DenpyouNo.Name = "Lbl_DenpyouNo"
        Me.Lbl_DenpyouNo.Selectable = False
        Me.Lbl_DenpyouNo.Size = New System.Drawing.Size(117, 21)
        cellStyle14.BackColor = System.Drawing.Color.White
        cellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_DenpyouNo.Style = cellStyle14
        Me.Lbl_DenpyouNo.TabIndex = 2
        Me.Lbl_HDenpyouNo.DataField = "発注伝票番号"
        Me.Lbl_HDenpyouNo.Location = New System.Drawing.Point(189, 0)
        Me.Lbl_HDenpyouNo.Name = "Lbl_HDenpyouNo"
        Me.Lbl_HDenpyouNo.Selectable = False
        Me.Lbl_HDenpyouNo.Size = New System.Drawing.Size(84, 21)
        cellStyle15.BackColor = System.Drawing.Color.White
        cellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle15.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_HDenpyouNo.Style = cellStyle15
        Me.Lbl_HDenpyouNo.TabIndex = 3
        Me.Lbl_TenpoName.DataField = "店舗名"
        Me.Lbl_TenpoName.Location = New System.Drawing.Point(273, 0)
        Me.Lbl_TenpoName.Name = "Lbl_TenpoName"
        Me.Lbl_TenpoName.Selectable = False
        Me.Lbl_TenpoName.Size = New System.Drawing.Size(68, 21)
        cellStyle16.BackColor = System.Drawing.Color.White
        cellStyle16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_TenpoName.Style = cellStyle16
        Me.Lbl_TenpoName.TabIndex = 4
        Me.Lbl_Torikubun.DataField = "仕入取引区分"
        Me.Lbl_Torikubun.Location = New System.Drawing.Point(341, 0)
        Me.Lbl_Torikubun.Name = "Lbl_Torikubun"
        Me.Lbl_Torikubun.Selectable = False
        Me.Lbl_Torikubun.Size = New System.Drawing.Size(83, 21)
        cellStyle17.BackColor = System.Drawing.Color.White
        cellStyle17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_Torikubun.Style = cellStyle17
        Me.Lbl_Torikubun.TabIndex = 5
        Me.Lbl_Shiirekbn.DataField = "仕入区分"
        Me.Lbl_Shiirekbn.Location = New System.Drawing.Point(424, 0)
        Me.Lbl_Shiirekbn.Name = "Lbl_Shiirekbn"
        Me.Lbl_Shiirekbn.Selectable = False
        Me.Lbl_Shiirekbn.Size = New System.Drawing.Size(58, 21)
        cellStyle18.BackColor = System.Drawing.Color.White
        cellStyle18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle18.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_Shiirekbn.Style = cellStyle18
        Me.Lbl_Shiirekbn.TabIndex = 6
        Me.Chk_Choice.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_Choice.DataField = "選択"
        Me.Chk_Choice.Location = New System.Drawing.Point(876, 0)
        Me.Chk_Choice.Name = "Chk_Choice"
        Me.Chk_Choice.Size = New System.Drawing.Size(36, 21)
        cellStyle20.BackColor = System.Drawing.Color.White
        cellStyle20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Chk_Choice.Style = cellStyle20
        Me.Chk_Choice.TabIndex = 12
        Me.Lbl_Hinban.DataField = "品別番号"
        Me.Lbl_Hinban.Location = New System.Drawing.Point(553, 0)
        Me.Lbl_Hinban.Name = "Lbl_Hinban"
        Me.Lbl_Hinban.Selectable = False
        Me.Lbl_Hinban.Size = New System.Drawing.Size(69, 21)
        cellStyle21.BackColor = System.Drawing.Color.White
        cellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle21.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_Hinban.Style = cellStyle21
        Me.Lbl_Hinban.TabIndex = 8
        Me.Lbl_Genka.DataField = "原価金額合計"
        Me.Lbl_Genka.Location = New System.Drawing.Point(622, 0)
        Me.Lbl_Genka.Name = "Lbl_Genka"
        Me.Lbl_Genka.Selectable = False
        Me.Lbl_Genka.Size = New System.Drawing.Size(87, 21)
        cellStyle22.BackColor = System.Drawing.Color.White
        cellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle22.Format = "N0"
        cellStyle22.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_Genka.Style = cellStyle22
        Me.Lbl_Genka.TabIndex = 9
        Me.Lbl_Baika.DataField = "売価金額合計"
        Me.Lbl_Baika.Location = New System.Drawing.Point(709, 0)
        Me.Lbl_Baika.Name = "Lbl_Baika"
        Me.Lbl_Baika.Selectable = False
        Me.Lbl_Baika.Size = New System.Drawing.Size(87, 21)
        cellStyle23.BackColor = System.Drawing.Color.White
        cellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle23.Format = "N0"
        cellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_Baika.Style = cellStyle23
        Me.Lbl_Baika.TabIndex = 10
        Me.Btn_DMeisai.Location = New System.Drawing.Point(796, 0)
        Me.Btn_DMeisai.Name = "Btn_DMeisai"
        Me.Btn_DMeisai.Selectable = False
        cellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle24.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle24.SelectionForeColor = System.Drawing.SystemColors.ControlText
        cellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Btn_DMeisai.Style = cellStyle24
        Me.Btn_DMeisai.TabIndex = 11
        Me.Btn_DMeisai.Value = "伝票明細"
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 912

    End Sub
    Friend WithEvents Lbl_Hanbaibasho As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Keijyoubi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_DenpyouNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_HDenpyouNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_TenpoName As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Torikubun As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Shiirekbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Chk_Choice As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Lbl_Hinban As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Genka As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Baika As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Btn_DMeisai As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents headerCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell8 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Hcl_Hinban As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell9 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell10 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell11 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell12 As GrapeCity.Win.MultiRow.HeaderCell

End Class
