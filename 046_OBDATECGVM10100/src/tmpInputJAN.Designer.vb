<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpInputJAN
    Inherits GrapeCity.Win.MultiRow.Template

    'Template overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the template designer
    'It is possible to modify it using the template designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell7 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Mrt_ItemCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_ReceiptName = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Btn_JANOp = New GrapeCity.Win.MultiRow.ButtonCell()
        Me.Mrc_MColor = New OBDATEC.UserControll.Tcl_Cmb_MColor()
        Me.Mrc_MSize = New OBDATEC.UserControll.Tcl_Cmb_MSize()
        Me.Mrt_JANMakerCd = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrt_JANPrice = New OBDATEC.UserControll.Tcl_Txt_Integer()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ItemCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ReceiptName)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Btn_JANOp)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_MColor)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_MSize)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_JANMakerCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_JANPrice)
        Me.Row.Height = 21
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell1)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell3)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell4)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell5)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell6)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell7)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell2)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.HeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.Size = New System.Drawing.Size(39, 21)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle1.Border = Border1
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.HeaderCell1.Style = CellStyle1
        Me.HeaderCell1.TabIndex = 1
        Me.HeaderCell1.Value = "No"
        Me.HeaderCell3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell3.Location = New System.Drawing.Point(39, 0)
        Me.HeaderCell3.Name = "HeaderCell3"
        Me.HeaderCell3.Size = New System.Drawing.Size(126, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle2.Border = Border2
        CellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.Color.Blue
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell3.Style = CellStyle2
        Me.HeaderCell3.TabIndex = 2
        Me.HeaderCell3.Value = "ＪＡＮコード"
        Me.HeaderCell4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell4.Location = New System.Drawing.Point(165, 0)
        Me.HeaderCell4.Name = "HeaderCell4"
        Me.HeaderCell4.Size = New System.Drawing.Size(275, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle3.Border = Border3
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.Color.Blue
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell4.Style = CellStyle3
        Me.HeaderCell4.TabIndex = 3
        Me.HeaderCell4.Value = "レシート商品名"
        Me.HeaderCell5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell5.Location = New System.Drawing.Point(440, 0)
        Me.HeaderCell5.Name = "HeaderCell5"
        Me.HeaderCell5.Size = New System.Drawing.Size(101, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle4.Border = Border4
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.Color.Blue
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell5.Style = CellStyle4
        Me.HeaderCell5.TabIndex = 4
        Me.HeaderCell5.Value = "カラー"
        Me.HeaderCell6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell6.Location = New System.Drawing.Point(541, 0)
        Me.HeaderCell6.Name = "HeaderCell6"
        Me.HeaderCell6.Size = New System.Drawing.Size(92, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle5.Border = Border5
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ForeColor = System.Drawing.Color.Blue
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell6.Style = CellStyle5
        Me.HeaderCell6.TabIndex = 5
        Me.HeaderCell6.Value = "サイズ"
        Me.HeaderCell7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell7.Location = New System.Drawing.Point(633, 0)
        Me.HeaderCell7.Name = "HeaderCell7"
        Me.HeaderCell7.Size = New System.Drawing.Size(88, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle6.Border = Border6
        CellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.Color.Blue
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell7.Style = CellStyle6
        Me.HeaderCell7.TabIndex = 6
        Me.HeaderCell7.Value = "ＪＡＮ売価"
        Me.HeaderCell2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell2.Location = New System.Drawing.Point(721, 0)
        Me.HeaderCell2.Name = "HeaderCell2"
        Me.HeaderCell2.Size = New System.Drawing.Size(110, 21)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle7.Border = Border7
        CellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ForeColor = System.Drawing.Color.Blue
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell2.Style = CellStyle7
        Me.HeaderCell2.TabIndex = 7
        Me.rowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(39, 21)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle8.Border = Border8
        CellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle8.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.rowHeaderCell1.Style = CellStyle8
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        Me.Mrt_ItemCd.DataField = "JANアイテムコード"
        Me.Mrt_ItemCd.Location = New System.Drawing.Point(101, 0)
        Me.Mrt_ItemCd.Name = "Mrt_ItemCd"
        Me.Mrt_ItemCd.Size = New System.Drawing.Size(64, 21)
        CellStyle9.BackColor = System.Drawing.Color.White
        CellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_ItemCd.Style = CellStyle9
        Me.Mrt_ItemCd.TabIndex = 2
        Me.Mrt_ReceiptName.DataField = "レシート商品名"
        Me.Mrt_ReceiptName.Location = New System.Drawing.Point(165, 0)
        Me.Mrt_ReceiptName.MaxLength = 20
        Me.Mrt_ReceiptName.Name = "Mrt_ReceiptName"
        Me.Mrt_ReceiptName.Size = New System.Drawing.Size(275, 21)
        CellStyle10.BackColor = System.Drawing.Color.White
        CellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrt_ReceiptName.Style = CellStyle10
        Me.Mrt_ReceiptName.TabIndex = 3
        Me.Btn_JANOp.Location = New System.Drawing.Point(729, 2)
        Me.Btn_JANOp.Name = "Btn_JANOp"
        Me.Btn_JANOp.Size = New System.Drawing.Size(94, 19)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle11.SelectionForeColor = System.Drawing.SystemColors.ControlText
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Btn_JANOp.Style = CellStyle11
        Me.Btn_JANOp.TabIndex = 7
        Me.Btn_JANOp.Value = "JANオプション"
        Me.Mrc_MColor.DataField = "メーカーカラーコード"
        Me.Mrc_MColor.Location = New System.Drawing.Point(440, 0)
        Me.Mrc_MColor.Name = "Mrc_MColor"
        Me.Mrc_MColor.Size = New System.Drawing.Size(101, 21)
        CellStyle12.BackColor = System.Drawing.Color.White
        Me.Mrc_MColor.Style = CellStyle12
        Me.Mrc_MColor.TabIndex = 4
        Me.Mrc_MSize.DataField = "細分類メーカーサイズコード"
        Me.Mrc_MSize.Location = New System.Drawing.Point(541, 0)
        Me.Mrc_MSize.Name = "Mrc_MSize"
        Me.Mrc_MSize.Size = New System.Drawing.Size(92, 21)
        CellStyle13.BackColor = System.Drawing.Color.White
        Me.Mrc_MSize.Style = CellStyle13
        Me.Mrc_MSize.TabIndex = 5
        Me.Mrt_JANMakerCd.DataField = "JANメーカーコード"
        Me.Mrt_JANMakerCd.Location = New System.Drawing.Point(39, 0)
        Me.Mrt_JANMakerCd.Name = "Mrt_JANMakerCd"
        Me.Mrt_JANMakerCd.Size = New System.Drawing.Size(62, 21)
        CellStyle14.BackColor = System.Drawing.Color.LightGray
        CellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_JANMakerCd.Style = CellStyle14
        Me.Mrt_JANMakerCd.TabIndex = 1
        Me.Mrt_JANPrice.AutoDecimalSetting = False
        Me.Mrt_JANPrice.DataField = "JAN売価"
        Me.Mrt_JANPrice.InterceptArrowKeys = False
        Me.Mrt_JANPrice.Location = New System.Drawing.Point(633, 0)
        Me.Mrt_JANPrice.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Mrt_JANPrice.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mrt_JANPrice.Name = "Mrt_JANPrice"
        Me.Mrt_JANPrice.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.Mrt_JANPrice.Size = New System.Drawing.Size(88, 21)
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_JANPrice.Style = CellStyle15
        Me.Mrt_JANPrice.TabIndex = 6
        Me.Mrt_JANPrice.ThousandsSeparator = True
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 831

    End Sub

    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Mrt_ItemCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_ReceiptName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Btn_JANOp As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrc_MColor As OBDATEC.UserControll.Tcl_Cmb_MColor
    Friend WithEvents Mrc_MSize As OBDATEC.UserControll.Tcl_Cmb_MSize
    Friend WithEvents Mrt_JANMakerCd As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrt_JANPrice As OBDATEC.UserControll.Tcl_Txt_Integer

End Class
