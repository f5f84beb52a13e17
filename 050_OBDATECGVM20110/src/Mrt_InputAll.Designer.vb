<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mrt_InputAll
    Inherits GrapeCity.Win.MultiRow.Template

    'Template は Template をオーバーライドします。
    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.Header = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.Mhl_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell
        Me.Mhl_Tenpo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_Yukobi = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_Hinbetsu = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_Hsyohin = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_Trjk = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_SirKbn = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_GenkaInputKbn = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_Genka = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_HsyohinSub = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_GTINKeikaku = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_ReadTime = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_HatyuKbn = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mhl_KijunZaiko = New GrapeCity.Win.MultiRow.LabelCell
        Me.Btn_SetAll = New GrapeCity.Win.MultiRow.ButtonCell
        Me.Mht_Hinbetsu = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mht_Genka = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mht_GenkaInputKbn = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mht_SirKbn = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mht_Trjk = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mht_HsyohinSub = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mht_Hsyohin = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mht_Yukobi = New GrapeCity.Win.MultiRow.MaskedTextBoxCell
        Me.Mhc_HatyuKbn = New OBDATEC.UserControll.Tcl_Cmb_HatyuKbn
        Me.Mht_ReadTime = New OBDATEC.UserControll.Tcl_Txt_Integer
        Me.Mht_GTINKeikaku = New OBDATEC.UserControll.Tcl_Txt_Integer
        Me.Mht_KijunZaiko = New OBDATEC.UserControll.Tcl_Txt_Integer
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Btn_SetAll)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_Genka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_Yukobi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_HsyohinSub)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_GenkaInputKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_SirKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_HatyuKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_Hinbetsu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_Hsyohin)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_Trjk)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_ReadTime)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_GTINKeikaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mht_KijunZaiko)
        Me.Row.Height = 21
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Sentaku)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Tenpo)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Yukobi)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Hinbetsu)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Hsyohin)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Trjk)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_SirKbn)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_GenkaInputKbn)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Genka)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_HsyohinSub)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_GTINKeikaku)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_ReadTime)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_HatyuKbn)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_KijunZaiko)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).DefaultCellStyle = CellStyle1
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.Header.Name = "Header"
        Me.Mhl_Sentaku.Location = New System.Drawing.Point(0, 0)
        Me.Mhl_Sentaku.Name = "Mhl_Sentaku"
        Me.Mhl_Sentaku.ReadOnly = True
        Me.Mhl_Sentaku.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_Sentaku.Size = New System.Drawing.Size(50, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle2.Border = Border1
        CellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Sentaku.Style = CellStyle2
        Me.Mhl_Sentaku.TabIndex = 0
        Me.Mhl_Sentaku.Text = "削除"
        Me.Mhl_Sentaku.Value = False
        Me.Mhl_Tenpo.Location = New System.Drawing.Point(50, 0)
        Me.Mhl_Tenpo.Name = "Mhl_Tenpo"
        Me.Mhl_Tenpo.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_Tenpo.Size = New System.Drawing.Size(130, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle3.Border = Border2
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Tenpo.Style = CellStyle3
        Me.Mhl_Tenpo.TabIndex = 1
        Me.Mhl_Tenpo.Value = "店舗"
        Me.Mhl_Yukobi.Location = New System.Drawing.Point(180, 0)
        Me.Mhl_Yukobi.Name = "Mhl_Yukobi"
        Me.Mhl_Yukobi.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_Yukobi.Size = New System.Drawing.Size(73, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle4.Border = Border3
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.Color.Blue
        CellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Yukobi.Style = CellStyle4
        Me.Mhl_Yukobi.TabIndex = 2
        Me.Mhl_Yukobi.Value = "有効日"
        Me.Mhl_Hinbetsu.Location = New System.Drawing.Point(253, 0)
        Me.Mhl_Hinbetsu.Name = "Mhl_Hinbetsu"
        Me.Mhl_Hinbetsu.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_Hinbetsu.Size = New System.Drawing.Size(98, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle5.Border = Border4
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ForeColor = System.Drawing.Color.Blue
        CellStyle5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Hinbetsu.Style = CellStyle5
        Me.Mhl_Hinbetsu.TabIndex = 3
        Me.Mhl_Hsyohin.Location = New System.Drawing.Point(351, 0)
        Me.Mhl_Hsyohin.Name = "Mhl_Hsyohin"
        Me.Mhl_Hsyohin.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_Hsyohin.Size = New System.Drawing.Size(233, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle6.Border = Border5
        CellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.Color.Blue
        CellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Hsyohin.Style = CellStyle6
        Me.Mhl_Hsyohin.TabIndex = 4
        Me.Mhl_Trjk.Location = New System.Drawing.Point(708, 0)
        Me.Mhl_Trjk.Name = "Mhl_Trjk"
        Me.Mhl_Trjk.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_Trjk.Size = New System.Drawing.Size(97, 21)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle7.Border = Border6
        CellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ForeColor = System.Drawing.Color.Blue
        CellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Trjk.Style = CellStyle7
        Me.Mhl_Trjk.TabIndex = 6
        Me.Mhl_SirKbn.Location = New System.Drawing.Point(805, 0)
        Me.Mhl_SirKbn.Name = "Mhl_SirKbn"
        Me.Mhl_SirKbn.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_SirKbn.Size = New System.Drawing.Size(61, 21)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle8.Border = Border7
        CellStyle8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_SirKbn.Style = CellStyle8
        Me.Mhl_SirKbn.TabIndex = 7
        Me.Mhl_SirKbn.Value = "仕入区分"
        Me.Mhl_GenkaInputKbn.Location = New System.Drawing.Point(866, 0)
        Me.Mhl_GenkaInputKbn.Name = "Mhl_GenkaInputKbn"
        Me.Mhl_GenkaInputKbn.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle9.Border = Border8
        CellStyle9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_GenkaInputKbn.Style = CellStyle9
        Me.Mhl_GenkaInputKbn.TabIndex = 8
        Me.Mhl_GenkaInputKbn.Value = "原価入力区分"
        Me.Mhl_Genka.Location = New System.Drawing.Point(946, 0)
        Me.Mhl_Genka.Name = "Mhl_Genka"
        Me.Mhl_Genka.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_Genka.Size = New System.Drawing.Size(85, 21)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle10.Border = Border9
        CellStyle10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_Genka.Style = CellStyle10
        Me.Mhl_Genka.TabIndex = 9
        Me.Mhl_Genka.Value = "原価"
        Me.Mhl_HsyohinSub.Location = New System.Drawing.Point(584, 0)
        Me.Mhl_HsyohinSub.Name = "Mhl_HsyohinSub"
        Me.Mhl_HsyohinSub.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_HsyohinSub.Size = New System.Drawing.Size(124, 21)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle11.Border = Border10
        CellStyle11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_HsyohinSub.Style = CellStyle11
        Me.Mhl_HsyohinSub.TabIndex = 10
        Me.Mhl_GTINKeikaku.Location = New System.Drawing.Point(1031, 0)
        Me.Mhl_GTINKeikaku.Name = "Mhl_GTINKeikaku"
        Me.Mhl_GTINKeikaku.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_GTINKeikaku.Size = New System.Drawing.Size(104, 21)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle12.Border = Border11
        CellStyle12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_GTINKeikaku.Style = CellStyle12
        Me.Mhl_GTINKeikaku.TabIndex = 11
        Me.Mhl_GTINKeikaku.Value = "店別ＧＴＩＮ計画数"
        Me.Mhl_ReadTime.Location = New System.Drawing.Point(1135, 0)
        Me.Mhl_ReadTime.Name = "Mhl_ReadTime"
        Me.Mhl_ReadTime.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_ReadTime.Size = New System.Drawing.Size(66, 21)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border12.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle13.Border = Border12
        CellStyle13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_ReadTime.Style = CellStyle13
        Me.Mhl_ReadTime.TabIndex = 12
        Me.Mhl_ReadTime.Value = "リードタイム"
        Me.Mhl_HatyuKbn.Location = New System.Drawing.Point(1201, 0)
        Me.Mhl_HatyuKbn.Name = "Mhl_HatyuKbn"
        Me.Mhl_HatyuKbn.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_HatyuKbn.Size = New System.Drawing.Size(79, 21)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border13.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle14.Border = Border13
        CellStyle14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_HatyuKbn.Style = CellStyle14
        Me.Mhl_HatyuKbn.TabIndex = 13
        Me.Mhl_HatyuKbn.Value = "発注区分"
        Me.Mhl_KijunZaiko.Location = New System.Drawing.Point(1280, 0)
        Me.Mhl_KijunZaiko.Name = "Mhl_KijunZaiko"
        Me.Mhl_KijunZaiko.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mhl_KijunZaiko.Size = New System.Drawing.Size(59, 21)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border14.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle15.Border = Border14
        CellStyle15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mhl_KijunZaiko.Style = CellStyle15
        Me.Mhl_KijunZaiko.TabIndex = 14
        Me.Mhl_KijunZaiko.Value = "基準在庫"
        Me.Btn_SetAll.Location = New System.Drawing.Point(0, 0)
        Me.Btn_SetAll.Name = "Btn_SetAll"
        Me.Btn_SetAll.Size = New System.Drawing.Size(180, 21)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle16.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle16.SelectionForeColor = System.Drawing.SystemColors.ControlText
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Btn_SetAll.Style = CellStyle16
        Me.Btn_SetAll.TabIndex = 0
        Me.Btn_SetAll.Value = "一括入力"
        Me.Mht_Hinbetsu.Location = New System.Drawing.Point(253, 0)
        Me.Mht_Hinbetsu.Name = "Mht_Hinbetsu"
        Me.Mht_Hinbetsu.ReadOnly = True
        Me.Mht_Hinbetsu.Size = New System.Drawing.Size(98, 21)
        CellStyle17.BackColor = System.Drawing.Color.Silver
        Border15.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle17.Border = Border15
        CellStyle17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle17.ForeColor = System.Drawing.Color.Black
        CellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mht_Hinbetsu.Style = CellStyle17
        Me.Mht_Hinbetsu.TabIndex = 13
        Me.Mht_Hinbetsu.TabStop = False
        Me.Mht_Genka.Location = New System.Drawing.Point(946, 0)
        Me.Mht_Genka.Name = "Mht_Genka"
        Me.Mht_Genka.ReadOnly = True
        Me.Mht_Genka.Size = New System.Drawing.Size(85, 21)
        CellStyle18.BackColor = System.Drawing.Color.Silver
        Border16.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle18.Border = Border16
        CellStyle18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle18.ForeColor = System.Drawing.Color.Black
        CellStyle18.Format = "#,##0"
        CellStyle18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mht_Genka.Style = CellStyle18
        Me.Mht_Genka.TabIndex = 8
        Me.Mht_Genka.TabStop = False
        Me.Mht_GenkaInputKbn.Location = New System.Drawing.Point(866, 0)
        Me.Mht_GenkaInputKbn.Name = "Mht_GenkaInputKbn"
        Me.Mht_GenkaInputKbn.ReadOnly = True
        CellStyle19.BackColor = System.Drawing.Color.Silver
        Border17.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle19.Border = Border17
        CellStyle19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.ForeColor = System.Drawing.Color.Black
        Me.Mht_GenkaInputKbn.Style = CellStyle19
        Me.Mht_GenkaInputKbn.TabIndex = 7
        Me.Mht_GenkaInputKbn.TabStop = False
        Me.Mht_SirKbn.Location = New System.Drawing.Point(805, 0)
        Me.Mht_SirKbn.Name = "Mht_SirKbn"
        Me.Mht_SirKbn.ReadOnly = True
        Me.Mht_SirKbn.Size = New System.Drawing.Size(61, 21)
        CellStyle20.BackColor = System.Drawing.Color.Silver
        Border18.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle20.Border = Border18
        CellStyle20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle20.ForeColor = System.Drawing.Color.Black
        Me.Mht_SirKbn.Style = CellStyle20
        Me.Mht_SirKbn.TabIndex = 6
        Me.Mht_SirKbn.TabStop = False
        Me.Mht_Trjk.DataField = "百貨店補助コード"
        Me.Mht_Trjk.Location = New System.Drawing.Point(708, 0)
        Me.Mht_Trjk.Name = "Mht_Trjk"
        Me.Mht_Trjk.ReadOnly = True
        Me.Mht_Trjk.Size = New System.Drawing.Size(97, 21)
        CellStyle21.BackColor = System.Drawing.Color.Silver
        Border19.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle21.Border = Border19
        CellStyle21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle21.ForeColor = System.Drawing.Color.Black
        CellStyle21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mht_Trjk.Style = CellStyle21
        Me.Mht_Trjk.TabIndex = 15
        Me.Mht_Trjk.TabStop = False
        Me.Mht_HsyohinSub.DataField = "百貨店補助コード"
        Me.Mht_HsyohinSub.Location = New System.Drawing.Point(584, 0)
        Me.Mht_HsyohinSub.Name = "Mht_HsyohinSub"
        Me.Mht_HsyohinSub.ReadOnly = True
        Me.Mht_HsyohinSub.Size = New System.Drawing.Size(124, 21)
        CellStyle22.BackColor = System.Drawing.Color.Silver
        Border20.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle22.Border = Border20
        CellStyle22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle22.ForeColor = System.Drawing.Color.Black
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mht_HsyohinSub.Style = CellStyle22
        Me.Mht_HsyohinSub.TabIndex = 4
        Me.Mht_HsyohinSub.TabStop = False
        Me.Mht_Hsyohin.Location = New System.Drawing.Point(351, 0)
        Me.Mht_Hsyohin.Name = "Mht_Hsyohin"
        Me.Mht_Hsyohin.ReadOnly = True
        Me.Mht_Hsyohin.Size = New System.Drawing.Size(233, 21)
        CellStyle23.BackColor = System.Drawing.Color.Silver
        Border21.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle23.Border = Border21
        CellStyle23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle23.ForeColor = System.Drawing.Color.Black
        CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mht_Hsyohin.Style = CellStyle23
        Me.Mht_Hsyohin.TabIndex = 14
        Me.Mht_Hsyohin.TabStop = False
        Me.Mht_Yukobi.DataField = "有効日"
        Me.Mht_Yukobi.Location = New System.Drawing.Point(180, 0)
        Me.Mht_Yukobi.Name = "Mht_Yukobi"
        Me.Mht_Yukobi.ReadOnly = True
        Me.Mht_Yukobi.Size = New System.Drawing.Size(73, 21)
        CellStyle24.BackColor = System.Drawing.Color.Silver
        Border22.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle24.Border = Border22
        CellStyle24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle24.ForeColor = System.Drawing.Color.Black
        CellStyle24.Format = "yyyy/MM/dd"
        CellStyle24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mht_Yukobi.Style = CellStyle24
        Me.Mht_Yukobi.TabIndex = 1
        Me.Mht_Yukobi.TabStop = False
        Me.Mhc_HatyuKbn.DataField = "発注区分"
        Me.Mhc_HatyuKbn.Location = New System.Drawing.Point(1201, 0)
        Me.Mhc_HatyuKbn.Name = "Mhc_HatyuKbn"
        Me.Mhc_HatyuKbn.Size = New System.Drawing.Size(79, 21)
        Me.Mhc_HatyuKbn.TabIndex = 11
        Me.Mht_ReadTime.AutoDecimalSetting = False
        Me.Mht_ReadTime.DataField = "リードタイム"
        Me.Mht_ReadTime.InterceptArrowKeys = False
        Me.Mht_ReadTime.Location = New System.Drawing.Point(1135, 0)
        Me.Mht_ReadTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Mht_ReadTime.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mht_ReadTime.Name = "Mht_ReadTime"
        Me.Mht_ReadTime.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.Mht_ReadTime.Size = New System.Drawing.Size(66, 21)
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mht_ReadTime.Style = CellStyle25
        Me.Mht_ReadTime.TabIndex = 10
        Me.Mht_ReadTime.ThousandsSeparator = True
        Me.Mht_GTINKeikaku.AutoDecimalSetting = False
        Me.Mht_GTINKeikaku.InterceptArrowKeys = False
        Me.Mht_GTINKeikaku.Location = New System.Drawing.Point(1031, 0)
        Me.Mht_GTINKeikaku.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Mht_GTINKeikaku.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mht_GTINKeikaku.Name = "Mht_GTINKeikaku"
        Me.Mht_GTINKeikaku.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.Mht_GTINKeikaku.Size = New System.Drawing.Size(104, 21)
        CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mht_GTINKeikaku.Style = CellStyle26
        Me.Mht_GTINKeikaku.TabIndex = 9
        Me.Mht_GTINKeikaku.ThousandsSeparator = True
        Me.Mht_KijunZaiko.AutoDecimalSetting = False
        Me.Mht_KijunZaiko.InterceptArrowKeys = False
        Me.Mht_KijunZaiko.Location = New System.Drawing.Point(1280, 0)
        Me.Mht_KijunZaiko.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Mht_KijunZaiko.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mht_KijunZaiko.Name = "Mht_KijunZaiko"
        Me.Mht_KijunZaiko.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.Mht_KijunZaiko.Size = New System.Drawing.Size(59, 21)
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mht_KijunZaiko.Style = CellStyle27
        Me.Mht_KijunZaiko.TabIndex = 12
        Me.Mht_KijunZaiko.ThousandsSeparator = True
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.Header})
        Me.Width = 1340

    End Sub
    Friend WithEvents Btn_SetAll As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents Header As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Mhl_Tenpo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Yukobi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Hinbetsu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Hsyohin As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Trjk As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_SirKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_GenkaInputKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_Genka As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_HsyohinSub As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_GTINKeikaku As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_ReadTime As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_HatyuKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhl_KijunZaiko As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mhc_HatyuKbn As OBDATEC.UserControll.Tcl_Cmb_HatyuKbn
    Friend WithEvents Mht_Hinbetsu As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mht_Genka As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mht_Yukobi As GrapeCity.Win.MultiRow.MaskedTextBoxCell
    Friend WithEvents Mht_HsyohinSub As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mht_GenkaInputKbn As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mht_SirKbn As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mht_Hsyohin As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mht_Trjk As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mht_ReadTime As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents Mht_GTINKeikaku As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents Mht_KijunZaiko As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents Mhl_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
End Class
