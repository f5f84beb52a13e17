<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tpl_SyohinSelect
    Inherits GrapeCity.Win.MultiRow.Template

    'Template overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'Template use it in MultiRow.Template designer.
    'Source code is not modified by MultiRow.Template designer.
    'Do not modify it by source code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.Mhl_Select = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrl_Kataban = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_Select = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Mrl_ColorSize = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_SyohinN = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_Jan = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_Irisu = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_Baitanka = New GrapeCity.Win.MultiRow.LabelCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Select)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_Kataban)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_ColorSize)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_SyohinN)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_Jan)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_Irisu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_Baitanka)
        Me.Row.Height = 21
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mhl_Select)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell2)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell1)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell3)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell4)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell5)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell6)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.Mhl_Select.Location = New System.Drawing.Point(0, 0)
        Me.Mhl_Select.Name = "Mhl_Select"
        Me.Mhl_Select.Size = New System.Drawing.Size(40, 21)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mhl_Select.Style = CellStyle1
        Me.Mhl_Select.TabIndex = 0
        Me.Mhl_Select.Value = "選択"
        Me.HeaderCell2.Location = New System.Drawing.Point(40, 0)
        Me.HeaderCell2.Name = "HeaderCell2"
        Me.HeaderCell2.Size = New System.Drawing.Size(140, 21)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell2.Style = CellStyle2
        Me.HeaderCell2.TabIndex = 1
        Me.HeaderCell2.Value = "型番"
        Me.HeaderCell1.Location = New System.Drawing.Point(180, 0)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.Size = New System.Drawing.Size(147, 21)
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell1.Style = CellStyle3
        Me.HeaderCell1.TabIndex = 2
        Me.HeaderCell1.Value = "カラー/サイズ"
        Me.HeaderCell3.Location = New System.Drawing.Point(327, 0)
        Me.HeaderCell3.Name = "HeaderCell3"
        Me.HeaderCell3.Size = New System.Drawing.Size(201, 21)
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell3.Style = CellStyle4
        Me.HeaderCell3.TabIndex = 3
        Me.HeaderCell3.Value = "商品名"
        Me.HeaderCell4.Location = New System.Drawing.Point(528, 0)
        Me.HeaderCell4.Name = "HeaderCell4"
        Me.HeaderCell4.Size = New System.Drawing.Size(121, 21)
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell4.Style = CellStyle5
        Me.HeaderCell4.TabIndex = 4
        Me.HeaderCell4.Value = "JANコード"
        Me.HeaderCell5.Location = New System.Drawing.Point(649, 0)
        Me.HeaderCell5.Name = "HeaderCell5"
        Me.HeaderCell5.Size = New System.Drawing.Size(55, 21)
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell5.Style = CellStyle6
        Me.HeaderCell5.TabIndex = 5
        Me.HeaderCell5.Value = "入数"
        Me.HeaderCell6.Location = New System.Drawing.Point(704, 0)
        Me.HeaderCell6.Name = "HeaderCell6"
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell6.Style = CellStyle7
        Me.HeaderCell6.TabIndex = 6
        Me.HeaderCell6.Value = "売単価"
        Me.Mrl_Kataban.DataField = "取引先型番"
        Me.Mrl_Kataban.Location = New System.Drawing.Point(40, 0)
        Me.Mrl_Kataban.Name = "Mrl_Kataban"
        Me.Mrl_Kataban.Size = New System.Drawing.Size(140, 21)
        Me.Mrl_Kataban.TabIndex = 1
        Me.Mrl_Kataban.TabStop = False
        Me.Mrc_Select.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Select.DataField = "選択"
        Me.Mrc_Select.Location = New System.Drawing.Point(0, 0)
        Me.Mrc_Select.Name = "Mrc_Select"
        Me.Mrc_Select.Size = New System.Drawing.Size(40, 21)
        Me.Mrc_Select.TabIndex = 0
        Me.Mrl_ColorSize.DataField = "カラー_サイズ"
        Me.Mrl_ColorSize.Location = New System.Drawing.Point(180, 0)
        Me.Mrl_ColorSize.Name = "Mrl_ColorSize"
        Me.Mrl_ColorSize.Size = New System.Drawing.Size(147, 21)
        Me.Mrl_ColorSize.TabIndex = 2
        Me.Mrl_ColorSize.TabStop = False
        Me.Mrl_SyohinN.DataField = "商品名称"
        Me.Mrl_SyohinN.Location = New System.Drawing.Point(327, 0)
        Me.Mrl_SyohinN.Name = "Mrl_SyohinN"
        Me.Mrl_SyohinN.Size = New System.Drawing.Size(201, 21)
        Me.Mrl_SyohinN.TabIndex = 3
        Me.Mrl_SyohinN.TabStop = False
        Me.Mrl_Jan.DataField = "商品コード_ＧＴＩＮ"
        Me.Mrl_Jan.Location = New System.Drawing.Point(528, 0)
        Me.Mrl_Jan.Name = "Mrl_Jan"
        Me.Mrl_Jan.Size = New System.Drawing.Size(121, 21)
        Me.Mrl_Jan.TabIndex = 4
        Me.Mrl_Jan.TabStop = False
        Me.Mrl_Irisu.DataField = "発注単位入数"
        Me.Mrl_Irisu.Location = New System.Drawing.Point(649, 0)
        Me.Mrl_Irisu.Name = "Mrl_Irisu"
        Me.Mrl_Irisu.Size = New System.Drawing.Size(55, 21)
        CellStyle8.Format = "N0"
        CellStyle8.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrl_Irisu.Style = CellStyle8
        Me.Mrl_Irisu.TabIndex = 5
        Me.Mrl_Irisu.TabStop = False
        Me.Mrl_Baitanka.DataField = "売単価"
        Me.Mrl_Baitanka.Location = New System.Drawing.Point(704, 0)
        Me.Mrl_Baitanka.Name = "Mrl_Baitanka"
        CellStyle9.Format = "N0"
        CellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrl_Baitanka.Style = CellStyle9
        Me.Mrl_Baitanka.TabIndex = 6
        Me.Mrl_Baitanka.TabStop = False
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 784

    End Sub
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Mhl_Select As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrl_Kataban As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Select As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrl_ColorSize As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_SyohinN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrl_Jan As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_Irisu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_Baitanka As GrapeCity.Win.MultiRow.LabelCell
End Class
