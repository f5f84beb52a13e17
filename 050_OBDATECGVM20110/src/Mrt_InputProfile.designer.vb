<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Class Mrt_InputProfile
    Inherits GrapeCity.Win.MultiRow.Template

    'Template overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border33 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border34 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border35 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.Mrc_Select = New GrapeCity.Win.MultiRow.CheckBoxCell
        Me.Mrl_TenpoCd = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mrl_TenpoN = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mrt_Yukobi = New GrapeCity.Win.MultiRow.MaskedTextBoxCell
        Me.Mrt_HsyohinSub = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mrc_Hsyohin = New OBDATEC.UserControll.Tcl_Cmb_HSyohin
        Me.Mrc_Trjk = New OBDATEC.UserControll.Tcl_Cmb_Trjk
        Me.Mrt_Genka = New OBDATEC.UserControll.Tcl_Txt_Genka
        Me.Mrc_Hinbetsu = New OBDATEC.UserControll.Tcl_Cmb_Hinbetsu
        Me.Mrt_SirKbn = New OBDATEC.UserControll.Tcl_Txt_SirKbn
        Me.Mrt_GenkaInputKbn = New OBDATEC.UserControll.Tcl_Txt_GenkaInputKbn
        Me.Tcl_Cmb_HatyuKbn = New OBDATEC.UserControll.Tcl_Cmb_HatyuKbn
        Me.Mrt_ReadTime = New OBDATEC.UserControll.Tcl_Txt_Integer
        Me.Mrt_GTINKeikaku = New OBDATEC.UserControll.Tcl_Txt_Integer
        Me.Mrt_KijunZaiko = New OBDATEC.UserControll.Tcl_Txt_Integer
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Select)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_TenpoCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_TenpoN)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Hsyohin)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Trjk)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Genka)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Hinbetsu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Yukobi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_HsyohinSub)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_SirKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_GenkaInputKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Tcl_Cmb_HatyuKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ReadTime)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_GTINKeikaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_KijunZaiko)
        Me.Row.Height = 21
        '
        'Mrc_Select
        '
        Me.Mrc_Select.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Select.DataField = "選択"
        Me.Mrc_Select.Location = New System.Drawing.Point(0, 0)
        Me.Mrc_Select.Name = "Mrc_Select"
        Me.Mrc_Select.Size = New System.Drawing.Size(50, 21)
        Border25.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle1.Border = Border25
        CellStyle1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Select.Style = CellStyle1
        Me.Mrc_Select.TabIndex = 0
        '
        'Mrl_TenpoCd
        '
        Me.Mrl_TenpoCd.DataField = "百貨店店舗コード"
        Me.Mrl_TenpoCd.Location = New System.Drawing.Point(50, 0)
        Me.Mrl_TenpoCd.Name = "Mrl_TenpoCd"
        Me.Mrl_TenpoCd.Size = New System.Drawing.Size(50, 21)
        CellStyle2.BackColor = System.Drawing.Color.Silver
        Border26.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle2.Border = Border26
        CellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.Color.Black
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_TenpoCd.Style = CellStyle2
        Me.Mrl_TenpoCd.TabIndex = 1
        '
        'Mrl_TenpoN
        '
        Me.Mrl_TenpoN.DataField = "百貨店店舗名"
        Me.Mrl_TenpoN.Location = New System.Drawing.Point(100, 0)
        Me.Mrl_TenpoN.Name = "Mrl_TenpoN"
        CellStyle3.BackColor = System.Drawing.Color.Silver
        Border27.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle3.Border = Border27
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.Color.Black
        CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_TenpoN.Style = CellStyle3
        Me.Mrl_TenpoN.TabIndex = 2
        '
        'Mrt_Yukobi
        '
        Me.Mrt_Yukobi.DataField = "有効日"
        Me.Mrt_Yukobi.Location = New System.Drawing.Point(180, 0)
        Me.Mrt_Yukobi.Mask = "0000/00/00"
        Me.Mrt_Yukobi.Name = "Mrt_Yukobi"
        Me.Mrt_Yukobi.ReadOnly = True
        Me.Mrt_Yukobi.Size = New System.Drawing.Size(73, 21)
        CellStyle4.BackColor = System.Drawing.Color.Silver
        Border28.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle4.Border = Border28
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.Color.Black
        CellStyle4.Format = ""
        CellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_Yukobi.Style = CellStyle4
        Me.Mrt_Yukobi.TabIndex = 3
        '
        'Mrt_HsyohinSub
        '
        Me.Mrt_HsyohinSub.DataField = "百貨店補助コード"
        Me.Mrt_HsyohinSub.Location = New System.Drawing.Point(584, 0)
        Me.Mrt_HsyohinSub.Name = "Mrt_HsyohinSub"
        Me.Mrt_HsyohinSub.Size = New System.Drawing.Size(124, 21)
        Border29.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle5.Border = Border29
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ForeColor = System.Drawing.Color.Black
        CellStyle5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_HsyohinSub.Style = CellStyle5
        Me.Mrt_HsyohinSub.TabIndex = 6
        '
        'Mrc_Hsyohin
        '
        Me.Mrc_Hsyohin.DataField = "百貨店商品コード"
        Me.Mrc_Hsyohin.Location = New System.Drawing.Point(351, 0)
        Me.Mrc_Hsyohin.Name = "Mrc_Hsyohin"
        Me.Mrc_Hsyohin.Size = New System.Drawing.Size(233, 21)
        Border30.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle6.Border = Border30
        CellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.Color.Black
        Me.Mrc_Hsyohin.Style = CellStyle6
        Me.Mrc_Hsyohin.TabIndex = 5
        Me.Mrc_Hsyohin.ZeiKbn = ""
        '
        'Mrc_Trjk
        '
        Me.Mrc_Trjk.DataField = "取引条件コード"
        Me.Mrc_Trjk.GenkaKbn = ""
        Me.Mrc_Trjk.Location = New System.Drawing.Point(708, 0)
        Me.Mrc_Trjk.Name = "Mrc_Trjk"
        Me.Mrc_Trjk.Size = New System.Drawing.Size(97, 21)
        Border31.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle7.Border = Border31
        CellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ForeColor = System.Drawing.Color.Black
        Me.Mrc_Trjk.Style = CellStyle7
        Me.Mrc_Trjk.TabIndex = 7
        '
        'Mrt_Genka
        '
        Me.Mrt_Genka.AutoDecimalSetting = False
        Me.Mrt_Genka.DataField = "原価"
        Me.Mrt_Genka.InterceptArrowKeys = False
        Me.Mrt_Genka.Location = New System.Drawing.Point(946, 0)
        Me.Mrt_Genka.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.Mrt_Genka.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mrt_Genka.Name = "Mrt_Genka"
        Me.Mrt_Genka.ReadOnly = True
        Me.Mrt_Genka.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.Mrt_Genka.Size = New System.Drawing.Size(85, 21)
        CellStyle8.BackColor = System.Drawing.Color.Silver
        Border32.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle8.Border = Border32
        CellStyle8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.ForeColor = System.Drawing.Color.Black
        CellStyle8.Format = "N2"
        CellStyle8.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_Genka.Style = CellStyle8
        Me.Mrt_Genka.TabIndex = 10
        Me.Mrt_Genka.ThousandsSeparator = True
        '
        'Mrc_Hinbetsu
        '
        Me.Mrc_Hinbetsu.DataField = "品別番号"
        Me.Mrc_Hinbetsu.DropDownWidth = 150
        Me.Mrc_Hinbetsu.GenkaInputKbn = ""
        Me.Mrc_Hinbetsu.Location = New System.Drawing.Point(253, 0)
        Me.Mrc_Hinbetsu.Name = "Mrc_Hinbetsu"
        Me.Mrc_Hinbetsu.ReadOnly = True
        Me.Mrc_Hinbetsu.Size = New System.Drawing.Size(98, 21)
        CellStyle9.BackColor = System.Drawing.Color.Silver
        Border33.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle9.Border = Border33
        CellStyle9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.ForeColor = System.Drawing.Color.Black
        Me.Mrc_Hinbetsu.Style = CellStyle9
        Me.Mrc_Hinbetsu.TabIndex = 4
        '
        'Mrt_SirKbn
        '
        Me.Mrt_SirKbn.Location = New System.Drawing.Point(805, 0)
        Me.Mrt_SirKbn.Name = "Mrt_SirKbn"
        Me.Mrt_SirKbn.Size = New System.Drawing.Size(61, 21)
        CellStyle10.BackColor = System.Drawing.Color.Silver
        Border34.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle10.Border = Border34
        Me.Mrt_SirKbn.Style = CellStyle10
        Me.Mrt_SirKbn.TabIndex = 8
        '
        'Mrt_GenkaInputKbn
        '
        Me.Mrt_GenkaInputKbn.Location = New System.Drawing.Point(866, 0)
        Me.Mrt_GenkaInputKbn.Name = "Mrt_GenkaInputKbn"
        CellStyle11.BackColor = System.Drawing.Color.Silver
        Border35.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Dotted, System.Drawing.Color.Gray)
        CellStyle11.Border = Border35
        Me.Mrt_GenkaInputKbn.Style = CellStyle11
        Me.Mrt_GenkaInputKbn.TabIndex = 9
        '
        'Tcl_Cmb_HatyuKbn
        '
        Me.Tcl_Cmb_HatyuKbn.DataField = "発注区分"
        Me.Tcl_Cmb_HatyuKbn.Location = New System.Drawing.Point(1202, 0)
        Me.Tcl_Cmb_HatyuKbn.Name = "Tcl_Cmb_HatyuKbn"
        Me.Tcl_Cmb_HatyuKbn.TabIndex = 13
        '
        'Mrt_ReadTime
        '
        Me.Mrt_ReadTime.AutoDecimalSetting = False
        Me.Mrt_ReadTime.DataField = "リードタイム"
        Me.Mrt_ReadTime.InterceptArrowKeys = False
        Me.Mrt_ReadTime.Location = New System.Drawing.Point(1136, 0)
        Me.Mrt_ReadTime.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Mrt_ReadTime.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mrt_ReadTime.Name = "Mrt_ReadTime"
        Me.Mrt_ReadTime.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.Mrt_ReadTime.Size = New System.Drawing.Size(66, 21)
        CellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_ReadTime.Style = CellStyle13
        Me.Mrt_ReadTime.TabIndex = 12
        Me.Mrt_ReadTime.ThousandsSeparator = True
        '
        'Mrt_GTINKeikaku
        '
        Me.Mrt_GTINKeikaku.AutoDecimalSetting = False
        Me.Mrt_GTINKeikaku.DataField = "店別ＧＴＩＮ別計画数"
        Me.Mrt_GTINKeikaku.InterceptArrowKeys = False
        Me.Mrt_GTINKeikaku.Location = New System.Drawing.Point(1031, 0)
        Me.Mrt_GTINKeikaku.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Mrt_GTINKeikaku.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mrt_GTINKeikaku.Name = "Mrt_GTINKeikaku"
        Me.Mrt_GTINKeikaku.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.Mrt_GTINKeikaku.Size = New System.Drawing.Size(105, 21)
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_GTINKeikaku.Style = CellStyle14
        Me.Mrt_GTINKeikaku.TabIndex = 11
        Me.Mrt_GTINKeikaku.ThousandsSeparator = True
        '
        'Mrt_KijunZaiko
        '
        Me.Mrt_KijunZaiko.AutoDecimalSetting = False
        Me.Mrt_KijunZaiko.DataField = "基準在庫"
        Me.Mrt_KijunZaiko.InterceptArrowKeys = False
        Me.Mrt_KijunZaiko.Location = New System.Drawing.Point(1282, 0)
        Me.Mrt_KijunZaiko.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.Mrt_KijunZaiko.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mrt_KijunZaiko.Name = "Mrt_KijunZaiko"
        Me.Mrt_KijunZaiko.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.Always
        Me.Mrt_KijunZaiko.Size = New System.Drawing.Size(58, 21)
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_KijunZaiko.Style = CellStyle15
        Me.Mrt_KijunZaiko.TabIndex = 14
        Me.Mrt_KijunZaiko.ThousandsSeparator = True
        '
        'Mrt_InputProfile
        '
        Me.Width = 1340

    End Sub
    Friend WithEvents Mrc_Select As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrl_TenpoCd As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_TenpoN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Hsyohin As OBDATEC.UserControll.Tcl_Cmb_HSyohin
    Friend WithEvents Mrc_Trjk As OBDATEC.UserControll.Tcl_Cmb_Trjk
    Friend WithEvents Mrt_Genka As OBDATEC.UserControll.Tcl_Txt_Genka
    Friend WithEvents Mrc_Hinbetsu As OBDATEC.UserControll.Tcl_Cmb_Hinbetsu
    Friend WithEvents Mrt_Yukobi As GrapeCity.Win.MultiRow.MaskedTextBoxCell
    Friend WithEvents Mrt_HsyohinSub As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_SirKbn As OBDATEC.UserControll.Tcl_Txt_SirKbn
    Friend WithEvents Mrt_GenkaInputKbn As OBDATEC.UserControll.Tcl_Txt_GenkaInputKbn
    Friend WithEvents Tcl_Cmb_HatyuKbn As OBDATEC.UserControll.Tcl_Cmb_HatyuKbn
    Friend WithEvents Mrt_ReadTime As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents Mrt_GTINKeikaku As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents Mrt_KijunZaiko As OBDATEC.UserControll.Tcl_Txt_Integer
End Class
