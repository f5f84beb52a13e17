Imports GrapeCity.Win.MultiRow
Imports OBDATEC.UserControll

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tplTanpin
    Inherits GrapeCity.Win.MultiRow.Template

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
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle140 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle141 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle142 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle143 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle144 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle145 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle146 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle147 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle148 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle149 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle150 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle151 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle152 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle153 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle154 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle155 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle156 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle157 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle158 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle159 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle160 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle161 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle162 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.H_Suryo = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Lbl_Row = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Gentanka = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Genka = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Baitanka = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Baika = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Sentaku = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.H_Kataban = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.H_ColdeSize = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.H_syohinmei = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.H_Jan = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.H_Irisu = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.Chb_Check = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Lbl_Kataban = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_ColorSize = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Syohinmei = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Jan = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Txt_MlcR_Baitanka = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Lbl_Irisu = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Txt_MlcR_GenkaK = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Txt_MlcR_BaikaK = New GrapeCity.Win.MultiRow.LabelCell()
        Me.txt_Row = New GrapeCity.Win.MultiRow.LabelCell()
        Me.入力状態区分 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Txt_MlcR_Suryo = New OBDATEC.UserControll.Tcl_Txt_Integer()
        Me.LabelCell1 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell2 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Txt_MlcR_Gentanka = New OBDATEC.UserControll.Tcl_Txt_Numeric()
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Chb_Check)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Kataban)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_ColorSize)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Syohinmei)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Jan)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.txt_Row)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_GenkaK)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_Baitanka)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_BaikaK)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Irisu)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.入力状態区分)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_Suryo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell1)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell2)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_MlcR_Gentanka)
        Me.Row.Height = 21
        '
        'ColumnHeaderSection1
        '
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Suryo)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Row)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Gentanka)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Genka)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Baitanka)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Baika)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Sentaku)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Kataban)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_ColdeSize)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_syohinmei)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Jan)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Irisu)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 37
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        '
        'H_Suryo
        '
        Me.H_Suryo.Location = New System.Drawing.Point(719, 0)
        Me.H_Suryo.Name = "H_Suryo"
        Me.H_Suryo.Size = New System.Drawing.Size(61, 37)
        CellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.Color.Blue
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Suryo.Style = CellStyle6
        Me.H_Suryo.TabIndex = 3
        Me.H_Suryo.TabStop = False
        Me.H_Suryo.Value = "納品提案数量"
        '
        'Lbl_Row
        '
        Me.Lbl_Row.Location = New System.Drawing.Point(780, 0)
        Me.Lbl_Row.Name = "Lbl_Row"
        Me.Lbl_Row.Size = New System.Drawing.Size(28, 37)
        CellStyle140.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_Row.Style = CellStyle140
        Me.Lbl_Row.TabIndex = 4
        Me.Lbl_Row.TabStop = False
        Me.Lbl_Row.Value = "行"
        '
        'H_Gentanka
        '
        Me.H_Gentanka.Location = New System.Drawing.Point(808, 0)
        Me.H_Gentanka.Name = "H_Gentanka"
        Me.H_Gentanka.Size = New System.Drawing.Size(59, 37)
        CellStyle141.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Gentanka.Style = CellStyle141
        Me.H_Gentanka.TabIndex = 5
        Me.H_Gentanka.TabStop = False
        Me.H_Gentanka.Value = "原単価"
        '
        'H_Genka
        '
        Me.H_Genka.Location = New System.Drawing.Point(867, 0)
        Me.H_Genka.Name = "H_Genka"
        Me.H_Genka.Size = New System.Drawing.Size(67, 37)
        CellStyle142.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Genka.Style = CellStyle142
        Me.H_Genka.TabIndex = 6
        Me.H_Genka.TabStop = False
        Me.H_Genka.Value = "原価金額"
        '
        'H_Baitanka
        '
        Me.H_Baitanka.Location = New System.Drawing.Point(934, 0)
        Me.H_Baitanka.Name = "H_Baitanka"
        Me.H_Baitanka.Size = New System.Drawing.Size(57, 37)
        CellStyle143.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Baitanka.Style = CellStyle143
        Me.H_Baitanka.TabIndex = 7
        Me.H_Baitanka.TabStop = False
        Me.H_Baitanka.Value = "売単価"
        '
        'H_Baika
        '
        Me.H_Baika.Location = New System.Drawing.Point(991, 0)
        Me.H_Baika.Name = "H_Baika"
        Me.H_Baika.Size = New System.Drawing.Size(72, 37)
        CellStyle144.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Baika.Style = CellStyle144
        Me.H_Baika.TabIndex = 8
        Me.H_Baika.TabStop = False
        Me.H_Baika.Value = "売価金額"
        '
        'H_Sentaku
        '
        Me.H_Sentaku.Location = New System.Drawing.Point(0, 0)
        Me.H_Sentaku.Name = "H_Sentaku"
        Me.H_Sentaku.Size = New System.Drawing.Size(47, 37)
        CellStyle145.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle145.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Sentaku.Style = CellStyle145
        Me.H_Sentaku.TabIndex = 10
        Me.H_Sentaku.TabStop = False
        CType(Me.H_Sentaku, GrapeCity.Win.MultiRow.HeaderCell).Value = "削除"
        '
        'H_Kataban
        '
        Me.H_Kataban.Location = New System.Drawing.Point(47, 0)
        Me.H_Kataban.Name = "H_Kataban"
        Me.H_Kataban.Size = New System.Drawing.Size(155, 37)
        CellStyle146.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Kataban.Style = CellStyle146
        Me.H_Kataban.TabIndex = 11
        Me.H_Kataban.TabStop = False
        CType(Me.H_Kataban, GrapeCity.Win.MultiRow.HeaderCell).Value = "型番"
        '
        'H_ColdeSize
        '
        Me.H_ColdeSize.Location = New System.Drawing.Point(202, 0)
        Me.H_ColdeSize.Name = "H_ColdeSize"
        Me.H_ColdeSize.Size = New System.Drawing.Size(151, 37)
        CellStyle147.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_ColdeSize.Style = CellStyle147
        Me.H_ColdeSize.TabIndex = 12
        Me.H_ColdeSize.TabStop = False
        CType(Me.H_ColdeSize, GrapeCity.Win.MultiRow.HeaderCell).Value = "カラー/サイズ"
        '
        'H_syohinmei
        '
        Me.H_syohinmei.Location = New System.Drawing.Point(353, 0)
        Me.H_syohinmei.Name = "H_syohinmei"
        Me.H_syohinmei.Size = New System.Drawing.Size(193, 37)
        CellStyle148.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_syohinmei.Style = CellStyle148
        Me.H_syohinmei.TabIndex = 13
        Me.H_syohinmei.TabStop = False
        CType(Me.H_syohinmei, GrapeCity.Win.MultiRow.HeaderCell).Value = "商品名"
        '
        'H_Jan
        '
        Me.H_Jan.Location = New System.Drawing.Point(546, 0)
        Me.H_Jan.Name = "H_Jan"
        Me.H_Jan.Size = New System.Drawing.Size(107, 37)
        CellStyle149.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Jan.Style = CellStyle149
        Me.H_Jan.TabIndex = 14
        Me.H_Jan.TabStop = False
        CType(Me.H_Jan, GrapeCity.Win.MultiRow.HeaderCell).Value = "ＪＡＮコード"
        '
        'H_Irisu
        '
        Me.H_Irisu.Location = New System.Drawing.Point(653, 0)
        Me.H_Irisu.Name = "H_Irisu"
        Me.H_Irisu.Size = New System.Drawing.Size(66, 37)
        CellStyle150.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Irisu.Style = CellStyle150
        Me.H_Irisu.TabIndex = 15
        Me.H_Irisu.TabStop = False
        CType(Me.H_Irisu, GrapeCity.Win.MultiRow.HeaderCell).Value = "入数"
        '
        'Chb_Check
        '
        Me.Chb_Check.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chb_Check.DataField = "選択"
        Me.Chb_Check.Enabled = False
        Me.Chb_Check.Location = New System.Drawing.Point(0, 0)
        Me.Chb_Check.Name = "Chb_Check"
        Me.Chb_Check.Size = New System.Drawing.Size(47, 21)
        Me.Chb_Check.Style = CellStyle151
        Me.Chb_Check.TabIndex = 0
        '
        'Lbl_Kataban
        '
        Me.Lbl_Kataban.DataField = "表示用_型番"
        Me.Lbl_Kataban.Location = New System.Drawing.Point(47, 0)
        Me.Lbl_Kataban.Name = "Lbl_Kataban"
        Me.Lbl_Kataban.Selectable = False
        Me.Lbl_Kataban.Size = New System.Drawing.Size(155, 21)
        CellStyle152.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle152.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Kataban.Style = CellStyle152
        Me.Lbl_Kataban.TabIndex = 1
        Me.Lbl_Kataban.TabStop = False
        '
        'Lbl_ColorSize
        '
        Me.Lbl_ColorSize.DataField = "カラーサイズ"
        Me.Lbl_ColorSize.Location = New System.Drawing.Point(202, 0)
        Me.Lbl_ColorSize.Name = "Lbl_ColorSize"
        Me.Lbl_ColorSize.Selectable = False
        Me.Lbl_ColorSize.Size = New System.Drawing.Size(151, 21)
        CellStyle153.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle153.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_ColorSize.Style = CellStyle153
        Me.Lbl_ColorSize.TabIndex = 2
        Me.Lbl_ColorSize.TabStop = False
        '
        'Lbl_Syohinmei
        '
        Me.Lbl_Syohinmei.DataField = "商品名称"
        Me.Lbl_Syohinmei.Location = New System.Drawing.Point(353, 0)
        Me.Lbl_Syohinmei.Name = "Lbl_Syohinmei"
        Me.Lbl_Syohinmei.Selectable = False
        Me.Lbl_Syohinmei.Size = New System.Drawing.Size(193, 21)
        CellStyle154.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle154.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Syohinmei.Style = CellStyle154
        Me.Lbl_Syohinmei.TabIndex = 3
        Me.Lbl_Syohinmei.TabStop = False
        '
        'Lbl_Jan
        '
        Me.Lbl_Jan.DataField = "ＪＡＮ"
        Me.Lbl_Jan.Location = New System.Drawing.Point(546, 0)
        Me.Lbl_Jan.Name = "Lbl_Jan"
        Me.Lbl_Jan.Selectable = False
        Me.Lbl_Jan.Size = New System.Drawing.Size(107, 21)
        CellStyle155.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle155.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Jan.Style = CellStyle155
        Me.Lbl_Jan.TabIndex = 4
        Me.Lbl_Jan.TabStop = False
        '
        'Txt_MlcR_Baitanka
        '
        Me.Txt_MlcR_Baitanka.DataField = "売単価"
        Me.Txt_MlcR_Baitanka.Location = New System.Drawing.Point(934, 0)
        Me.Txt_MlcR_Baitanka.Name = "Txt_MlcR_Baitanka"
        Me.Txt_MlcR_Baitanka.ReadOnly = True
        Me.Txt_MlcR_Baitanka.Selectable = False
        Me.Txt_MlcR_Baitanka.Size = New System.Drawing.Size(57, 21)
        CellStyle156.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle156.Format = "N0"
        CellStyle156.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_Baitanka.Style = CellStyle156
        Me.Txt_MlcR_Baitanka.TabIndex = 10
        Me.Txt_MlcR_Baitanka.TabStop = False
        '
        'Lbl_Irisu
        '
        Me.Lbl_Irisu.DataField = "発注単位入数"
        Me.Lbl_Irisu.Location = New System.Drawing.Point(653, 0)
        Me.Lbl_Irisu.Name = "Lbl_Irisu"
        Me.Lbl_Irisu.Selectable = False
        Me.Lbl_Irisu.Size = New System.Drawing.Size(66, 21)
        CellStyle157.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle157.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle157.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_Irisu.Style = CellStyle157
        Me.Lbl_Irisu.TabIndex = 5
        Me.Lbl_Irisu.TabStop = False
        '
        'Txt_MlcR_GenkaK
        '
        Me.Txt_MlcR_GenkaK.DataField = "原価金額"
        Me.Txt_MlcR_GenkaK.Location = New System.Drawing.Point(867, 0)
        Me.Txt_MlcR_GenkaK.Name = "Txt_MlcR_GenkaK"
        Me.Txt_MlcR_GenkaK.ReadOnly = False
        Me.Txt_MlcR_GenkaK.Selectable = False
        Me.Txt_MlcR_GenkaK.Size = New System.Drawing.Size(67, 21)
        CellStyle158.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle158.Format = "N0"
        CellStyle158.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_GenkaK.Style = CellStyle158
        Me.Txt_MlcR_GenkaK.TabIndex = 9
        Me.Txt_MlcR_GenkaK.TabStop = False
        '
        'Txt_MlcR_BaikaK
        '
        Me.Txt_MlcR_BaikaK.DataField = "売価金額"
        Me.Txt_MlcR_BaikaK.Location = New System.Drawing.Point(991, 0)
        Me.Txt_MlcR_BaikaK.Name = "Txt_MlcR_BaikaK"
        Me.Txt_MlcR_BaikaK.ReadOnly = False
        Me.Txt_MlcR_BaikaK.Selectable = False
        Me.Txt_MlcR_BaikaK.Size = New System.Drawing.Size(72, 21)
        CellStyle159.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle159.Format = "N0"
        CellStyle159.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_BaikaK.Style = CellStyle159
        Me.Txt_MlcR_BaikaK.TabIndex = 11
        Me.Txt_MlcR_BaikaK.TabStop = False
        '
        'txt_Row
        '
        Me.txt_Row.DataField = "行"
        Me.txt_Row.Location = New System.Drawing.Point(780, 0)
        Me.txt_Row.Name = "txt_Row"
        Me.txt_Row.Selectable = False
        Me.txt_Row.Size = New System.Drawing.Size(28, 21)
        CellStyle160.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle160.Format = ""
        CellStyle160.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle160.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.txt_Row.Style = CellStyle160
        Me.txt_Row.TabIndex = 7
        Me.txt_Row.TabStop = False
        '
        '入力状態区分
        '
        Me.入力状態区分.DataField = "入力状態区分"
        Me.入力状態区分.Location = New System.Drawing.Point(1063, 0)
        Me.入力状態区分.Name = "入力状態区分"
        Me.入力状態区分.Selectable = False
        Me.入力状態区分.TabIndex = 12
        Me.入力状態区分.TabStop = False
        Me.入力状態区分.Visible = False
        '
        'Txt_MlcR_Suryo
        '
        Me.Txt_MlcR_Suryo.AutoDecimalSetting = False
        Me.Txt_MlcR_Suryo.DataField = "納品提案数量"
        Me.Txt_MlcR_Suryo.InterceptArrowKeys = False
        Me.Txt_MlcR_Suryo.Location = New System.Drawing.Point(719, 0)
        Me.Txt_MlcR_Suryo.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.Txt_MlcR_Suryo.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Txt_MlcR_Suryo.Name = "Txt_MlcR_Suryo"
        Me.Txt_MlcR_Suryo.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.Txt_MlcR_Suryo.Size = New System.Drawing.Size(61, 21)
        CellStyle161.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_Suryo.Style = CellStyle161
        Me.Txt_MlcR_Suryo.TabIndex = 6
        Me.Txt_MlcR_Suryo.ThousandsSeparator = True
        '
        'LabelCell1
        '
        Me.LabelCell1.DataField = "百貨店商品コード"
        Me.LabelCell1.Location = New System.Drawing.Point(1143, 0)
        Me.LabelCell1.Name = "LabelCell1"
        Me.LabelCell1.Selectable = False
        Me.LabelCell1.TabIndex = 19
        Me.LabelCell1.TabStop = False
        '
        'LabelCell2
        '
        Me.LabelCell2.DataField = "取引条件コード"
        Me.LabelCell2.Location = New System.Drawing.Point(1223, 0)
        Me.LabelCell2.Name = "LabelCell2"
        Me.LabelCell2.Selectable = False
        Me.LabelCell2.TabIndex = 20
        Me.LabelCell2.TabStop = False
        '
        'Txt_MlcR_Gentanka
        '
        Me.Txt_MlcR_Gentanka.AutoDecimalSetting = False
        Me.Txt_MlcR_Gentanka.DataField = "原単価"
        Me.Txt_MlcR_Gentanka.DecimalPlaces = 2
        Me.Txt_MlcR_Gentanka.InterceptArrowKeys = False
        Me.Txt_MlcR_Gentanka.Location = New System.Drawing.Point(808, 0)
        Me.Txt_MlcR_Gentanka.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Txt_MlcR_Gentanka.Name = "Txt_MlcR_Gentanka"
        Me.Txt_MlcR_Gentanka.ReadOnly = True
        Me.Txt_MlcR_Gentanka.Selectable = False
        Me.Txt_MlcR_Gentanka.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.Txt_MlcR_Gentanka.Size = New System.Drawing.Size(59, 21)
        CellStyle162.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle162.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Txt_MlcR_Gentanka.Style = CellStyle162
        Me.Txt_MlcR_Gentanka.TabIndex = 8
        Me.Txt_MlcR_Gentanka.TabStop = False
        Me.Txt_MlcR_Gentanka.ThousandsSeparator = True
        '
        'tplTanpin
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 1063

    End Sub
    Private ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents H_Suryo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_Row As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Gentanka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Genka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Baitanka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Baika As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Sentaku As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents H_Kataban As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents H_ColdeSize As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents H_syohinmei As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents H_Jan As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents H_Irisu As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents Chb_Check As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Lbl_Kataban As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_ColorSize As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Syohinmei As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Jan As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_MlcR_Baitanka As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Lbl_Irisu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_MlcR_GenkaK As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_MlcR_BaikaK As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents txt_Row As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents 入力状態区分 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_MlcR_Suryo As OBDATEC.UserControll.Tcl_Txt_Integer
    Friend WithEvents LabelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell2 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_MlcR_Gentanka As OBDATEC.UserControll.Tcl_Txt_Numeric
End Class
