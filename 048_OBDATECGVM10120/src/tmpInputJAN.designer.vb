Imports GrapeCity.Win.MultiRow
Imports OBDATEC.UserControll
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmpInputJAN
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.Header = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell3 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell5 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell6 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell7 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.CellDelete = New GrapeCity.Win.MultiRow.CheckBoxCell
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
        Me.Mrt_ReceiptName = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mrt_JANCd = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Btn_JANOp = New GrapeCity.Win.MultiRow.ButtonCell
        Me.Mrc_MColor = New Tcl_Cmb_MColor
        Me.Mrc_MSize = New Tcl_Cmb_MSize
        Me.Mrt_Check = New GrapeCity.Win.MultiRow.CheckBoxCell
        Me.Mrt_JANPrice = New Tcl_Txt_Integer
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Check)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ReceiptName)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_JANCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Btn_JANOp)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_MColor)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_MSize)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_JANPrice)
        Me.Row.Height = 21
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell1)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell3)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell4)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell5)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell6)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell7)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell2)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.CellDelete)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Height = 31
        Me.Header.Name = "Header"
        Me.HeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(0, 0)
        CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell1"
        CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(45, 31)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle1.Border = Border1
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).Style = CellStyle1
        CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).TabIndex = 0
        Me.HeaderCell1.Value = "No"
        Me.HeaderCell3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(77, 0)
        CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell3"
        CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(107, 31)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle2.Border = Border2
        CellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.Color.Blue
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).Style = CellStyle2
        CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).TabIndex = 1
        Me.HeaderCell3.Value = "ＪＡＮコード"
        Me.HeaderCell4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(184, 0)
        CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell4"
        CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(275, 31)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle3.Border = Border3
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.Color.Blue
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).Style = CellStyle3
        CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).TabIndex = 2
        Me.HeaderCell4.Value = "レシート商品名"
        Me.HeaderCell5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(459, 0)
        CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell5"
        CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(101, 31)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle4.Border = Border4
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.Color.Blue
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).Style = CellStyle4
        CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).TabIndex = 3
        Me.HeaderCell5.Value = "カラー"
        Me.HeaderCell6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(560, 0)
        CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell6"
        CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(92, 31)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle5.Border = Border5
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ForeColor = System.Drawing.Color.Blue
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).Style = CellStyle5
        CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).TabIndex = 4
        Me.HeaderCell6.Value = "サイズ"
        Me.HeaderCell7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(652, 0)
        CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell7"
        CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(82, 31)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle6.Border = Border6
        CellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.Color.Blue
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).Style = CellStyle6
        CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).TabIndex = 5
        Me.HeaderCell7.Value = "ＪＡＮ売価"
        Me.HeaderCell2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(734, 0)
        CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell2"
        CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(110, 31)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle7.Border = Border7
        CellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ForeColor = System.Drawing.Color.Blue
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).Style = CellStyle7
        CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).TabIndex = 6
        Me.CellDelete.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        CType(Me.CellDelete, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(45, 0)
        CType(Me.CellDelete, GrapeCity.Win.MultiRow.Cell).Name = "CellDelete"
        CType(Me.CellDelete, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
        CType(Me.CellDelete, GrapeCity.Win.MultiRow.Cell).ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
        CType(Me.CellDelete, GrapeCity.Win.MultiRow.Cell).Selectable = False
        CType(Me.CellDelete, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(32, 31)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle8.Border = Border8
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter
        CType(Me.CellDelete, GrapeCity.Win.MultiRow.Cell).Style = CellStyle8
        CType(Me.CellDelete, GrapeCity.Win.MultiRow.Cell).TabIndex = 7
        Me.CellDelete.Text = "削除"
        CType(Me.CellDelete, GrapeCity.Win.MultiRow.Cell).Value = False
        CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.HeaderCell).FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(0, 0)
        CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).Name = "rowHeaderCell1"
        CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(45, 21)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle9.Border = Border9
        CellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).Style = CellStyle9
        CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).TabIndex = 0
        CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).TabStop = False
        Me.rowHeaderCell1.ValueFormat = "%1%"
        CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).DataField = "レシート商品名"
        CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(184, 0)
        Me.Mrt_ReceiptName.MaxLength = 20
        CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_ReceiptName"
        CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(275, 21)
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle10.Border = Border10
        CellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.ImeMode = System.Windows.Forms.ImeMode.On
        CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).Style = CellStyle10
        CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).TabIndex = 2
        CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).DataField = "商品コード_ＧＴＩＮ"
        CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(77, 0)
        Me.Mrt_JANCd.MaxLength = 13
        CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_JANCd"
        CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(107, 21)
        Border11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle11.Border = Border11
        CellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).Style = CellStyle11
        CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).TabIndex = 1
        CType(Me.Btn_JANOp, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(734, 0)
        CType(Me.Btn_JANOp, GrapeCity.Win.MultiRow.Cell).Name = "Btn_JANOp"
        CType(Me.Btn_JANOp, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(110, 21)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle12.SelectionForeColor = System.Drawing.SystemColors.ControlText
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.Btn_JANOp, GrapeCity.Win.MultiRow.Cell).Style = CellStyle12
        CType(Me.Btn_JANOp, GrapeCity.Win.MultiRow.Cell).TabIndex = 6
        Me.Btn_JANOp.Value = "JANオプション"
        CType(Me.Mrc_MColor, GrapeCity.Win.MultiRow.Cell).DataField = "メーカーカラーコード"
        CType(Me.Mrc_MColor, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(459, -1)
        CType(Me.Mrc_MColor, GrapeCity.Win.MultiRow.Cell).Name = "Mrc_MColor"
        CType(Me.Mrc_MColor, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(101, 22)
        Border12.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle13.Border = Border12
        CType(Me.Mrc_MColor, GrapeCity.Win.MultiRow.Cell).Style = CellStyle13
        CType(Me.Mrc_MColor, GrapeCity.Win.MultiRow.Cell).TabIndex = 3
        CType(Me.Mrc_MSize, GrapeCity.Win.MultiRow.Cell).DataField = "細分類メーカーサイズコード"
        CType(Me.Mrc_MSize, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(560, -1)
        CType(Me.Mrc_MSize, GrapeCity.Win.MultiRow.Cell).Name = "Mrc_MSize"
        CType(Me.Mrc_MSize, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(92, 22)
        Border13.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle14.Border = Border13
        CType(Me.Mrc_MSize, GrapeCity.Win.MultiRow.Cell).Style = CellStyle14
        CType(Me.Mrc_MSize, GrapeCity.Win.MultiRow.Cell).TabIndex = 4
        Me.Mrt_Check.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        CType(Me.Mrt_Check, GrapeCity.Win.MultiRow.Cell).DataField = "選択"
        CType(Me.Mrt_Check, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(45, 0)
        CType(Me.Mrt_Check, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_Check"
        CType(Me.Mrt_Check, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(32, 21)
        Border14.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle15.Border = Border14
        CellStyle15.ImeMode = System.Windows.Forms.ImeMode.Off
        CType(Me.Mrt_Check, GrapeCity.Win.MultiRow.Cell).Style = CellStyle15
        CType(Me.Mrt_Check, GrapeCity.Win.MultiRow.Cell).TabIndex = 0
        CType(Me.Mrt_Check, GrapeCity.Win.MultiRow.Cell).Value = False
        Me.Mrt_JANPrice.AutoDecimalSetting = False
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.Cell).DataField = "JAN売価"
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.NumericUpDownCell).InterceptArrowKeys = False
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(652, 0)
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.NumericUpDownCell).Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.NumericUpDownCell).Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_JANPrice"
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.NumericUpDownCell).ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(82, 21)
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.Cell).Style = CellStyle16
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.Cell).TabIndex = 5
        CType(Me.Mrt_JANPrice, GrapeCity.Win.MultiRow.NumericUpDownCell).ThousandsSeparator = True
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.Header})
        Me.Width = 844

    End Sub
    Friend WithEvents Header As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Mrt_ReceiptName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_JANCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Btn_JANOp As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents Mrc_MColor As Tcl_Cmb_MColor
    Friend WithEvents Mrc_MSize As Tcl_Cmb_MSize
    Friend WithEvents Mrt_Check As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrt_JANPrice As Tcl_Txt_Integer
    Friend WithEvents CellDelete As GrapeCity.Win.MultiRow.CheckBoxCell

End Class
