<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpGiftInfo
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは、コンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Me.headerCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.columnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.headerCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell7 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell9 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Hcl_Date1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Hcl_Quantity = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Txt_ProductCD = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.textBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_ProductName = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_TotalComp = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_TotalPending = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_Total = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_StockDate = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_StockQuantity = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_Quantity1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_Price = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Row.Cells.Add(Me.Txt_ProductCD)
        Me.Row.Cells.Add(Me.textBoxCell3)
        Me.Row.Cells.Add(Me.Txt_ProductName)
        Me.Row.Cells.Add(Me.Txt_TotalComp)
        Me.Row.Cells.Add(Me.Txt_TotalPending)
        Me.Row.Cells.Add(Me.Txt_Total)
        Me.Row.Cells.Add(Me.Txt_StockDate)
        Me.Row.Cells.Add(Me.Txt_StockQuantity)
        Me.Row.Cells.Add(Me.Txt_Quantity1)
        Me.Row.Cells.Add(Me.Txt_Price)
        Me.Row.Height = 21
        Me.columnHeaderSection1.Cells.Add(Me.headerCell2)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell3)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell4)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell3)
        Me.columnHeaderSection1.Cells.Add(Me.columnHeaderCell4)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell5)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell6)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell7)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell9)
        Me.columnHeaderSection1.Cells.Add(Me.Hcl_Date1)
        Me.columnHeaderSection1.Cells.Add(Me.Hcl_Quantity)
        Me.columnHeaderSection1.Height = 40
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'headerCell2
        '
        Me.headerCell2.Location = New System.Drawing.Point(118, 0)
        Me.headerCell2.Name = "headerCell2"
        Me.headerCell2.Size = New System.Drawing.Size(90, 40)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell2.Style = CellStyle1
        Me.headerCell2.TabIndex = 1
        Me.headerCell2.Value = "商品コード"
        '
        'headerCell3
        '
        Me.headerCell3.Location = New System.Drawing.Point(0, 0)
        Me.headerCell3.Name = "headerCell3"
        Me.headerCell3.Size = New System.Drawing.Size(118, 40)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell3.Style = CellStyle2
        Me.headerCell3.TabIndex = 2
        Me.headerCell3.Value = "メーカー品番"
        '
        'headerCell4
        '
        Me.headerCell4.Location = New System.Drawing.Point(208, 0)
        Me.headerCell4.Name = "headerCell4"
        Me.headerCell4.Size = New System.Drawing.Size(125, 40)
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell4.Style = CellStyle3
        Me.headerCell4.TabIndex = 3
        Me.headerCell4.Value = "商品名"
        '
        'columnHeaderCell1
        '
        Me.columnHeaderCell1.Location = New System.Drawing.Point(389, 0)
        Me.columnHeaderCell1.Name = "columnHeaderCell1"
        Me.columnHeaderCell1.Size = New System.Drawing.Size(156, 20)
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell1.Style = CellStyle4
        Me.columnHeaderCell1.TabIndex = 4
        Me.columnHeaderCell1.Value = "累計"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.Location = New System.Drawing.Point(389, 20)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(52, 20)
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = CellStyle5
        Me.columnHeaderCell2.TabIndex = 5
        Me.columnHeaderCell2.Value = "済"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.Location = New System.Drawing.Point(441, 20)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(52, 20)
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = CellStyle6
        Me.columnHeaderCell3.TabIndex = 6
        Me.columnHeaderCell3.Value = "予定"
        '
        'columnHeaderCell4
        '
        Me.columnHeaderCell4.Location = New System.Drawing.Point(493, 20)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(52, 20)
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell4.Style = CellStyle7
        Me.columnHeaderCell4.TabIndex = 7
        Me.columnHeaderCell4.Value = "合計"
        '
        'headerCell5
        '
        Me.headerCell5.Location = New System.Drawing.Point(545, 0)
        Me.headerCell5.Name = "headerCell5"
        Me.headerCell5.Size = New System.Drawing.Size(90, 20)
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell5.Style = CellStyle8
        Me.headerCell5.TabIndex = 8
        Me.headerCell5.Value = "最新在庫情報"
        '
        'headerCell6
        '
        Me.headerCell6.Location = New System.Drawing.Point(545, 20)
        Me.headerCell6.Name = "headerCell6"
        Me.headerCell6.Size = New System.Drawing.Size(38, 20)
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell6.Style = CellStyle9
        Me.headerCell6.TabIndex = 9
        Me.headerCell6.Value = "日付"
        '
        'headerCell7
        '
        Me.headerCell7.Location = New System.Drawing.Point(583, 21)
        Me.headerCell7.Name = "headerCell7"
        Me.headerCell7.Size = New System.Drawing.Size(52, 19)
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell7.Style = CellStyle10
        Me.headerCell7.TabIndex = 10
        Me.headerCell7.Value = "数量"
        '
        'headerCell9
        '
        Me.headerCell9.Location = New System.Drawing.Point(333, 0)
        Me.headerCell9.Name = "headerCell9"
        Me.headerCell9.Size = New System.Drawing.Size(56, 40)
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell9.Style = CellStyle11
        Me.headerCell9.TabIndex = 17
        Me.headerCell9.Value = "売単価"
        '
        'Hcl_Date1
        '
        Me.Hcl_Date1.Location = New System.Drawing.Point(635, 20)
        Me.Hcl_Date1.Name = "Hcl_Date1"
        Me.Hcl_Date1.Size = New System.Drawing.Size(46, 20)
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Hcl_Date1.Style = CellStyle12
        Me.Hcl_Date1.TabIndex = 18
        Me.Hcl_Date1.Value = "mm/dd"
        '
        'Hcl_Quantity
        '
        Me.Hcl_Quantity.Location = New System.Drawing.Point(635, 0)
        Me.Hcl_Quantity.Name = "Hcl_Quantity"
        Me.Hcl_Quantity.Size = New System.Drawing.Size(139, 20)
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Hcl_Quantity.Style = CellStyle13
        Me.Hcl_Quantity.TabIndex = 11
        Me.Hcl_Quantity.Value = "出荷済数量/予定数量"
        '
        'Txt_ProductCD
        '
        Me.Txt_ProductCD.DataField = "商品コード_ＧＴＩＮ"
        Me.Txt_ProductCD.Location = New System.Drawing.Point(118, 0)
        Me.Txt_ProductCD.Name = "Txt_ProductCD"
        Me.Txt_ProductCD.Selectable = False
        Me.Txt_ProductCD.Size = New System.Drawing.Size(90, 21)
        CellStyle14.BackColor = System.Drawing.Color.White
        CellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_ProductCD.Style = CellStyle14
        Me.Txt_ProductCD.TabIndex = 2
        '
        'textBoxCell3
        '
        Me.textBoxCell3.DataField = "取引先型番"
        Me.textBoxCell3.Location = New System.Drawing.Point(0, 0)
        Me.textBoxCell3.Name = "textBoxCell3"
        Me.textBoxCell3.Selectable = False
        Me.textBoxCell3.Size = New System.Drawing.Size(118, 21)
        CellStyle15.BackColor = System.Drawing.Color.White
        CellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.textBoxCell3.Style = CellStyle15
        Me.textBoxCell3.TabIndex = 1
        '
        'Txt_ProductName
        '
        Me.Txt_ProductName.DataField = "商品名称"
        Me.Txt_ProductName.Location = New System.Drawing.Point(208, 0)
        Me.Txt_ProductName.Name = "Txt_ProductName"
        Me.Txt_ProductName.Selectable = False
        Me.Txt_ProductName.Size = New System.Drawing.Size(125, 21)
        CellStyle16.BackColor = System.Drawing.Color.White
        CellStyle16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_ProductName.Style = CellStyle16
        Me.Txt_ProductName.TabIndex = 3
        '
        'Txt_TotalComp
        '
        Me.Txt_TotalComp.DataField = "累計済"
        Me.Txt_TotalComp.Location = New System.Drawing.Point(389, 0)
        Me.Txt_TotalComp.Name = "Txt_TotalComp"
        Me.Txt_TotalComp.Selectable = False
        Me.Txt_TotalComp.Size = New System.Drawing.Size(52, 21)
        CellStyle17.BackColor = System.Drawing.Color.White
        CellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle17.Format = "N0"
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_TotalComp.Style = CellStyle17
        Me.Txt_TotalComp.TabIndex = 5
        '
        'Txt_TotalPending
        '
        Me.Txt_TotalPending.DataField = "累計予定"
        Me.Txt_TotalPending.Location = New System.Drawing.Point(441, 0)
        Me.Txt_TotalPending.Name = "Txt_TotalPending"
        Me.Txt_TotalPending.Selectable = False
        Me.Txt_TotalPending.Size = New System.Drawing.Size(52, 21)
        CellStyle18.BackColor = System.Drawing.Color.White
        CellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle18.Format = "N0"
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_TotalPending.Style = CellStyle18
        Me.Txt_TotalPending.TabIndex = 6
        '
        'Txt_Total
        '
        Me.Txt_Total.DataField = "累計合計"
        Me.Txt_Total.Location = New System.Drawing.Point(493, 0)
        Me.Txt_Total.Name = "Txt_Total"
        Me.Txt_Total.Selectable = False
        Me.Txt_Total.Size = New System.Drawing.Size(52, 21)
        CellStyle19.BackColor = System.Drawing.Color.White
        CellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.Format = "N0"
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_Total.Style = CellStyle19
        Me.Txt_Total.TabIndex = 7
        '
        'Txt_StockDate
        '
        Me.Txt_StockDate.DataField = "在庫日付"
        Me.Txt_StockDate.Location = New System.Drawing.Point(545, 0)
        Me.Txt_StockDate.Name = "Txt_StockDate"
        Me.Txt_StockDate.Selectable = False
        Me.Txt_StockDate.Size = New System.Drawing.Size(38, 21)
        CellStyle20.BackColor = System.Drawing.Color.White
        CellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle20.Format = "MM/dd"
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Txt_StockDate.Style = CellStyle20
        Me.Txt_StockDate.TabIndex = 8
        '
        'Txt_StockQuantity
        '
        Me.Txt_StockQuantity.DataField = "帳簿在庫数量"
        Me.Txt_StockQuantity.Location = New System.Drawing.Point(584, 0)
        Me.Txt_StockQuantity.Name = "Txt_StockQuantity"
        Me.Txt_StockQuantity.Selectable = False
        Me.Txt_StockQuantity.Size = New System.Drawing.Size(52, 21)
        CellStyle21.BackColor = System.Drawing.Color.White
        CellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle21.Format = "N0"
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_StockQuantity.Style = CellStyle21
        Me.Txt_StockQuantity.TabIndex = 9
        '
        'Txt_Quantity1
        '
        Me.Txt_Quantity1.DataField = "数量1"
        Me.Txt_Quantity1.Location = New System.Drawing.Point(635, 0)
        Me.Txt_Quantity1.Name = "Txt_Quantity1"
        Me.Txt_Quantity1.Selectable = False
        Me.Txt_Quantity1.Size = New System.Drawing.Size(46, 21)
        CellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle22.Format = "N1"
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_Quantity1.Style = CellStyle22
        Me.Txt_Quantity1.TabIndex = 10
        '
        'Txt_Price
        '
        Me.Txt_Price.DataField = "売単価"
        Me.Txt_Price.Location = New System.Drawing.Point(333, 0)
        Me.Txt_Price.Name = "Txt_Price"
        Me.Txt_Price.Selectable = False
        Me.Txt_Price.Size = New System.Drawing.Size(56, 21)
        CellStyle23.BackColor = System.Drawing.Color.White
        CellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle23.Format = "N0"
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_Price.Style = CellStyle23
        Me.Txt_Price.TabIndex = 4
        '
        'tmpGiftInfo
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 775

    End Sub
    Friend WithEvents Txt_ProductCD As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents textBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_ProductName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_TotalComp As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_TotalPending As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_Total As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_StockDate As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_StockQuantity As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_Quantity1 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_Price As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents headerCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents columnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents headerCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Hcl_Quantity As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell9 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Hcl_Date1 As GrapeCity.Win.MultiRow.HeaderCell
End Class
