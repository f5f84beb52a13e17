<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Partial Class tplDollar
    Inherits GrapeCity.Win.MultiRow.Template
    'テンプレートがコンポーネントのリストをクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub 'Dispose

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。 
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
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.Head_Syouhincode = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Head_Trjk = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.LblHead_Suryo = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell7 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Header_MlcR_Gentanka = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell9 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell10 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell11 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Head_SyouhinSub = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Head_Sentaku = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.txtKataban = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.txt_Row = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Chb_Check = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Tcl_Cmb_HSyohin = New OBDATEC.UserControll.Tcl_Cmb_HSyohin()
        Me.Tcl_Cmb_Trjk = New OBDATEC.UserControll.Tcl_Cmb_Trjk()
        Me.入力状態区分 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Txt_MlcR_Suryo = New OBDATEC.UserControll.Tcl_Txt_Integer()
        Me.Txt_MlcR_Baitanka = New OBDATEC.UserControll.Tcl_Txt_Integer()
        Me.Txt_ItemName = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_HSyohinSub = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_MlcR_Gentanka = New OBDATEC.UserControll.Tcl_Txt_Numeric()
        Me.Txt_MlcR_GenkaK = New OBDATEC.UserControll.Tcl_Txt_Numeric()
        Me.Txt_MlcR_BaikaK = New OBDATEC.UserControll.Tcl_Txt_Numeric()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Chb_Check)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Tcl_Cmb_HSyohin)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Tcl_Cmb_Trjk)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_HSyohinSub)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.txtKataban)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_ItemName)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_Suryo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_Baitanka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.txt_Row)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.入力状態区分)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_Gentanka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_GenkaK)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_BaikaK)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).DefaultCellStyle = New GrapeCity.Win.MultiRow.NamedCellStyle("Default")
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Head_Syouhincode)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Head_Trjk)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LblHead_Suryo)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell7)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Header_MlcR_Gentanka)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell9)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell10)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell11)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Head_SyouhinSub)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Head_Sentaku)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 37
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'Head_Syouhincode
        '
        Me.Head_Syouhincode.Location = New System.Drawing.Point(36, 0)
        Me.Head_Syouhincode.Name = "Head_Syouhincode"
        Me.Head_Syouhincode.Size = New System.Drawing.Size(114, 37)
        CellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ForeColor = System.Drawing.Color.Blue
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_Syouhincode.Style = CellStyle1
        Me.Head_Syouhincode.TabIndex = 1
        Me.Head_Syouhincode.TabStop = False
        '
        'Head_Trjk
        '
        Me.Head_Trjk.Location = New System.Drawing.Point(150, 0)
        Me.Head_Trjk.Name = "Head_Trjk"
        Me.Head_Trjk.Size = New System.Drawing.Size(114, 37)
        CellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.Color.Blue
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_Trjk.Style = CellStyle2
        Me.Head_Trjk.TabIndex = 2
        Me.Head_Trjk.TabStop = False
        '
        'headerCell4
        '
        Me.headerCell4.Location = New System.Drawing.Point(352, 0)
        Me.headerCell4.Name = "headerCell4"
        Me.headerCell4.Size = New System.Drawing.Size(184, 37)
        CellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.Color.Blue
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell4.Style = CellStyle3
        Me.headerCell4.TabIndex = 4
        Me.headerCell4.TabStop = False
        Me.headerCell4.Value = "型番"
        '
        'LblHead_Suryo
        '
        Me.LblHead_Suryo.Location = New System.Drawing.Point(727, 0)
        Me.LblHead_Suryo.Name = "LblHead_Suryo"
        Me.LblHead_Suryo.Size = New System.Drawing.Size(61, 37)
        CellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.Color.Blue
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LblHead_Suryo.Style = CellStyle4
        Me.LblHead_Suryo.TabIndex = 5
        Me.LblHead_Suryo.TabStop = False
        Me.LblHead_Suryo.Value = "納品提案数量"
        '
        'headerCell7
        '
        Me.headerCell7.Location = New System.Drawing.Point(788, 0)
        Me.headerCell7.Name = "headerCell7"
        Me.headerCell7.Size = New System.Drawing.Size(28, 37)
        CellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell7.Style = CellStyle5
        Me.headerCell7.TabIndex = 6
        Me.headerCell7.TabStop = False
        Me.headerCell7.Value = "行"
        '
        'Header_MlcR_Gentanka
        '
        Me.Header_MlcR_Gentanka.Location = New System.Drawing.Point(816, 0)
        Me.Header_MlcR_Gentanka.Name = "Header_MlcR_Gentanka"
        Me.Header_MlcR_Gentanka.Size = New System.Drawing.Size(59, 37)
        CellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.Color.Blue
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Header_MlcR_Gentanka.Style = CellStyle6
        Me.Header_MlcR_Gentanka.TabIndex = 7
        Me.Header_MlcR_Gentanka.TabStop = False
        Me.Header_MlcR_Gentanka.Value = "原単価"
        '
        'headerCell9
        '
        Me.headerCell9.Location = New System.Drawing.Point(875, 0)
        Me.headerCell9.Name = "headerCell9"
        Me.headerCell9.Size = New System.Drawing.Size(73, 37)
        CellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell9.Style = CellStyle7
        Me.headerCell9.TabIndex = 8
        Me.headerCell9.TabStop = False
        Me.headerCell9.Value = "原価金額"
        '
        'headerCell10
        '
        Me.headerCell10.Location = New System.Drawing.Point(948, 0)
        Me.headerCell10.Name = "headerCell10"
        Me.headerCell10.Size = New System.Drawing.Size(59, 37)
        CellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.ForeColor = System.Drawing.Color.Blue
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell10.Style = CellStyle8
        Me.headerCell10.TabIndex = 9
        Me.headerCell10.TabStop = False
        Me.headerCell10.Value = "売単価"
        '
        'headerCell11
        '
        Me.headerCell11.Location = New System.Drawing.Point(1007, 0)
        Me.headerCell11.Name = "headerCell11"
        Me.headerCell11.Size = New System.Drawing.Size(72, 37)
        CellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell11.Style = CellStyle9
        Me.headerCell11.TabIndex = 10
        Me.headerCell11.TabStop = False
        Me.headerCell11.Value = "売価金額"
        '
        'Head_SyouhinSub
        '
        Me.Head_SyouhinSub.Location = New System.Drawing.Point(264, 0)
        Me.Head_SyouhinSub.Name = "Head_SyouhinSub"
        Me.Head_SyouhinSub.Size = New System.Drawing.Size(88, 37)
        CellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_SyouhinSub.Style = CellStyle10
        Me.Head_SyouhinSub.TabIndex = 3
        Me.Head_SyouhinSub.TabStop = False
        '
        'Head_Sentaku
        '
        Me.Head_Sentaku.Location = New System.Drawing.Point(0, 0)
        Me.Head_Sentaku.Name = "Head_Sentaku"
        Me.Head_Sentaku.Size = New System.Drawing.Size(36, 37)
        CellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_Sentaku.Style = CellStyle11
        Me.Head_Sentaku.TabIndex = 0
        Me.Head_Sentaku.TabStop = False
        Me.Head_Sentaku.Value = "削除"
        '
        'HeaderCell1
        '
        Me.HeaderCell1.Location = New System.Drawing.Point(536, 0)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.Size = New System.Drawing.Size(191, 37)
        CellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell1.Style = CellStyle12
        Me.HeaderCell1.TabIndex = 11
        Me.HeaderCell1.TabStop = False
        Me.HeaderCell1.Value = "商品名"
        '
        'txtKataban
        '
        Me.txtKataban.DataField = "型番"
        Me.txtKataban.Location = New System.Drawing.Point(352, 0)
        Me.txtKataban.MaxLength = 30
        Me.txtKataban.Name = "txtKataban"
        Me.txtKataban.Size = New System.Drawing.Size(184, 21)
        CellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKataban.Style = CellStyle13
        Me.txtKataban.TabIndex = 4
        '
        'txt_Row
        '
        Me.txt_Row.DataField = "行"
        Me.txt_Row.Location = New System.Drawing.Point(788, 0)
        Me.txt_Row.Name = "txt_Row"
        Me.txt_Row.ReadOnly = True
        Me.txt_Row.Selectable = False
        Me.txt_Row.Size = New System.Drawing.Size(28, 21)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle14.ForeColor = System.Drawing.Color.Black
        CellStyle14.Format = ""
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.txt_Row.Style = CellStyle14
        Me.txt_Row.TabIndex = 7
        Me.txt_Row.TabStop = False
        '
        'Chb_Check
        '
        Me.Chb_Check.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chb_Check.DataField = "選択"
        Me.Chb_Check.Enabled = False
        Me.Chb_Check.Location = New System.Drawing.Point(0, 0)
        Me.Chb_Check.Name = "Chb_Check"
        Me.Chb_Check.Size = New System.Drawing.Size(36, 21)
        Me.Chb_Check.Style = CellStyle15
        Me.Chb_Check.TabIndex = 0
        Me.Chb_Check.TabStop = False
        '
        'Tcl_Cmb_HSyohin
        '
        Me.Tcl_Cmb_HSyohin.DataField = "百貨店商品コード"
        Me.Tcl_Cmb_HSyohin.Location = New System.Drawing.Point(36, 0)
        Me.Tcl_Cmb_HSyohin.Name = "Tcl_Cmb_HSyohin"
        Me.Tcl_Cmb_HSyohin.Size = New System.Drawing.Size(114, 21)
        Me.Tcl_Cmb_HSyohin.TabIndex = 1
        Me.Tcl_Cmb_HSyohin.ZeiKbn = ""
        '
        'Tcl_Cmb_Trjk
        '
        Me.Tcl_Cmb_Trjk.DataField = "取引条件コード"
        Me.Tcl_Cmb_Trjk.GenkaKbn = ""
        Me.Tcl_Cmb_Trjk.Location = New System.Drawing.Point(150, 0)
        Me.Tcl_Cmb_Trjk.Name = "Tcl_Cmb_Trjk"
        Me.Tcl_Cmb_Trjk.Size = New System.Drawing.Size(114, 21)
        Me.Tcl_Cmb_Trjk.TabIndex = 2
        '
        '入力状態区分
        '
        Me.入力状態区分.DataField = "入力状態区分"
        Me.入力状態区分.Location = New System.Drawing.Point(1068, 0)
        Me.入力状態区分.Name = "入力状態区分"
        Me.入力状態区分.Size = New System.Drawing.Size(51, 21)
        Me.入力状態区分.TabIndex = 8
        Me.入力状態区分.TabStop = False
        Me.入力状態区分.Visible = False
        '
        'Txt_MlcR_Suryo
        '
        Me.Txt_MlcR_Suryo.AutoDecimalSetting = False
        Me.Txt_MlcR_Suryo.DataField = "納品提案数量"
        Me.Txt_MlcR_Suryo.InterceptArrowKeys = False
        Me.Txt_MlcR_Suryo.Location = New System.Drawing.Point(727, 0)
        Me.Txt_MlcR_Suryo.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.Txt_MlcR_Suryo.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Txt_MlcR_Suryo.Name = "Txt_MlcR_Suryo"
        Me.Txt_MlcR_Suryo.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.Txt_MlcR_Suryo.Size = New System.Drawing.Size(61, 21)
        CellStyle16.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_Suryo.Style = CellStyle16
        Me.Txt_MlcR_Suryo.TabIndex = 6
        Me.Txt_MlcR_Suryo.ThousandsSeparator = True
        '
        'Txt_MlcR_Baitanka
        '
        Me.Txt_MlcR_Baitanka.AutoDecimalSetting = False
        Me.Txt_MlcR_Baitanka.DataField = "売単価"
        Me.Txt_MlcR_Baitanka.InterceptArrowKeys = False
        Me.Txt_MlcR_Baitanka.Location = New System.Drawing.Point(948, 0)
        Me.Txt_MlcR_Baitanka.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Txt_MlcR_Baitanka.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Txt_MlcR_Baitanka.Name = "Txt_MlcR_Baitanka"
        Me.Txt_MlcR_Baitanka.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.Txt_MlcR_Baitanka.Size = New System.Drawing.Size(59, 21)
        CellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_Baitanka.Style = CellStyle17
        Me.Txt_MlcR_Baitanka.TabIndex = 10
        Me.Txt_MlcR_Baitanka.ThousandsSeparator = True
        '
        'Txt_ItemName
        '
        Me.Txt_ItemName.DataField = "商品名称"
        Me.Txt_ItemName.Location = New System.Drawing.Point(536, 0)
        Me.Txt_ItemName.MaxLength = 50
        Me.Txt_ItemName.Name = "Txt_ItemName"
        Me.Txt_ItemName.Size = New System.Drawing.Size(191, 21)
        CellStyle18.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Txt_ItemName.Style = CellStyle18
        Me.Txt_ItemName.TabIndex = 5
        '
        'Mrt_HSyohinSub
        '
        Me.Mrt_HSyohinSub.DataField = "百貨店商品補助コード"
        Me.Mrt_HSyohinSub.Location = New System.Drawing.Point(264, 0)
        Me.Mrt_HSyohinSub.MaxLength = 14
        Me.Mrt_HSyohinSub.Name = "Mrt_HSyohinSub"
        Me.Mrt_HSyohinSub.Size = New System.Drawing.Size(88, 21)
        CellStyle19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_HSyohinSub.Style = CellStyle19
        Me.Mrt_HSyohinSub.TabIndex = 3
        '
        'Txt_MlcR_Gentanka
        '
        Me.Txt_MlcR_Gentanka.AutoDecimalSetting = False
        Me.Txt_MlcR_Gentanka.DataField = "原単価"
        Me.Txt_MlcR_Gentanka.DecimalPlaces = 2
        Me.Txt_MlcR_Gentanka.InterceptArrowKeys = False
        Me.Txt_MlcR_Gentanka.Location = New System.Drawing.Point(816, 0)
        Me.Txt_MlcR_Gentanka.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.Txt_MlcR_Gentanka.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Txt_MlcR_Gentanka.Name = "Txt_MlcR_Gentanka"
        Me.Txt_MlcR_Gentanka.ReadOnly = True
        Me.Txt_MlcR_Gentanka.Selectable = False
        Me.Txt_MlcR_Gentanka.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.Txt_MlcR_Gentanka.Size = New System.Drawing.Size(59, 21)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_Gentanka.Style = CellStyle20
        Me.Txt_MlcR_Gentanka.TabIndex = 8
        Me.Txt_MlcR_Gentanka.ThousandsSeparator = True
        '
        'Txt_MlcR_GenkaK
        '
        Me.Txt_MlcR_GenkaK.AutoDecimalSetting = False
        Me.Txt_MlcR_GenkaK.DataField = "原価金額"
        Me.Txt_MlcR_GenkaK.InterceptArrowKeys = False
        Me.Txt_MlcR_GenkaK.Location = New System.Drawing.Point(875, 0)
        Me.Txt_MlcR_GenkaK.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Txt_MlcR_GenkaK.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Txt_MlcR_GenkaK.Name = "Txt_MlcR_GenkaK"
        Me.Txt_MlcR_GenkaK.ReadOnly = True
        Me.Txt_MlcR_GenkaK.Selectable = False
        Me.Txt_MlcR_GenkaK.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.Txt_MlcR_GenkaK.Size = New System.Drawing.Size(73, 21)
        CellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_GenkaK.Style = CellStyle21
        Me.Txt_MlcR_GenkaK.TabIndex = 9
        Me.Txt_MlcR_GenkaK.TabStop = False
        Me.Txt_MlcR_GenkaK.ThousandsSeparator = True
        '
        'Txt_MlcR_BaikaK
        '
        Me.Txt_MlcR_BaikaK.AutoDecimalSetting = False
        Me.Txt_MlcR_BaikaK.DataField = "売価金額"
        Me.Txt_MlcR_BaikaK.InterceptArrowKeys = False
        Me.Txt_MlcR_BaikaK.Location = New System.Drawing.Point(1007, 0)
        Me.Txt_MlcR_BaikaK.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Txt_MlcR_BaikaK.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Txt_MlcR_BaikaK.Name = "Txt_MlcR_BaikaK"
        Me.Txt_MlcR_BaikaK.ReadOnly = True
        Me.Txt_MlcR_BaikaK.Selectable = False
        Me.Txt_MlcR_BaikaK.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.Txt_MlcR_BaikaK.Size = New System.Drawing.Size(72, 21)
        CellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_BaikaK.Style = CellStyle22
        Me.Txt_MlcR_BaikaK.TabIndex = 11
        Me.Txt_MlcR_BaikaK.TabStop = False
        Me.Txt_MlcR_BaikaK.ThousandsSeparator = True
        '
        'tplDollar
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 1079

    End Sub
    Friend WithEvents txtKataban As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents txt_Row As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Head_Syouhincode As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_Trjk As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LblHead_Suryo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Header_MlcR_Gentanka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell9 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell10 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell11 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_SyouhinSub As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Chb_Check As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Head_Sentaku As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Tcl_Cmb_HSyohin As OBDATEC.UserControll.Tcl_Cmb_HSyohin
    Friend WithEvents Tcl_Cmb_Trjk As OBDATEC.UserControll.Tcl_Cmb_Trjk
    Friend WithEvents 入力状態区分 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_MlcR_Suryo As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents Txt_MlcR_Baitanka As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents Txt_ItemName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrt_HSyohinSub As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_MlcR_Gentanka As OBDATEC.UserControll.Tcl_Txt_Numeric
    Friend WithEvents Txt_MlcR_GenkaK As OBDATEC.UserControll.Tcl_Txt_Numeric
    Friend WithEvents Txt_MlcR_BaikaK As OBDATEC.UserControll.Tcl_Txt_Numeric

End Class
