<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Class tmpColor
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

    'メモ: 以下のプロシージャは Template Designer で必要です。
    'Template Designer を使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim cellstyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellstyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.Mrh_HColor = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell2 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell3 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell6 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell5 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.headerCell1 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Mrt_MColorCd = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mrc_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell
        Me.Mrt_ColorNHK = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mrt_HColorCd = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mrl_No = New GrapeCity.Win.MultiRow.RowHeaderCell
        Me.Mrt_ColorName = New GrapeCity.Win.MultiRow.TextBoxCell
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Sentaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ColorName)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_MColorCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_ColorNHK)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_HColorCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_No)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrh_HColor)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell6)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell5)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.Mrh_HColor.Location = New System.Drawing.Point(553, 0)
        Me.Mrh_HColor.Name = "Mrh_HColor"
        Me.Mrh_HColor.Size = New System.Drawing.Size(115, 21)
        cellstyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellstyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle1.ForeColor = System.Drawing.Color.Blue
        cellstyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrh_HColor.Style = cellstyle1
        Me.Mrh_HColor.TabIndex = 5
        Me.Mrh_HColor.Value = "標準カラーコード"
        Me.headerCell2.Location = New System.Drawing.Point(0, 0)
        Me.headerCell2.Name = "headerCell2"
        Me.headerCell2.Size = New System.Drawing.Size(48, 21)
        cellstyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellstyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell2.Style = cellstyle2
        Me.headerCell2.TabIndex = 0
        Me.headerCell2.Value = "No"
        Me.headerCell3.Location = New System.Drawing.Point(429, 0)
        Me.headerCell3.Name = "headerCell3"
        Me.headerCell3.Size = New System.Drawing.Size(124, 21)
        cellstyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellstyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell3.Style = cellstyle3
        Me.headerCell3.TabIndex = 4
        Me.headerCell3.Value = "カラー名称半角カナ"
        Me.headerCell6.Location = New System.Drawing.Point(236, 0)
        Me.headerCell6.Name = "headerCell6"
        Me.headerCell6.Size = New System.Drawing.Size(193, 21)
        cellstyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellstyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell6.Style = cellstyle4
        Me.headerCell6.TabIndex = 3
        Me.headerCell6.Value = "カラー名称"
        Me.headerCell5.Location = New System.Drawing.Point(93, 0)
        Me.headerCell5.Name = "headerCell5"
        Me.headerCell5.Size = New System.Drawing.Size(143, 21)
        cellstyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellstyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle5.ForeColor = System.Drawing.Color.Blue
        cellstyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell5.Style = cellstyle5
        Me.headerCell5.TabIndex = 2
        Me.headerCell5.Value = "メーカーカラーコード"
        Me.headerCell1.Location = New System.Drawing.Point(48, 0)
        Me.headerCell1.Name = "headerCell1"
        Me.headerCell1.Size = New System.Drawing.Size(45, 21)
        cellstyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellstyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell1.Style = cellstyle6
        Me.headerCell1.TabIndex = 1
        Me.headerCell1.Value = "削除"
        Me.Mrt_MColorCd.DataField = "メーカーカラーコード"
        Me.Mrt_MColorCd.Location = New System.Drawing.Point(93, 0)
        Me.Mrt_MColorCd.MaxLength = 10
        Me.Mrt_MColorCd.Name = "Mrt_MColorCd"
        Me.Mrt_MColorCd.Size = New System.Drawing.Size(143, 21)
        cellstyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_MColorCd.Style = cellstyle7
        Me.Mrt_MColorCd.TabIndex = 1
        Me.Mrc_Sentaku.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.DataField = "選択"
        Me.Mrc_Sentaku.Location = New System.Drawing.Point(48, 0)
        Me.Mrc_Sentaku.Name = "Mrc_Sentaku"
        Me.Mrc_Sentaku.Size = New System.Drawing.Size(45, 21)
        cellstyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle8.ImeMode = System.Windows.Forms.ImeMode.Off
        cellstyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.Style = cellstyle8
        Me.Mrc_Sentaku.TabIndex = 0
        Me.Mrt_ColorNHK.DataField = "カラー名称半角カナ"
        Me.Mrt_ColorNHK.Location = New System.Drawing.Point(429, 0)
        Me.Mrt_ColorNHK.MaxLength = 20
        Me.Mrt_ColorNHK.Name = "Mrt_ColorNHK"
        Me.Mrt_ColorNHK.Size = New System.Drawing.Size(124, 21)
        cellstyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle9.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.Mrt_ColorNHK.Style = cellstyle9
        Me.Mrt_ColorNHK.TabIndex = 3
        Me.Mrt_HColorCd.DataField = "標準カラーコード"
        Me.Mrt_HColorCd.Location = New System.Drawing.Point(553, 0)
        Me.Mrt_HColorCd.MaxLength = 2
        Me.Mrt_HColorCd.Name = "Mrt_HColorCd"
        Me.Mrt_HColorCd.Size = New System.Drawing.Size(115, 21)
        cellstyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_HColorCd.Style = cellstyle10
        Me.Mrt_HColorCd.TabIndex = 4
        Me.Mrl_No.Location = New System.Drawing.Point(0, 0)
        Me.Mrl_No.Name = "Mrl_No"
        Me.Mrl_No.Size = New System.Drawing.Size(48, 21)
        cellstyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellstyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_No.Style = cellstyle11
        Me.Mrl_No.TabIndex = 0
        Me.Mrl_No.TabStop = False
        Me.Mrl_No.ValueFormat = "%1%"
        Me.Mrt_ColorName.DataField = "カラー名称"
        Me.Mrt_ColorName.Location = New System.Drawing.Point(236, 0)
        Me.Mrt_ColorName.MaxLength = 20
        Me.Mrt_ColorName.Name = "Mrt_ColorName"
        Me.Mrt_ColorName.Size = New System.Drawing.Size(193, 21)
        cellstyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellstyle12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrt_ColorName.Style = cellstyle12
        Me.Mrt_ColorName.TabIndex = 2
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 668
    End Sub
    Friend WithEvents Mrt_MColorCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrc_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrt_ColorNHK As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_HColorCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrl_No As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents Mrh_HColor As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrt_ColorName As GrapeCity.Win.MultiRow.TextBoxCell
End Class
