<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tplTenpoSelect
    Inherits GrapeCity.Win.MultiRow.Template

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Template は Windows Template デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows Template デザイナーで必要です。
    'Windows Template デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.Mhc_Select = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mhc_Tenpo = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mhc_HinCnt = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrc_TenpoCd = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_TenpoN = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Select = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Mrc_HinCnt = New OBDATEC.UserControll.Tcl_Txt_Integer()
        Me.Row.Cells.Add(Me.Mrc_Select)
        Me.Row.Cells.Add(Me.Mrc_TenpoCd)
        Me.Row.Cells.Add(Me.Mrc_TenpoN)
        Me.Row.Cells.Add(Me.Mrc_HinCnt)
        Me.Row.Height = 21
        Me.columnHeaderSection1.Cells.Add(Me.Mhc_Select)
        Me.columnHeaderSection1.Cells.Add(Me.Mhc_Tenpo)
        Me.columnHeaderSection1.Cells.Add(Me.Mhc_HinCnt)
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.columnHeaderSection1.DefaultCellStyle = CellStyle5
        Me.columnHeaderSection1.Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'Mhc_Select
        '
        Me.Mhc_Select.Location = New System.Drawing.Point(0, 0)
        Me.Mhc_Select.Name = "Mhc_Select"
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Select.Style = CellStyle6
        Me.Mhc_Select.TabIndex = 0
        Me.Mhc_Select.Value = "選択"
        '
        'Mhc_Tenpo
        '
        Me.Mhc_Tenpo.Location = New System.Drawing.Point(80, 0)
        Me.Mhc_Tenpo.Name = "Mhc_Tenpo"
        Me.Mhc_Tenpo.Size = New System.Drawing.Size(191, 21)
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_Tenpo.Style = CellStyle7
        Me.Mhc_Tenpo.TabIndex = 1
        Me.Mhc_Tenpo.Value = "店舗"
        '
        'Mhc_HinCnt
        '
        Me.Mhc_HinCnt.Location = New System.Drawing.Point(271, 0)
        Me.Mhc_HinCnt.Name = "Mhc_HinCnt"
        CellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ForeColor = System.Drawing.Color.Blue
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhc_HinCnt.Style = CellStyle1
        Me.Mhc_HinCnt.TabIndex = 2
        Me.Mhc_HinCnt.Value = "品番数"
        '
        'Mrc_TenpoCd
        '
        Me.Mrc_TenpoCd.DataField = "店舗コード"
        Me.Mrc_TenpoCd.Location = New System.Drawing.Point(80, 0)
        Me.Mrc_TenpoCd.Name = "Mrc_TenpoCd"
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_TenpoCd.Style = CellStyle2
        Me.Mrc_TenpoCd.TabIndex = 1
        '
        'Mrc_TenpoN
        '
        Me.Mrc_TenpoN.DataField = "店舗名称"
        Me.Mrc_TenpoN.Location = New System.Drawing.Point(160, 0)
        Me.Mrc_TenpoN.Name = "Mrc_TenpoN"
        Me.Mrc_TenpoN.Size = New System.Drawing.Size(111, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_TenpoN.Style = CellStyle3
        Me.Mrc_TenpoN.TabIndex = 2
        '
        'Mrc_Select
        '
        Me.Mrc_Select.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Select.DataField = "選択"
        Me.Mrc_Select.Location = New System.Drawing.Point(0, 0)
        Me.Mrc_Select.Name = "Mrc_Select"
        Me.Mrc_Select.TabIndex = 0
        '
        'Mrc_HinCnt
        '
        Me.Mrc_HinCnt.AutoDecimalSetting = False
        Me.Mrc_HinCnt.DataField = "品番数"
        Me.Mrc_HinCnt.InterceptArrowKeys = False
        Me.Mrc_HinCnt.Location = New System.Drawing.Point(271, 0)
        Me.Mrc_HinCnt.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.Mrc_HinCnt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Mrc_HinCnt.Name = "Mrc_HinCnt"
        Me.Mrc_HinCnt.ShowSpinButton = CType(1, GrapeCity.Win.MultiRow.CellButtonVisibility)
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrc_HinCnt.Style = CellStyle4
        Me.Mrc_HinCnt.TabIndex = 3
        Me.Mrc_HinCnt.ThousandsSeparator = True
        '
        'tplTenpoSelect
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 351

    End Sub
    Friend WithEvents Mrc_TenpoCd As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_TenpoN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Select As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Mhc_Select As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mhc_Tenpo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mhc_HinCnt As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrc_HinCnt As OBDATEC.UserControll.Tcl_Txt_Integer

End Class
