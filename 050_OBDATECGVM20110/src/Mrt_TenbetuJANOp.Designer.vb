Imports OBDATEC.UserControll

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mrt_TenbetuJANOp
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Control は、コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは、コンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.Mhl_Tenpo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell1 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell2 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell3 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell4 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell5 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell6 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_TenpoCd = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_TenpoN = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Tcl_Cmb_HatyuKbn = New OBDATEC.UserControll.Tcl_Cmb_HatyuKbn()
        Me.Mrt_KijunZaiko = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_ReadTime = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_GTINKeikaku = New GrapeCity.Win.MultiRow.TextBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_GTINKeikaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ReadTime)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_KijunZaiko)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_TenpoCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_TenpoN)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Tcl_Cmb_HatyuKbn)
        Me.Row.Height = 21
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Tenpo)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell1)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell2)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell3)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell4)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell5)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell6)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        '
        'Mhl_Tenpo
        '
        Me.Mhl_Tenpo.Location = New System.Drawing.Point(-6, 0)
        Me.Mhl_Tenpo.Name = "Mhl_Tenpo"
        Me.Mhl_Tenpo.Size = New System.Drawing.Size(130, 21)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle1.Border = Border1
        CellStyle1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhl_Tenpo.Style = CellStyle1
        Me.Mhl_Tenpo.TabIndex = 0
        Me.Mhl_Tenpo.Value = "店舗"
        '
        'LabelCell1
        '
        Me.LabelCell1.Location = New System.Drawing.Point(124, 0)
        Me.LabelCell1.Name = "LabelCell1"
        Me.LabelCell1.Size = New System.Drawing.Size(95, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle2.Border = Border2
        CellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell1.Style = CellStyle2
        Me.LabelCell1.TabIndex = 1
        Me.LabelCell1.Value = "店別GTIN計画数"
        '
        'LabelCell2
        '
        Me.LabelCell2.Location = New System.Drawing.Point(219, 0)
        Me.LabelCell2.Name = "LabelCell2"
        Me.LabelCell2.Size = New System.Drawing.Size(66, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle3.Border = Border3
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell2.Style = CellStyle3
        Me.LabelCell2.TabIndex = 2
        Me.LabelCell2.Value = "リードタイム"
        '
        'LabelCell3
        '
        Me.LabelCell3.Location = New System.Drawing.Point(285, 0)
        Me.LabelCell3.Name = "LabelCell3"
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle4.Border = Border4
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell3.Style = CellStyle4
        Me.LabelCell3.TabIndex = 3
        Me.LabelCell3.Value = "発注区分"
        '
        'LabelCell4
        '
        Me.LabelCell4.Location = New System.Drawing.Point(365, 0)
        Me.LabelCell4.Name = "LabelCell4"
        Me.LabelCell4.Size = New System.Drawing.Size(58, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle5.Border = Border5
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell4.Style = CellStyle5
        Me.LabelCell4.TabIndex = 4
        Me.LabelCell4.Value = "基準在庫"
        '
        'LabelCell5
        '
        Me.LabelCell5.Location = New System.Drawing.Point(0, 0)
        Me.LabelCell5.Name = "LabelCell5"
        Me.LabelCell5.Size = New System.Drawing.Size(0, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle6.Border = Border6
        CellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell5.Style = CellStyle6
        Me.LabelCell5.TabIndex = 5
        Me.LabelCell5.Value = "型"
        Me.LabelCell5.Visible = False
        '
        'LabelCell6
        '
        Me.LabelCell6.Location = New System.Drawing.Point(21, 0)
        Me.LabelCell6.Name = "LabelCell6"
        Me.LabelCell6.Size = New System.Drawing.Size(0, 21)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle7.Border = Border7
        CellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell6.Style = CellStyle7
        Me.LabelCell6.TabIndex = 6
        Me.LabelCell6.Value = "J"
        Me.LabelCell6.Visible = False
        '
        'Mrl_TenpoCd
        '
        Me.Mrl_TenpoCd.DataField = "店舗コード"
        Me.Mrl_TenpoCd.Location = New System.Drawing.Point(0, 0)
        Me.Mrl_TenpoCd.Name = "Mrl_TenpoCd"
        Me.Mrl_TenpoCd.Size = New System.Drawing.Size(44, 21)
        CellStyle8.BackColor = System.Drawing.Color.Silver
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle8.Border = Border8
        CellStyle8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.ForeColor = System.Drawing.Color.Black
        CellStyle8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_TenpoCd.Style = CellStyle8
        Me.Mrl_TenpoCd.TabIndex = 1
        '
        'Mrl_TenpoN
        '
        Me.Mrl_TenpoN.DataField = "店舗名称"
        Me.Mrl_TenpoN.Location = New System.Drawing.Point(44, 0)
        Me.Mrl_TenpoN.Name = "Mrl_TenpoN"
        CellStyle9.BackColor = System.Drawing.Color.Silver
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle9.Border = Border9
        CellStyle9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.ForeColor = System.Drawing.Color.Black
        CellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_TenpoN.Style = CellStyle9
        Me.Mrl_TenpoN.TabIndex = 2
        '
        'Tcl_Cmb_HatyuKbn
        '
        Me.Tcl_Cmb_HatyuKbn.DataField = "発注区分"
        Me.Tcl_Cmb_HatyuKbn.Location = New System.Drawing.Point(285, 0)
        Me.Tcl_Cmb_HatyuKbn.Name = "Tcl_Cmb_HatyuKbn"
        Me.Tcl_Cmb_HatyuKbn.TabIndex = 5
        '
        'Mrt_KijunZaiko
        '
        Me.Mrt_KijunZaiko.DataField = "基準在庫"
        Me.Mrt_KijunZaiko.Location = New System.Drawing.Point(365, 0)
        Me.Mrt_KijunZaiko.MaxLength = 7
        Me.Mrt_KijunZaiko.Name = "Mrt_KijunZaiko"
        Me.Mrt_KijunZaiko.Size = New System.Drawing.Size(58, 21)
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.DarkGray)
        CellStyle10.Border = Border10
        CellStyle10.Format = ""
        CellStyle10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_KijunZaiko.Style = CellStyle10
        Me.Mrt_KijunZaiko.TabIndex = 6
        '
        'Mrt_ReadTime
        '
        Me.Mrt_ReadTime.DataField = "リードタイム"
        Me.Mrt_ReadTime.Location = New System.Drawing.Point(219, 0)
        Me.Mrt_ReadTime.MaxLength = 3
        Me.Mrt_ReadTime.Name = "Mrt_ReadTime"
        Me.Mrt_ReadTime.Size = New System.Drawing.Size(66, 21)
        Border11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.DarkGray)
        CellStyle11.Border = Border11
        CellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_ReadTime.Style = CellStyle11
        Me.Mrt_ReadTime.TabIndex = 4
        '
        'Mrt_GTINKeikaku
        '
        Me.Mrt_GTINKeikaku.DataField = "店別ＧＴＩＮ別計画数"
        Me.Mrt_GTINKeikaku.Location = New System.Drawing.Point(124, 0)
        Me.Mrt_GTINKeikaku.MaxLength = 7
        Me.Mrt_GTINKeikaku.Name = "Mrt_GTINKeikaku"
        Me.Mrt_GTINKeikaku.Size = New System.Drawing.Size(95, 21)
        Border12.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.DarkGray)
        CellStyle12.Border = Border12
        CellStyle12.Format = ""
        CellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle12.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.Mrt_GTINKeikaku.Style = CellStyle12
        Me.Mrt_GTINKeikaku.TabIndex = 3
        '
        'Mrt_TenbetuJANOp
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 423

    End Sub
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Mhl_Tenpo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell2 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell3 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell4 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_TenpoCd As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_TenpoN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell5 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell6 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Tcl_Cmb_HatyuKbn As OBDATEC.UserControll.Tcl_Cmb_HatyuKbn
    Friend WithEvents Mrt_KijunZaiko As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_ReadTime As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_GTINKeikaku As GrapeCity.Win.MultiRow.TextBoxCell

End Class
