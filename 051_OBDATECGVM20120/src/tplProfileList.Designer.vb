<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> <System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tplProfileList
    Inherits GrapeCity.Win.MultiRow.Template

    'Template 는 Dispose 를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'MultiRow Template Designer에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ' 참고: 다음 프로시저는 MultiRow Template에 필요합니다.
    ' MultiRow Template Designer를 사용하여 수정할 수 있습니다.  
    ' 코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border33 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border34 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border35 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border36 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.Mhc_RowNum = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_Torikata = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_JanCd = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_RSyohinN = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_MBrand = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_Tenpo = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_Yukobi = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_Hinbetsu = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_HSyohin = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_Trjk = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.columnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_JanBaika = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mhc_HSyohinSub = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mhc_Group = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Mrc_RowNum = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Mrc_Torikata = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_RSyohinN = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_JanCd = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_JanBaika = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_MBrand = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Tenpo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Yukobi = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Hinbetsu = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_HSyohin = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Trjk = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Sirkbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mcr_GenkaInput = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Tourokubi = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_HSyohinSub = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Group = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Genka = New OBDATEC.UserControll.Tcl_Txt_Numeric()
        Me.Mrc_GenkaRitu = New OBDATEC.UserControll.Tcl_Txt_Numeric()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_RowNum)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Torikata)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_RSyohinN)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_JanCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_JanBaika)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_MBrand)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Tenpo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Yukobi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Hinbetsu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_HSyohin)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Trjk)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Sirkbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mcr_GenkaInput)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Tourokubi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_HSyohinSub)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Genka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_GenkaRitu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Group)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).DefaultCellStyle = CellStyle1
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_RowNum)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Torikata)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_JanCd)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_RSyohinN)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_MBrand)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Tenpo)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Yukobi)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Hinbetsu)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_HSyohin)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Trjk)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.columnHeaderCell5)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_JanBaika)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_HSyohinSub)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.ColumnHeaderCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Group)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).DefaultCellStyle = CellStyle2
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 34
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'Mhc_RowNum
        '
        Me.Mhc_RowNum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_RowNum.Location = New System.Drawing.Point(0, 0)
        Me.Mhc_RowNum.Name = "Mhc_RowNum"
        Me.Mhc_RowNum.Size = New System.Drawing.Size(46, 34)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle3.Border = Border1
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_RowNum.Style = CellStyle3
        Me.Mhc_RowNum.TabIndex = 0
        Me.Mhc_RowNum.Value = "No"
        '
        'Mhc_Torikata
        '
        Me.Mhc_Torikata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_Torikata.Location = New System.Drawing.Point(127, 0)
        Me.Mhc_Torikata.Name = "Mhc_Torikata"
        Me.Mhc_Torikata.Size = New System.Drawing.Size(149, 34)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle4.Border = Border2
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Torikata.Style = CellStyle4
        Me.Mhc_Torikata.TabIndex = 1
        Me.Mhc_Torikata.Value = "型番"
        '
        'Mhc_JanCd
        '
        Me.Mhc_JanCd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_JanCd.Location = New System.Drawing.Point(429, 0)
        Me.Mhc_JanCd.Name = "Mhc_JanCd"
        Me.Mhc_JanCd.Size = New System.Drawing.Size(84, 34)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle5.Border = Border3
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_JanCd.Style = CellStyle5
        Me.Mhc_JanCd.TabIndex = 2
        Me.Mhc_JanCd.Value = "JAN"
        '
        'Mhc_RSyohinN
        '
        Me.Mhc_RSyohinN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_RSyohinN.Location = New System.Drawing.Point(276, 0)
        Me.Mhc_RSyohinN.Name = "Mhc_RSyohinN"
        Me.Mhc_RSyohinN.Size = New System.Drawing.Size(153, 34)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle6.Border = Border4
        CellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_RSyohinN.Style = CellStyle6
        Me.Mhc_RSyohinN.TabIndex = 3
        Me.Mhc_RSyohinN.Value = "レシート商品名"
        '
        'Mhc_MBrand
        '
        Me.Mhc_MBrand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_MBrand.Location = New System.Drawing.Point(579, 0)
        Me.Mhc_MBrand.Name = "Mhc_MBrand"
        Me.Mhc_MBrand.Size = New System.Drawing.Size(50, 34)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle7.Border = Border5
        CellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_MBrand.Style = CellStyle7
        Me.Mhc_MBrand.TabIndex = 4
        Me.Mhc_MBrand.Value = "メーカーブランド"
        '
        'Mhc_Tenpo
        '
        Me.Mhc_Tenpo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_Tenpo.Location = New System.Drawing.Point(709, 0)
        Me.Mhc_Tenpo.Name = "Mhc_Tenpo"
        Me.Mhc_Tenpo.Size = New System.Drawing.Size(80, 34)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle8.Border = Border6
        CellStyle8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Tenpo.Style = CellStyle8
        Me.Mhc_Tenpo.TabIndex = 6
        Me.Mhc_Tenpo.Value = "店舗"
        '
        'Mhc_Yukobi
        '
        Me.Mhc_Yukobi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_Yukobi.Location = New System.Drawing.Point(629, 0)
        Me.Mhc_Yukobi.Name = "Mhc_Yukobi"
        Me.Mhc_Yukobi.Size = New System.Drawing.Size(80, 34)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle9.Border = Border7
        CellStyle9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Yukobi.Style = CellStyle9
        Me.Mhc_Yukobi.TabIndex = 7
        Me.Mhc_Yukobi.Value = "有効日"
        '
        'Mhc_Hinbetsu
        '
        Me.Mhc_Hinbetsu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_Hinbetsu.Location = New System.Drawing.Point(789, 0)
        Me.Mhc_Hinbetsu.Name = "Mhc_Hinbetsu"
        Me.Mhc_Hinbetsu.Size = New System.Drawing.Size(64, 34)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle10.Border = Border8
        CellStyle10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Hinbetsu.Style = CellStyle10
        Me.Mhc_Hinbetsu.TabIndex = 8
        Me.Mhc_Hinbetsu.Value = "品番コード"
        '
        'Mhc_HSyohin
        '
        Me.Mhc_HSyohin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_HSyohin.Location = New System.Drawing.Point(853, 0)
        Me.Mhc_HSyohin.Name = "Mhc_HSyohin"
        Me.Mhc_HSyohin.Size = New System.Drawing.Size(60, 34)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle11.Border = Border9
        CellStyle11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_HSyohin.Style = CellStyle11
        Me.Mhc_HSyohin.TabIndex = 9
        Me.Mhc_HSyohin.Value = "品名コード"
        '
        'Mhc_Trjk
        '
        Me.Mhc_Trjk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_Trjk.Location = New System.Drawing.Point(985, 0)
        Me.Mhc_Trjk.Name = "Mhc_Trjk"
        Me.Mhc_Trjk.Size = New System.Drawing.Size(63, 34)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle12.Border = Border10
        CellStyle12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Trjk.Style = CellStyle12
        Me.Mhc_Trjk.TabIndex = 11
        Me.Mhc_Trjk.Value = "取引コード"
        '
        'columnHeaderCell2
        '
        Me.columnHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell2.Location = New System.Drawing.Point(1048, 0)
        Me.columnHeaderCell2.Name = "columnHeaderCell2"
        Me.columnHeaderCell2.Size = New System.Drawing.Size(80, 34)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle13.Border = Border11
        CellStyle13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell2.Style = CellStyle13
        Me.columnHeaderCell2.TabIndex = 12
        Me.columnHeaderCell2.Value = "仕入区分"
        '
        'columnHeaderCell3
        '
        Me.columnHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell3.Location = New System.Drawing.Point(1128, 0)
        Me.columnHeaderCell3.Name = "columnHeaderCell3"
        Me.columnHeaderCell3.Size = New System.Drawing.Size(63, 34)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border12.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle14.Border = Border12
        CellStyle14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell3.Style = CellStyle14
        Me.columnHeaderCell3.TabIndex = 13
        Me.columnHeaderCell3.Value = "原価入力区分"
        '
        'columnHeaderCell4
        '
        Me.columnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell4.Location = New System.Drawing.Point(1191, 0)
        Me.columnHeaderCell4.Name = "columnHeaderCell4"
        Me.columnHeaderCell4.Size = New System.Drawing.Size(50, 34)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border13.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle15.Border = Border13
        CellStyle15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell4.Style = CellStyle15
        Me.columnHeaderCell4.TabIndex = 14
        Me.columnHeaderCell4.Value = "原価率"
        '
        'columnHeaderCell5
        '
        Me.columnHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.columnHeaderCell5.Location = New System.Drawing.Point(1320, 0)
        Me.columnHeaderCell5.Name = "columnHeaderCell5"
        Me.columnHeaderCell5.Size = New System.Drawing.Size(109, 34)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border14.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle16.Border = Border14
        CellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderCell5.Style = CellStyle16
        Me.columnHeaderCell5.TabIndex = 15
        Me.columnHeaderCell5.Value = "登録日時"
        '
        'Mhc_JanBaika
        '
        Me.Mhc_JanBaika.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_JanBaika.Location = New System.Drawing.Point(513, 0)
        Me.Mhc_JanBaika.Name = "Mhc_JanBaika"
        Me.Mhc_JanBaika.Size = New System.Drawing.Size(66, 34)
        CellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border15.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle17.Border = Border15
        CellStyle17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_JanBaika.Style = CellStyle17
        Me.Mhc_JanBaika.TabIndex = 16
        Me.Mhc_JanBaika.Value = "JAN売価"
        '
        'Mhc_HSyohinSub
        '
        Me.Mhc_HSyohinSub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_HSyohinSub.Location = New System.Drawing.Point(913, 0)
        Me.Mhc_HSyohinSub.Name = "Mhc_HSyohinSub"
        Me.Mhc_HSyohinSub.Size = New System.Drawing.Size(72, 34)
        CellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border16.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle18.Border = Border16
        CellStyle18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_HSyohinSub.Style = CellStyle18
        Me.Mhc_HSyohinSub.TabIndex = 17
        Me.Mhc_HSyohinSub.Value = "百貨店商品補助コード"
        '
        'ColumnHeaderCell1
        '
        Me.ColumnHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnHeaderCell1.Location = New System.Drawing.Point(1241, 0)
        Me.ColumnHeaderCell1.Name = "ColumnHeaderCell1"
        Me.ColumnHeaderCell1.Size = New System.Drawing.Size(79, 34)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border17.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle19.Border = Border17
        CellStyle19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell1.Style = CellStyle19
        Me.ColumnHeaderCell1.TabIndex = 18
        Me.ColumnHeaderCell1.Value = "原価"
        '
        'Mhc_Group
        '
        Me.Mhc_Group.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mhc_Group.Location = New System.Drawing.Point(46, 0)
        Me.Mhc_Group.Name = "Mhc_Group"
        Me.Mhc_Group.Size = New System.Drawing.Size(81, 34)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border18.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle20.Border = Border18
        CellStyle20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Group.Style = CellStyle20
        Me.Mhc_Group.TabIndex = 19
        Me.Mhc_Group.Value = "グループ"
        '
        'Mrc_RowNum
        '
        Me.Mrc_RowNum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mrc_RowNum.Location = New System.Drawing.Point(0, 0)
        Me.Mrc_RowNum.Name = "Mrc_RowNum"
        Me.Mrc_RowNum.Size = New System.Drawing.Size(46, 21)
        CellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border19.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle21.Border = Border19
        CellStyle21.Format = ""
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrc_RowNum.Style = CellStyle21
        Me.Mrc_RowNum.TabIndex = 0
        Me.Mrc_RowNum.ValueFormat = "%1%"
        '
        'Mrc_Torikata
        '
        Me.Mrc_Torikata.DataField = "取引先型番"
        Me.Mrc_Torikata.Location = New System.Drawing.Point(127, 0)
        Me.Mrc_Torikata.Name = "Mrc_Torikata"
        Me.Mrc_Torikata.Selectable = False
        Me.Mrc_Torikata.Size = New System.Drawing.Size(149, 21)
        CellStyle22.BackColor = System.Drawing.Color.Silver
        Border20.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle22.Border = Border20
        CellStyle22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Torikata.Style = CellStyle22
        Me.Mrc_Torikata.TabIndex = 2
        '
        'Mrc_RSyohinN
        '
        Me.Mrc_RSyohinN.DataField = "レシート商品名"
        Me.Mrc_RSyohinN.Location = New System.Drawing.Point(276, 0)
        Me.Mrc_RSyohinN.Name = "Mrc_RSyohinN"
        Me.Mrc_RSyohinN.Selectable = False
        Me.Mrc_RSyohinN.Size = New System.Drawing.Size(153, 21)
        CellStyle23.BackColor = System.Drawing.Color.Silver
        Border21.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle23.Border = Border21
        CellStyle23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_RSyohinN.Style = CellStyle23
        Me.Mrc_RSyohinN.TabIndex = 3
        '
        'Mrc_JanCd
        '
        Me.Mrc_JanCd.DataField = "商品コード_ＧＴＩＮ"
        Me.Mrc_JanCd.Location = New System.Drawing.Point(429, 0)
        Me.Mrc_JanCd.Name = "Mrc_JanCd"
        Me.Mrc_JanCd.Selectable = False
        Me.Mrc_JanCd.Size = New System.Drawing.Size(84, 21)
        CellStyle24.BackColor = System.Drawing.Color.Silver
        Border22.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle24.Border = Border22
        CellStyle24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_JanCd.Style = CellStyle24
        Me.Mrc_JanCd.TabIndex = 4
        '
        'Lbl_JanBaika
        '
        Me.Lbl_JanBaika.DataField = "JAN売価"
        Me.Lbl_JanBaika.Location = New System.Drawing.Point(513, 0)
        Me.Lbl_JanBaika.Name = "Lbl_JanBaika"
        Me.Lbl_JanBaika.Selectable = False
        Me.Lbl_JanBaika.Size = New System.Drawing.Size(66, 21)
        CellStyle25.BackColor = System.Drawing.Color.Silver
        Border23.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle25.Border = Border23
        CellStyle25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle25.Format = "N0"
        CellStyle25.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_JanBaika.Style = CellStyle25
        Me.Lbl_JanBaika.TabIndex = 5
        '
        'Mrc_MBrand
        '
        Me.Mrc_MBrand.DataField = "メーカーブランド"
        Me.Mrc_MBrand.Location = New System.Drawing.Point(579, 0)
        Me.Mrc_MBrand.Name = "Mrc_MBrand"
        Me.Mrc_MBrand.Selectable = False
        Me.Mrc_MBrand.Size = New System.Drawing.Size(50, 21)
        CellStyle26.BackColor = System.Drawing.Color.Silver
        Border24.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle26.Border = Border24
        CellStyle26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_MBrand.Style = CellStyle26
        Me.Mrc_MBrand.TabIndex = 6
        '
        'Mrc_Tenpo
        '
        Me.Mrc_Tenpo.DataField = "百貨店店舗"
        Me.Mrc_Tenpo.Location = New System.Drawing.Point(709, 0)
        Me.Mrc_Tenpo.Name = "Mrc_Tenpo"
        Me.Mrc_Tenpo.Selectable = False
        CellStyle27.BackColor = System.Drawing.Color.Silver
        Border25.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle27.Border = Border25
        CellStyle27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Tenpo.Style = CellStyle27
        Me.Mrc_Tenpo.TabIndex = 8
        '
        'Mrc_Yukobi
        '
        Me.Mrc_Yukobi.DataField = "有効日"
        Me.Mrc_Yukobi.Location = New System.Drawing.Point(629, 0)
        Me.Mrc_Yukobi.Name = "Mrc_Yukobi"
        Me.Mrc_Yukobi.Selectable = False
        CellStyle28.BackColor = System.Drawing.Color.Silver
        Border26.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle28.Border = Border26
        CellStyle28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle28.Format = "yyyy/MM/dd"
        CellStyle28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Yukobi.Style = CellStyle28
        Me.Mrc_Yukobi.TabIndex = 7
        '
        'Mrc_Hinbetsu
        '
        Me.Mrc_Hinbetsu.DataField = "品別番号"
        Me.Mrc_Hinbetsu.Location = New System.Drawing.Point(789, 0)
        Me.Mrc_Hinbetsu.Name = "Mrc_Hinbetsu"
        Me.Mrc_Hinbetsu.Selectable = False
        Me.Mrc_Hinbetsu.Size = New System.Drawing.Size(64, 21)
        CellStyle29.BackColor = System.Drawing.Color.Silver
        Border27.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle29.Border = Border27
        CellStyle29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Hinbetsu.Style = CellStyle29
        Me.Mrc_Hinbetsu.TabIndex = 9
        '
        'Mrc_HSyohin
        '
        Me.Mrc_HSyohin.DataField = "百貨店商品コード"
        Me.Mrc_HSyohin.Location = New System.Drawing.Point(853, 0)
        Me.Mrc_HSyohin.Name = "Mrc_HSyohin"
        Me.Mrc_HSyohin.Selectable = False
        Me.Mrc_HSyohin.Size = New System.Drawing.Size(60, 21)
        CellStyle30.BackColor = System.Drawing.Color.Silver
        Border28.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle30.Border = Border28
        CellStyle30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_HSyohin.Style = CellStyle30
        Me.Mrc_HSyohin.TabIndex = 10
        '
        'Mrc_Trjk
        '
        Me.Mrc_Trjk.DataField = "取引条件コード"
        Me.Mrc_Trjk.Location = New System.Drawing.Point(985, 0)
        Me.Mrc_Trjk.Name = "Mrc_Trjk"
        Me.Mrc_Trjk.Selectable = False
        Me.Mrc_Trjk.Size = New System.Drawing.Size(63, 21)
        CellStyle31.BackColor = System.Drawing.Color.Silver
        Border29.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle31.Border = Border29
        CellStyle31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Trjk.Style = CellStyle31
        Me.Mrc_Trjk.TabIndex = 12
        '
        'Mrc_Sirkbn
        '
        Me.Mrc_Sirkbn.DataField = "仕入区分"
        Me.Mrc_Sirkbn.Location = New System.Drawing.Point(1048, 0)
        Me.Mrc_Sirkbn.Name = "Mrc_Sirkbn"
        Me.Mrc_Sirkbn.Selectable = False
        CellStyle32.BackColor = System.Drawing.Color.Silver
        Border30.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle32.Border = Border30
        CellStyle32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle32.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Sirkbn.Style = CellStyle32
        Me.Mrc_Sirkbn.TabIndex = 13
        '
        'Mcr_GenkaInput
        '
        Me.Mcr_GenkaInput.DataField = "原価入力区分"
        Me.Mcr_GenkaInput.Location = New System.Drawing.Point(1128, 0)
        Me.Mcr_GenkaInput.Name = "Mcr_GenkaInput"
        Me.Mcr_GenkaInput.Selectable = False
        Me.Mcr_GenkaInput.Size = New System.Drawing.Size(63, 21)
        CellStyle33.BackColor = System.Drawing.Color.Silver
        Border31.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle33.Border = Border31
        CellStyle33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle33.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mcr_GenkaInput.Style = CellStyle33
        Me.Mcr_GenkaInput.TabIndex = 14
        '
        'Mrc_Tourokubi
        '
        Me.Mrc_Tourokubi.DataField = "初回作成日"
        Me.Mrc_Tourokubi.Location = New System.Drawing.Point(1321, 0)
        Me.Mrc_Tourokubi.Name = "Mrc_Tourokubi"
        Me.Mrc_Tourokubi.Selectable = False
        Me.Mrc_Tourokubi.Size = New System.Drawing.Size(109, 21)
        CellStyle34.BackColor = System.Drawing.Color.Silver
        Border32.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle34.Border = Border32
        CellStyle34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle34.Format = "yyyy/MM/dd HH:mm:ss"
        CellStyle34.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Tourokubi.Style = CellStyle34
        Me.Mrc_Tourokubi.TabIndex = 17
        '
        'Mrc_HSyohinSub
        '
        Me.Mrc_HSyohinSub.DataField = "百貨店補助コード"
        Me.Mrc_HSyohinSub.Location = New System.Drawing.Point(913, 0)
        Me.Mrc_HSyohinSub.Name = "Mrc_HSyohinSub"
        Me.Mrc_HSyohinSub.Selectable = False
        Me.Mrc_HSyohinSub.Size = New System.Drawing.Size(72, 21)
        CellStyle35.BackColor = System.Drawing.Color.Silver
        Border33.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle35.Border = Border33
        CellStyle35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle35.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_HSyohinSub.Style = CellStyle35
        Me.Mrc_HSyohinSub.TabIndex = 11
        '
        'Mrc_Group
        '
        Me.Mrc_Group.DataField = "グループ"
        Me.Mrc_Group.Location = New System.Drawing.Point(46, 0)
        Me.Mrc_Group.Name = "Mrc_Group"
        Me.Mrc_Group.Selectable = False
        Me.Mrc_Group.Size = New System.Drawing.Size(81, 21)
        CellStyle36.BackColor = System.Drawing.Color.Silver
        Border34.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle36.Border = Border34
        CellStyle36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle36.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Group.Style = CellStyle36
        Me.Mrc_Group.TabIndex = 1
        '
        'Mrc_Genka
        '
        Me.Mrc_Genka.AutoDecimalSetting = False
        Me.Mrc_Genka.DataField = "表示原価"
        CType(Me.Mrc_Genka, GrapeCity.Win.MultiRow.NumericUpDownCell).DecimalPlaces = 2
        CType(Me.Mrc_Genka, GrapeCity.Win.MultiRow.NumericUpDownCell).InterceptArrowKeys = False
        Me.Mrc_Genka.Location = New System.Drawing.Point(1241, 0)
        CType(Me.Mrc_Genka, GrapeCity.Win.MultiRow.NumericUpDownCell).Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mrc_Genka.Name = "Mrc_Genka"
        Me.Mrc_Genka.ReadOnly = True
        Me.Mrc_Genka.Selectable = False
        CType(Me.Mrc_Genka, GrapeCity.Win.MultiRow.NumericUpDownCell).ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        CellStyle37.BackColor = System.Drawing.Color.Silver
        Border35.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle37.Border = Border35
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrc_Genka.Style = CellStyle37
        Me.Mrc_Genka.TabIndex = 16
        CType(Me.Mrc_Genka, GrapeCity.Win.MultiRow.NumericUpDownCell).ThousandsSeparator = True
        '
        'Mrc_GenkaRitu
        '
        Me.Mrc_GenkaRitu.AutoDecimalSetting = False
        Me.Mrc_GenkaRitu.DataField = "表示原価率"
        CType(Me.Mrc_GenkaRitu, GrapeCity.Win.MultiRow.NumericUpDownCell).DecimalPlaces = 5
        CType(Me.Mrc_GenkaRitu, GrapeCity.Win.MultiRow.NumericUpDownCell).InterceptArrowKeys = False
        Me.Mrc_GenkaRitu.Location = New System.Drawing.Point(1191, 0)
        CType(Me.Mrc_GenkaRitu, GrapeCity.Win.MultiRow.NumericUpDownCell).Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mrc_GenkaRitu.Name = "Mrc_GenkaRitu"
        Me.Mrc_GenkaRitu.ReadOnly = True
        Me.Mrc_GenkaRitu.Selectable = False
        CType(Me.Mrc_GenkaRitu, GrapeCity.Win.MultiRow.NumericUpDownCell).ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.Mrc_GenkaRitu.Size = New System.Drawing.Size(50, 21)
        CellStyle38.BackColor = System.Drawing.Color.Silver
        Border36.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle38.Border = Border36
        CellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrc_GenkaRitu.Style = CellStyle38
        Me.Mrc_GenkaRitu.TabIndex = 15
        CType(Me.Mrc_GenkaRitu, GrapeCity.Win.MultiRow.NumericUpDownCell).ThousandsSeparator = True
        '
        'tplProfileList
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 1429

    End Sub
    Friend WithEvents Mrc_RowNum As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Mrc_Torikata As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_RSyohinN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_JanCd As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_JanBaika As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_MBrand As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Tenpo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Yukobi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Hinbetsu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_HSyohin As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Trjk As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Sirkbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mcr_GenkaInput As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Tourokubi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_HSyohinSub As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Mhc_RowNum As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_Torikata As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_JanCd As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_RSyohinN As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_MBrand As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_Tenpo As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_Yukobi As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_Hinbetsu As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_HSyohin As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_Trjk As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents columnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mhc_JanBaika As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mhc_HSyohinSub As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Mrc_Genka As OBDATEC.UserControll.Tcl_Txt_Numeric
    Friend WithEvents Mrc_GenkaRitu As OBDATEC.UserControll.Tcl_Txt_Numeric
    Friend WithEvents Mrc_Group As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhc_Group As GrapeCity.Win.MultiRow.ColumnHeaderCell

End Class
