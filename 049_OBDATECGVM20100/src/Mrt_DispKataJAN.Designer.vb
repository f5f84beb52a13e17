<System.ComponentModel.ToolboxItem(True)> _
Partial Class Mrt_DispKataJAN
    Inherits GrapeCity.Win.MultiRow.Template

    'テンプレートがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Visual Studio デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    'メモ: 以下のプロシージャは Visual Studio デザイナーで必要です。
    'Visual Studio デザイナーを使用して変更しないでください。
    '
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell8 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell9 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell10 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell12 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell7 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell13 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell14 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell15 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell16 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell17 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrt_KatabanCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Check = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Mrt_ReceiptName = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Mrt_Color = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_JANCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_JANBaika = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_TenkaiKaisi = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_TenkaiSyuro = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Season = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_MakerBrund = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_KatabanBaika = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Irisu = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Zeikbn = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_SyohinBunrui = New GrapeCity.Win.MultiRow.TextBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_KatabanCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Check)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ReceiptName)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Color)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_JANCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_JANBaika)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_TenkaiKaisi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_TenkaiSyuro)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Season)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_MakerBrund)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_KatabanBaika)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Irisu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Zeikbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_SyohinBunrui)
        Me.Row.Height = 21
        '
        'ColumnHeaderSection1
        '
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell1)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell2)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell8)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell9)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell10)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell12)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell3)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell4)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell5)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell6)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell7)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell13)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell14)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell15)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell16)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell17)
        CellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).DefaultCellStyle = CellStyle1
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 32
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        '
        'HeaderCell1
        '
        Me.HeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell1.Location = New System.Drawing.Point(-50, 10)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.Size = New System.Drawing.Size(35, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle2.Border = Border1
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell1.Style = CellStyle2
        Me.HeaderCell1.TabIndex = 0
        Me.HeaderCell1.Value = "No"
        '
        'HeaderCell2
        '
        Me.HeaderCell2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell2.Location = New System.Drawing.Point(0, 0)
        Me.HeaderCell2.Name = "HeaderCell2"
        Me.HeaderCell2.Size = New System.Drawing.Size(46, 32)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle3.Border = Border2
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell2.Style = CellStyle3
        Me.HeaderCell2.TabIndex = 6
        Me.HeaderCell2.Value = "No"
        '
        'HeaderCell8
        '
        Me.HeaderCell8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell8.Location = New System.Drawing.Point(434, 0)
        Me.HeaderCell8.Name = "HeaderCell8"
        Me.HeaderCell8.Size = New System.Drawing.Size(85, 32)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle4.Border = Border3
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.Color.Black
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell8.Style = CellStyle4
        Me.HeaderCell8.TabIndex = 7
        Me.HeaderCell8.Value = "ＪＡＮコード"
        '
        'HeaderCell9
        '
        Me.HeaderCell9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell9.Location = New System.Drawing.Point(775, 0)
        Me.HeaderCell9.Name = "HeaderCell9"
        Me.HeaderCell9.Size = New System.Drawing.Size(178, 32)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle5.Border = Border4
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ForeColor = System.Drawing.Color.Black
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell9.Style = CellStyle5
        Me.HeaderCell9.TabIndex = 8
        Me.HeaderCell9.Value = "レシート商品名"
        '
        'HeaderCell10
        '
        Me.HeaderCell10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell10.Location = New System.Drawing.Point(319, 0)
        Me.HeaderCell10.Name = "HeaderCell10"
        Me.HeaderCell10.Size = New System.Drawing.Size(115, 32)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle6.Border = Border5
        CellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.Color.Black
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell10.Style = CellStyle6
        Me.HeaderCell10.TabIndex = 9
        Me.HeaderCell10.Value = "カラー/サイズ"
        '
        'HeaderCell12
        '
        Me.HeaderCell12.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell12.Location = New System.Drawing.Point(519, 0)
        Me.HeaderCell12.Name = "HeaderCell12"
        Me.HeaderCell12.Size = New System.Drawing.Size(72, 32)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle7.Border = Border6
        CellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ForeColor = System.Drawing.Color.Black
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell12.Style = CellStyle7
        Me.HeaderCell12.TabIndex = 11
        Me.HeaderCell12.Value = "ＪＡＮ売価"
        '
        'HeaderCell3
        '
        Me.HeaderCell3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell3.Location = New System.Drawing.Point(46, 0)
        Me.HeaderCell3.Name = "HeaderCell3"
        Me.HeaderCell3.Size = New System.Drawing.Size(247, 32)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle8.Border = Border7
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell3.Style = CellStyle8
        Me.HeaderCell3.TabIndex = 12
        Me.HeaderCell3.Value = "型番"
        '
        'HeaderCell4
        '
        Me.HeaderCell4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell4.Location = New System.Drawing.Point(293, 0)
        Me.HeaderCell4.Name = "HeaderCell4"
        Me.HeaderCell4.Size = New System.Drawing.Size(26, 32)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle9.Border = Border8
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell4.Style = CellStyle9
        Me.HeaderCell4.TabIndex = 13
        Me.HeaderCell4.Value = "対象"
        '
        'HeaderCell5
        '
        Me.HeaderCell5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell5.Location = New System.Drawing.Point(591, 0)
        Me.HeaderCell5.Name = "HeaderCell5"
        Me.HeaderCell5.Size = New System.Drawing.Size(92, 32)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle10.Border = Border9
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell5.Style = CellStyle10
        Me.HeaderCell5.TabIndex = 14
        Me.HeaderCell5.Value = "展開予定開始日"
        '
        'HeaderCell6
        '
        Me.HeaderCell6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell6.Location = New System.Drawing.Point(683, 0)
        Me.HeaderCell6.Name = "HeaderCell6"
        Me.HeaderCell6.Size = New System.Drawing.Size(92, 32)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle11.Border = Border10
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell6.Style = CellStyle11
        Me.HeaderCell6.TabIndex = 15
        Me.HeaderCell6.Value = "展開予定終了日"
        '
        'HeaderCell7
        '
        Me.HeaderCell7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell7.Location = New System.Drawing.Point(953, 0)
        Me.HeaderCell7.Name = "HeaderCell7"
        Me.HeaderCell7.Size = New System.Drawing.Size(34, 32)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle12.Border = Border11
        CellStyle12.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle12.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.HeaderCell7.Style = CellStyle12
        Me.HeaderCell7.TabIndex = 16
        Me.HeaderCell7.Value = "シーズン"
        '
        'HeaderCell13
        '
        Me.HeaderCell13.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell13.Location = New System.Drawing.Point(987, 0)
        Me.HeaderCell13.Name = "HeaderCell13"
        Me.HeaderCell13.Size = New System.Drawing.Size(51, 32)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border12.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle13.Border = Border12
        CellStyle13.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle13.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.HeaderCell13.Style = CellStyle13
        Me.HeaderCell13.TabIndex = 17
        Me.HeaderCell13.Value = "メーカーブランド"
        '
        'HeaderCell14
        '
        Me.HeaderCell14.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell14.Location = New System.Drawing.Point(1038, 0)
        Me.HeaderCell14.Name = "HeaderCell14"
        Me.HeaderCell14.Size = New System.Drawing.Size(67, 32)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border13.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle14.Border = Border13
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell14.Style = CellStyle14
        Me.HeaderCell14.TabIndex = 18
        Me.HeaderCell14.Value = "売価"
        '
        'HeaderCell15
        '
        Me.HeaderCell15.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell15.Location = New System.Drawing.Point(1137, 0)
        Me.HeaderCell15.Name = "HeaderCell15"
        Me.HeaderCell15.Size = New System.Drawing.Size(43, 32)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border14.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle15.Border = Border14
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell15.Style = CellStyle15
        Me.HeaderCell15.TabIndex = 19
        Me.HeaderCell15.Value = "入数"
        '
        'HeaderCell16
        '
        Me.HeaderCell16.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell16.Location = New System.Drawing.Point(1105, 0)
        Me.HeaderCell16.Name = "HeaderCell16"
        Me.HeaderCell16.Size = New System.Drawing.Size(32, 32)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border15.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle16.Border = Border15
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell16.Style = CellStyle16
        Me.HeaderCell16.TabIndex = 20
        Me.HeaderCell16.Value = "税区分"
        '
        'HeaderCell17
        '
        Me.HeaderCell17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell17.Location = New System.Drawing.Point(1180, 0)
        Me.HeaderCell17.Name = "HeaderCell17"
        Me.HeaderCell17.Size = New System.Drawing.Size(58, 32)
        CellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border16.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle17.Border = Border16
        CellStyle17.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle17.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.HeaderCell17.Style = CellStyle17
        Me.HeaderCell17.TabIndex = 21
        Me.HeaderCell17.Value = "商品標準分類コード"
        '
        'Mrt_KatabanCd
        '
        Me.Mrt_KatabanCd.DataField = "取引先型番"
        Me.Mrt_KatabanCd.Location = New System.Drawing.Point(46, 0)
        Me.Mrt_KatabanCd.Name = "Mrt_KatabanCd"
        Me.Mrt_KatabanCd.ReadOnly = True
        Me.Mrt_KatabanCd.Size = New System.Drawing.Size(247, 21)
        CellStyle18.BackColor = System.Drawing.Color.Silver
        Border17.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle18.Border = Border17
        CellStyle18.Format = ""
        Me.Mrt_KatabanCd.Style = CellStyle18
        Me.Mrt_KatabanCd.TabIndex = 0
        Me.Mrt_KatabanCd.Value = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Mrt_Check
        '
        Me.Mrt_Check.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrt_Check.DataField = "選択"
        Me.Mrt_Check.Location = New System.Drawing.Point(293, 0)
        Me.Mrt_Check.Name = "Mrt_Check"
        Me.Mrt_Check.Size = New System.Drawing.Size(26, 21)
        Me.Mrt_Check.TabIndex = 1
        Me.Mrt_Check.Value = True
        '
        'Mrt_ReceiptName
        '
        Me.Mrt_ReceiptName.DataField = "レシート商品名"
        Me.Mrt_ReceiptName.Location = New System.Drawing.Point(775, 0)
        Me.Mrt_ReceiptName.Name = "Mrt_ReceiptName"
        Me.Mrt_ReceiptName.ReadOnly = True
        Me.Mrt_ReceiptName.Size = New System.Drawing.Size(178, 21)
        CellStyle19.BackColor = System.Drawing.Color.Silver
        Border18.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle19.Border = Border18
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Mrt_ReceiptName.Style = CellStyle19
        Me.Mrt_ReceiptName.TabIndex = 2
        Me.Mrt_ReceiptName.Value = "１２３４５６７８９０１２３４５６７８９０"
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(46, 21)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border19.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle20.Border = Border19
        CellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.rowHeaderCell1.Style = CellStyle20
        Me.rowHeaderCell1.TabIndex = 3
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'Mrt_Color
        '
        Me.Mrt_Color.DataField = "カラーサイズ表示用"
        Me.Mrt_Color.Location = New System.Drawing.Point(319, 0)
        Me.Mrt_Color.Name = "Mrt_Color"
        Me.Mrt_Color.ReadOnly = True
        Me.Mrt_Color.Size = New System.Drawing.Size(115, 21)
        CellStyle21.BackColor = System.Drawing.Color.Silver
        Border20.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle21.Border = Border20
        Me.Mrt_Color.Style = CellStyle21
        Me.Mrt_Color.TabIndex = 4
        '
        'Mrt_JANCd
        '
        Me.Mrt_JANCd.DataField = "商品コード_ＧＴＩＮ"
        Me.Mrt_JANCd.Location = New System.Drawing.Point(434, 0)
        Me.Mrt_JANCd.Name = "Mrt_JANCd"
        Me.Mrt_JANCd.ReadOnly = True
        Me.Mrt_JANCd.Size = New System.Drawing.Size(85, 21)
        CellStyle22.BackColor = System.Drawing.Color.Silver
        Border21.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle22.Border = Border21
        Me.Mrt_JANCd.Style = CellStyle22
        Me.Mrt_JANCd.TabIndex = 6
        '
        'Mrt_JANBaika
        '
        Me.Mrt_JANBaika.DataField = "JAN売価"
        Me.Mrt_JANBaika.Location = New System.Drawing.Point(519, 0)
        Me.Mrt_JANBaika.Name = "Mrt_JANBaika"
        Me.Mrt_JANBaika.ReadOnly = True
        Me.Mrt_JANBaika.Size = New System.Drawing.Size(72, 21)
        CellStyle23.BackColor = System.Drawing.Color.Silver
        Border22.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle23.Border = Border22
        CellStyle23.Format = "N0"
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_JANBaika.Style = CellStyle23
        Me.Mrt_JANBaika.TabIndex = 7
        '
        'Mrt_TenkaiKaisi
        '
        Me.Mrt_TenkaiKaisi.DataField = "展開予定開始日"
        Me.Mrt_TenkaiKaisi.Location = New System.Drawing.Point(591, 0)
        Me.Mrt_TenkaiKaisi.Name = "Mrt_TenkaiKaisi"
        Me.Mrt_TenkaiKaisi.ReadOnly = True
        Me.Mrt_TenkaiKaisi.Size = New System.Drawing.Size(92, 21)
        CellStyle24.BackColor = System.Drawing.Color.Silver
        Border23.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle24.Border = Border23
        CellStyle24.Format = "yyyy/MM/dd"
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_TenkaiKaisi.Style = CellStyle24
        Me.Mrt_TenkaiKaisi.TabIndex = 8
        '
        'Mrt_TenkaiSyuro
        '
        Me.Mrt_TenkaiSyuro.DataField = "展開予定終了日"
        Me.Mrt_TenkaiSyuro.Location = New System.Drawing.Point(683, 0)
        Me.Mrt_TenkaiSyuro.Name = "Mrt_TenkaiSyuro"
        Me.Mrt_TenkaiSyuro.ReadOnly = True
        Me.Mrt_TenkaiSyuro.Size = New System.Drawing.Size(92, 21)
        CellStyle25.BackColor = System.Drawing.Color.Silver
        Border24.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle25.Border = Border24
        CellStyle25.Format = "yyyy/MM/dd"
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_TenkaiSyuro.Style = CellStyle25
        Me.Mrt_TenkaiSyuro.TabIndex = 9
        '
        'Mrt_Season
        '
        Me.Mrt_Season.DataField = "シーズンコード"
        Me.Mrt_Season.Location = New System.Drawing.Point(953, 0)
        Me.Mrt_Season.Name = "Mrt_Season"
        Me.Mrt_Season.ReadOnly = True
        Me.Mrt_Season.Size = New System.Drawing.Size(34, 21)
        CellStyle26.BackColor = System.Drawing.Color.Silver
        Border25.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle26.Border = Border25
        CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_Season.Style = CellStyle26
        Me.Mrt_Season.TabIndex = 10
        '
        'Mrt_MakerBrund
        '
        Me.Mrt_MakerBrund.DataField = "メーカーブランド"
        Me.Mrt_MakerBrund.Location = New System.Drawing.Point(987, 0)
        Me.Mrt_MakerBrund.Name = "Mrt_MakerBrund"
        Me.Mrt_MakerBrund.ReadOnly = True
        Me.Mrt_MakerBrund.Size = New System.Drawing.Size(51, 21)
        CellStyle27.BackColor = System.Drawing.Color.Silver
        Border26.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle27.Border = Border26
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_MakerBrund.Style = CellStyle27
        Me.Mrt_MakerBrund.TabIndex = 11
        '
        'Mrt_KatabanBaika
        '
        Me.Mrt_KatabanBaika.DataField = "型番売価"
        Me.Mrt_KatabanBaika.Location = New System.Drawing.Point(1038, 0)
        Me.Mrt_KatabanBaika.Name = "Mrt_KatabanBaika"
        Me.Mrt_KatabanBaika.ReadOnly = True
        Me.Mrt_KatabanBaika.Size = New System.Drawing.Size(67, 21)
        CellStyle28.BackColor = System.Drawing.Color.Silver
        Border27.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle28.Border = Border27
        CellStyle28.Format = "N0"
        CellStyle28.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_KatabanBaika.Style = CellStyle28
        Me.Mrt_KatabanBaika.TabIndex = 12
        '
        'Mrt_Irisu
        '
        Me.Mrt_Irisu.DataField = "発注単位入数"
        Me.Mrt_Irisu.Location = New System.Drawing.Point(1137, 0)
        Me.Mrt_Irisu.Name = "Mrt_Irisu"
        Me.Mrt_Irisu.ReadOnly = True
        Me.Mrt_Irisu.Size = New System.Drawing.Size(43, 21)
        CellStyle29.BackColor = System.Drawing.Color.Silver
        Border28.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle29.Border = Border28
        CellStyle29.Format = "N0"
        CellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_Irisu.Style = CellStyle29
        Me.Mrt_Irisu.TabIndex = 13
        '
        'Mrt_Zeikbn
        '
        Me.Mrt_Zeikbn.DataField = "税区分"
        Me.Mrt_Zeikbn.Location = New System.Drawing.Point(1105, 0)
        Me.Mrt_Zeikbn.Name = "Mrt_Zeikbn"
        Me.Mrt_Zeikbn.ReadOnly = True
        Me.Mrt_Zeikbn.Size = New System.Drawing.Size(32, 21)
        CellStyle30.BackColor = System.Drawing.Color.Silver
        Border29.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle30.Border = Border29
        CellStyle30.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_Zeikbn.Style = CellStyle30
        Me.Mrt_Zeikbn.TabIndex = 14
        '
        'Mrt_SyohinBunrui
        '
        Me.Mrt_SyohinBunrui.DataField = "商品標準分類コード"
        Me.Mrt_SyohinBunrui.Location = New System.Drawing.Point(1180, 0)
        Me.Mrt_SyohinBunrui.Name = "Mrt_SyohinBunrui"
        Me.Mrt_SyohinBunrui.ReadOnly = True
        Me.Mrt_SyohinBunrui.Size = New System.Drawing.Size(58, 21)
        CellStyle31.BackColor = System.Drawing.Color.Silver
        Border30.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Gray)
        CellStyle31.Border = Border30
        CellStyle31.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_SyohinBunrui.Style = CellStyle31
        Me.Mrt_SyohinBunrui.TabIndex = 15
        '
        'Mrt_DispKataJAN
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 1238

    End Sub
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell8 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell9 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell10 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell12 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrt_KatabanCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Check As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrt_ReceiptName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents HeaderCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell13 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell14 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell15 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell16 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell17 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Mrt_Color As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_JANCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_JANBaika As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_TenkaiKaisi As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_TenkaiSyuro As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Season As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_MakerBrund As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_KatabanBaika As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Irisu As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Zeikbn As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_SyohinBunrui As GrapeCity.Win.MultiRow.TextBoxCell

End Class
