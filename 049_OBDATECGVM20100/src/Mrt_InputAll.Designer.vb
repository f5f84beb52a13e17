<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class Mrt_InputAll
    Inherits GrapeCity.Win.MultiRow.Template

    'MultiRow テンプレートをオーバーライドするとデザイナの破棄が行われ、
    'コンポーネントの一覧がクリアされます。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはデザイナで必要です。
    'デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim BorderLines2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.Mhl_Tenpo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mhl_Yukobi = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mhl_Hinbetsu = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mhl_Hsyohin = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mhl_Trjk = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mhl_SirKbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mhl_GenkaInputKbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mhl_Genka = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mhl_HsyohinSub = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Btn_SetAll = New GrapeCity.Win.MultiRow.ButtonCell()
        Me.Mhc_HsyohinSub = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mhc_Hinbetsu = New OBDATEC.UserControll.Tcl_Cmb_Hinbetsu()
        Me.Mhc_Hsyohin = New OBDATEC.UserControll.Tcl_Cmb_HSyohin()
        Me.Mhc_Trjk = New OBDATEC.UserControll.Tcl_Cmb_Trjk()
        Me.Mht_SirKbn = New OBDATEC.UserControll.Tcl_Txt_SirKbn()
        Me.Mht_GenkaInputKbn = New OBDATEC.UserControll.Tcl_Txt_GenkaInputKbn()
        Me.Mht_Genka = New OBDATEC.UserControll.Tcl_Txt_Genka()
        Me.Mht_Yukobi = New OBDATEC.UserControll.Tcl_Txt_Date()
        Me.Mhl_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Btn_SetAll)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Hinbetsu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Hsyohin)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Trjk)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_HsyohinSub)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_SirKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_GenkaInputKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_Genka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_Yukobi)
        Me.Row.Height = 22
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Tenpo)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Yukobi)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Hinbetsu)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Hsyohin)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Trjk)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_SirKbn)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_GenkaInputKbn)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Genka)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_HsyohinSub)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Sentaku)
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).DefaultCellStyle = CellStyle9
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.Mhl_Tenpo.Location = New System.Drawing.Point(50, 0)
        Me.Mhl_Tenpo.Name = "Mhl_Tenpo"
        Me.Mhl_Tenpo.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        Me.Mhl_Tenpo.Size = New System.Drawing.Size(130, 21)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle1.Border = BorderLines9
        CellStyle1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ForeColor = System.Drawing.Color.Black
        CellStyle1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Tenpo.Style = CellStyle1
        Me.Mhl_Tenpo.TabIndex = 1
        Me.Mhl_Tenpo.Value = "店舗"
        Me.Mhl_Yukobi.Location = New System.Drawing.Point(180, 0)
        Me.Mhl_Yukobi.Name = "Mhl_Yukobi"
        Me.Mhl_Yukobi.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        Me.Mhl_Yukobi.Size = New System.Drawing.Size(73, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle2.Border = BorderLines10
        CellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.Color.Blue
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Yukobi.Style = CellStyle2
        Me.Mhl_Yukobi.TabIndex = 2
        Me.Mhl_Yukobi.Value = "有効日"
        Me.Mhl_Hinbetsu.Location = New System.Drawing.Point(253, 0)
        Me.Mhl_Hinbetsu.Name = "Mhl_Hinbetsu"
        Me.Mhl_Hinbetsu.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        Me.Mhl_Hinbetsu.Size = New System.Drawing.Size(98, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle4.Border = BorderLines11
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.Color.Blue
        CellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Hinbetsu.Style = CellStyle4
        Me.Mhl_Hinbetsu.TabIndex = 3
        Me.Mhl_Hsyohin.Location = New System.Drawing.Point(351, 0)
        Me.Mhl_Hsyohin.Name = "Mhl_Hsyohin"
        Me.Mhl_Hsyohin.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        Me.Mhl_Hsyohin.Size = New System.Drawing.Size(202, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines12.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle5.Border = BorderLines12
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ForeColor = System.Drawing.Color.Blue
        CellStyle5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Hsyohin.Style = CellStyle5
        Me.Mhl_Hsyohin.TabIndex = 4
        Me.Mhl_Trjk.Location = New System.Drawing.Point(676, 0)
        Me.Mhl_Trjk.Name = "Mhl_Trjk"
        Me.Mhl_Trjk.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        Me.Mhl_Trjk.Size = New System.Drawing.Size(109, 21)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle12.Border = BorderLines3
        CellStyle12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.ForeColor = System.Drawing.Color.Blue
        CellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Trjk.Style = CellStyle12
        Me.Mhl_Trjk.TabIndex = 6
        Me.Mhl_SirKbn.Location = New System.Drawing.Point(785, 0)
        Me.Mhl_SirKbn.Name = "Mhl_SirKbn"
        Me.Mhl_SirKbn.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        Me.Mhl_SirKbn.Size = New System.Drawing.Size(61, 21)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle13.Border = BorderLines4
        CellStyle13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.ForeColor = System.Drawing.Color.Black
        CellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_SirKbn.Style = CellStyle13
        Me.Mhl_SirKbn.TabIndex = 7
        Me.Mhl_SirKbn.Value = "仕入区分"
        Me.Mhl_GenkaInputKbn.Location = New System.Drawing.Point(846, 0)
        Me.Mhl_GenkaInputKbn.Name = "Mhl_GenkaInputKbn"
        Me.Mhl_GenkaInputKbn.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle14.Border = BorderLines5
        CellStyle14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.ForeColor = System.Drawing.Color.Black
        CellStyle14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_GenkaInputKbn.Style = CellStyle14
        Me.Mhl_GenkaInputKbn.TabIndex = 8
        Me.Mhl_GenkaInputKbn.Value = "原価入力区分"
        Me.Mhl_Genka.Location = New System.Drawing.Point(926, 0)
        Me.Mhl_Genka.Name = "Mhl_Genka"
        Me.Mhl_Genka.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle15.Border = BorderLines6
        CellStyle15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle15.ForeColor = System.Drawing.Color.Black
        CellStyle15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Genka.Style = CellStyle15
        Me.Mhl_Genka.TabIndex = 9
        Me.Mhl_Genka.Value = "原価"
        Me.Mhl_HsyohinSub.Location = New System.Drawing.Point(553, 0)
        Me.Mhl_HsyohinSub.Name = "Mhl_HsyohinSub"
        Me.Mhl_HsyohinSub.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        Me.Mhl_HsyohinSub.Size = New System.Drawing.Size(123, 21)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines13.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle19.Border = BorderLines13
        CellStyle19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.ForeColor = System.Drawing.Color.Black
        CellStyle19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_HsyohinSub.Style = CellStyle19
        Me.Mhl_HsyohinSub.TabIndex = 10
        Me.Btn_SetAll.Location = New System.Drawing.Point(11, 0)
        Me.Btn_SetAll.Name = "Btn_SetAll"
        Me.Btn_SetAll.Size = New System.Drawing.Size(150, 21)
        CellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle22.SelectionForeColor = System.Drawing.SystemColors.ControlText
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Btn_SetAll.Style = CellStyle22
        Me.Btn_SetAll.TabIndex = 0
        Me.Btn_SetAll.Value = "一括入力"
        Me.Mhc_HsyohinSub.Location = New System.Drawing.Point(553, 0)
        Me.Mhc_HsyohinSub.Name = "Mhc_HsyohinSub"
        Me.Mhc_HsyohinSub.Size = New System.Drawing.Size(123, 21)
        BorderLines7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle16.Border = BorderLines7
        CellStyle16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle16.ForeColor = System.Drawing.Color.Black
        CellStyle16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhc_HsyohinSub.Style = CellStyle16
        Me.Mhc_HsyohinSub.TabIndex = 4
        '
        'Mhc_Hinbetsu
        '
        Me.Mhc_Hinbetsu.GenkaInputKbn = ""
        Me.Mhc_Hinbetsu.Location = New System.Drawing.Point(253, 0)
        Me.Mhc_Hinbetsu.Name = "Mhc_Hinbetsu"
        Me.Mhc_Hinbetsu.Size = New System.Drawing.Size(98, 21)
        BorderLines8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle17.Border = BorderLines8
        CellStyle17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle17.ForeColor = System.Drawing.Color.Black
        Me.Mhc_Hinbetsu.Style = CellStyle17
        Me.Mhc_Hinbetsu.TabIndex = 2
        '
        'Mhc_Hsyohin
        '
        Me.Mhc_Hsyohin.Location = New System.Drawing.Point(351, 0)
        Me.Mhc_Hsyohin.Name = "Mhc_Hsyohin"
        Me.Mhc_Hsyohin.Size = New System.Drawing.Size(202, 21)
        BorderLines14.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle11.Border = BorderLines14
        CellStyle11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.ForeColor = System.Drawing.Color.Black
        Me.Mhc_Hsyohin.Style = CellStyle11
        Me.Mhc_Hsyohin.TabIndex = 3
        Me.Mhc_Hsyohin.ZeiKbn = ""
        '
        'Mhc_Trjk
        '
        Me.Mhc_Trjk.GenkaKbn = ""
        Me.Mhc_Trjk.Location = New System.Drawing.Point(676, 0)
        Me.Mhc_Trjk.Name = "Mhc_Trjk"
        Me.Mhc_Trjk.Size = New System.Drawing.Size(109, 21)
        BorderLines1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle3.Border = BorderLines1
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.Color.Black
        Me.Mhc_Trjk.Style = CellStyle3
        Me.Mhc_Trjk.TabIndex = 5
        '
        'Mht_SirKbn
        '
        Me.Mht_SirKbn.Location = New System.Drawing.Point(785, 0)
        Me.Mht_SirKbn.Name = "Mht_SirKbn"
        Me.Mht_SirKbn.Size = New System.Drawing.Size(61, 21)
        CellStyle6.BackColor = System.Drawing.Color.Silver
        BorderLines15.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle6.Border = BorderLines15
        CellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mht_SirKbn.Style = CellStyle6
        Me.Mht_SirKbn.TabIndex = 10
        Me.Mht_SirKbn.TabStop = False
        '
        'Mht_GenkaInputKbn
        '
        Me.Mht_GenkaInputKbn.Location = New System.Drawing.Point(846, 0)
        Me.Mht_GenkaInputKbn.Name = "Mht_GenkaInputKbn"
        CellStyle7.BackColor = System.Drawing.Color.Silver
        BorderLines16.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle7.Border = BorderLines16
        CellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mht_GenkaInputKbn.Style = CellStyle7
        Me.Mht_GenkaInputKbn.TabIndex = 11
        Me.Mht_GenkaInputKbn.TabStop = False
        '
        'Mht_Genka
        '
        Me.Mht_Genka.AutoDecimalSetting = False
        Me.Mht_Genka.DecimalPlaces = 2
        Me.Mht_Genka.InterceptArrowKeys = False
        Me.Mht_Genka.Location = New System.Drawing.Point(926, 0)
        Me.Mht_Genka.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.Mht_Genka.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mht_Genka.Name = "Mht_Genka"
        Me.Mht_Genka.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        BorderLines17.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle8.Border = BorderLines17
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mht_Genka.Style = CellStyle8
        Me.Mht_Genka.TabIndex = 6
        Me.Mht_Genka.ThousandsSeparator = True
        '
        'Mht_Yukobi
        '
        Me.Mht_Yukobi.Location = New System.Drawing.Point(180, 0)
        Me.Mht_Yukobi.Mask = "0000/00/00"
        Me.Mht_Yukobi.Name = "Mht_Yukobi"
        Me.Mht_Yukobi.Size = New System.Drawing.Size(73, 21)
        CellStyle10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mht_Yukobi.Style = CellStyle10
        Me.Mht_Yukobi.TabIndex = 1
        '
        'Mhl_Sentaku
        '
        Me.Mhl_Sentaku.Location = New System.Drawing.Point(0, 0)
        Me.Mhl_Sentaku.Name = "Mhl_Sentaku"
        Me.Mhl_Sentaku.ReadOnly = True
        Me.Mhl_Sentaku.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Fix
        Me.Mhl_Sentaku.Size = New System.Drawing.Size(50, 21)
        CellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BorderLines2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle26.Border = BorderLines2
        CellStyle26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Sentaku.Style = CellStyle26
        Me.Mhl_Sentaku.TabIndex = 11
        Me.Mhl_Sentaku.Text = "削除"
        Me.Mhl_Sentaku.Value = False
        '
        'Mrt_InputAll
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 1006

    End Sub
    Friend WithEvents Btn_SetAll As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents Mhc_Hinbetsu As OBDATEC.UserControll.Tcl_Cmb_Hinbetsu
    Friend WithEvents Mhc_Hsyohin As OBDATEC.UserControll.Tcl_Cmb_HSyohin
    Friend WithEvents Mhc_Trjk As OBDATEC.UserControll.Tcl_Cmb_Trjk
    Friend WithEvents Mhc_HsyohinSub As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Mhl_Tenpo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Yukobi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Hinbetsu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Hsyohin As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Trjk As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_SirKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_GenkaInputKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Genka As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_HsyohinSub As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mht_SirKbn As OBDATEC.UserControll.Tcl_Txt_SirKbn
    Friend WithEvents Mht_GenkaInputKbn As OBDATEC.UserControll.Tcl_Txt_GenkaInputKbn
    Friend WithEvents Mht_Genka As OBDATEC.UserControll.Tcl_Txt_Genka
    Friend WithEvents Mht_Yukobi As OBDATEC.UserControll.Tcl_Txt_Date
    Friend WithEvents Mhl_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
End Class
