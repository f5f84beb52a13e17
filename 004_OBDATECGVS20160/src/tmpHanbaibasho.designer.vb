<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpHanbaibasho
    Inherits GrapeCity.Win.MultiRow.Template

    'Template overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Multirow Template Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Multirow Template Designer
    'It can be modified using the Multirow Template Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle145 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle141 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle142 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle143 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle144 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle146 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle147 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle148 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.headerCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrc_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Mrt_HanbaibashoCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_HanbaibashoNM = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Sentaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_HanbaibashoCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_HanbaibashoNM)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell5)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'headerCell1
        '
        Me.headerCell1.Location = New System.Drawing.Point(48, 0)
        Me.headerCell1.Name = "headerCell1"
        Me.headerCell1.Size = New System.Drawing.Size(45, 21)
        CellStyle145.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle145.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle145.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell1.Style = CellStyle145
        Me.headerCell1.TabIndex = 0
        Me.headerCell1.Value = "削除"
        '
        'headerCell2
        '
        Me.headerCell2.Location = New System.Drawing.Point(0, 0)
        Me.headerCell2.Name = "headerCell2"
        Me.headerCell2.Size = New System.Drawing.Size(48, 21)
        CellStyle141.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle141.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle141.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell2.Style = CellStyle141
        Me.headerCell2.TabIndex = 1
        Me.headerCell2.Value = "No"
        '
        'headerCell4
        '
        Me.headerCell4.Location = New System.Drawing.Point(93, 0)
        Me.headerCell4.Name = "headerCell4"
        Me.headerCell4.Size = New System.Drawing.Size(117, 21)
        CellStyle142.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle142.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle142.ForeColor = System.Drawing.Color.Blue
        CellStyle142.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell4.Style = CellStyle142
        Me.headerCell4.TabIndex = 3
        Me.headerCell4.Value = "販売場所コード"
        '
        'headerCell5
        '
        Me.headerCell5.Location = New System.Drawing.Point(210, 0)
        Me.headerCell5.Name = "headerCell5"
        Me.headerCell5.Size = New System.Drawing.Size(319, 21)
        CellStyle143.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle143.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle143.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell5.Style = CellStyle143
        Me.headerCell5.TabIndex = 4
        Me.headerCell5.Value = "販売場所名称"
        '
        'Mrc_Sentaku
        '
        Me.Mrc_Sentaku.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.DataField = "選択"
        Me.Mrc_Sentaku.Location = New System.Drawing.Point(48, 0)
        Me.Mrc_Sentaku.Name = "Mrc_Sentaku"
        Me.Mrc_Sentaku.Size = New System.Drawing.Size(45, 21)
        CellStyle144.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle144.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle144.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.Style = CellStyle144
        Me.Mrc_Sentaku.TabIndex = 0
        '
        'Mrt_HanbaibashoCd
        '
        Me.Mrt_HanbaibashoCd.DataField = "販売場所コード"
        Me.Mrt_HanbaibashoCd.Location = New System.Drawing.Point(93, 0)
        Me.Mrt_HanbaibashoCd.Name = "Mrt_HanbaibashoCd"
        Me.Mrt_HanbaibashoCd.Size = New System.Drawing.Size(117, 21)
        CellStyle146.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle146.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_HanbaibashoCd.Style = CellStyle146
        Me.Mrt_HanbaibashoCd.TabIndex = 1
        '
        'Mrt_HanbaibashoNM
        '
        Me.Mrt_HanbaibashoNM.DataField = "販売場所名称"
        Me.Mrt_HanbaibashoNM.Location = New System.Drawing.Point(210, 0)
        Me.Mrt_HanbaibashoNM.MaxLength = 30
        Me.Mrt_HanbaibashoNM.Name = "Mrt_HanbaibashoNM"
        Me.Mrt_HanbaibashoNM.Size = New System.Drawing.Size(319, 21)
        CellStyle147.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle147.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrt_HanbaibashoNM.Style = CellStyle147
        Me.Mrt_HanbaibashoNM.TabIndex = 2
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(48, 21)
        CellStyle148.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rowHeaderCell1.Style = CellStyle148
        Me.rowHeaderCell1.TabIndex = 5
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'tmpHanbaibasho
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 529

    End Sub

    Friend WithEvents Mrc_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrt_HanbaibashoCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_HanbaibashoNM As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents headerCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell5 As GrapeCity.Win.MultiRow.HeaderCell
End Class
