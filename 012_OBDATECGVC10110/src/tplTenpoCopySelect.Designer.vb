<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated(), System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tplTenpoCopySelect
    Inherits GrapeCity.Win.MultiRow.Template

    'Template overrides Dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Visual Template Editor
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Visual Template Editor
    'It can be modified using the Visual Template Editor.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.Mhc_Tenpo = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Mhc_Select = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Mrc_TenpoN = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mrc_TenpoCd = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mrc_Select = New GrapeCity.Win.MultiRow.CheckBoxCell
        '
        'Row
        '
        Me.Row.Cells.Add(Me.Mrc_Select)
        Me.Row.Cells.Add(Me.Mrc_TenpoN)
        Me.Row.Cells.Add(Me.Mrc_TenpoCd)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.Mhc_Tenpo)
        Me.columnHeaderSection1.Cells.Add(Me.Mhc_Select)
        Me.columnHeaderSection1.Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'Mhc_Tenpo
        '
        Me.Mhc_Tenpo.Location = New System.Drawing.Point(80, 0)
        Me.Mhc_Tenpo.Name = "Mhc_Tenpo"
        Me.Mhc_Tenpo.Size = New System.Drawing.Size(219, 21)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Tenpo.Style = CellStyle1
        Me.Mhc_Tenpo.TabIndex = 1
        Me.Mhc_Tenpo.Value = "店舗"
        '
        'Mhc_Select
        '
        Me.Mhc_Select.Location = New System.Drawing.Point(0, 0)
        Me.Mhc_Select.Name = "Mhc_Select"
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Select.Style = CellStyle2
        Me.Mhc_Select.TabIndex = 2
        Me.Mhc_Select.Value = "選択"
        '
        'Mrc_TenpoN
        '
        Me.Mrc_TenpoN.DataField = "店舗名称"
        Me.Mrc_TenpoN.Location = New System.Drawing.Point(160, 0)
        Me.Mrc_TenpoN.Name = "Mrc_TenpoN"
        Me.Mrc_TenpoN.Size = New System.Drawing.Size(139, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_TenpoN.Style = CellStyle3
        Me.Mrc_TenpoN.TabIndex = 5
        '
        'Mrc_TenpoCd
        '
        Me.Mrc_TenpoCd.DataField = "店舗コード"
        Me.Mrc_TenpoCd.Location = New System.Drawing.Point(80, 0)
        Me.Mrc_TenpoCd.Name = "Mrc_TenpoCd"
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_TenpoCd.Style = CellStyle4
        Me.Mrc_TenpoCd.TabIndex = 4
        '
        'Mrc_Select
        '
        Me.Mrc_Select.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Select.DataField = "選択"
        Me.Mrc_Select.Location = New System.Drawing.Point(0, 0)
        Me.Mrc_Select.Name = "Mrc_Select"
        Me.Mrc_Select.TabIndex = 3
        '
        'tplTenpoCopySelect
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 299

    End Sub
    Friend WithEvents Mrc_TenpoN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_TenpoCd As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Select As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Mhc_Tenpo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mhc_Select As GrapeCity.Win.MultiRow.HeaderCell

End Class
