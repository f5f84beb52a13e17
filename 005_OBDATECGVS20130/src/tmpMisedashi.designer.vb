<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpMisedashi
    Inherits GrapeCity.Win.MultiRow.Template

    'Templateから継承したフォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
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
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.headerCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Mrt_MisedashiCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_MisedashiNm = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrc_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Sentaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_MisedashiCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_MisedashiNm)
        Me.Row.Height = 21
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell1)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell2)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell3)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.headerCell4)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        Me.headerCell1.Location = New System.Drawing.Point(0, 0)
        Me.headerCell1.Name = "headerCell1"
        Me.headerCell1.Size = New System.Drawing.Size(35, 21)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell1.Style = CellStyle1
        Me.headerCell1.TabIndex = 0
        Me.headerCell1.Value = "No"
        Me.headerCell2.Location = New System.Drawing.Point(78, 0)
        Me.headerCell2.Name = "headerCell2"
        Me.headerCell2.Size = New System.Drawing.Size(107, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.Color.Blue
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell2.Style = CellStyle2
        Me.headerCell2.TabIndex = 1
        Me.headerCell2.Value = "店出場所コード"
        Me.headerCell3.Location = New System.Drawing.Point(185, 0)
        Me.headerCell3.Name = "headerCell3"
        Me.headerCell3.Size = New System.Drawing.Size(316, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell3.Style = CellStyle3
        Me.headerCell3.TabIndex = 2
        Me.headerCell3.Value = "店出場所名"
        Me.headerCell4.Location = New System.Drawing.Point(35, 0)
        Me.headerCell4.Name = "headerCell4"
        Me.headerCell4.Size = New System.Drawing.Size(43, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell4.Style = CellStyle4
        Me.headerCell4.TabIndex = 3
        Me.headerCell4.Value = "削除"
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(35, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rowHeaderCell1.Style = CellStyle5
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        Me.Mrt_MisedashiCd.DataField = "店出場所コード"
        Me.Mrt_MisedashiCd.Location = New System.Drawing.Point(78, 0)
        Me.Mrt_MisedashiCd.Name = "Mrt_MisedashiCd"
        Me.Mrt_MisedashiCd.Size = New System.Drawing.Size(107, 21)
        CellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_MisedashiCd.Style = CellStyle6
        Me.Mrt_MisedashiCd.TabIndex = 2
        Me.Mrt_MisedashiNm.DataField = "店出場所名称"
        Me.Mrt_MisedashiNm.Location = New System.Drawing.Point(185, 0)
        Me.Mrt_MisedashiNm.MaxLength = 30
        Me.Mrt_MisedashiNm.Name = "Mrt_MisedashiNm"
        Me.Mrt_MisedashiNm.Size = New System.Drawing.Size(316, 21)
        CellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrt_MisedashiNm.Style = CellStyle7
        Me.Mrt_MisedashiNm.TabIndex = 3
        Me.Mrc_Sentaku.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.DataField = "選択"
        Me.Mrc_Sentaku.Location = New System.Drawing.Point(35, 0)
        Me.Mrc_Sentaku.Name = "Mrc_Sentaku"
        Me.Mrc_Sentaku.Size = New System.Drawing.Size(43, 21)
        CellStyle8.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.Style = CellStyle8
        Me.Mrc_Sentaku.TabIndex = 1
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 501

    End Sub
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Mrt_MisedashiCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_MisedashiNm As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrc_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents headerCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell4 As GrapeCity.Win.MultiRow.HeaderCell

End Class
