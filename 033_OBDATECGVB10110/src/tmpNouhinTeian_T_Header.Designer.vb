<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class tmpNouhinTeian_T_Header
    Inherits GrapeCity.Win.MultiRow.Template

    'テンプレートがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrc_Select = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Mrl_Num = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrl_Kataban = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrl_Color = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrl_Irisu = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrl_NouhinTitle = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrl_MisedashiTitle = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrl_HinTitle = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Row.Cells.Add(Me.Mrc_Select)
        Me.Row.Cells.Add(Me.Mrl_Num)
        Me.Row.Cells.Add(Me.Mrl_Kataban)
        Me.Row.Cells.Add(Me.Mrl_Color)
        Me.Row.Cells.Add(Me.Mrl_Irisu)
        Me.Row.Cells.Add(Me.Mrl_NouhinTitle)
        Me.Row.Cells.Add(Me.Mrl_MisedashiTitle)
        Me.Row.Cells.Add(Me.Mrl_HinTitle)
        Me.Row.Cells.Add(Me.HeaderCell1)
        Me.Row.Cells.Add(Me.HeaderCell2)
        Me.Row.Cells.Add(Me.HeaderCell3)
        Me.Row.Height = 63
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell4)
        Me.columnHeaderSection1.Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'HeaderCell4
        '
        Me.HeaderCell4.Location = New System.Drawing.Point(0, 0)
        Me.HeaderCell4.Name = "HeaderCell4"
        Me.HeaderCell4.Size = New System.Drawing.Size(424, 21)
        Me.HeaderCell4.TabIndex = 0
        '
        'Mrc_Select
        '
        Me.Mrc_Select.DataField = "選択"
        Me.Mrc_Select.Location = New System.Drawing.Point(28, 0)
        Me.Mrc_Select.Name = "Mrc_Select"
        Me.Mrc_Select.Size = New System.Drawing.Size(41, 63)
        CellStyle1.BackColor = System.Drawing.Color.Transparent
        CellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle1.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle1.SelectionBackColor = System.Drawing.Color.White
        CellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.Mrc_Select.Style = CellStyle1
        Me.Mrc_Select.TabIndex = 0
        Me.Mrc_Select.Text = "一括/削除"
        Me.Mrc_Select.Value = False
        '
        'Mrl_Num
        '
        Me.Mrl_Num.Location = New System.Drawing.Point(0, 0)
        Me.Mrl_Num.Name = "Mrl_Num"
        Me.Mrl_Num.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Mrl_Num.Size = New System.Drawing.Size(28, 63)
        CellStyle2.BackColor = System.Drawing.Color.White
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrl_Num.Style = CellStyle2
        Me.Mrl_Num.TabIndex = 1
        Me.Mrl_Num.Value = "No"
        '
        'Mrl_Kataban
        '
        Me.Mrl_Kataban.Location = New System.Drawing.Point(69, 0)
        Me.Mrl_Kataban.Name = "Mrl_Kataban"
        Me.Mrl_Kataban.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Mrl_Kataban.Size = New System.Drawing.Size(114, 32)
        CellStyle3.BackColor = System.Drawing.Color.White
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrl_Kataban.Style = CellStyle3
        Me.Mrl_Kataban.TabIndex = 2
        Me.Mrl_Kataban.Value = "型番"
        '
        'Mrl_Color
        '
        Me.Mrl_Color.Location = New System.Drawing.Point(183, 0)
        Me.Mrl_Color.Name = "Mrl_Color"
        Me.Mrl_Color.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Mrl_Color.Size = New System.Drawing.Size(114, 32)
        CellStyle4.BackColor = System.Drawing.Color.White
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrl_Color.Style = CellStyle4
        Me.Mrl_Color.TabIndex = 3
        Me.Mrl_Color.Value = "カラー/サイズ"
        '
        'Mrl_Irisu
        '
        Me.Mrl_Irisu.Location = New System.Drawing.Point(297, 0)
        Me.Mrl_Irisu.Name = "Mrl_Irisu"
        Me.Mrl_Irisu.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Mrl_Irisu.Size = New System.Drawing.Size(59, 32)
        CellStyle5.BackColor = System.Drawing.Color.White
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrl_Irisu.Style = CellStyle5
        Me.Mrl_Irisu.TabIndex = 4
        Me.Mrl_Irisu.Value = "入数"
        '
        'Mrl_NouhinTitle
        '
        Me.Mrl_NouhinTitle.Location = New System.Drawing.Point(356, 21)
        Me.Mrl_NouhinTitle.Name = "Mrl_NouhinTitle"
        Me.Mrl_NouhinTitle.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Mrl_NouhinTitle.Size = New System.Drawing.Size(68, 21)
        CellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.Color.Blue
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Mrl_NouhinTitle.Style = CellStyle6
        Me.Mrl_NouhinTitle.TabIndex = 5
        Me.Mrl_NouhinTitle.Value = "納品場所"
        '
        'Mrl_MisedashiTitle
        '
        Me.Mrl_MisedashiTitle.Location = New System.Drawing.Point(356, 42)
        Me.Mrl_MisedashiTitle.Name = "Mrl_MisedashiTitle"
        Me.Mrl_MisedashiTitle.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Mrl_MisedashiTitle.Size = New System.Drawing.Size(68, 21)
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Mrl_MisedashiTitle.Style = CellStyle7
        Me.Mrl_MisedashiTitle.TabIndex = 6
        Me.Mrl_MisedashiTitle.Value = "店出場所"
        '
        'Mrl_HinTitle
        '
        Me.Mrl_HinTitle.Location = New System.Drawing.Point(356, 0)
        Me.Mrl_HinTitle.Name = "Mrl_HinTitle"
        Me.Mrl_HinTitle.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Mrl_HinTitle.Size = New System.Drawing.Size(68, 21)
        CellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.ForeColor = System.Drawing.Color.Blue
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Mrl_HinTitle.Style = CellStyle8
        Me.Mrl_HinTitle.TabIndex = 7
        Me.Mrl_HinTitle.Value = "品別番号"
        '
        'HeaderCell1
        '
        Me.HeaderCell1.Location = New System.Drawing.Point(69, 31)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell1.Size = New System.Drawing.Size(114, 32)
        CellStyle9.BackColor = System.Drawing.Color.White
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell1.Style = CellStyle9
        Me.HeaderCell1.TabIndex = 8
        Me.HeaderCell1.Value = "商品名"
        '
        'HeaderCell2
        '
        Me.HeaderCell2.Location = New System.Drawing.Point(183, 31)
        Me.HeaderCell2.Name = "HeaderCell2"
        Me.HeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell2.Size = New System.Drawing.Size(114, 32)
        CellStyle10.BackColor = System.Drawing.Color.White
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell2.Style = CellStyle10
        Me.HeaderCell2.TabIndex = 9
        Me.HeaderCell2.Value = "JANコード"
        '
        'HeaderCell3
        '
        Me.HeaderCell3.Location = New System.Drawing.Point(297, 31)
        Me.HeaderCell3.Name = "HeaderCell3"
        Me.HeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell3.Size = New System.Drawing.Size(59, 32)
        CellStyle11.BackColor = System.Drawing.Color.White
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell3.Style = CellStyle11
        Me.HeaderCell3.TabIndex = 10
        Me.HeaderCell3.Value = "売単価"
        '
        'tmpNouhinTeian_T_Header
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 424

    End Sub
    Friend WithEvents Mrc_Select As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrl_Num As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrl_Kataban As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrl_Color As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrl_Irisu As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrl_NouhinTitle As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrl_MisedashiTitle As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrl_HinTitle As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell

End Class
