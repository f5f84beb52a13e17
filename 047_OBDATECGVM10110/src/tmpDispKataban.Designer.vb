<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpDispKataban
    Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()
        InitializeComponent()
    End Sub

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim Border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
        Me.Header = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell9 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.CellDelete = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.HeaderCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell7 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell13 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell14 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell15 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell16 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell17 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell8 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell10 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell11 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrt_KatabanCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Check = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Mrt_TenkaiKaisi = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_TenkaiSyuro = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Season = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_MakerBrund = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_KatabanBaika = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Irisu = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Zeikbn = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_SyohinBunrui = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_KatabanName = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Yukobi = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_Sakujobi = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_KataHojo = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_BtnSyusei = New GrapeCity.Win.MultiRow.ButtonCell()
        '
        'Row
        '
        Me.Row.Cells.Add(Me.Mrt_Check)
        Me.Row.Cells.Add(Me.Mrt_KatabanCd)
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.Mrt_TenkaiKaisi)
        Me.Row.Cells.Add(Me.Mrt_TenkaiSyuro)
        Me.Row.Cells.Add(Me.Mrt_Season)
        Me.Row.Cells.Add(Me.Mrt_MakerBrund)
        Me.Row.Cells.Add(Me.Mrt_KatabanBaika)
        Me.Row.Cells.Add(Me.Mrt_Irisu)
        Me.Row.Cells.Add(Me.Mrt_Zeikbn)
        Me.Row.Cells.Add(Me.Mrt_SyohinBunrui)
        Me.Row.Cells.Add(Me.Mrt_KatabanName)
        Me.Row.Cells.Add(Me.Mrt_Yukobi)
        Me.Row.Cells.Add(Me.Mrt_Sakujobi)
        Me.Row.Cells.Add(Me.Mrt_KataHojo)
        Me.Row.Cells.Add(Me.Mrt_BtnSyusei)
        Me.Row.Height = 21
        '
        'Header
        '
        Me.Header.Cells.Add(Me.HeaderCell2)
        Me.Header.Cells.Add(Me.HeaderCell9)
        Me.Header.Cells.Add(Me.HeaderCell3)
        Me.Header.Cells.Add(Me.CellDelete)
        Me.Header.Cells.Add(Me.HeaderCell5)
        Me.Header.Cells.Add(Me.HeaderCell6)
        Me.Header.Cells.Add(Me.HeaderCell7)
        Me.Header.Cells.Add(Me.HeaderCell13)
        Me.Header.Cells.Add(Me.HeaderCell14)
        Me.Header.Cells.Add(Me.HeaderCell15)
        Me.Header.Cells.Add(Me.HeaderCell16)
        Me.Header.Cells.Add(Me.HeaderCell17)
        Me.Header.Cells.Add(Me.HeaderCell1)
        Me.Header.Cells.Add(Me.HeaderCell8)
        Me.Header.Cells.Add(Me.HeaderCell10)
        Me.Header.Cells.Add(Me.HeaderCell11)
        Me.Header.Height = 32
        Me.Header.Name = "Header"
        '
        'HeaderCell2
        '
        Me.HeaderCell2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell2.Location = New System.Drawing.Point(0, 0)
        Me.HeaderCell2.Name = "HeaderCell2"
        Me.HeaderCell2.Size = New System.Drawing.Size(44, 32)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle1.Border = Border1
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell2.Style = CellStyle1
        Me.HeaderCell2.TabIndex = 0
        Me.HeaderCell2.Value = "No"
        '
        'HeaderCell9
        '
        Me.HeaderCell9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell9.Location = New System.Drawing.Point(380, 0)
        Me.HeaderCell9.Name = "HeaderCell9"
        Me.HeaderCell9.Size = New System.Drawing.Size(168, 32)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle2.Border = Border2
        CellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.Color.Black
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell9.Style = CellStyle2
        Me.HeaderCell9.TabIndex = 4
        Me.HeaderCell9.Value = "商品名"
        '
        'HeaderCell3
        '
        Me.HeaderCell3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell3.Location = New System.Drawing.Point(133, 0)
        Me.HeaderCell3.Name = "HeaderCell3"
        Me.HeaderCell3.Size = New System.Drawing.Size(247, 32)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle3.Border = Border3
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell3.Style = CellStyle3
        Me.HeaderCell3.TabIndex = 3
        Me.HeaderCell3.Value = "型番"
        '
        'CellDelete
        '
        Me.CellDelete.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CellDelete.Location = New System.Drawing.Point(44, 0)
        Me.CellDelete.Name = "CellDelete"
        Me.CellDelete.ReadOnly = True
        Me.CellDelete.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.CellDelete.Selectable = False
        Me.CellDelete.Size = New System.Drawing.Size(35, 32)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle4.Border = Border4
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopCenter
        Me.CellDelete.Style = CellStyle4
        Me.CellDelete.TabIndex = 1
        Me.CellDelete.Text = "削除"
        Me.CellDelete.Value = False
        '
        'HeaderCell5
        '
        Me.HeaderCell5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell5.Location = New System.Drawing.Point(825, 0)
        Me.HeaderCell5.Name = "HeaderCell5"
        Me.HeaderCell5.Size = New System.Drawing.Size(92, 32)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle5.Border = Border5
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell5.Style = CellStyle5
        Me.HeaderCell5.TabIndex = 9
        Me.HeaderCell5.Value = "展開予定開始日"
        '
        'HeaderCell6
        '
        Me.HeaderCell6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell6.Location = New System.Drawing.Point(917, 0)
        Me.HeaderCell6.Name = "HeaderCell6"
        Me.HeaderCell6.Size = New System.Drawing.Size(92, 32)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle6.Border = Border6
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell6.Style = CellStyle6
        Me.HeaderCell6.TabIndex = 10
        Me.HeaderCell6.Value = "展開予定終了日"
        '
        'HeaderCell7
        '
        Me.HeaderCell7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell7.Location = New System.Drawing.Point(666, 0)
        Me.HeaderCell7.Name = "HeaderCell7"
        Me.HeaderCell7.Size = New System.Drawing.Size(68, 32)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle7.Border = Border7
        CellStyle7.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle7.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.HeaderCell7.Style = CellStyle7
        Me.HeaderCell7.TabIndex = 7
        Me.HeaderCell7.Value = "シーズン"
        '
        'HeaderCell13
        '
        Me.HeaderCell13.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell13.Location = New System.Drawing.Point(615, 0)
        Me.HeaderCell13.Name = "HeaderCell13"
        Me.HeaderCell13.Size = New System.Drawing.Size(51, 32)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle8.Border = Border8
        CellStyle8.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle8.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.HeaderCell13.Style = CellStyle8
        Me.HeaderCell13.TabIndex = 6
        Me.HeaderCell13.Value = "メーカーブランド"
        '
        'HeaderCell14
        '
        Me.HeaderCell14.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell14.Location = New System.Drawing.Point(548, 0)
        Me.HeaderCell14.Name = "HeaderCell14"
        Me.HeaderCell14.Size = New System.Drawing.Size(67, 32)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border9.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle9.Border = Border9
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell14.Style = CellStyle9
        Me.HeaderCell14.TabIndex = 5
        Me.HeaderCell14.Value = "売価"
        '
        'HeaderCell15
        '
        Me.HeaderCell15.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell15.Location = New System.Drawing.Point(1133, 0)
        Me.HeaderCell15.Name = "HeaderCell15"
        Me.HeaderCell15.Size = New System.Drawing.Size(43, 32)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border10.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle10.Border = Border10
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell15.Style = CellStyle10
        Me.HeaderCell15.TabIndex = 13
        Me.HeaderCell15.Value = "入数"
        '
        'HeaderCell16
        '
        Me.HeaderCell16.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell16.Location = New System.Drawing.Point(1101, 0)
        Me.HeaderCell16.Name = "HeaderCell16"
        Me.HeaderCell16.Size = New System.Drawing.Size(32, 32)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border11.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle11.Border = Border11
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell16.Style = CellStyle11
        Me.HeaderCell16.TabIndex = 12
        Me.HeaderCell16.Value = "税区分"
        '
        'HeaderCell17
        '
        Me.HeaderCell17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell17.Location = New System.Drawing.Point(1176, 0)
        Me.HeaderCell17.Name = "HeaderCell17"
        Me.HeaderCell17.Size = New System.Drawing.Size(59, 32)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border12.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle12.Border = Border12
        CellStyle12.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle12.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.HeaderCell17.Style = CellStyle12
        Me.HeaderCell17.TabIndex = 14
        Me.HeaderCell17.Value = "商品標準分類コード"
        '
        'HeaderCell1
        '
        Me.HeaderCell1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell1.Location = New System.Drawing.Point(734, 0)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.Size = New System.Drawing.Size(91, 32)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border13.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle13.Border = Border13
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell1.Style = CellStyle13
        Me.HeaderCell1.TabIndex = 8
        Me.HeaderCell1.Value = "有効日"
        '
        'HeaderCell8
        '
        Me.HeaderCell8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell8.Location = New System.Drawing.Point(1009, 0)
        Me.HeaderCell8.Name = "HeaderCell8"
        Me.HeaderCell8.Size = New System.Drawing.Size(92, 32)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border14.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle14.Border = Border14
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell8.Style = CellStyle14
        Me.HeaderCell8.TabIndex = 11
        Me.HeaderCell8.Value = "削除予定日"
        '
        'HeaderCell10
        '
        Me.HeaderCell10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell10.Location = New System.Drawing.Point(1235, 0)
        Me.HeaderCell10.Name = "HeaderCell10"
        Me.HeaderCell10.Size = New System.Drawing.Size(95, 32)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border15.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle15.Border = Border15
        CellStyle15.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle15.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.HeaderCell10.Style = CellStyle15
        Me.HeaderCell10.TabIndex = 15
        Me.HeaderCell10.Value = "型番補助"
        '
        'HeaderCell11
        '
        Me.HeaderCell11.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.HeaderCell11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeaderCell11.Location = New System.Drawing.Point(79, 0)
        Me.HeaderCell11.Name = "HeaderCell11"
        Me.HeaderCell11.Size = New System.Drawing.Size(54, 32)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border16.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle16.Border = Border16
        CellStyle16.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle16.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.HeaderCell11.Style = CellStyle16
        Me.HeaderCell11.TabIndex = 2
        '
        'Mrt_KatabanCd
        '
        Me.Mrt_KatabanCd.DataField = "取引先型番"
        Me.Mrt_KatabanCd.Location = New System.Drawing.Point(133, 0)
        Me.Mrt_KatabanCd.Name = "Mrt_KatabanCd"
        Me.Mrt_KatabanCd.ReadOnly = True
        Me.Mrt_KatabanCd.Size = New System.Drawing.Size(247, 21)
        CellStyle17.BackColor = System.Drawing.Color.Silver
        Border17.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle17.Border = Border17
        CellStyle17.Format = ""
        Me.Mrt_KatabanCd.Style = CellStyle17
        Me.Mrt_KatabanCd.TabIndex = 3
        Me.Mrt_KatabanCd.Value = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'Mrt_Check
        '
        Me.Mrt_Check.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrt_Check.DataField = "選択"
        Me.Mrt_Check.Location = New System.Drawing.Point(44, 0)
        Me.Mrt_Check.Name = "Mrt_Check"
        Me.Mrt_Check.Size = New System.Drawing.Size(35, 21)
        CellStyle18.BackColor = System.Drawing.Color.White
        Border18.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle18.Border = Border18
        CellStyle18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_Check.Style = CellStyle18
        Me.Mrt_Check.TabIndex = 1
        Me.Mrt_Check.Value = False
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(44, 21)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border19.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle19.Border = Border19
        CellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle19.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.rowHeaderCell1.Style = CellStyle19
        Me.rowHeaderCell1.TabIndex = 0
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'Mrt_TenkaiKaisi
        '
        Me.Mrt_TenkaiKaisi.DataField = "展開予定開始日"
        Me.Mrt_TenkaiKaisi.Location = New System.Drawing.Point(825, 0)
        Me.Mrt_TenkaiKaisi.Name = "Mrt_TenkaiKaisi"
        Me.Mrt_TenkaiKaisi.ReadOnly = True
        Me.Mrt_TenkaiKaisi.Size = New System.Drawing.Size(92, 21)
        CellStyle20.BackColor = System.Drawing.Color.Silver
        Border20.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle20.Border = Border20
        CellStyle20.Format = "yyyy/MM/dd"
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_TenkaiKaisi.Style = CellStyle20
        Me.Mrt_TenkaiKaisi.TabIndex = 9
        '
        'Mrt_TenkaiSyuro
        '
        Me.Mrt_TenkaiSyuro.DataField = "展開予定終了日"
        Me.Mrt_TenkaiSyuro.Location = New System.Drawing.Point(917, 0)
        Me.Mrt_TenkaiSyuro.Name = "Mrt_TenkaiSyuro"
        Me.Mrt_TenkaiSyuro.ReadOnly = True
        Me.Mrt_TenkaiSyuro.Size = New System.Drawing.Size(92, 21)
        CellStyle21.BackColor = System.Drawing.Color.Silver
        Border21.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle21.Border = Border21
        CellStyle21.Format = "yyyy/MM/dd"
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_TenkaiSyuro.Style = CellStyle21
        Me.Mrt_TenkaiSyuro.TabIndex = 10
        '
        'Mrt_Season
        '
        Me.Mrt_Season.DataField = "シーズン表示"
        Me.Mrt_Season.Location = New System.Drawing.Point(666, 0)
        Me.Mrt_Season.Name = "Mrt_Season"
        Me.Mrt_Season.ReadOnly = True
        Me.Mrt_Season.Size = New System.Drawing.Size(68, 21)
        CellStyle22.BackColor = System.Drawing.Color.Silver
        Border22.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle22.Border = Border22
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_Season.Style = CellStyle22
        Me.Mrt_Season.TabIndex = 7
        '
        'Mrt_MakerBrund
        '
        Me.Mrt_MakerBrund.DataField = "メーカーブランド"
        Me.Mrt_MakerBrund.Location = New System.Drawing.Point(615, 0)
        Me.Mrt_MakerBrund.Name = "Mrt_MakerBrund"
        Me.Mrt_MakerBrund.ReadOnly = True
        Me.Mrt_MakerBrund.Size = New System.Drawing.Size(51, 21)
        CellStyle23.BackColor = System.Drawing.Color.Silver
        Border23.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle23.Border = Border23
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_MakerBrund.Style = CellStyle23
        Me.Mrt_MakerBrund.TabIndex = 6
        '
        'Mrt_KatabanBaika
        '
        Me.Mrt_KatabanBaika.DataField = "売価"
        Me.Mrt_KatabanBaika.Location = New System.Drawing.Point(548, 0)
        Me.Mrt_KatabanBaika.Name = "Mrt_KatabanBaika"
        Me.Mrt_KatabanBaika.ReadOnly = True
        Me.Mrt_KatabanBaika.Size = New System.Drawing.Size(67, 21)
        CellStyle24.BackColor = System.Drawing.Color.Silver
        Border24.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle24.Border = Border24
        CellStyle24.Format = "N0"
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_KatabanBaika.Style = CellStyle24
        Me.Mrt_KatabanBaika.TabIndex = 5
        '
        'Mrt_Irisu
        '
        Me.Mrt_Irisu.DataField = "発注単位入数"
        Me.Mrt_Irisu.Location = New System.Drawing.Point(1133, 0)
        Me.Mrt_Irisu.Name = "Mrt_Irisu"
        Me.Mrt_Irisu.ReadOnly = True
        Me.Mrt_Irisu.Size = New System.Drawing.Size(43, 21)
        CellStyle25.BackColor = System.Drawing.Color.Silver
        Border25.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle25.Border = Border25
        CellStyle25.Format = "N0"
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_Irisu.Style = CellStyle25
        Me.Mrt_Irisu.TabIndex = 13
        '
        'Mrt_Zeikbn
        '
        Me.Mrt_Zeikbn.DataField = "税区分"
        Me.Mrt_Zeikbn.Location = New System.Drawing.Point(1101, 0)
        Me.Mrt_Zeikbn.Name = "Mrt_Zeikbn"
        Me.Mrt_Zeikbn.ReadOnly = True
        Me.Mrt_Zeikbn.Size = New System.Drawing.Size(32, 21)
        CellStyle26.BackColor = System.Drawing.Color.Silver
        Border26.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle26.Border = Border26
        CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_Zeikbn.Style = CellStyle26
        Me.Mrt_Zeikbn.TabIndex = 12
        '
        'Mrt_SyohinBunrui
        '
        Me.Mrt_SyohinBunrui.DataField = "商品標準分類コード"
        Me.Mrt_SyohinBunrui.Location = New System.Drawing.Point(1176, 0)
        Me.Mrt_SyohinBunrui.Name = "Mrt_SyohinBunrui"
        Me.Mrt_SyohinBunrui.ReadOnly = True
        Me.Mrt_SyohinBunrui.Size = New System.Drawing.Size(59, 21)
        CellStyle27.BackColor = System.Drawing.Color.Silver
        Border27.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle27.Border = Border27
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_SyohinBunrui.Style = CellStyle27
        Me.Mrt_SyohinBunrui.TabIndex = 14
        '
        'Mrt_KatabanName
        '
        Me.Mrt_KatabanName.DataField = "商品名称"
        Me.Mrt_KatabanName.Location = New System.Drawing.Point(380, 0)
        Me.Mrt_KatabanName.Name = "Mrt_KatabanName"
        Me.Mrt_KatabanName.ReadOnly = True
        Me.Mrt_KatabanName.Size = New System.Drawing.Size(168, 21)
        CellStyle28.BackColor = System.Drawing.Color.Silver
        Border28.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle28.Border = Border28
        CellStyle28.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Mrt_KatabanName.Style = CellStyle28
        Me.Mrt_KatabanName.TabIndex = 4
        Me.Mrt_KatabanName.Value = "１２３４５６７８９０１２３４５６７８９０"
        '
        'Mrt_Yukobi
        '
        Me.Mrt_Yukobi.DataField = "有効日"
        Me.Mrt_Yukobi.Location = New System.Drawing.Point(734, 0)
        Me.Mrt_Yukobi.Name = "Mrt_Yukobi"
        Me.Mrt_Yukobi.ReadOnly = True
        Me.Mrt_Yukobi.Size = New System.Drawing.Size(91, 21)
        CellStyle29.BackColor = System.Drawing.Color.Silver
        Border29.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle29.Border = Border29
        CellStyle29.Format = "yyyy/MM/dd"
        CellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_Yukobi.Style = CellStyle29
        Me.Mrt_Yukobi.TabIndex = 8
        '
        'Mrt_Sakujobi
        '
        Me.Mrt_Sakujobi.DataField = "削除予定日"
        Me.Mrt_Sakujobi.Location = New System.Drawing.Point(1009, 0)
        Me.Mrt_Sakujobi.Name = "Mrt_Sakujobi"
        Me.Mrt_Sakujobi.ReadOnly = True
        Me.Mrt_Sakujobi.Size = New System.Drawing.Size(92, 21)
        CellStyle30.BackColor = System.Drawing.Color.Silver
        Border30.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle30.Border = Border30
        CellStyle30.Format = "yyyy/MM/dd"
        CellStyle30.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_Sakujobi.Style = CellStyle30
        Me.Mrt_Sakujobi.TabIndex = 11
        '
        'Mrt_KataHojo
        '
        Me.Mrt_KataHojo.DataField = "取引先型番補助"
        Me.Mrt_KataHojo.Location = New System.Drawing.Point(1235, 0)
        Me.Mrt_KataHojo.Name = "Mrt_KataHojo"
        Me.Mrt_KataHojo.ReadOnly = True
        Me.Mrt_KataHojo.Size = New System.Drawing.Size(95, 21)
        CellStyle31.BackColor = System.Drawing.Color.Silver
        Border31.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle31.Border = Border31
        CellStyle31.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Mrt_KataHojo.Style = CellStyle31
        Me.Mrt_KataHojo.TabIndex = 15
        '
        'Mrt_BtnSyusei
        '
        Me.Mrt_BtnSyusei.Location = New System.Drawing.Point(79, 0)
        Me.Mrt_BtnSyusei.Name = "Mrt_BtnSyusei"
        Me.Mrt_BtnSyusei.Size = New System.Drawing.Size(54, 21)
        CellStyle32.BackColor = System.Drawing.Color.White
        Border32.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Hair, System.Drawing.Color.Gray)
        CellStyle32.Border = Border32
        CellStyle32.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle32.SelectionForeColor = System.Drawing.SystemColors.ControlText
        CellStyle32.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_BtnSyusei.Style = CellStyle32
        Me.Mrt_BtnSyusei.TabIndex = 2
        Me.Mrt_BtnSyusei.Value = "修正"
        '
        'tmpDispKataban
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.Header})
        Me.Width = 1330

    End Sub
    Friend WithEvents Header As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell9 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell13 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell14 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell15 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell16 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell17 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell8 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell10 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell11 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Mrt_KatabanCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Check As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Mrt_TenkaiKaisi As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_TenkaiSyuro As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Season As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_MakerBrund As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_KatabanBaika As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Irisu As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Zeikbn As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_SyohinBunrui As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_KatabanName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Yukobi As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_Sakujobi As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_KataHojo As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_BtnSyusei As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents HeaderCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents CellDelete As GrapeCity.Win.MultiRow.CheckBoxCell

End Class
