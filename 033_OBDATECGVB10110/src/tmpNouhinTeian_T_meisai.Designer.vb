<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmpNouhinTeian_T_meisai
    Inherits GrapeCity.Win.MultiRow.Template

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.checkBoxCell2 = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.headerCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.RowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Mrl_Kataban = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_SyohinNm = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_Color_Size = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_JAN = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_Irisu = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_Baitanka = New GrapeCity.Win.MultiRow.LabelCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.checkBoxCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.RowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_Kataban)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_SyohinNm)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_Color_Size)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_JAN)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_Irisu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_Baitanka)
        Me.Row.Height = 42
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 1
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'checkBoxCell2
        '
        Me.checkBoxCell2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.checkBoxCell2.DataField = "選択"
        Me.checkBoxCell2.Location = New System.Drawing.Point(28, 0)
        Me.checkBoxCell2.Name = "checkBoxCell2"
        Me.checkBoxCell2.Size = New System.Drawing.Size(41, 42)
        Me.checkBoxCell2.TabIndex = 0
        '
        'headerCell1
        '
        Me.headerCell1.Location = New System.Drawing.Point(356, 0)
        Me.headerCell1.Name = "headerCell1"
        Me.headerCell1.Size = New System.Drawing.Size(68, 42)
        CellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ForeColor = System.Drawing.Color.Blue
        Me.headerCell1.Style = CellStyle1
        Me.headerCell1.TabIndex = 22
        Me.headerCell1.Value = "納品数量"
        '
        'RowHeaderCell1
        '
        Me.RowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.RowHeaderCell1.Name = "RowHeaderCell1"
        Me.RowHeaderCell1.Size = New System.Drawing.Size(28, 42)
        Me.RowHeaderCell1.TabIndex = 23
        Me.RowHeaderCell1.ValueFormat = "%1%"
        '
        'Mrl_Kataban
        '
        Me.Mrl_Kataban.DataField = "型番"
        Me.Mrl_Kataban.Location = New System.Drawing.Point(69, 0)
        Me.Mrl_Kataban.Name = "Mrl_Kataban"
        Me.Mrl_Kataban.Size = New System.Drawing.Size(114, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_Kataban.Style = CellStyle2
        Me.Mrl_Kataban.TabIndex = 24
        Me.Mrl_Kataban.TabStop = False
        '
        'Mrl_SyohinNm
        '
        Me.Mrl_SyohinNm.DataField = "商品名称"
        Me.Mrl_SyohinNm.Location = New System.Drawing.Point(69, 21)
        Me.Mrl_SyohinNm.Name = "Mrl_SyohinNm"
        Me.Mrl_SyohinNm.Size = New System.Drawing.Size(114, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_SyohinNm.Style = CellStyle3
        Me.Mrl_SyohinNm.TabIndex = 25
        Me.Mrl_SyohinNm.TabStop = False
        '
        'Mrl_Color_Size
        '
        Me.Mrl_Color_Size.DataField = "カラー_サイズ"
        Me.Mrl_Color_Size.Location = New System.Drawing.Point(183, 0)
        Me.Mrl_Color_Size.Name = "Mrl_Color_Size"
        Me.Mrl_Color_Size.Size = New System.Drawing.Size(114, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_Color_Size.Style = CellStyle4
        Me.Mrl_Color_Size.TabIndex = 26
        Me.Mrl_Color_Size.TabStop = False
        '
        'Mrl_JAN
        '
        Me.Mrl_JAN.DataField = "JANコード"
        Me.Mrl_JAN.Location = New System.Drawing.Point(183, 21)
        Me.Mrl_JAN.Name = "Mrl_JAN"
        Me.Mrl_JAN.Size = New System.Drawing.Size(114, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_JAN.Style = CellStyle5
        Me.Mrl_JAN.TabIndex = 27
        Me.Mrl_JAN.TabStop = False
        '
        'Mrl_Irisu
        '
        Me.Mrl_Irisu.DataField = "入数"
        Me.Mrl_Irisu.Location = New System.Drawing.Point(297, 0)
        Me.Mrl_Irisu.Name = "Mrl_Irisu"
        Me.Mrl_Irisu.Size = New System.Drawing.Size(59, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle6.Format = "N0"
        CellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrl_Irisu.Style = CellStyle6
        Me.Mrl_Irisu.TabIndex = 28
        Me.Mrl_Irisu.TabStop = False
        '
        'Mrl_Baitanka
        '
        Me.Mrl_Baitanka.DataField = "売単価"
        Me.Mrl_Baitanka.Location = New System.Drawing.Point(297, 21)
        Me.Mrl_Baitanka.Name = "Mrl_Baitanka"
        Me.Mrl_Baitanka.Size = New System.Drawing.Size(59, 21)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle7.Format = "N0"
        CellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrl_Baitanka.Style = CellStyle7
        Me.Mrl_Baitanka.TabIndex = 29
        Me.Mrl_Baitanka.TabStop = False
        '
        'tmpNouhinTeian_T_meisai
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 424

    End Sub
    Friend WithEvents checkBoxCell2 As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents headerCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents RowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Mrl_Kataban As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_SyohinNm As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_Color_Size As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_JAN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_Irisu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_Baitanka As GrapeCity.Win.MultiRow.LabelCell

End Class
