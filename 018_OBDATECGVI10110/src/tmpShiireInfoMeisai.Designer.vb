<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmpShiireInfoMeisai
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle83 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle84 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle85 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle86 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle87 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle88 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle89 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle90 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle91 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle92 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle93 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle94 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle95 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle96 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle97 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle98 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle99 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle100 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle101 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle102 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle103 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle104 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.Hcl_ProductCD = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Hcl_DealCondition = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Hcl_ProductSubCD = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell7 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell9 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell8 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Lbl_DeptProductCD = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Condition = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_ProductSubCD = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Gyou = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Genka = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Baika = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_BashoKbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_ProperSaleKbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_HenpinRiyu = New GrapeCity.Win.MultiRow.LabelCell()
        Me.headerCell10 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell11 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Lbl_Jouto1 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Jouto2 = New GrapeCity.Win.MultiRow.LabelCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_DeptProductCD)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Condition)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_ProductSubCD)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Gyou)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Genka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Baika)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_BashoKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_ProperSaleKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HenpinRiyu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Jouto1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Jouto2)
        Me.Row.Height = 21
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Width = 976
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Hcl_ProductCD)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Hcl_DealCondition)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Hcl_ProductSubCD)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell5)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell6)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell7)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell9)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell8)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell10)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell11)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 39
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Width = 976
        '
        'Hcl_ProductCD
        '
        Me.Hcl_ProductCD.Location = New System.Drawing.Point(0, 0)
        Me.Hcl_ProductCD.Name = "Hcl_ProductCD"
        Me.Hcl_ProductCD.Size = New System.Drawing.Size(130, 39)
        CellStyle83.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle83.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Hcl_ProductCD.Style = CellStyle83
        Me.Hcl_ProductCD.TabIndex = 0
        Me.Hcl_ProductCD.Value = "百貨店商品コード"
        '
        'Hcl_DealCondition
        '
        Me.Hcl_DealCondition.Location = New System.Drawing.Point(130, 0)
        Me.Hcl_DealCondition.Name = "Hcl_DealCondition"
        Me.Hcl_DealCondition.Size = New System.Drawing.Size(70, 39)
        CellStyle84.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle84.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Hcl_DealCondition.Style = CellStyle84
        Me.Hcl_DealCondition.TabIndex = 1
        Me.Hcl_DealCondition.Value = "取引条件"
        '
        'Hcl_ProductSubCD
        '
        Me.Hcl_ProductSubCD.Location = New System.Drawing.Point(200, 0)
        Me.Hcl_ProductSubCD.Name = "Hcl_ProductSubCD"
        Me.Hcl_ProductSubCD.Size = New System.Drawing.Size(96, 39)
        CellStyle85.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle85.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Hcl_ProductSubCD.Style = CellStyle85
        Me.Hcl_ProductSubCD.TabIndex = 2
        Me.Hcl_ProductSubCD.Value = "百貨店商品補助コード"
        '
        'headerCell4
        '
        Me.headerCell4.Location = New System.Drawing.Point(296, 0)
        Me.headerCell4.Name = "headerCell4"
        Me.headerCell4.Size = New System.Drawing.Size(32, 39)
        CellStyle86.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle86.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell4.Style = CellStyle86
        Me.headerCell4.TabIndex = 3
        Me.headerCell4.Value = "行"
        '
        'headerCell5
        '
        Me.headerCell5.Location = New System.Drawing.Point(328, 0)
        Me.headerCell5.Name = "headerCell5"
        Me.headerCell5.Size = New System.Drawing.Size(87, 39)
        CellStyle87.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle87.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell5.Style = CellStyle87
        Me.headerCell5.TabIndex = 4
        Me.headerCell5.Value = "原価金額"
        '
        'headerCell6
        '
        Me.headerCell6.Location = New System.Drawing.Point(415, 0)
        Me.headerCell6.Name = "headerCell6"
        Me.headerCell6.Size = New System.Drawing.Size(87, 39)
        CellStyle88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle88.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell6.Style = CellStyle88
        Me.headerCell6.TabIndex = 5
        Me.headerCell6.Value = "売価金額"
        '
        'headerCell7
        '
        Me.headerCell7.Location = New System.Drawing.Point(502, 0)
        Me.headerCell7.Name = "headerCell7"
        Me.headerCell7.Size = New System.Drawing.Size(91, 39)
        CellStyle89.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle89.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell7.Style = CellStyle89
        Me.headerCell7.TabIndex = 6
        Me.headerCell7.Value = "販売場所区分"
        '
        'headerCell9
        '
        Me.headerCell9.Location = New System.Drawing.Point(670, 0)
        Me.headerCell9.Name = "headerCell9"
        Me.headerCell9.Size = New System.Drawing.Size(102, 39)
        CellStyle90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle90.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell9.Style = CellStyle90
        Me.headerCell9.TabIndex = 7
        Me.headerCell9.Value = "返品理由"
        '
        'headerCell8
        '
        Me.headerCell8.Location = New System.Drawing.Point(593, 0)
        Me.headerCell8.Name = "headerCell8"
        Me.headerCell8.Size = New System.Drawing.Size(77, 39)
        CellStyle91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle91.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell8.Style = CellStyle91
        Me.headerCell8.TabIndex = 8
        Me.headerCell8.Value = "プロパー・セール区分"
        '
        'Lbl_DeptProductCD
        '
        Me.Lbl_DeptProductCD.DataField = "百貨店商品コード"
        Me.Lbl_DeptProductCD.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_DeptProductCD.Name = "Lbl_DeptProductCD"
        Me.Lbl_DeptProductCD.Selectable = False
        Me.Lbl_DeptProductCD.Size = New System.Drawing.Size(130, 21)
        CellStyle92.BackColor = System.Drawing.Color.White
        CellStyle92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle92.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_DeptProductCD.Style = CellStyle92
        Me.Lbl_DeptProductCD.TabIndex = 0
        '
        'Lbl_Condition
        '
        Me.Lbl_Condition.DataField = "取引条件コード"
        Me.Lbl_Condition.Location = New System.Drawing.Point(130, 0)
        Me.Lbl_Condition.Name = "Lbl_Condition"
        Me.Lbl_Condition.Selectable = False
        Me.Lbl_Condition.Size = New System.Drawing.Size(70, 21)
        CellStyle93.BackColor = System.Drawing.Color.White
        CellStyle93.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle93.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Condition.Style = CellStyle93
        Me.Lbl_Condition.TabIndex = 1
        '
        'Lbl_ProductSubCD
        '
        Me.Lbl_ProductSubCD.DataField = "百貨店商品補助コード"
        Me.Lbl_ProductSubCD.Location = New System.Drawing.Point(200, 0)
        Me.Lbl_ProductSubCD.Name = "Lbl_ProductSubCD"
        Me.Lbl_ProductSubCD.Selectable = False
        Me.Lbl_ProductSubCD.Size = New System.Drawing.Size(96, 21)
        CellStyle94.BackColor = System.Drawing.Color.White
        CellStyle94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle94.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_ProductSubCD.Style = CellStyle94
        Me.Lbl_ProductSubCD.TabIndex = 2
        '
        'Lbl_Gyou
        '
        Me.Lbl_Gyou.DataField = "伝票行番号_仕入_返品"
        Me.Lbl_Gyou.Location = New System.Drawing.Point(296, 0)
        Me.Lbl_Gyou.Name = "Lbl_Gyou"
        Me.Lbl_Gyou.Selectable = False
        Me.Lbl_Gyou.Size = New System.Drawing.Size(32, 21)
        CellStyle95.BackColor = System.Drawing.Color.White
        CellStyle95.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle95.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Gyou.Style = CellStyle95
        Me.Lbl_Gyou.TabIndex = 3
        '
        'Lbl_Genka
        '
        Me.Lbl_Genka.DataField = "仕入返品伝票行原価金額"
        Me.Lbl_Genka.Location = New System.Drawing.Point(328, 0)
        Me.Lbl_Genka.Name = "Lbl_Genka"
        Me.Lbl_Genka.Selectable = False
        Me.Lbl_Genka.Size = New System.Drawing.Size(87, 21)
        CellStyle96.BackColor = System.Drawing.Color.White
        CellStyle96.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle96.Format = "N0"
        CellStyle96.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle96.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_Genka.Style = CellStyle96
        Me.Lbl_Genka.TabIndex = 4
        '
        'Lbl_Baika
        '
        Me.Lbl_Baika.DataField = "仕入返品伝票行売価金額"
        Me.Lbl_Baika.Location = New System.Drawing.Point(415, 0)
        Me.Lbl_Baika.Name = "Lbl_Baika"
        Me.Lbl_Baika.Selectable = False
        Me.Lbl_Baika.Size = New System.Drawing.Size(87, 21)
        CellStyle97.BackColor = System.Drawing.Color.White
        CellStyle97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle97.Format = "N0"
        CellStyle97.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle97.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_Baika.Style = CellStyle97
        Me.Lbl_Baika.TabIndex = 5
        '
        'Lbl_BashoKbn
        '
        Me.Lbl_BashoKbn.DataField = "販売場所区分"
        Me.Lbl_BashoKbn.Location = New System.Drawing.Point(502, 0)
        Me.Lbl_BashoKbn.Name = "Lbl_BashoKbn"
        Me.Lbl_BashoKbn.Selectable = False
        Me.Lbl_BashoKbn.Size = New System.Drawing.Size(91, 21)
        CellStyle98.BackColor = System.Drawing.Color.White
        CellStyle98.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle98.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_BashoKbn.Style = CellStyle98
        Me.Lbl_BashoKbn.TabIndex = 6
        '
        'Lbl_ProperSaleKbn
        '
        Me.Lbl_ProperSaleKbn.DataField = "プロパー_セール区分"
        Me.Lbl_ProperSaleKbn.Location = New System.Drawing.Point(593, 0)
        Me.Lbl_ProperSaleKbn.Name = "Lbl_ProperSaleKbn"
        Me.Lbl_ProperSaleKbn.Selectable = False
        Me.Lbl_ProperSaleKbn.Size = New System.Drawing.Size(77, 21)
        CellStyle99.BackColor = System.Drawing.Color.White
        CellStyle99.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle99.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_ProperSaleKbn.Style = CellStyle99
        Me.Lbl_ProperSaleKbn.TabIndex = 7
        '
        'Lbl_HenpinRiyu
        '
        Me.Lbl_HenpinRiyu.DataField = "返品理由"
        Me.Lbl_HenpinRiyu.Location = New System.Drawing.Point(670, 0)
        Me.Lbl_HenpinRiyu.Name = "Lbl_HenpinRiyu"
        Me.Lbl_HenpinRiyu.Selectable = False
        Me.Lbl_HenpinRiyu.Size = New System.Drawing.Size(102, 21)
        CellStyle100.BackColor = System.Drawing.Color.White
        CellStyle100.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle100.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_HenpinRiyu.Style = CellStyle100
        Me.Lbl_HenpinRiyu.TabIndex = 8
        '
        'headerCell10
        '
        Me.headerCell10.Location = New System.Drawing.Point(772, 0)
        Me.headerCell10.Name = "headerCell10"
        Me.headerCell10.Size = New System.Drawing.Size(102, 39)
        CellStyle101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle101.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell10.Style = CellStyle101
        Me.headerCell10.TabIndex = 9
        Me.headerCell10.Value = "譲渡年月１"
        '
        'headerCell11
        '
        Me.headerCell11.Location = New System.Drawing.Point(874, 0)
        Me.headerCell11.Name = "headerCell11"
        Me.headerCell11.Size = New System.Drawing.Size(102, 39)
        CellStyle102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle102.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell11.Style = CellStyle102
        Me.headerCell11.TabIndex = 10
        Me.headerCell11.Value = "譲渡年月２"
        '
        'Lbl_Jouto1
        '
        Me.Lbl_Jouto1.DataField = "譲渡年月１"
        Me.Lbl_Jouto1.Location = New System.Drawing.Point(772, 0)
        Me.Lbl_Jouto1.Name = "Lbl_Jouto1"
        Me.Lbl_Jouto1.Selectable = False
        Me.Lbl_Jouto1.Size = New System.Drawing.Size(102, 21)
        CellStyle103.BackColor = System.Drawing.Color.White
        CellStyle103.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle103.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Jouto1.Style = CellStyle103
        Me.Lbl_Jouto1.TabIndex = 9
        '
        'Lbl_Jouto2
        '
        Me.Lbl_Jouto2.DataField = "譲渡年月２"
        Me.Lbl_Jouto2.Location = New System.Drawing.Point(874, 0)
        Me.Lbl_Jouto2.Name = "Lbl_Jouto2"
        Me.Lbl_Jouto2.Selectable = False
        Me.Lbl_Jouto2.Size = New System.Drawing.Size(102, 21)
        CellStyle104.BackColor = System.Drawing.Color.White
        CellStyle104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle104.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Jouto2.Style = CellStyle104
        Me.Lbl_Jouto2.TabIndex = 10
        '
        'tmpShiireInfoMeisai
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Height = 60
        Me.Width = 976

    End Sub
    Friend WithEvents Lbl_DeptProductCD As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Condition As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_ProductSubCD As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Gyou As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Genka As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Baika As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_BashoKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_ProperSaleKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_HenpinRiyu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Hcl_ProductCD As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Hcl_DealCondition As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Hcl_ProductSubCD As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell9 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell8 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_Jouto1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Jouto2 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents headerCell10 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell11 As GrapeCity.Win.MultiRow.HeaderCell

End Class
