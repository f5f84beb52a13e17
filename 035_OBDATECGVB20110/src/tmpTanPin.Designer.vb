<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpTanpin
    Inherits GrapeCity.Win.MultiRow.Template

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
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.H_Gyou = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.H_Kataban = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_ColorSize = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_SyohinName = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Gtin = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Baika = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Gentanka = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Genka = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Baitanka = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Suryo = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Suryo2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Lbl_Gyou = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Kataban = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_ColorSize = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_SyohinName = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Gtin = New GrapeCity.Win.MultiRow.LabelCell()
        Me.lbl_Suryo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.lbl_Baika = New GrapeCity.Win.MultiRow.LabelCell()
        Me.lbl_Genka = New GrapeCity.Win.MultiRow.LabelCell()
        Me.lbl_Baitanka = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Txt_Suryo2 = New OBDATEC.UserControll.Tcl_Txt_Integer()
        Me.lbl_Gentanka = New OBDATEC.UserControll.Tcl_Txt_Numeric()
        Me.Lbl_LackItem = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell1 = New GrapeCity.Win.MultiRow.LabelCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Gyou)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Kataban)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_ColorSize)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_SyohinName)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Gtin)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Baika)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Genka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Baitanka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Suryo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_LackItem)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_Suryo2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Gentanka)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Gyou)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Kataban)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_ColorSize)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_SyohinName)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Gtin)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Baika)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Gentanka)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Genka)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Baitanka)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Suryo)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Suryo2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 30
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'H_Gyou
        '
        Me.H_Gyou.Location = New System.Drawing.Point(0, 0)
        Me.H_Gyou.Name = "H_Gyou"
        Me.H_Gyou.Size = New System.Drawing.Size(42, 30)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Gyou.Style = CellStyle1
        Me.H_Gyou.TabIndex = 0
        Me.H_Gyou.TabStop = False
        Me.H_Gyou.Value = "行"
        '
        'H_Kataban
        '
        Me.H_Kataban.Location = New System.Drawing.Point(42, 0)
        Me.H_Kataban.Name = "H_Kataban"
        Me.H_Kataban.Size = New System.Drawing.Size(99, 30)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Kataban.Style = CellStyle2
        Me.H_Kataban.TabIndex = 1
        Me.H_Kataban.TabStop = False
        Me.H_Kataban.Value = "型番"
        '
        'H_ColorSize
        '
        Me.H_ColorSize.Location = New System.Drawing.Point(141, 0)
        Me.H_ColorSize.Name = "H_ColorSize"
        Me.H_ColorSize.Size = New System.Drawing.Size(94, 30)
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_ColorSize.Style = CellStyle3
        Me.H_ColorSize.TabIndex = 2
        Me.H_ColorSize.TabStop = False
        Me.H_ColorSize.Value = "カラー/サイズ"
        '
        'H_SyohinName
        '
        Me.H_SyohinName.Location = New System.Drawing.Point(235, 0)
        Me.H_SyohinName.Name = "H_SyohinName"
        Me.H_SyohinName.Size = New System.Drawing.Size(181, 30)
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_SyohinName.Style = CellStyle4
        Me.H_SyohinName.TabIndex = 3
        Me.H_SyohinName.TabStop = False
        Me.H_SyohinName.Value = "商品名"
        '
        'H_Gtin
        '
        Me.H_Gtin.Location = New System.Drawing.Point(416, 0)
        Me.H_Gtin.Name = "H_Gtin"
        Me.H_Gtin.Size = New System.Drawing.Size(102, 30)
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Gtin.Style = CellStyle5
        Me.H_Gtin.TabIndex = 9
        Me.H_Gtin.TabStop = False
        Me.H_Gtin.Value = "ＪＡＮ"
        '
        'H_Baika
        '
        Me.H_Baika.Location = New System.Drawing.Point(868, 0)
        Me.H_Baika.Name = "H_Baika"
        Me.H_Baika.Size = New System.Drawing.Size(70, 30)
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Baika.Style = CellStyle6
        Me.H_Baika.TabIndex = 10
        Me.H_Baika.TabStop = False
        Me.H_Baika.Value = "売価金額"
        '
        'H_Gentanka
        '
        Me.H_Gentanka.Location = New System.Drawing.Point(658, 0)
        Me.H_Gentanka.Name = "H_Gentanka"
        Me.H_Gentanka.Size = New System.Drawing.Size(70, 30)
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Gentanka.Style = CellStyle7
        Me.H_Gentanka.TabIndex = 11
        Me.H_Gentanka.TabStop = False
        Me.H_Gentanka.Value = "原単価"
        '
        'H_Genka
        '
        Me.H_Genka.Location = New System.Drawing.Point(728, 0)
        Me.H_Genka.Name = "H_Genka"
        Me.H_Genka.Size = New System.Drawing.Size(70, 30)
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Genka.Style = CellStyle8
        Me.H_Genka.TabIndex = 12
        Me.H_Genka.TabStop = False
        Me.H_Genka.Value = "原価金額"
        '
        'H_Baitanka
        '
        Me.H_Baitanka.Location = New System.Drawing.Point(798, 0)
        Me.H_Baitanka.Name = "H_Baitanka"
        Me.H_Baitanka.Size = New System.Drawing.Size(70, 30)
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Baitanka.Style = CellStyle9
        Me.H_Baitanka.TabIndex = 13
        Me.H_Baitanka.TabStop = False
        Me.H_Baitanka.Value = "売単価"
        '
        'H_Suryo
        '
        Me.H_Suryo.Location = New System.Drawing.Point(518, 0)
        Me.H_Suryo.Name = "H_Suryo"
        Me.H_Suryo.Size = New System.Drawing.Size(70, 30)
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Suryo.Style = CellStyle10
        Me.H_Suryo.TabIndex = 14
        Me.H_Suryo.TabStop = False
        Me.H_Suryo.Value = "提案数量"
        '
        'H_Suryo2
        '
        Me.H_Suryo2.Location = New System.Drawing.Point(588, 0)
        Me.H_Suryo2.Name = "H_Suryo2"
        Me.H_Suryo2.Size = New System.Drawing.Size(70, 30)
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Suryo2.Style = CellStyle11
        Me.H_Suryo2.TabIndex = 15
        Me.H_Suryo2.TabStop = False
        Me.H_Suryo2.Value = "訂正数量"
        '
        'Lbl_Gyou
        '
        Me.Lbl_Gyou.DataField = "表示用_行番号"
        Me.Lbl_Gyou.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Gyou.Name = "Lbl_Gyou"
        Me.Lbl_Gyou.ReadOnly = False
        Me.Lbl_Gyou.Selectable = False
        Me.Lbl_Gyou.Size = New System.Drawing.Size(42, 21)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_Gyou.Style = CellStyle12
        Me.Lbl_Gyou.TabIndex = 0
        Me.Lbl_Gyou.TabStop = False
        '
        'Lbl_Kataban
        '
        Me.Lbl_Kataban.DataField = "取引先型番"
        Me.Lbl_Kataban.Location = New System.Drawing.Point(42, 0)
        Me.Lbl_Kataban.Name = "Lbl_Kataban"
        Me.Lbl_Kataban.ReadOnly = False
        Me.Lbl_Kataban.Selectable = False
        Me.Lbl_Kataban.Size = New System.Drawing.Size(99, 21)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_Kataban.Style = CellStyle13
        Me.Lbl_Kataban.TabIndex = 1
        Me.Lbl_Kataban.TabStop = False
        '
        'Lbl_ColorSize
        '
        Me.Lbl_ColorSize.DataField = "表示用_カラーサイズ"
        Me.Lbl_ColorSize.Location = New System.Drawing.Point(141, 0)
        Me.Lbl_ColorSize.Name = "Lbl_ColorSize"
        Me.Lbl_ColorSize.ReadOnly = False
        Me.Lbl_ColorSize.Selectable = False
        Me.Lbl_ColorSize.Size = New System.Drawing.Size(94, 21)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_ColorSize.Style = CellStyle14
        Me.Lbl_ColorSize.TabIndex = 2
        Me.Lbl_ColorSize.TabStop = False
        '
        'Lbl_SyohinName
        '
        Me.Lbl_SyohinName.DataField = "商品名称"
        Me.Lbl_SyohinName.Location = New System.Drawing.Point(235, 0)
        Me.Lbl_SyohinName.Name = "Lbl_SyohinName"
        Me.Lbl_SyohinName.ReadOnly = False
        Me.Lbl_SyohinName.Selectable = False
        Me.Lbl_SyohinName.Size = New System.Drawing.Size(181, 21)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_SyohinName.Style = CellStyle15
        Me.Lbl_SyohinName.TabIndex = 3
        Me.Lbl_SyohinName.TabStop = False
        '
        'Lbl_Gtin
        '
        Me.Lbl_Gtin.DataField = "商品コード_ＧＴＩＮ"
        Me.Lbl_Gtin.Location = New System.Drawing.Point(416, 0)
        Me.Lbl_Gtin.Name = "Lbl_Gtin"
        Me.Lbl_Gtin.ReadOnly = False
        Me.Lbl_Gtin.Selectable = False
        Me.Lbl_Gtin.Size = New System.Drawing.Size(102, 21)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_Gtin.Style = CellStyle16
        Me.Lbl_Gtin.TabIndex = 4
        Me.Lbl_Gtin.TabStop = False
        '
        'lbl_Suryo
        '
        Me.lbl_Suryo.DataField = "数量"
        Me.lbl_Suryo.Location = New System.Drawing.Point(518, 0)
        Me.lbl_Suryo.Name = "lbl_Suryo"
        Me.lbl_Suryo.Selectable = False
        Me.lbl_Suryo.Size = New System.Drawing.Size(70, 21)
        CellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle17.Format = "#,##0"
        CellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.lbl_Suryo.Style = CellStyle17
        Me.lbl_Suryo.TabIndex = 10
        Me.lbl_Suryo.TabStop = False
        '
        'lbl_Baika
        '
        Me.lbl_Baika.DataField = "売価"
        Me.lbl_Baika.Location = New System.Drawing.Point(868, 0)
        Me.lbl_Baika.Name = "lbl_Baika"
        Me.lbl_Baika.ReadOnly = False
        Me.lbl_Baika.Selectable = False
        Me.lbl_Baika.Size = New System.Drawing.Size(70, 21)
        CellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle18.Format = "#,##0"
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.lbl_Baika.Style = CellStyle18
        Me.lbl_Baika.TabIndex = 5
        Me.lbl_Baika.TabStop = False
        '
        'lbl_Genka
        '
        Me.lbl_Genka.DataField = "原価"
        Me.lbl_Genka.Location = New System.Drawing.Point(728, 0)
        Me.lbl_Genka.Name = "lbl_Genka"
        Me.lbl_Genka.ReadOnly = False
        Me.lbl_Genka.Selectable = False
        Me.lbl_Genka.Size = New System.Drawing.Size(70, 21)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle19.Format = "#,##0"
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.lbl_Genka.Style = CellStyle19
        Me.lbl_Genka.TabIndex = 7
        Me.lbl_Genka.TabStop = False
        '
        'lbl_Baitanka
        '
        Me.lbl_Baitanka.DataField = "表示用_売単価"
        Me.lbl_Baitanka.Location = New System.Drawing.Point(798, 0)
        Me.lbl_Baitanka.Name = "lbl_Baitanka"
        Me.lbl_Baitanka.ReadOnly = False
        Me.lbl_Baitanka.Selectable = False
        Me.lbl_Baitanka.Size = New System.Drawing.Size(70, 21)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle20.Format = "#,##0"
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.lbl_Baitanka.Style = CellStyle20
        Me.lbl_Baitanka.TabIndex = 8
        Me.lbl_Baitanka.TabStop = False
        '
        'Txt_Suryo2
        '
        Me.Txt_Suryo2.AutoDecimalSetting = False
        Me.Txt_Suryo2.DataField = "出荷数量"
        Me.Txt_Suryo2.InterceptArrowKeys = False
        Me.Txt_Suryo2.Location = New System.Drawing.Point(588, 0)
        Me.Txt_Suryo2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.Txt_Suryo2.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Txt_Suryo2.Name = "Txt_Suryo2"
        Me.Txt_Suryo2.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.Txt_Suryo2.Size = New System.Drawing.Size(70, 21)
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_Suryo2.Style = CellStyle21
        Me.Txt_Suryo2.TabIndex = 14
        Me.Txt_Suryo2.ThousandsSeparator = True
        '
        'lbl_Gentanka
        '
        Me.lbl_Gentanka.AutoDecimalSetting = False
        Me.lbl_Gentanka.DataField = "表示用_原単価"
        Me.lbl_Gentanka.DecimalPlaces = 2
        Me.lbl_Gentanka.InterceptArrowKeys = False
        Me.lbl_Gentanka.Location = New System.Drawing.Point(658, 0)
        Me.lbl_Gentanka.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.lbl_Gentanka.Name = "lbl_Gentanka"
        Me.lbl_Gentanka.Selectable = False
        Me.lbl_Gentanka.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.lbl_Gentanka.Size = New System.Drawing.Size(70, 21)
        CellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.lbl_Gentanka.Style = CellStyle22
        Me.lbl_Gentanka.TabIndex = 15
        Me.lbl_Gentanka.TabStop = False
        Me.lbl_Gentanka.ThousandsSeparator = True
        '
        'Lbl_LackItem
        '
        Me.Lbl_LackItem.DataField = "欠品数量"
        Me.Lbl_LackItem.Location = New System.Drawing.Point(980, 0)
        Me.Lbl_LackItem.Name = "Lbl_LackItem"
        Me.Lbl_LackItem.Selectable = False
        Me.Lbl_LackItem.Size = New System.Drawing.Size(35, 21)
        CellStyle23.Format = "#,##0"
        CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_LackItem.Style = CellStyle23
        Me.Lbl_LackItem.TabIndex = 12
        Me.Lbl_LackItem.TabStop = False
        Me.Lbl_LackItem.Visible = False
        '
        'LabelCell1
        '
        Me.LabelCell1.DataField = "入力状態区分"
        Me.LabelCell1.Location = New System.Drawing.Point(938, 0)
        Me.LabelCell1.Name = "LabelCell1"
        Me.LabelCell1.Selectable = False
        Me.LabelCell1.Size = New System.Drawing.Size(42, 21)
        Me.LabelCell1.TabIndex = 11
        Me.LabelCell1.TabStop = False
        Me.LabelCell1.Visible = False
        '
        'tmpTanpin
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 938

    End Sub
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents H_Gyou As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents H_Kataban As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_ColorSize As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_SyohinName As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Gtin As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Baika As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Gentanka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Genka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Baitanka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Suryo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Suryo2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_Gyou As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Kataban As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_ColorSize As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_SyohinName As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Gtin As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_Baika As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_Genka As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_Baitanka As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_Suryo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_Suryo2 As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents lbl_Gentanka As OBDATEC.UserControll.Tcl_Txt_Numeric
    Friend WithEvents LabelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_LackItem As GrapeCity.Win.MultiRow.LabelCell

End Class
