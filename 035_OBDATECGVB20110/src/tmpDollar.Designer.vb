<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Class tmpDollar
    Inherits GrapeCity.Win.MultiRow.Template

    'Template は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.H_Kataban = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Hsyohin = New GrapeCity.Win.MultiRow.HeaderCell
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell
        Me.H_Baika = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Gentanka = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Genka = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Baitanka = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Suryo = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Suryo2 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_SubHsyohin = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Torihikijk = New GrapeCity.Win.MultiRow.HeaderCell
        Me.lbl_Baika = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.lbl_Genka = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.lbl_Baitanka = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.lbl_RowNo = New GrapeCity.Win.MultiRow.LabelCell
        Me.lbl_Hsyohin = New GrapeCity.Win.MultiRow.LabelCell
        Me.lbl_Kataban = New GrapeCity.Win.MultiRow.LabelCell
        Me.lbl_Suryo = New GrapeCity.Win.MultiRow.LabelCell
        Me.lbl_Trjk = New GrapeCity.Win.MultiRow.LabelCell
        Me.lbl_HsyohinSub = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell1 = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_LackItem = New GrapeCity.Win.MultiRow.LabelCell
        Me.lbl_Row = New GrapeCity.Win.MultiRow.LabelCell
        Me.Txt_Suryo2 = New OBDATEC.UserControll.Tcl_Txt_Integer
        Me.lbl_Gentanka = New OBDATEC.UserControll.Tcl_Txt_Numeric
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Hsyohin)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Baika)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Genka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Baitanka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_RowNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Kataban)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Suryo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Trjk)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_HsyohinSub)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_LackItem)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Row)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_Suryo2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Gentanka)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Kataban)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Hsyohin)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Baika)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Gentanka)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Genka)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Baitanka)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Suryo)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Suryo2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_SubHsyohin)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Torihikijk)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 28
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'H_Kataban
        '
        Me.H_Kataban.Location = New System.Drawing.Point(338, 0)
        Me.H_Kataban.Name = "H_Kataban"
        Me.H_Kataban.Size = New System.Drawing.Size(181, 29)
        CellStyle1.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_Kataban.Style = CellStyle1
        Me.H_Kataban.TabIndex = 0
        Me.H_Kataban.TabStop = False
        Me.H_Kataban.Value = "型番/商品名"
        '
        'H_Hsyohin
        '
        Me.H_Hsyohin.Location = New System.Drawing.Point(42, 0)
        Me.H_Hsyohin.Name = "H_Hsyohin"
        Me.H_Hsyohin.Size = New System.Drawing.Size(129, 29)
        CellStyle2.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_Hsyohin.Style = CellStyle2
        Me.H_Hsyohin.TabIndex = 1
        Me.H_Hsyohin.TabStop = False
        Me.H_Hsyohin.Value = "百貨店商品コード"
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(42, 29)
        CellStyle3.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.columnHeaderCell1.Style = CellStyle3
        Me.columnHeaderCell1.TabIndex = 3
        Me.columnHeaderCell1.TabStop = False
        Me.columnHeaderCell1.Value = "行"
        '
        'H_Baika
        '
        Me.H_Baika.Location = New System.Drawing.Point(869, 0)
        Me.H_Baika.Name = "H_Baika"
        Me.H_Baika.Size = New System.Drawing.Size(70, 29)
        CellStyle4.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_Baika.Style = CellStyle4
        Me.H_Baika.TabIndex = 4
        Me.H_Baika.TabStop = False
        Me.H_Baika.Value = "売価金額"
        '
        'H_Gentanka
        '
        Me.H_Gentanka.Location = New System.Drawing.Point(659, 0)
        Me.H_Gentanka.Name = "H_Gentanka"
        Me.H_Gentanka.Size = New System.Drawing.Size(70, 29)
        CellStyle5.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_Gentanka.Style = CellStyle5
        Me.H_Gentanka.TabIndex = 5
        Me.H_Gentanka.TabStop = False
        Me.H_Gentanka.Value = "原単価"
        '
        'H_Genka
        '
        Me.H_Genka.Location = New System.Drawing.Point(729, 0)
        Me.H_Genka.Name = "H_Genka"
        Me.H_Genka.Size = New System.Drawing.Size(70, 29)
        CellStyle6.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_Genka.Style = CellStyle6
        Me.H_Genka.TabIndex = 6
        Me.H_Genka.TabStop = False
        Me.H_Genka.Value = "原価金額"
        '
        'H_Baitanka
        '
        Me.H_Baitanka.Location = New System.Drawing.Point(799, 0)
        Me.H_Baitanka.Name = "H_Baitanka"
        Me.H_Baitanka.Size = New System.Drawing.Size(70, 29)
        CellStyle7.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_Baitanka.Style = CellStyle7
        Me.H_Baitanka.TabIndex = 7
        Me.H_Baitanka.TabStop = False
        Me.H_Baitanka.Value = "売単価"
        '
        'H_Suryo
        '
        Me.H_Suryo.Location = New System.Drawing.Point(519, 0)
        Me.H_Suryo.Name = "H_Suryo"
        Me.H_Suryo.Size = New System.Drawing.Size(70, 29)
        CellStyle8.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_Suryo.Style = CellStyle8
        Me.H_Suryo.TabIndex = 8
        Me.H_Suryo.TabStop = False
        Me.H_Suryo.Value = "提案数量"
        '
        'H_Suryo2
        '
        Me.H_Suryo2.Location = New System.Drawing.Point(589, 0)
        Me.H_Suryo2.Name = "H_Suryo2"
        Me.H_Suryo2.Size = New System.Drawing.Size(70, 29)
        CellStyle9.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_Suryo2.Style = CellStyle9
        Me.H_Suryo2.TabIndex = 9
        Me.H_Suryo2.TabStop = False
        Me.H_Suryo2.Value = "訂正数量"
        '
        'H_SubHsyohin
        '
        Me.H_SubHsyohin.Location = New System.Drawing.Point(255, 0)
        Me.H_SubHsyohin.Name = "H_SubHsyohin"
        Me.H_SubHsyohin.Size = New System.Drawing.Size(83, 29)
        CellStyle10.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_SubHsyohin.Style = CellStyle10
        Me.H_SubHsyohin.TabIndex = 10
        Me.H_SubHsyohin.TabStop = False
        Me.H_SubHsyohin.Value = "百貨店商品　補助コード"
        '
        'H_Torihikijk
        '
        Me.H_Torihikijk.Location = New System.Drawing.Point(171, 0)
        Me.H_Torihikijk.Name = "H_Torihikijk"
        Me.H_Torihikijk.Size = New System.Drawing.Size(84, 29)
        CellStyle11.TextAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.H_Torihikijk.Style = CellStyle11
        Me.H_Torihikijk.TabIndex = 11
        Me.H_Torihikijk.TabStop = False
        Me.H_Torihikijk.Value = "取引条件コード"
        '
        'lbl_Baika
        '
        Me.lbl_Baika.DataField = "売価"
        Me.lbl_Baika.Location = New System.Drawing.Point(869, 0)
        Me.lbl_Baika.Name = "lbl_Baika"
        Me.lbl_Baika.Selectable = False
        Me.lbl_Baika.Size = New System.Drawing.Size(70, 21)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle12.Format = "#,##0"
        CellStyle12.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.lbl_Baika.Style = CellStyle12
        Me.lbl_Baika.TabIndex = 0
        Me.lbl_Baika.TabStop = False
        '
        'lbl_Genka
        '
        Me.lbl_Genka.DataField = "原価"
        Me.lbl_Genka.Location = New System.Drawing.Point(729, 0)
        Me.lbl_Genka.Name = "lbl_Genka"
        Me.lbl_Genka.Selectable = False
        Me.lbl_Genka.Size = New System.Drawing.Size(70, 21)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle13.Format = "#,##0"
        CellStyle13.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.lbl_Genka.Style = CellStyle13
        Me.lbl_Genka.TabIndex = 6
        Me.lbl_Genka.TabStop = False
        '
        'lbl_Baitanka
        '
        Me.lbl_Baitanka.DataField = "表示用_売単価"
        Me.lbl_Baitanka.Location = New System.Drawing.Point(799, 0)
        Me.lbl_Baitanka.Name = "lbl_Baitanka"
        Me.lbl_Baitanka.ReadOnly = True
        Me.lbl_Baitanka.Selectable = False
        Me.lbl_Baitanka.Size = New System.Drawing.Size(70, 21)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle14.Format = "#,##0"
        CellStyle14.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.lbl_Baitanka.Style = CellStyle14
        Me.lbl_Baitanka.TabIndex = 7
        Me.lbl_Baitanka.TabStop = False
        '
        'lbl_RowNo
        '
        Me.lbl_RowNo.DataField = "表示用_行番号"
        Me.lbl_RowNo.Location = New System.Drawing.Point(0, 0)
        Me.lbl_RowNo.Name = "lbl_RowNo"
        Me.lbl_RowNo.Selectable = False
        Me.lbl_RowNo.Size = New System.Drawing.Size(42, 21)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle15.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle15.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.lbl_RowNo.Style = CellStyle15
        Me.lbl_RowNo.TabIndex = 10
        Me.lbl_RowNo.TabStop = False
        '
        'lbl_Hsyohin
        '
        Me.lbl_Hsyohin.DataField = "百貨店商品コード"
        Me.lbl_Hsyohin.Location = New System.Drawing.Point(42, 0)
        Me.lbl_Hsyohin.Name = "lbl_Hsyohin"
        Me.lbl_Hsyohin.Selectable = False
        Me.lbl_Hsyohin.Size = New System.Drawing.Size(129, 21)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.lbl_Hsyohin.Style = CellStyle16
        Me.lbl_Hsyohin.TabIndex = 11
        Me.lbl_Hsyohin.TabStop = False
        '
        'lbl_Kataban
        '
        Me.lbl_Kataban.DataField = "取引先型番"
        Me.lbl_Kataban.Location = New System.Drawing.Point(338, 0)
        Me.lbl_Kataban.Name = "lbl_Kataban"
        Me.lbl_Kataban.Selectable = False
        Me.lbl_Kataban.Size = New System.Drawing.Size(181, 21)
        CellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.lbl_Kataban.Style = CellStyle17
        Me.lbl_Kataban.TabIndex = 13
        Me.lbl_Kataban.TabStop = False
        '
        'lbl_Suryo
        '
        Me.lbl_Suryo.DataField = "数量"
        Me.lbl_Suryo.Location = New System.Drawing.Point(519, 0)
        Me.lbl_Suryo.Name = "lbl_Suryo"
        Me.lbl_Suryo.Selectable = False
        Me.lbl_Suryo.Size = New System.Drawing.Size(70, 21)
        CellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle18.Format = "#,##0"
        CellStyle18.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle18.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.lbl_Suryo.Style = CellStyle18
        Me.lbl_Suryo.TabIndex = 14
        Me.lbl_Suryo.TabStop = False
        '
        'lbl_Trjk
        '
        Me.lbl_Trjk.DataField = "取引条件コード"
        Me.lbl_Trjk.Location = New System.Drawing.Point(171, 0)
        Me.lbl_Trjk.Name = "lbl_Trjk"
        Me.lbl_Trjk.Selectable = False
        Me.lbl_Trjk.Size = New System.Drawing.Size(83, 21)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.lbl_Trjk.Style = CellStyle19
        Me.lbl_Trjk.TabIndex = 15
        Me.lbl_Trjk.TabStop = False
        '
        'lbl_HsyohinSub
        '
        Me.lbl_HsyohinSub.DataField = "百貨店商品補助コード"
        Me.lbl_HsyohinSub.Location = New System.Drawing.Point(254, 0)
        Me.lbl_HsyohinSub.Name = "lbl_HsyohinSub"
        Me.lbl_HsyohinSub.Selectable = False
        Me.lbl_HsyohinSub.Size = New System.Drawing.Size(84, 21)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.lbl_HsyohinSub.Style = CellStyle20
        Me.lbl_HsyohinSub.TabIndex = 16
        Me.lbl_HsyohinSub.TabStop = False
        '
        'LabelCell1
        '
        Me.LabelCell1.DataField = "入力状態区分"
        Me.LabelCell1.Location = New System.Drawing.Point(939, 0)
        Me.LabelCell1.Name = "LabelCell1"
        Me.LabelCell1.Selectable = False
        Me.LabelCell1.Size = New System.Drawing.Size(45, 21)
        Me.LabelCell1.TabIndex = 22
        Me.LabelCell1.TabStop = False
        Me.LabelCell1.Visible = False
        '
        'Lbl_LackItem
        '
        Me.Lbl_LackItem.DataField = "欠品数量"
        Me.Lbl_LackItem.Location = New System.Drawing.Point(984, 0)
        Me.Lbl_LackItem.Name = "Lbl_LackItem"
        Me.Lbl_LackItem.Selectable = False
        Me.Lbl_LackItem.Size = New System.Drawing.Size(41, 21)
        CellStyle21.Format = "#,##0"
        CellStyle21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_LackItem.Style = CellStyle21
        Me.Lbl_LackItem.TabIndex = 23
        Me.Lbl_LackItem.TabStop = False
        Me.Lbl_LackItem.Visible = False
        '
        'lbl_Row
        '
        Me.lbl_Row.DataField = "伝票行番号"
        Me.lbl_Row.Location = New System.Drawing.Point(1025, 0)
        Me.lbl_Row.Name = "lbl_Row"
        Me.lbl_Row.Size = New System.Drawing.Size(42, 21)
        Me.lbl_Row.TabIndex = 24
        Me.lbl_Row.TabStop = False
        '
        'Txt_Suryo2
        '
        Me.Txt_Suryo2.AutoDecimalSetting = False
        Me.Txt_Suryo2.DataField = "出荷数量"
        Me.Txt_Suryo2.InterceptArrowKeys = False
        Me.Txt_Suryo2.Location = New System.Drawing.Point(589, 0)
        Me.Txt_Suryo2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.Txt_Suryo2.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Txt_Suryo2.Name = "Txt_Suryo2"
        Me.Txt_Suryo2.ShowSpinButton = CType(1, GrapeCity.Win.MultiRow.CellButtonVisibility)
        Me.Txt_Suryo2.Size = New System.Drawing.Size(70, 21)
        CellStyle22.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.Txt_Suryo2.Style = CellStyle22
        Me.Txt_Suryo2.TabIndex = 25
        Me.Txt_Suryo2.ThousandsSeparator = True
        '
        'lbl_Gentanka
        '
        Me.lbl_Gentanka.AutoDecimalSetting = False
        Me.lbl_Gentanka.DataField = "表示用_原単価"
        Me.lbl_Gentanka.DecimalPlaces = 2
        Me.lbl_Gentanka.InterceptArrowKeys = False
        Me.lbl_Gentanka.Location = New System.Drawing.Point(659, 0)
        Me.lbl_Gentanka.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.lbl_Gentanka.Name = "lbl_Gentanka"
        Me.lbl_Gentanka.ReadOnly = True
        Me.lbl_Gentanka.Selectable = False
        Me.lbl_Gentanka.ShowSpinButton = CType(1, GrapeCity.Win.MultiRow.CellButtonVisibility)
        Me.lbl_Gentanka.Size = New System.Drawing.Size(70, 21)
        CellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle23.TextAlign = CType(64, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        Me.lbl_Gentanka.Style = CellStyle23
        Me.lbl_Gentanka.TabIndex = 26
        Me.lbl_Gentanka.TabStop = False
        Me.lbl_Gentanka.ThousandsSeparator = True
        '
        'tmpDollar
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        CellStyle24.Border = Border1
        CellStyle24.DisabledBackColor = System.Drawing.SystemColors.Control
        CellStyle24.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle24.Format = ""
        CellStyle24.GradientDirection = CType(3, GrapeCity.Win.MultiRow.GradientDirection)
        CellStyle24.GradientStyle = CType(1, GrapeCity.Win.MultiRow.GradientStyle)
        CellStyle24.ImageAlign = CType(32, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        CellStyle24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle24.ImeSentenceMode = CType(1, GrapeCity.Win.MultiRow.ImeSentenceMode)
        CellStyle24.LineAdjustment = CType(1, GrapeCity.Win.MultiRow.LineAdjustment)
        CellStyle24.Margin = New System.Windows.Forms.Padding(0)
        CellStyle24.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle24.Padding = New System.Windows.Forms.Padding(0)
        CellStyle24.PatternColor = System.Drawing.SystemColors.WindowText
        CellStyle24.PatternStyle = CType(-1, GrapeCity.Win.MultiRow.MultiRowHatchStyle)
        CellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        CellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle24.TextAdjustment = CType(1, GrapeCity.Win.MultiRow.TextAdjustment)
        CellStyle24.TextAlign = CType(16, GrapeCity.Win.MultiRow.MultiRowContentAlignment)
        CellStyle24.TextAngle = 0.0!
        CellStyle24.TextEffect = CType(1, GrapeCity.Win.MultiRow.TextEffect)
        CellStyle24.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle24.TextIndent = 0
        CellStyle24.TextVertical = GrapeCity.Win.MultiRow.MultiRowTriState.False
        CellStyle24.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.False
        CellStyle24.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.RowsDefaultHeaderCellStyle = CellStyle24
        Me.Width = 939

    End Sub
    Friend WithEvents lbl_Baika As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents lbl_Genka As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents lbl_Baitanka As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents lbl_RowNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_Hsyohin As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_Kataban As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_Suryo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_Trjk As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_HsyohinSub As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents H_Kataban As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Hsyohin As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents H_Baika As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Gentanka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Genka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Baitanka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Suryo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Suryo2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_SubHsyohin As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Torihikijk As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_LackItem As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_Row As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_Suryo2 As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents lbl_Gentanka As OBDATEC.UserControll.Tcl_Txt_Numeric

End Class
