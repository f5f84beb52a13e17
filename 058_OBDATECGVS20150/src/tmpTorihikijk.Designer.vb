Imports GrapeCity.Win.MultiRow
Imports OBDATEC.UserControll

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Partial Class tmpTorihikijk
    Inherits GrapeCity.Win.MultiRow.Template

    'テンプレート を上書きするコンポーネント一覧をクリーンアップするのに使用します。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows テンプレート デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows テンプレート デザイナで必要です。
    'Windows テンプレート デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.H_ShiireKbn = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_No = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_TorihikiJokenNm = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Sentaku = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_GenkaNyuryokuKbn = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Genkaritsu = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_GenkaCalKbn = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_TorihikiJokenCd = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrc_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Mrt_TorihikiJokenCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_TorihikiJokenNm = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Tcl_Cmb_GenkaCalKbn = New OBDATEC.UserControll.Tcl_Cmb_GenkaSansyutsuKbn
        Me.Tcl_Cmb_ShiireKbn = New OBDATEC.UserControll.Tcl_Cmb_SirKbn
        Me.Tcl_Cmb_GenkaNyuryokuKbn = New OBDATEC.UserControll.Tcl_Cmb_GenkaInputKbn
        Me.Mrt_Genkaritsu = New OBDATEC.UserControll.Tcl_Txt_Numeric
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Sentaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_TorihikiJokenCd)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_TorihikiJokenNm)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Tcl_Cmb_GenkaCalKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Tcl_Cmb_ShiireKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Tcl_Cmb_GenkaNyuryokuKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Genkaritsu)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_ShiireKbn)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_No)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_TorihikiJokenNm)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Sentaku)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_GenkaNyuryokuKbn)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Genkaritsu)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_GenkaCalKbn)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_TorihikiJokenCd)
        CType(Me.columnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'H_ShiireKbn
        '
        Me.H_ShiireKbn.Location = New System.Drawing.Point(428, 0)
        Me.H_ShiireKbn.Name = "H_ShiireKbn"
        Me.H_ShiireKbn.Size = New System.Drawing.Size(98, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.Color.Blue
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_ShiireKbn.Style = CellStyle3
        Me.H_ShiireKbn.TabIndex = 0
        Me.H_ShiireKbn.Value = "仕入区分"
        '
        'H_No
        '
        Me.H_No.Location = New System.Drawing.Point(0, 0)
        Me.H_No.Name = "H_No"
        Me.H_No.Size = New System.Drawing.Size(48, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_No.Style = CellStyle4
        Me.H_No.TabIndex = 1
        Me.H_No.Value = "No"
        '
        'H_TorihikiJokenNm
        '
        Me.H_TorihikiJokenNm.Location = New System.Drawing.Point(200, 0)
        Me.H_TorihikiJokenNm.Name = "H_TorihikiJokenNm"
        Me.H_TorihikiJokenNm.Size = New System.Drawing.Size(228, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_TorihikiJokenNm.Style = CellStyle5
        Me.H_TorihikiJokenNm.TabIndex = 2
        Me.H_TorihikiJokenNm.Value = "取引条件コード名称"
        '
        'H_Sentaku
        '
        Me.H_Sentaku.Location = New System.Drawing.Point(48, 0)
        Me.H_Sentaku.Name = "H_Sentaku"
        Me.H_Sentaku.Size = New System.Drawing.Size(45, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Sentaku.Style = CellStyle6
        Me.H_Sentaku.TabIndex = 3
        Me.H_Sentaku.Value = "削除"
        '
        'H_GenkaNyuryokuKbn
        '
        Me.H_GenkaNyuryokuKbn.Location = New System.Drawing.Point(526, 0)
        Me.H_GenkaNyuryokuKbn.Name = "H_GenkaNyuryokuKbn"
        Me.H_GenkaNyuryokuKbn.Size = New System.Drawing.Size(96, 21)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ForeColor = System.Drawing.Color.Blue
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_GenkaNyuryokuKbn.Style = CellStyle7
        Me.H_GenkaNyuryokuKbn.TabIndex = 4
        Me.H_GenkaNyuryokuKbn.Value = "原価入力区分"
        '
        'H_Genkaritsu
        '
        Me.H_Genkaritsu.Location = New System.Drawing.Point(622, 0)
        Me.H_Genkaritsu.Name = "H_Genkaritsu"
        Me.H_Genkaritsu.Size = New System.Drawing.Size(76, 21)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Genkaritsu.Style = CellStyle8
        Me.H_Genkaritsu.TabIndex = 5
        Me.H_Genkaritsu.Value = "原価率"
        '
        'H_GenkaCalKbn
        '
        Me.H_GenkaCalKbn.Location = New System.Drawing.Point(698, 0)
        Me.H_GenkaCalKbn.Name = "H_GenkaCalKbn"
        Me.H_GenkaCalKbn.Size = New System.Drawing.Size(227, 21)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_GenkaCalKbn.Style = CellStyle9
        Me.H_GenkaCalKbn.TabIndex = 6
        Me.H_GenkaCalKbn.Value = "原価算出区分"
        '
        'H_TorihikiJokenCd
        '
        Me.H_TorihikiJokenCd.Location = New System.Drawing.Point(93, 0)
        Me.H_TorihikiJokenCd.Name = "H_TorihikiJokenCd"
        Me.H_TorihikiJokenCd.Size = New System.Drawing.Size(107, 21)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.ForeColor = System.Drawing.Color.Blue
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_TorihikiJokenCd.Style = CellStyle10
        Me.H_TorihikiJokenCd.TabIndex = 7
        Me.H_TorihikiJokenCd.Value = "取引条件コード"
        '
        'Mrc_Sentaku
        '
        Me.Mrc_Sentaku.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.DataField = "選択"
        Me.Mrc_Sentaku.Location = New System.Drawing.Point(48, 0)
        Me.Mrc_Sentaku.Name = "Mrc_Sentaku"
        Me.Mrc_Sentaku.Size = New System.Drawing.Size(45, 21)
        CellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.Style = CellStyle11
        Me.Mrc_Sentaku.TabIndex = 1
        '
        'Mrt_TorihikiJokenCd
        '
        Me.Mrt_TorihikiJokenCd.DataField = "取引条件"
        Me.Mrt_TorihikiJokenCd.Location = New System.Drawing.Point(93, 0)
        Me.Mrt_TorihikiJokenCd.Name = "Mrt_TorihikiJokenCd"
        Me.Mrt_TorihikiJokenCd.Size = New System.Drawing.Size(107, 21)
        CellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_TorihikiJokenCd.Style = CellStyle12
        Me.Mrt_TorihikiJokenCd.TabIndex = 2
        '
        'Mrt_TorihikiJokenNm
        '
        Me.Mrt_TorihikiJokenNm.DataField = "取引条件名称"
        Me.Mrt_TorihikiJokenNm.Location = New System.Drawing.Point(200, 0)
        Me.Mrt_TorihikiJokenNm.MaxLength = 30
        Me.Mrt_TorihikiJokenNm.Name = "Mrt_TorihikiJokenNm"
        Me.Mrt_TorihikiJokenNm.Size = New System.Drawing.Size(228, 21)
        CellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrt_TorihikiJokenNm.Style = CellStyle13
        Me.Mrt_TorihikiJokenNm.TabIndex = 3
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(48, 21)
        CellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rowHeaderCell1.Style = CellStyle14
        Me.rowHeaderCell1.TabIndex = 8
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'Tcl_Cmb_GenkaCalKbn  '原価算出区分
        '
        Me.Tcl_Cmb_GenkaCalKbn.DataField = "原価算出区分"
        Me.Tcl_Cmb_GenkaCalKbn.Location = New System.Drawing.Point(698, 0)
        Me.Tcl_Cmb_GenkaCalKbn.Name = "Tcl_Cmb_GenkaCalKbn"
        Me.Tcl_Cmb_GenkaCalKbn.Size = New System.Drawing.Size(227, 21)
        Me.Tcl_Cmb_GenkaCalKbn.TabIndex = 7
        '
        'Tcl_Cmb_ShiireKbn '仕入区分
        '
        Me.Tcl_Cmb_ShiireKbn.DataField = "仕入区分"
        Me.Tcl_Cmb_ShiireKbn.Location = New System.Drawing.Point(428, 0)
        Me.Tcl_Cmb_ShiireKbn.Name = "Tcl_Cmb_ShiireKbn"
        Me.Tcl_Cmb_ShiireKbn.Size = New System.Drawing.Size(98, 21)
        Me.Tcl_Cmb_ShiireKbn.TabIndex = 4
        '
        'Tcl_Cmb_GenkaNyuryokuKbn '原価入力区分
        '
        Me.Tcl_Cmb_GenkaNyuryokuKbn.DataField = "原価入力区分"
        Me.Tcl_Cmb_GenkaNyuryokuKbn.Location = New System.Drawing.Point(526, 0)
        Me.Tcl_Cmb_GenkaNyuryokuKbn.Name = "Tcl_Cmb_GenkaNyuryokuKbn"
        Me.Tcl_Cmb_GenkaNyuryokuKbn.Size = New System.Drawing.Size(96, 21)
        Me.Tcl_Cmb_GenkaNyuryokuKbn.TabIndex = 5
        '
        'Mrt_Genkaritsu 原価率
        '
        Me.Mrt_Genkaritsu.AutoDecimalSetting = False
        Me.Mrt_Genkaritsu.DataField = "原価率"
        Me.Mrt_Genkaritsu.DecimalPlaces = 5
        Me.Mrt_Genkaritsu.InterceptArrowKeys = False
        Me.Mrt_Genkaritsu.Location = New System.Drawing.Point(622, 0)
        Me.Mrt_Genkaritsu.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Mrt_Genkaritsu.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mrt_Genkaritsu.Name = "Mrt_Genkaritsu"
        Me.Mrt_Genkaritsu.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.Mrt_Genkaritsu.Size = New System.Drawing.Size(76, 21)
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_Genkaritsu.Style = CellStyle15
        Me.Mrt_Genkaritsu.TabIndex = 6
        Me.Mrt_Genkaritsu.ThousandsSeparator = True
        '
        'tmpTorihikijk
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 925

    End Sub
    Friend WithEvents Mrc_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrt_TorihikiJokenCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_TorihikiJokenNm As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents H_ShiireKbn As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_No As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_TorihikiJokenNm As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Sentaku As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_GenkaNyuryokuKbn As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Genkaritsu As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_GenkaCalKbn As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_TorihikiJokenCd As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Tcl_Cmb_GenkaCalKbn As Tcl_Cmb_GenkaSansyutsuKbn
    Friend WithEvents Tcl_Cmb_ShiireKbn As Tcl_Cmb_SirKbn
    Friend WithEvents Tcl_Cmb_GenkaNyuryokuKbn As Tcl_Cmb_GenkaInputKbn
    Friend WithEvents Mrt_Genkaritsu As Tcl_Txt_Numeric
End Class
