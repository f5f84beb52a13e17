<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmpHeader1
    Inherits GrapeCity.Win.MultiRow.Template


    'Template overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Template designer で必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Template デザイナーで必要です。
    'Template デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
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
        Me.Lbl_DenpyouNo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_HachuDate = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_NounyuShiteDate = New GrapeCity.Win.MultiRow.LabelCell
        Me.LH_Denpyou = New GrapeCity.Win.MultiRow.LabelCell
        Me.LH_HachuDate = New GrapeCity.Win.MultiRow.LabelCell
        Me.LH_NounyuShiteiDate = New GrapeCity.Win.MultiRow.LabelCell
        Me.LH_SyukkaYoteDate = New GrapeCity.Win.MultiRow.LabelCell
        Me.LH_KenpinDate = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_KenpinDate = New GrapeCity.Win.MultiRow.LabelCell
        Me.LH_NouhinYoteDate = New GrapeCity.Win.MultiRow.LabelCell
        Me.Txt_SyukkaYoteDate = New OBDATEC.UserControll.Tcl_Txt_Date
        Me.Txt_NouhinYoteDate = New OBDATEC.UserControll.Tcl_Txt_Date
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_DenpyouNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HachuDate)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_NounyuShiteDate)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_Denpyou)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_HachuDate)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_NounyuShiteiDate)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_SyukkaYoteDate)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_KenpinDate)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_KenpinDate)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_NouhinYoteDate)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_SyukkaYoteDate)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_NouhinYoteDate)
        '
        'Row
        '
        Me.Row.Height = 21
        '
        'Template
        '
        '
        'Lbl_DenpyouNo
        '
        Me.Lbl_DenpyouNo.DataField = "表示用_伝票番号"
        Me.Lbl_DenpyouNo.Location = New System.Drawing.Point(107, 0)
        Me.Lbl_DenpyouNo.Name = "Lbl_DenpyouNo"
        Me.Lbl_DenpyouNo.Selectable = False
        Me.Lbl_DenpyouNo.Size = New System.Drawing.Size(87, 21)
        cellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_DenpyouNo.Style = cellStyle1
        Me.Lbl_DenpyouNo.TabIndex = 3
        Me.Lbl_DenpyouNo.TabStop = False
        Me.Lbl_DenpyouNo.Value = "1234567890123"
        '
        'Lbl_HachuDate
        '
        Me.Lbl_HachuDate.DataField = "発注日"
        Me.Lbl_HachuDate.Location = New System.Drawing.Point(257, 0)
        Me.Lbl_HachuDate.Name = "Lbl_HachuDate"
        Me.Lbl_HachuDate.Selectable = False
        Me.Lbl_HachuDate.Size = New System.Drawing.Size(73, 21)
        cellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle2.Format = "yyyy/MM/dd"
        cellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_HachuDate.Style = cellStyle2
        Me.Lbl_HachuDate.TabIndex = 4
        Me.Lbl_HachuDate.TabStop = False
        Me.Lbl_HachuDate.Value = "9999/12/31"
        '
        'Lbl_NounyuShiteDate
        '
        Me.Lbl_NounyuShiteDate.DataField = "納入指定日"
        Me.Lbl_NounyuShiteDate.Location = New System.Drawing.Point(402, 0)
        Me.Lbl_NounyuShiteDate.Name = "Lbl_NounyuShiteDate"
        Me.Lbl_NounyuShiteDate.Selectable = False
        Me.Lbl_NounyuShiteDate.Size = New System.Drawing.Size(71, 21)
        cellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle3.Format = "yyyy/MM/dd"
        cellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_NounyuShiteDate.Style = cellStyle3
        Me.Lbl_NounyuShiteDate.TabIndex = 5
        Me.Lbl_NounyuShiteDate.TabStop = False
        Me.Lbl_NounyuShiteDate.Value = "9999/12/31"
        '
        'LH_Denpyou
        '
        Me.LH_Denpyou.Location = New System.Drawing.Point(0, 0)
        Me.LH_Denpyou.Name = "LH_Denpyou"
        Me.LH_Denpyou.Selectable = False
        Me.LH_Denpyou.Size = New System.Drawing.Size(107, 21)
        cellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        cellStyle4.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_Denpyou.Style = cellStyle4
        Me.LH_Denpyou.TabIndex = 6
        Me.LH_Denpyou.TabStop = False
        Me.LH_Denpyou.Value = "伝票番号"
        '
        'LH_HachuDate
        '
        Me.LH_HachuDate.Location = New System.Drawing.Point(194, 0)
        Me.LH_HachuDate.Name = "LH_HachuDate"
        Me.LH_HachuDate.Selectable = False
        Me.LH_HachuDate.Size = New System.Drawing.Size(63, 21)
        cellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        cellStyle5.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_HachuDate.Style = cellStyle5
        Me.LH_HachuDate.TabIndex = 7
        Me.LH_HachuDate.TabStop = False
        Me.LH_HachuDate.Value = "発注日"
        '
        'LH_NounyuShiteiDate
        '
        Me.LH_NounyuShiteiDate.Location = New System.Drawing.Point(330, 0)
        Me.LH_NounyuShiteiDate.Name = "LH_NounyuShiteiDate"
        Me.LH_NounyuShiteiDate.Selectable = False
        Me.LH_NounyuShiteiDate.Size = New System.Drawing.Size(72, 21)
        cellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        cellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_NounyuShiteiDate.Style = cellStyle6
        Me.LH_NounyuShiteiDate.TabIndex = 8
        Me.LH_NounyuShiteiDate.TabStop = False
        Me.LH_NounyuShiteiDate.Value = "納入指定日"
        '
        'LH_SyukkaYoteDate
        '
        Me.LH_SyukkaYoteDate.Location = New System.Drawing.Point(473, 0)
        Me.LH_SyukkaYoteDate.Name = "LH_SyukkaYoteDate"
        Me.LH_SyukkaYoteDate.Selectable = False
        Me.LH_SyukkaYoteDate.Size = New System.Drawing.Size(72, 21)
        cellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        cellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_SyukkaYoteDate.Style = cellStyle7
        Me.LH_SyukkaYoteDate.TabIndex = 9
        Me.LH_SyukkaYoteDate.TabStop = False
        Me.LH_SyukkaYoteDate.Value = "出荷予定日"
        '
        'LH_KenpinDate
        '
        Me.LH_KenpinDate.Location = New System.Drawing.Point(777, 0)
        Me.LH_KenpinDate.Name = "LH_KenpinDate"
        Me.LH_KenpinDate.Selectable = False
        Me.LH_KenpinDate.Size = New System.Drawing.Size(72, 21)
        cellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        cellStyle8.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_KenpinDate.Style = cellStyle8
        Me.LH_KenpinDate.TabIndex = 11
        Me.LH_KenpinDate.TabStop = False
        Me.LH_KenpinDate.Value = "納品検品日"
        '
        'Lbl_KenpinDate
        '
        Me.Lbl_KenpinDate.DataField = "納品検品日"
        Me.Lbl_KenpinDate.Location = New System.Drawing.Point(849, 0)
        Me.Lbl_KenpinDate.Name = "Lbl_KenpinDate"
        Me.Lbl_KenpinDate.Selectable = False
        Me.Lbl_KenpinDate.Size = New System.Drawing.Size(71, 21)
        cellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        cellStyle9.Format = "yyyy/MM/dd"
        cellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_KenpinDate.Style = cellStyle9
        Me.Lbl_KenpinDate.TabIndex = 8
        Me.Lbl_KenpinDate.TabStop = False
        Me.Lbl_KenpinDate.Value = "9999/12/31"
        '
        'LH_NouhinYoteDate
        '
        Me.LH_NouhinYoteDate.Location = New System.Drawing.Point(625, 0)
        Me.LH_NouhinYoteDate.Name = "LH_NouhinYoteDate"
        Me.LH_NouhinYoteDate.Selectable = False
        Me.LH_NouhinYoteDate.Size = New System.Drawing.Size(72, 21)
        cellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        cellStyle10.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_NouhinYoteDate.Style = cellStyle10
        Me.LH_NouhinYoteDate.TabIndex = 13
        Me.LH_NouhinYoteDate.TabStop = False
        Me.LH_NouhinYoteDate.Value = "納品予定日"
        '
        'Txt_SyukkaYoteDate
        '
        Me.Txt_SyukkaYoteDate.Location = New System.Drawing.Point(545, 0)
        Me.Txt_SyukkaYoteDate.Mask = "0000/00/00"
        Me.Txt_SyukkaYoteDate.Name = "Txt_SyukkaYoteDate"
        cellStyle11.BackColor = System.Drawing.Color.White
        Me.Txt_SyukkaYoteDate.Style = cellStyle11
        Me.Txt_SyukkaYoteDate.TabIndex = 6
        '
        'Txt_NouhinYoteDate
        '
        Me.Txt_NouhinYoteDate.Location = New System.Drawing.Point(697, 0)
        Me.Txt_NouhinYoteDate.Mask = "0000/00/00"
        Me.Txt_NouhinYoteDate.Name = "Txt_NouhinYoteDate"
        cellStyle12.BackColor = System.Drawing.Color.White
        Me.Txt_NouhinYoteDate.Style = cellStyle12
        Me.Txt_NouhinYoteDate.TabIndex = 7
        '
        'tmpHeader1
        '
        Me.Width = 920

    End Sub
    Friend WithEvents Lbl_DenpyouNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_HachuDate As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_NounyuShiteDate As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_Denpyou As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_HachuDate As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_NounyuShiteiDate As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_SyukkaYoteDate As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_KenpinDate As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_KenpinDate As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_NouhinYoteDate As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_SyukkaYoteDate As OBDATEC.UserControll.Tcl_Txt_Date
    Friend WithEvents Txt_NouhinYoteDate As OBDATEC.UserControll.Tcl_Txt_Date

End Class
