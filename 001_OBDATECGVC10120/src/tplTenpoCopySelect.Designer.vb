<Global.System.ComponentModel.ToolboxItem(True)> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class tplTenpoCopySelect
    Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)

    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Mrc_TenpoN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_TenpoCd As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Mhc_Tenpo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mhc_Select As GrapeCity.Win.MultiRow.HeaderCell

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim cellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim cellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.Mhc_Tenpo = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mhc_Select = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrc_TenpoN = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_TenpoCd = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Sentaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_TenpoN)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_TenpoCd)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Tenpo)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhc_Select)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.Mhc_Tenpo.Location = New System.Drawing.Point(80, 0)
        Me.Mhc_Tenpo.Name = "Mhc_Tenpo"
        Me.Mhc_Tenpo.Size = New System.Drawing.Size(219, 21)
        cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Tenpo.Style = cellStyle1
        Me.Mhc_Tenpo.TabIndex = 1
        Me.Mhc_Tenpo.Value = "店舗"
        Me.Mhc_Select.Location = New System.Drawing.Point(0, 0)
        Me.Mhc_Select.Name = "Mhc_Select"
        cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Select.Style = cellStyle2
        Me.Mhc_Select.TabIndex = 2
        Me.Mhc_Select.Value = "選択"
        Me.Mrc_TenpoN.DataField = "店舗名称"
        Me.Mrc_TenpoN.Location = New System.Drawing.Point(160, 0)
        Me.Mrc_TenpoN.Name = "Mrc_TenpoN"
        Me.Mrc_TenpoN.Size = New System.Drawing.Size(139, 21)
        cellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_TenpoN.Style = cellStyle3
        Me.Mrc_TenpoN.TabIndex = 2
        Me.Mrc_TenpoCd.DataField = "店舗コード"
        Me.Mrc_TenpoCd.Location = New System.Drawing.Point(80, 0)
        Me.Mrc_TenpoCd.Name = "Mrc_TenpoCd"
        cellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_TenpoCd.Style = cellStyle4
        Me.Mrc_TenpoCd.TabIndex = 1
        Me.Mrc_Sentaku.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.DataField = "選択"
        Me.Mrc_Sentaku.Location = New System.Drawing.Point(0, 0)
        Me.Mrc_Sentaku.Name = "Mrc_Sentaku"
        Me.Mrc_Sentaku.TabIndex = 0
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 299

    End Sub

End Class
