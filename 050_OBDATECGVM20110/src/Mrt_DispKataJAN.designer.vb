<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated(), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class Mrt_DispKataJAN
    Inherits GrapeCity.Win.MultiRow.Template

    'Template は行テンプレートを定義するデザイナで使用されます。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Component はテンプレートに配置されている部品の一覧を保持します。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Template Designer で必要です。
    'Template Designer を使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle42 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle43 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle45 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle47 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle48 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle49 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle50 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle51 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle52 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle53 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle54 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle55 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle56 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle57 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle58 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle59 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle60 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle61 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle62 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle63 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle64 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle65 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle66 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
    Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
    Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell8 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell9 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell10 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell12 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell3 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell5 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell6 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell7 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell13 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell14 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell15 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell16 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.HeaderCell17 = New GrapeCity.Win.MultiRow.HeaderCell
    Me.Mrt_KatabanCd = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_ReceiptName = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
    Me.Mrt_ColorSize = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_JANCd = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_JANBaika = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_TenkaiKaisi = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_TenkaiSyuro = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_Season = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_MakerBrand = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_KatabanBaika = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_Irisu = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_Zeikbn = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrt_SyohinBunrui = New GrapeCity.Win.MultiRow.TextBoxCell
    Me.Mrb_Sentaku = New GrapeCity.Win.MultiRow.ButtonCell
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_KatabanCd)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ReceiptName)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ColorSize)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_JANCd)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_JANBaika)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_TenkaiKaisi)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_TenkaiSyuro)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Season)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_MakerBrand)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_KatabanBaika)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Irisu)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Zeikbn)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_SyohinBunrui)
    CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrb_Sentaku)
    Me.Row.Height = 21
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
        CellStyle31.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle31.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
    CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).DefaultCellStyle = CellStyle31
    CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 32
    Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
    Me.HeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(-50, 10)
    CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell1"
    CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(35, 21)
        CellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle36.Border = Border1
        CellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).Style = CellStyle36
    CType(Me.HeaderCell1, GrapeCity.Win.MultiRow.Cell).TabIndex = 0
    Me.HeaderCell1.Value = "No"
    Me.HeaderCell2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1, 0)
    CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell2"
    CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(35, 32)
        CellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle37.Border = Border2
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).Style = CellStyle37
    CType(Me.HeaderCell2, GrapeCity.Win.MultiRow.Cell).TabIndex = 6
    Me.HeaderCell2.Value = "No"
    Me.HeaderCell8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell8, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(464, 0)
    CType(Me.HeaderCell8, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell8"
    CType(Me.HeaderCell8, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(85, 32)
        CellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle38.Border = Border3
        CellStyle38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle38.ForeColor = System.Drawing.Color.Black
        CellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell8, GrapeCity.Win.MultiRow.Cell).Style = CellStyle38
    CType(Me.HeaderCell8, GrapeCity.Win.MultiRow.Cell).TabIndex = 7
    Me.HeaderCell8.Value = "ＪＡＮコード"
    Me.HeaderCell9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell9, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(805, 0)
    CType(Me.HeaderCell9, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell9"
    CType(Me.HeaderCell9, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(168, 32)
        CellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle39.Border = Border4
        CellStyle39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle39.ForeColor = System.Drawing.Color.Black
        CellStyle39.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell9, GrapeCity.Win.MultiRow.Cell).Style = CellStyle39
    CType(Me.HeaderCell9, GrapeCity.Win.MultiRow.Cell).TabIndex = 8
    Me.HeaderCell9.Value = "レシート商品名"
    Me.HeaderCell10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell10, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(324, 0)
    CType(Me.HeaderCell10, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell10"
    CType(Me.HeaderCell10, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(140, 32)
        CellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle40.Border = Border5
        CellStyle40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle40.ForeColor = System.Drawing.Color.Black
        CellStyle40.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell10, GrapeCity.Win.MultiRow.Cell).Style = CellStyle40
    CType(Me.HeaderCell10, GrapeCity.Win.MultiRow.Cell).TabIndex = 9
    Me.HeaderCell10.Value = "カラー/サイズ"
    Me.HeaderCell12.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell12, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(549, 0)
    CType(Me.HeaderCell12, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell12"
    CType(Me.HeaderCell12, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(72, 32)
        CellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle41.Border = Border6
        CellStyle41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle41.ForeColor = System.Drawing.Color.Black
        CellStyle41.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell12, GrapeCity.Win.MultiRow.Cell).Style = CellStyle41
    CType(Me.HeaderCell12, GrapeCity.Win.MultiRow.Cell).TabIndex = 11
    Me.HeaderCell12.Value = "ＪＡＮ売価"
    Me.HeaderCell3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(36, 0)
    CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell3"
    CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(247, 32)
        CellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle42.Border = Border7
        CellStyle42.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).Style = CellStyle42
    CType(Me.HeaderCell3, GrapeCity.Win.MultiRow.Cell).TabIndex = 12
    Me.HeaderCell3.Value = "型番"
    Me.HeaderCell4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(283, 0)
    CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell4"
    CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(41, 32)
        CellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border8.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle43.Border = Border8
        CellStyle43.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).Style = CellStyle43
    CType(Me.HeaderCell4, GrapeCity.Win.MultiRow.Cell).TabIndex = 13
    Me.HeaderCell4.Value = "対象"
    Me.HeaderCell5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(621, 0)
    CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell5"
    CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(92, 32)
        CellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border9.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle44.Border = Border9
        CellStyle44.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).Style = CellStyle44
    CType(Me.HeaderCell5, GrapeCity.Win.MultiRow.Cell).TabIndex = 14
    Me.HeaderCell5.Value = "展開予定開始日"
    Me.HeaderCell6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(713, 0)
    CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell6"
    CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(92, 32)
        CellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border10.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle45.Border = Border10
        CellStyle45.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).Style = CellStyle45
    CType(Me.HeaderCell6, GrapeCity.Win.MultiRow.Cell).TabIndex = 15
    Me.HeaderCell6.Value = "展開予定終了日"
    Me.HeaderCell7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(973, 0)
    CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell7"
    CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(34, 32)
        CellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border11.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle46.Border = Border11
        CellStyle46.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle46.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle46.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
    CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).Style = CellStyle46
    CType(Me.HeaderCell7, GrapeCity.Win.MultiRow.Cell).TabIndex = 16
    Me.HeaderCell7.Value = "シーズン"
    Me.HeaderCell13.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell13, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1007, 0)
    CType(Me.HeaderCell13, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell13"
    CType(Me.HeaderCell13, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(51, 32)
        CellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border12.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle47.Border = Border12
        CellStyle47.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle47.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle47.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
    CType(Me.HeaderCell13, GrapeCity.Win.MultiRow.Cell).Style = CellStyle47
    CType(Me.HeaderCell13, GrapeCity.Win.MultiRow.Cell).TabIndex = 17
    Me.HeaderCell13.Value = "メーカーブランド"
    Me.HeaderCell14.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell14, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1058, 0)
    CType(Me.HeaderCell14, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell14"
    CType(Me.HeaderCell14, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(67, 32)
        CellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border13.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle48.Border = Border13
        CellStyle48.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell14, GrapeCity.Win.MultiRow.Cell).Style = CellStyle48
    CType(Me.HeaderCell14, GrapeCity.Win.MultiRow.Cell).TabIndex = 18
    Me.HeaderCell14.Value = "売価"
    Me.HeaderCell15.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell15, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1157, 0)
    CType(Me.HeaderCell15, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell15"
    CType(Me.HeaderCell15, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(43, 32)
        CellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border14.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle49.Border = Border14
        CellStyle49.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell15, GrapeCity.Win.MultiRow.Cell).Style = CellStyle49
    CType(Me.HeaderCell15, GrapeCity.Win.MultiRow.Cell).TabIndex = 19
    Me.HeaderCell15.Value = "入数"
    Me.HeaderCell16.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell16, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1125, 0)
    CType(Me.HeaderCell16, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell16"
    CType(Me.HeaderCell16, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(32, 32)
        CellStyle50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border15.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle50.Border = Border15
        CellStyle50.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.HeaderCell16, GrapeCity.Win.MultiRow.Cell).Style = CellStyle50
    CType(Me.HeaderCell16, GrapeCity.Win.MultiRow.Cell).TabIndex = 20
    Me.HeaderCell16.Value = "税区分"
    Me.HeaderCell17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.HeaderCell17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.HeaderCell17, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1200, 0)
    CType(Me.HeaderCell17, GrapeCity.Win.MultiRow.Cell).Name = "HeaderCell17"
    CType(Me.HeaderCell17, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(59, 32)
        CellStyle51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border16.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle51.Border = Border16
        CellStyle51.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle51.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle51.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
    CType(Me.HeaderCell17, GrapeCity.Win.MultiRow.Cell).Style = CellStyle51
    CType(Me.HeaderCell17, GrapeCity.Win.MultiRow.Cell).TabIndex = 21
    Me.HeaderCell17.Value = "商品標準分類コード"
    CType(Me.Mrt_KatabanCd, GrapeCity.Win.MultiRow.Cell).DataField = "取引先型番"
    CType(Me.Mrt_KatabanCd, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(36, 0)
    CType(Me.Mrt_KatabanCd, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_KatabanCd"
    CType(Me.Mrt_KatabanCd, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_KatabanCd, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(247, 21)
        CellStyle52.BackColor = System.Drawing.Color.Silver
        Border17.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle52.Border = Border17
        CellStyle52.Format = ""
    CType(Me.Mrt_KatabanCd, GrapeCity.Win.MultiRow.Cell).Style = CellStyle52
    CType(Me.Mrt_KatabanCd, GrapeCity.Win.MultiRow.Cell).TabIndex = 0
    CType(Me.Mrt_KatabanCd, GrapeCity.Win.MultiRow.Cell).Value = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
    CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).DataField = "レシート商品名"
    CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(805, 0)
    CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_ReceiptName"
    CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(168, 21)
        CellStyle53.BackColor = System.Drawing.Color.Silver
        Border18.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle53.Border = Border18
        CellStyle53.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
    CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).Style = CellStyle53
    CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).TabIndex = 2
    CType(Me.Mrt_ReceiptName, GrapeCity.Win.MultiRow.Cell).Value = "１２３４５６７８９０１２３４５６７８９０"
    Me.rowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(0, 0)
    CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).Name = "rowHeaderCell1"
    CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(36, 21)
        CellStyle54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border19.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle54.Border = Border19
        CellStyle54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).Style = CellStyle54
    CType(Me.rowHeaderCell1, GrapeCity.Win.MultiRow.Cell).TabIndex = 3
    Me.rowHeaderCell1.ValueFormat = "%1%"
    CType(Me.Mrt_ColorSize, GrapeCity.Win.MultiRow.Cell).DataField = "カラーサイズ表示用"
    CType(Me.Mrt_ColorSize, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(324, 0)
    CType(Me.Mrt_ColorSize, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_ColorSize"
    CType(Me.Mrt_ColorSize, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_ColorSize, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(140, 21)
        CellStyle55.BackColor = System.Drawing.Color.Silver
        Border20.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle55.Border = Border20
    CType(Me.Mrt_ColorSize, GrapeCity.Win.MultiRow.Cell).Style = CellStyle55
    CType(Me.Mrt_ColorSize, GrapeCity.Win.MultiRow.Cell).TabIndex = 4
    CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).DataField = "商品コード_ＧＴＩＮ"
    CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(464, 0)
    CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_JANCd"
    CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(85, 21)
        CellStyle56.BackColor = System.Drawing.Color.Silver
        Border21.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle56.Border = Border21
    CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).Style = CellStyle56
    CType(Me.Mrt_JANCd, GrapeCity.Win.MultiRow.Cell).TabIndex = 6
    CType(Me.Mrt_JANBaika, GrapeCity.Win.MultiRow.Cell).DataField = "JAN売価"
    CType(Me.Mrt_JANBaika, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(549, 0)
    CType(Me.Mrt_JANBaika, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_JANBaika"
    CType(Me.Mrt_JANBaika, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_JANBaika, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(72, 21)
        CellStyle57.BackColor = System.Drawing.Color.Silver
        Border22.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle57.Border = Border22
        CellStyle57.Format = "N0"
        CellStyle57.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
    CType(Me.Mrt_JANBaika, GrapeCity.Win.MultiRow.Cell).Style = CellStyle57
    CType(Me.Mrt_JANBaika, GrapeCity.Win.MultiRow.Cell).TabIndex = 7
    CType(Me.Mrt_TenkaiKaisi, GrapeCity.Win.MultiRow.Cell).DataField = "展開予定開始日"
    CType(Me.Mrt_TenkaiKaisi, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(621, 0)
    CType(Me.Mrt_TenkaiKaisi, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_TenkaiKaisi"
    CType(Me.Mrt_TenkaiKaisi, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_TenkaiKaisi, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(92, 21)
        CellStyle58.BackColor = System.Drawing.Color.Silver
        Border23.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle58.Border = Border23
        CellStyle58.Format = "yyyy/MM/dd"
        CellStyle58.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.Mrt_TenkaiKaisi, GrapeCity.Win.MultiRow.Cell).Style = CellStyle58
    CType(Me.Mrt_TenkaiKaisi, GrapeCity.Win.MultiRow.Cell).TabIndex = 8
    CType(Me.Mrt_TenkaiSyuro, GrapeCity.Win.MultiRow.Cell).DataField = "展開予定終了日"
    CType(Me.Mrt_TenkaiSyuro, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(713, 0)
    CType(Me.Mrt_TenkaiSyuro, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_TenkaiSyuro"
    CType(Me.Mrt_TenkaiSyuro, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_TenkaiSyuro, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(92, 21)
        CellStyle59.BackColor = System.Drawing.Color.Silver
        Border24.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle59.Border = Border24
        CellStyle59.Format = "yyyy/MM/dd"
        CellStyle59.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.Mrt_TenkaiSyuro, GrapeCity.Win.MultiRow.Cell).Style = CellStyle59
    CType(Me.Mrt_TenkaiSyuro, GrapeCity.Win.MultiRow.Cell).TabIndex = 9
    CType(Me.Mrt_Season, GrapeCity.Win.MultiRow.Cell).DataField = "シーズンコード"
    CType(Me.Mrt_Season, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(973, 0)
    CType(Me.Mrt_Season, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_Season"
    CType(Me.Mrt_Season, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_Season, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(34, 21)
        CellStyle60.BackColor = System.Drawing.Color.Silver
        Border25.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle60.Border = Border25
        CellStyle60.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.Mrt_Season, GrapeCity.Win.MultiRow.Cell).Style = CellStyle60
    CType(Me.Mrt_Season, GrapeCity.Win.MultiRow.Cell).TabIndex = 10
    CType(Me.Mrt_MakerBrand, GrapeCity.Win.MultiRow.Cell).DataField = "メーカーブランド"
    CType(Me.Mrt_MakerBrand, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1007, 0)
    CType(Me.Mrt_MakerBrand, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_MakerBrand"
    CType(Me.Mrt_MakerBrand, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_MakerBrand, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(51, 21)
        CellStyle61.BackColor = System.Drawing.Color.Silver
        Border26.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle61.Border = Border26
        CellStyle61.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.Mrt_MakerBrand, GrapeCity.Win.MultiRow.Cell).Style = CellStyle61
    CType(Me.Mrt_MakerBrand, GrapeCity.Win.MultiRow.Cell).TabIndex = 11
    CType(Me.Mrt_KatabanBaika, GrapeCity.Win.MultiRow.Cell).DataField = "型番売価"
    CType(Me.Mrt_KatabanBaika, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1058, 0)
    CType(Me.Mrt_KatabanBaika, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_KatabanBaika"
    CType(Me.Mrt_KatabanBaika, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_KatabanBaika, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(67, 21)
        CellStyle62.BackColor = System.Drawing.Color.Silver
        Border27.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle62.Border = Border27
        CellStyle62.Format = "N0"
        CellStyle62.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
    CType(Me.Mrt_KatabanBaika, GrapeCity.Win.MultiRow.Cell).Style = CellStyle62
    CType(Me.Mrt_KatabanBaika, GrapeCity.Win.MultiRow.Cell).TabIndex = 12
    CType(Me.Mrt_Irisu, GrapeCity.Win.MultiRow.Cell).DataField = "発注単位入数"
    CType(Me.Mrt_Irisu, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1157, 0)
    CType(Me.Mrt_Irisu, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_Irisu"
    CType(Me.Mrt_Irisu, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_Irisu, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(43, 21)
        CellStyle63.BackColor = System.Drawing.Color.Silver
        Border28.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle63.Border = Border28
        CellStyle63.Format = "N0"
        CellStyle63.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
    CType(Me.Mrt_Irisu, GrapeCity.Win.MultiRow.Cell).Style = CellStyle63
    CType(Me.Mrt_Irisu, GrapeCity.Win.MultiRow.Cell).TabIndex = 13
    CType(Me.Mrt_Zeikbn, GrapeCity.Win.MultiRow.Cell).DataField = "税区分"
    CType(Me.Mrt_Zeikbn, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1125, 0)
    CType(Me.Mrt_Zeikbn, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_Zeikbn"
    CType(Me.Mrt_Zeikbn, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_Zeikbn, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(32, 21)
        CellStyle64.BackColor = System.Drawing.Color.Silver
        Border29.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle64.Border = Border29
        CellStyle64.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.Mrt_Zeikbn, GrapeCity.Win.MultiRow.Cell).Style = CellStyle64
    CType(Me.Mrt_Zeikbn, GrapeCity.Win.MultiRow.Cell).TabIndex = 14
    CType(Me.Mrt_SyohinBunrui, GrapeCity.Win.MultiRow.Cell).DataField = "商品標準分類コード"
    CType(Me.Mrt_SyohinBunrui, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(1200, 0)
    CType(Me.Mrt_SyohinBunrui, GrapeCity.Win.MultiRow.Cell).Name = "Mrt_SyohinBunrui"
    CType(Me.Mrt_SyohinBunrui, GrapeCity.Win.MultiRow.Cell).ReadOnly = True
    CType(Me.Mrt_SyohinBunrui, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(59, 21)
        CellStyle65.BackColor = System.Drawing.Color.Silver
        Border30.Outline = New GrapeCity.Win.MultiRow.[Line](GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle65.Border = Border30
        CellStyle65.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.Mrt_SyohinBunrui, GrapeCity.Win.MultiRow.Cell).Style = CellStyle65
    CType(Me.Mrt_SyohinBunrui, GrapeCity.Win.MultiRow.Cell).TabIndex = 15
    CType(Me.Mrb_Sentaku, GrapeCity.Win.MultiRow.Cell).Location = New System.Drawing.Point(283, 0)
    CType(Me.Mrb_Sentaku, GrapeCity.Win.MultiRow.Cell).Name = "Mrb_Sentaku"
    CType(Me.Mrb_Sentaku, GrapeCity.Win.MultiRow.Cell).Size = New System.Drawing.Size(41, 21)
        CellStyle66.BackColor = System.Drawing.Color.Silver
        CellStyle66.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle66.SelectionForeColor = System.Drawing.SystemColors.ControlText
        CellStyle66.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
    CType(Me.Mrb_Sentaku, GrapeCity.Win.MultiRow.Cell).Style = CellStyle66
    CType(Me.Mrb_Sentaku, GrapeCity.Win.MultiRow.Cell).TabIndex = 16
    Me.Mrb_Sentaku.Value = "選択"
    Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
    Me.Width = 1259

End Sub
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell8 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell9 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell10 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell12 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrt_KatabanCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_ReceiptName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents HeaderCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell13 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell14 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell15 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell16 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell17 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Mrt_ColorSize As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_JANCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_JANBaika As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_TenkaiKaisi As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_TenkaiSyuro As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Season As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_MakerBrand As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_KatabanBaika As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Irisu As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Zeikbn As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_SyohinBunrui As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrb_Sentaku As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell
End Class
