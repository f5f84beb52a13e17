<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Class tmpShiireMeisaiHeader1
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Me.TextBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Txt_SirToriKbn = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Txt_Keijobi = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell7 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Txt_DenpyoNo = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Txt_MotoDenpyoNo = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Txt_HacchuNo = New GrapeCity.Win.MultiRow.TextBoxCell
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_SirToriKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_Keijobi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell5)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell6)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell7)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_DenpyoNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MotoDenpyoNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_HacchuNo)
        Me.Row.Height = 63
        '
        'TextBoxCell1
        '
        Me.TextBoxCell1.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxCell1.Name = "TextBoxCell1"
        Me.TextBoxCell1.Selectable = False
        Me.TextBoxCell1.Size = New System.Drawing.Size(94, 21)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle1.Border = Border1
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.TextBoxCell1.Style = CellStyle1
        Me.TextBoxCell1.TabIndex = 0
        Me.TextBoxCell1.Value = "仕入取引区分"
        '
        'Txt_SirToriKbn
        '
        Me.Txt_SirToriKbn.DataField = "仕入取引区分"
        Me.Txt_SirToriKbn.Location = New System.Drawing.Point(94, 0)
        Me.Txt_SirToriKbn.Name = "Txt_SirToriKbn"
        Me.Txt_SirToriKbn.Selectable = False
        Me.Txt_SirToriKbn.Size = New System.Drawing.Size(108, 21)
        Me.Txt_SirToriKbn.TabIndex = 1
        '
        'TextBoxCell3
        '
        Me.TextBoxCell3.Location = New System.Drawing.Point(0, 21)
        Me.TextBoxCell3.Name = "TextBoxCell3"
        Me.TextBoxCell3.Selectable = False
        Me.TextBoxCell3.Size = New System.Drawing.Size(94, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle2.Border = Border2
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.TextBoxCell3.Style = CellStyle2
        Me.TextBoxCell3.TabIndex = 2
        Me.TextBoxCell3.Value = "計上日"
        '
        'Txt_Keijobi
        '
        Me.Txt_Keijobi.DataField = "買掛計上日"
        Me.Txt_Keijobi.Location = New System.Drawing.Point(94, 21)
        Me.Txt_Keijobi.Name = "Txt_Keijobi"
        Me.Txt_Keijobi.Selectable = False
        Me.Txt_Keijobi.Size = New System.Drawing.Size(108, 21)
        CellStyle3.Format = "yyyy/MM/dd"
        Me.Txt_Keijobi.Style = CellStyle3
        Me.Txt_Keijobi.TabIndex = 3
        '
        'TextBoxCell5
        '
        Me.TextBoxCell5.Location = New System.Drawing.Point(202, 0)
        Me.TextBoxCell5.Name = "TextBoxCell5"
        Me.TextBoxCell5.Selectable = False
        Me.TextBoxCell5.Size = New System.Drawing.Size(94, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle4.Border = Border3
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.TextBoxCell5.Style = CellStyle4
        Me.TextBoxCell5.TabIndex = 4
        Me.TextBoxCell5.Value = "伝票番号"
        '
        'TextBoxCell6
        '
        Me.TextBoxCell6.Location = New System.Drawing.Point(202, 21)
        Me.TextBoxCell6.Name = "TextBoxCell6"
        Me.TextBoxCell6.Selectable = False
        Me.TextBoxCell6.Size = New System.Drawing.Size(94, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle5.Border = Border4
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.TextBoxCell6.Style = CellStyle5
        Me.TextBoxCell6.TabIndex = 5
        Me.TextBoxCell6.Value = "元伝票番号"
        '
        'TextBoxCell7
        '
        Me.TextBoxCell7.Location = New System.Drawing.Point(202, 42)
        Me.TextBoxCell7.Name = "TextBoxCell7"
        Me.TextBoxCell7.Selectable = False
        Me.TextBoxCell7.Size = New System.Drawing.Size(94, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle6.Border = Border5
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.TextBoxCell7.Style = CellStyle6
        Me.TextBoxCell7.TabIndex = 6
        Me.TextBoxCell7.Value = "発注伝票番号"
        '
        'Txt_DenpyoNo
        '
        Me.Txt_DenpyoNo.DataField = "伝票番号_仕入_返品"
        Me.Txt_DenpyoNo.Location = New System.Drawing.Point(296, 0)
        Me.Txt_DenpyoNo.Name = "Txt_DenpyoNo"
        Me.Txt_DenpyoNo.Selectable = False
        Me.Txt_DenpyoNo.Size = New System.Drawing.Size(108, 21)
        Me.Txt_DenpyoNo.TabIndex = 7
        '
        'Txt_MotoDenpyoNo
        '
        Me.Txt_MotoDenpyoNo.DataField = "元伝票番号_仕入_返品"
        Me.Txt_MotoDenpyoNo.Location = New System.Drawing.Point(296, 21)
        Me.Txt_MotoDenpyoNo.Name = "Txt_MotoDenpyoNo"
        Me.Txt_MotoDenpyoNo.Selectable = False
        Me.Txt_MotoDenpyoNo.Size = New System.Drawing.Size(108, 21)
        Me.Txt_MotoDenpyoNo.TabIndex = 8
        '
        'Txt_HacchuNo
        '
        Me.Txt_HacchuNo.DataField = "発注伝票番号"
        Me.Txt_HacchuNo.Location = New System.Drawing.Point(296, 42)
        Me.Txt_HacchuNo.Name = "Txt_HacchuNo"
        Me.Txt_HacchuNo.Selectable = False
        Me.Txt_HacchuNo.Size = New System.Drawing.Size(108, 21)
        Me.Txt_HacchuNo.TabIndex = 9
        '
        'tmpShiireMeisaiHeader1
        '
        Me.Width = 404

    End Sub
    Friend WithEvents TextBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_SirToriKbn As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_Keijobi As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell7 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_DenpyoNo As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_MotoDenpyoNo As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_HacchuNo As GrapeCity.Win.MultiRow.TextBoxCell

End Class
