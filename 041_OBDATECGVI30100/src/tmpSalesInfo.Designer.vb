<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated(), _
 System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpSalesInfo
	Inherits GrapeCity.Win.MultiRow.Template

	'Template は、メンバーの破棄をクリーンアップする一覧を上書きします。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'必要。デザイナーで必要です。
	Private components As System.ComponentModel.IContainer

	'メモ: 以下のプロシージャはデザイナーで必要です。
	'デザイナーを使用して修正できます。  
	'コード エディターを使って修正しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
		Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
		Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
		Me.headerCell3 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.headerCell5 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.headerCell6 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.headerCell7 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.Hcl_Date1 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.Hcl_Kataban = New GrapeCity.Win.MultiRow.HeaderCell
		Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.HeaderCell8 = New GrapeCity.Win.MultiRow.HeaderCell
		Me.Lbl_Jan = New GrapeCity.Win.MultiRow.LabelCell
		Me.Lbl_Kataban = New GrapeCity.Win.MultiRow.LabelCell
		Me.Lbl_UnitPrice = New GrapeCity.Win.MultiRow.LabelCell
		Me.Lbl_StockDate = New GrapeCity.Win.MultiRow.LabelCell
		Me.Lbl_Suuryou1 = New GrapeCity.Win.MultiRow.LabelCell
		Me.labelCell30 = New GrapeCity.Win.MultiRow.LabelCell
		Me.labelCell31 = New GrapeCity.Win.MultiRow.LabelCell
		Me.labelCell32 = New GrapeCity.Win.MultiRow.LabelCell
		Me.labelCell33 = New GrapeCity.Win.MultiRow.LabelCell
		Me.Lbl_Kingaku1 = New GrapeCity.Win.MultiRow.LabelCell
		Me.Lbl_StockQuantity = New GrapeCity.Win.MultiRow.LabelCell
		Me.Lbl_UnitPrice2 = New GrapeCity.Win.MultiRow.LabelCell
		Me.LabelCell1 = New GrapeCity.Win.MultiRow.LabelCell
		Me.LabelCell2 = New GrapeCity.Win.MultiRow.LabelCell
		Me.LabelCell3 = New GrapeCity.Win.MultiRow.LabelCell
		Me.LabelCell4 = New GrapeCity.Win.MultiRow.LabelCell
		Me.Lbl_Kingaku2 = New GrapeCity.Win.MultiRow.LabelCell
		Me.LabelCell5 = New GrapeCity.Win.MultiRow.LabelCell
		Border21.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Border = Border21
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Jan)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Kataban)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_UnitPrice)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_StockDate)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Suuryou1)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Kingaku1)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_StockQuantity)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_UnitPrice2)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell1)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell2)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell3)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell4)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Kingaku2)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell5)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell33)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell32)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell30)
		CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.labelCell31)
		Me.Row.Height = 42
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell3)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell5)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell6)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell7)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Hcl_Date1)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Hcl_Kataban)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell1)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell2)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell4)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell8)
		CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 42
		Me.columnHeaderSection1.Name = "columnHeaderSection1"
		Me.headerCell3.Location = New System.Drawing.Point(0, 21)
		Me.headerCell3.Name = "headerCell3"
		Me.headerCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.headerCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		Me.headerCell3.Size = New System.Drawing.Size(207, 21)
		CellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.headerCell3.Style = CellStyle2
		Me.headerCell3.TabIndex = 102
		Me.headerCell3.Value = "JAN"
		Me.headerCell5.Location = New System.Drawing.Point(383, 0)
		Me.headerCell5.Name = "headerCell5"
		Me.headerCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.headerCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		CellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.headerCell5.Style = CellStyle6
		Me.headerCell5.TabIndex = 103
		Me.headerCell5.Value = "実売単価税抜"
		Me.headerCell6.Location = New System.Drawing.Point(503, 0)
		Me.headerCell6.Name = "headerCell6"
		Me.headerCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.headerCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		Me.headerCell6.Size = New System.Drawing.Size(86, 42)
		CellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.headerCell6.Style = CellStyle7
		Me.headerCell6.TabIndex = 104
		Me.headerCell6.Value = "最新店頭在庫"
		Me.headerCell7.Location = New System.Drawing.Point(589, 0)
		Me.headerCell7.Name = "headerCell7"
		Me.headerCell7.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.headerCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		Me.headerCell7.Size = New System.Drawing.Size(40, 42)
		CellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.headerCell7.Style = CellStyle8
		Me.headerCell7.TabIndex = 105
		Me.headerCell7.Value = "売上"
		Me.Hcl_Date1.Location = New System.Drawing.Point(629, 0)
		Me.Hcl_Date1.Name = "Hcl_Date1"
		Me.Hcl_Date1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Hcl_Date1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		Me.Hcl_Date1.Size = New System.Drawing.Size(60, 42)
		CellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.Hcl_Date1.Style = CellStyle9
		Me.Hcl_Date1.TabIndex = 106
		Me.Hcl_Date1.Value = "m/d"
		Me.Hcl_Kataban.Location = New System.Drawing.Point(0, 0)
		Me.Hcl_Kataban.Name = "Hcl_Kataban"
		Me.Hcl_Kataban.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Hcl_Kataban.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		Me.Hcl_Kataban.Size = New System.Drawing.Size(207, 21)
		CellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.Hcl_Kataban.Style = CellStyle10
		Me.Hcl_Kataban.TabIndex = 101
		Me.Hcl_Kataban.Value = "型番／カラー／サイズ"
		Me.HeaderCell1.Location = New System.Drawing.Point(383, 21)
		Me.HeaderCell1.Name = "HeaderCell1"
		Me.HeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.HeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		CellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.HeaderCell1.Style = CellStyle11
		Me.HeaderCell1.TabIndex = 107
		Me.HeaderCell1.Value = "実売単価税込"
		Me.HeaderCell2.Location = New System.Drawing.Point(317, 0)
		Me.HeaderCell2.Name = "HeaderCell2"
		Me.HeaderCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.HeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		Me.HeaderCell2.Size = New System.Drawing.Size(66, 42)
		CellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.HeaderCell2.Style = CellStyle5
		Me.HeaderCell2.TabIndex = 108
		Me.HeaderCell2.Value = "品番"
		Me.HeaderCell4.Location = New System.Drawing.Point(207, 0)
		Me.HeaderCell4.Name = "HeaderCell4"
		Me.HeaderCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.HeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		Me.HeaderCell4.Size = New System.Drawing.Size(110, 42)
		CellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.HeaderCell4.Style = CellStyle14
		Me.HeaderCell4.TabIndex = 109
		Me.HeaderCell4.Value = "店舗"
		Me.HeaderCell8.Location = New System.Drawing.Point(463, 0)
		Me.HeaderCell8.Name = "HeaderCell8"
		Me.HeaderCell8.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.HeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
		Me.HeaderCell8.Size = New System.Drawing.Size(40, 42)
		CellStyle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.HeaderCell8.Style = CellStyle16
		Me.HeaderCell8.TabIndex = 110
		Me.HeaderCell8.Value = "取引区分"
		Me.Lbl_Jan.DataField = "商品コード_ＧＴＩＮ"
		Me.Lbl_Jan.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.Lbl_Jan.Location = New System.Drawing.Point(0, 21)
		Me.Lbl_Jan.Name = "Lbl_Jan"
		Me.Lbl_Jan.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Lbl_Jan.Selectable = False
		Me.Lbl_Jan.Size = New System.Drawing.Size(207, 21)
		CellStyle17.BackColor = System.Drawing.Color.White
		CellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.Lbl_Jan.Style = CellStyle17
		Me.Lbl_Jan.TabIndex = 0
		Me.Lbl_Jan.TabStop = False
		Me.Lbl_Kataban.DataField = "型番他"
		Me.Lbl_Kataban.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.Lbl_Kataban.Location = New System.Drawing.Point(0, 0)
		Me.Lbl_Kataban.Name = "Lbl_Kataban"
		Me.Lbl_Kataban.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Lbl_Kataban.Selectable = False
		Me.Lbl_Kataban.Size = New System.Drawing.Size(207, 21)
		CellStyle18.BackColor = System.Drawing.Color.White
		CellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle18.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.Lbl_Kataban.Style = CellStyle18
		Me.Lbl_Kataban.TabIndex = 12
		Me.Lbl_Kataban.TabStop = False
		Me.Lbl_UnitPrice.DataField = "実売単価税抜"
		Me.Lbl_UnitPrice.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.Lbl_UnitPrice.Location = New System.Drawing.Point(383, 0)
		Me.Lbl_UnitPrice.Name = "Lbl_UnitPrice"
		Me.Lbl_UnitPrice.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Lbl_UnitPrice.Selectable = False
		CellStyle19.BackColor = System.Drawing.Color.White
		CellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle19.Format = "N0"
		CellStyle19.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
		Me.Lbl_UnitPrice.Style = CellStyle19
		Me.Lbl_UnitPrice.TabIndex = 3
		Me.Lbl_UnitPrice.TabStop = False
		Me.Lbl_StockDate.DataField = "在庫日付"
		Me.Lbl_StockDate.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.Lbl_StockDate.Location = New System.Drawing.Point(533, 0)
		Me.Lbl_StockDate.Name = "Lbl_StockDate"
		Me.Lbl_StockDate.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Lbl_StockDate.Selectable = False
		Me.Lbl_StockDate.Size = New System.Drawing.Size(56, 21)
		CellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle20.Format = "MM/dd"
		CellStyle20.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.Lbl_StockDate.Style = CellStyle20
		Me.Lbl_StockDate.TabIndex = 6
		Me.Lbl_StockDate.TabStop = False
		Me.Lbl_Suuryou1.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.Lbl_Suuryou1.Location = New System.Drawing.Point(629, 0)
		Me.Lbl_Suuryou1.Name = "Lbl_Suuryou1"
		Me.Lbl_Suuryou1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Lbl_Suuryou1.Selectable = False
		Me.Lbl_Suuryou1.Size = New System.Drawing.Size(60, 14)
		CellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
		CellStyle15.Format = "N0"
		CellStyle15.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
		Me.Lbl_Suuryou1.Style = CellStyle15
		Me.Lbl_Suuryou1.TabIndex = 10
		Me.Lbl_Suuryou1.TabStop = False
		Me.labelCell30.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.labelCell30.Location = New System.Drawing.Point(503, 0)
		Me.labelCell30.Name = "labelCell30"
		Me.labelCell30.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.labelCell30.Selectable = False
		Me.labelCell30.Size = New System.Drawing.Size(30, 21)
		CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
		CellStyle4.Border = Border3
		CellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.labelCell30.Style = CellStyle4
		Me.labelCell30.TabIndex = 4
		Me.labelCell30.TabStop = False
		Me.labelCell30.Value = "日付"
		Me.labelCell31.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.labelCell31.Location = New System.Drawing.Point(503, 21)
		Me.labelCell31.Name = "labelCell31"
		Me.labelCell31.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.labelCell31.Selectable = False
		Me.labelCell31.Size = New System.Drawing.Size(30, 21)
		CellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
		CellStyle21.Border = Border4
		CellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle21.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.labelCell31.Style = CellStyle21
		Me.labelCell31.TabIndex = 5
		Me.labelCell31.TabStop = False
		Me.labelCell31.Value = "数量"
		Me.labelCell32.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.labelCell32.Location = New System.Drawing.Point(589, 0)
		Me.labelCell32.Name = "labelCell32"
		Me.labelCell32.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.labelCell32.Selectable = False
		Me.labelCell32.Size = New System.Drawing.Size(40, 14)
		CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
		CellStyle3.Border = Border2
		CellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.labelCell32.Style = CellStyle3
		Me.labelCell32.TabIndex = 8
		Me.labelCell32.TabStop = False
		Me.labelCell32.Value = "数量"
		Me.labelCell33.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.labelCell33.Location = New System.Drawing.Point(589, 14)
		Me.labelCell33.Name = "labelCell33"
		Me.labelCell33.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.labelCell33.Selectable = False
		Me.labelCell33.Size = New System.Drawing.Size(40, 14)
		CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
		CellStyle1.Border = Border1
		CellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
		CellStyle1.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.labelCell33.Style = CellStyle1
		Me.labelCell33.TabIndex = 9
		Me.labelCell33.TabStop = False
		Me.labelCell33.Value = "税抜"
		Me.Lbl_Kingaku1.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.Lbl_Kingaku1.Location = New System.Drawing.Point(629, 14)
		Me.Lbl_Kingaku1.Name = "Lbl_Kingaku1"
		Me.Lbl_Kingaku1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Lbl_Kingaku1.Selectable = False
		Me.Lbl_Kingaku1.Size = New System.Drawing.Size(60, 14)
		CellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
		CellStyle12.Format = "N0"
		CellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
		Me.Lbl_Kingaku1.Style = CellStyle12
		Me.Lbl_Kingaku1.TabIndex = 11
		Me.Lbl_Kingaku1.TabStop = False
		Me.Lbl_StockQuantity.DataField = "帳簿在庫数量"
		Me.Lbl_StockQuantity.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.Lbl_StockQuantity.Location = New System.Drawing.Point(533, 21)
		Me.Lbl_StockQuantity.Name = "Lbl_StockQuantity"
		Me.Lbl_StockQuantity.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Lbl_StockQuantity.Selectable = False
		Me.Lbl_StockQuantity.Size = New System.Drawing.Size(56, 21)
		CellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle13.Format = "N0"
		CellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
		Me.Lbl_StockQuantity.Style = CellStyle13
		Me.Lbl_StockQuantity.TabIndex = 7
		Me.Lbl_StockQuantity.TabStop = False
		Me.Lbl_UnitPrice2.DataField = "実売単価税込"
		Me.Lbl_UnitPrice2.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.Lbl_UnitPrice2.Location = New System.Drawing.Point(383, 21)
		Me.Lbl_UnitPrice2.Name = "Lbl_UnitPrice2"
		Me.Lbl_UnitPrice2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Lbl_UnitPrice2.Selectable = False
		CellStyle22.BackColor = System.Drawing.Color.White
		CellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle22.Format = "N0"
		CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
		Me.Lbl_UnitPrice2.Style = CellStyle22
		Me.Lbl_UnitPrice2.TabIndex = 13
		Me.Lbl_UnitPrice2.TabStop = False
		Me.LabelCell1.DataField = "品別番号"
		Me.LabelCell1.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.LabelCell1.Location = New System.Drawing.Point(317, 0)
		Me.LabelCell1.Name = "LabelCell1"
		Me.LabelCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.LabelCell1.Selectable = False
		Me.LabelCell1.Size = New System.Drawing.Size(66, 42)
		CellStyle23.BackColor = System.Drawing.Color.White
		CellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle23.Format = "N0"
		CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.LabelCell1.Style = CellStyle23
		Me.LabelCell1.TabIndex = 14
		Me.LabelCell1.TabStop = False
		Me.LabelCell2.DataField = "百貨店店舗略称名"
		Me.LabelCell2.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.LabelCell2.Location = New System.Drawing.Point(250, 0)
		Me.LabelCell2.Name = "LabelCell2"
		Me.LabelCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.LabelCell2.Selectable = False
		Me.LabelCell2.Size = New System.Drawing.Size(67, 42)
		CellStyle24.BackColor = System.Drawing.Color.White
		CellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle24.Format = "N0"
		CellStyle24.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
		Me.LabelCell2.Style = CellStyle24
		Me.LabelCell2.TabIndex = 15
		Me.LabelCell2.TabStop = False
		Me.LabelCell3.DataField = "取引区分_表示用"
		Me.LabelCell3.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.LabelCell3.Location = New System.Drawing.Point(463, 0)
		Me.LabelCell3.Name = "LabelCell3"
		Me.LabelCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.LabelCell3.Selectable = False
		Me.LabelCell3.Size = New System.Drawing.Size(40, 42)
		CellStyle25.BackColor = System.Drawing.Color.White
		CellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle25.Format = "N0"
		CellStyle25.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.LabelCell3.Style = CellStyle25
		Me.LabelCell3.TabIndex = 16
		Me.LabelCell3.TabStop = False
		Me.LabelCell4.DataField = "百貨店店舗コード"
		Me.LabelCell4.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.LabelCell4.Location = New System.Drawing.Point(207, 0)
		Me.LabelCell4.Name = "LabelCell4"
		Me.LabelCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.LabelCell4.Selectable = False
		Me.LabelCell4.Size = New System.Drawing.Size(43, 42)
		CellStyle26.BackColor = System.Drawing.Color.White
		CellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		CellStyle26.Format = "N0"
		CellStyle26.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.LabelCell4.Style = CellStyle26
		Me.LabelCell4.TabIndex = 17
		Me.LabelCell4.TabStop = False
		Me.Lbl_Kingaku2.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.Lbl_Kingaku2.Location = New System.Drawing.Point(629, 28)
		Me.Lbl_Kingaku2.Name = "Lbl_Kingaku2"
		Me.Lbl_Kingaku2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.Lbl_Kingaku2.Selectable = False
		Me.Lbl_Kingaku2.Size = New System.Drawing.Size(60, 14)
		CellStyle27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
		CellStyle27.Format = "N0"
		CellStyle27.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
		Me.Lbl_Kingaku2.Style = CellStyle27
		Me.Lbl_Kingaku2.TabIndex = 18
		Me.Lbl_Kingaku2.TabStop = False
		Me.LabelCell5.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
		Me.LabelCell5.Location = New System.Drawing.Point(589, 28)
		Me.LabelCell5.Name = "LabelCell5"
		Me.LabelCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
		Me.LabelCell5.Selectable = False
		Me.LabelCell5.Size = New System.Drawing.Size(40, 14)
		CellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
		CellStyle28.Border = Border5
		CellStyle28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
		CellStyle28.ImeMode = System.Windows.Forms.ImeMode.Off
		CellStyle28.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
		Me.LabelCell5.Style = CellStyle28
		Me.LabelCell5.TabIndex = 19
		Me.LabelCell5.TabStop = False
		Me.LabelCell5.Value = "税込"
		Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
		Me.Width = 689

	End Sub
    Friend WithEvents Lbl_Jan As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Kataban As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_UnitPrice As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_StockDate As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Suuryou1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell30 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell31 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell32 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents labelCell33 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Kingaku1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_StockQuantity As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents headerCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Hcl_Kataban As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Hcl_Date1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_UnitPrice2 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell2 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents HeaderCell8 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell3 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell4 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Kingaku2 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell5 As GrapeCity.Win.MultiRow.LabelCell

End Class
