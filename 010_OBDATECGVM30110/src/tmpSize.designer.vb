<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpSize
    Inherits GrapeCity.Win.MultiRow.Template

    'Template は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Template はコンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは、コンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim cellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.headerCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrt_HSizeCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_SizeName = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_MSizeCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_SizeNHK = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrc_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Sentaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_HSizeCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_SizeName)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_MSizeCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_SizeNHK)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell6)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell5)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.headerCell4.Location = New System.Drawing.Point(635, 0)
        Me.headerCell4.Name = "headerCell4"
        Me.headerCell4.Size = New System.Drawing.Size(118, 21)
        cellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle1.ForeColor = System.Drawing.Color.Blue
        cellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell4.Style = cellStyle1
        Me.headerCell4.TabIndex = 5
        Me.headerCell4.Value = "共通サイズコード"
        Me.headerCell2.Location = New System.Drawing.Point(0, 0)
        Me.headerCell2.Name = "headerCell2"
        Me.headerCell2.Size = New System.Drawing.Size(48, 21)
        cellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell2.Style = cellStyle2
        Me.headerCell2.TabIndex = 0
        Me.headerCell2.Value = "No"
        Me.headerCell3.Location = New System.Drawing.Point(480, 0)
        Me.headerCell3.Name = "headerCell3"
        Me.headerCell3.Size = New System.Drawing.Size(155, 21)
        cellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell3.Style = cellStyle3
        Me.headerCell3.TabIndex = 4
        Me.headerCell3.Value = "サイズ名称半角カナ"
        Me.headerCell6.Location = New System.Drawing.Point(237, 0)
        Me.headerCell6.Name = "headerCell6"
        Me.headerCell6.Size = New System.Drawing.Size(243, 21)
        cellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell6.Style = cellStyle4
        Me.headerCell6.TabIndex = 3
        Me.headerCell6.Value = "サイズ名称"
        Me.headerCell5.Location = New System.Drawing.Point(93, 0)
        Me.headerCell5.Name = "headerCell5"
        Me.headerCell5.Size = New System.Drawing.Size(144, 21)
        cellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle5.ForeColor = System.Drawing.Color.Blue
        cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell5.Style = cellStyle5
        Me.headerCell5.TabIndex = 2
        Me.headerCell5.Value = "メーカーサイズコード"
        Me.headerCell1.Location = New System.Drawing.Point(48, 0)
        Me.headerCell1.Name = "headerCell1"
        Me.headerCell1.Size = New System.Drawing.Size(45, 21)
        cellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell1.Style = cellStyle6
        Me.headerCell1.TabIndex = 1
        Me.headerCell1.Value = "削除"
        Me.Mrt_HSizeCd.DataField = "共通サイズコード"
        Me.Mrt_HSizeCd.Location = New System.Drawing.Point(635, 0)
        Me.Mrt_HSizeCd.MaxLength = 9
        Me.Mrt_HSizeCd.Name = "Mrt_HSizeCd"
        Me.Mrt_HSizeCd.Size = New System.Drawing.Size(118, 21)
        cellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_HSizeCd.Style = cellStyle7
        Me.Mrt_HSizeCd.TabIndex = 4
        Me.Mrt_SizeName.DataField = "サイズ名称"
        Me.Mrt_SizeName.Location = New System.Drawing.Point(237, 0)
        Me.Mrt_SizeName.MaxLength = 30
        Me.Mrt_SizeName.Name = "Mrt_SizeName"
        Me.Mrt_SizeName.Size = New System.Drawing.Size(243, 21)
        cellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrt_SizeName.Style = cellStyle8
        Me.Mrt_SizeName.TabIndex = 2
        Me.Mrt_MSizeCd.DataField = "メーカーサイズコード"
        Me.Mrt_MSizeCd.Location = New System.Drawing.Point(93, 0)
        Me.Mrt_MSizeCd.MaxLength = 10
        Me.Mrt_MSizeCd.Name = "Mrt_MSizeCd"
        Me.Mrt_MSizeCd.Size = New System.Drawing.Size(144, 21)
        cellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_MSizeCd.Style = cellStyle9
        Me.Mrt_MSizeCd.TabIndex = 1
        Me.Mrt_SizeNHK.DataField = "サイズ名称半角カナ"
        Me.Mrt_SizeNHK.Location = New System.Drawing.Point(480, 0)
        Me.Mrt_SizeNHK.MaxLength = 30
        Me.Mrt_SizeNHK.Name = "Mrt_SizeNHK"
        Me.Mrt_SizeNHK.Size = New System.Drawing.Size(155, 21)
        cellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle10.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.Mrt_SizeNHK.Style = cellStyle10
        Me.Mrt_SizeNHK.TabIndex = 3
        Me.Mrc_Sentaku.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.DataField = "選択"
        Me.Mrc_Sentaku.Location = New System.Drawing.Point(48, 0)
        Me.Mrc_Sentaku.Name = "Mrc_Sentaku"
        Me.Mrc_Sentaku.Size = New System.Drawing.Size(45, 21)
        cellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.Style = cellStyle11
        Me.Mrc_Sentaku.TabIndex = 0
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(48, 21)
        cellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.rowHeaderCell1.Style = cellStyle12
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.TabStop = False
        Me.rowHeaderCell1.ValueFormat = "%1%"
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 753
    End Sub
    Friend WithEvents Mrt_HSizeCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_SizeName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_MSizeCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_SizeNHK As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrc_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents headerCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell1 As GrapeCity.Win.MultiRow.HeaderCell

End Class
