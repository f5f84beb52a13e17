<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpSalesInfo
    Inherits GrapeCity.Win.MultiRow.Template

    'Component は Component Designer で必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Component Designer で必要です。
    'Component Designer を使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Component Designer で必要です。
    '    Windows Form デザイナーを使って変更できます。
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
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Head_hincode = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Head_Syouhincode = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Head_SyouhinSub = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Head_Trjk = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell11 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell12 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell13 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell14 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell15 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell16 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell17 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell18 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell19 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell20 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.LabelCell1 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell5 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell3 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell4 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell2 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell6 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell7 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell8 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrt_HSyohinSub = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell10 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell11 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell12 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell13 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell14 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell15 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell16 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell17 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell18 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell19 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell20 = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Row.Cells.Add(Me.LabelCell1)
        Me.Row.Cells.Add(Me.LabelCell5)
        Me.Row.Cells.Add(Me.LabelCell3)
        Me.Row.Cells.Add(Me.LabelCell4)
        Me.Row.Cells.Add(Me.LabelCell2)
        Me.Row.Cells.Add(Me.LabelCell6)
        Me.Row.Cells.Add(Me.LabelCell7)
        Me.Row.Cells.Add(Me.LabelCell8)
        Me.Row.Cells.Add(Me.Mrt_HSyohinSub)
        Me.Row.Cells.Add(Me.LabelCell10)
        Me.Row.Cells.Add(Me.LabelCell11)
        Me.Row.Cells.Add(Me.LabelCell12)
        Me.Row.Cells.Add(Me.LabelCell13)
        Me.Row.Cells.Add(Me.LabelCell14)
        Me.Row.Cells.Add(Me.LabelCell15)
        Me.Row.Cells.Add(Me.LabelCell16)
        Me.Row.Cells.Add(Me.LabelCell17)
        Me.Row.Cells.Add(Me.LabelCell18)
        Me.Row.Cells.Add(Me.LabelCell19)
        Me.Row.Cells.Add(Me.LabelCell20)
        Me.Row.Cells.Add(Me.LabelCell)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell3)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell4)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell5)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell6)
        Me.columnHeaderSection1.Cells.Add(Me.Head_hincode)
        Me.columnHeaderSection1.Cells.Add(Me.Head_Syouhincode)
        Me.columnHeaderSection1.Cells.Add(Me.Head_SyouhinSub)
        Me.columnHeaderSection1.Cells.Add(Me.Head_Trjk)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell11)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell12)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell13)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell14)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell15)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell16)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell17)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell18)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell19)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell20)
        Me.columnHeaderSection1.Height = 42
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'HeaderCell1
        '
        Me.HeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.ReadOnly = False
        Me.HeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell1.Size = New System.Drawing.Size(106, 42)
        CellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell1.Style = CellStyle1
        Me.HeaderCell1.TabIndex = 101
        Me.HeaderCell1.Value = "店舗"
        '
        'HeaderCell2
        '
        Me.HeaderCell2.Location = New System.Drawing.Point(106, 0)
        Me.HeaderCell2.Name = "HeaderCell2"
        Me.HeaderCell2.ReadOnly = False
        Me.HeaderCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell2.Size = New System.Drawing.Size(45, 42)
        CellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell2.Style = CellStyle2
        Me.HeaderCell2.TabIndex = 102
        Me.HeaderCell2.Value = "売上日"
        '
        'HeaderCell3
        '
        Me.HeaderCell3.Location = New System.Drawing.Point(151, 0)
        Me.HeaderCell3.Name = "HeaderCell3"
        Me.HeaderCell3.ReadOnly = False
        Me.HeaderCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell3.Size = New System.Drawing.Size(59, 42)
        CellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell3.Style = CellStyle3
        Me.HeaderCell3.TabIndex = 103
        Me.HeaderCell3.Value = "販売時刻"
        '
        'HeaderCell4
        '
        Me.HeaderCell4.Location = New System.Drawing.Point(210, 0)
        Me.HeaderCell4.Name = "HeaderCell4"
        Me.HeaderCell4.ReadOnly = False
        Me.HeaderCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell4.Size = New System.Drawing.Size(190, 42)
        CellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell4.Style = CellStyle4
        Me.HeaderCell4.TabIndex = 104
        Me.HeaderCell4.Value = "型番/カラー/サイズ"
        '
        'HeaderCell5
        '
        Me.HeaderCell5.Location = New System.Drawing.Point(400, 0)
        Me.HeaderCell5.Name = "HeaderCell5"
        Me.HeaderCell5.ReadOnly = False
        Me.HeaderCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell5.Size = New System.Drawing.Size(99, 42)
        CellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell5.Style = CellStyle5
        Me.HeaderCell5.TabIndex = 105
        Me.HeaderCell5.Value = "JAN"
        '
        'HeaderCell6
        '
        Me.HeaderCell6.Location = New System.Drawing.Point(499, 0)
        Me.HeaderCell6.Name = "HeaderCell6"
        Me.HeaderCell6.ReadOnly = False
        Me.HeaderCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell6.Size = New System.Drawing.Size(112, 42)
        CellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell6.Style = CellStyle6
        Me.HeaderCell6.TabIndex = 106
        Me.HeaderCell6.Value = "商品名称"
        '
        'Head_hincode
        '
        Me.Head_hincode.Location = New System.Drawing.Point(611, 0)
        Me.Head_hincode.Name = "Head_hincode"
        Me.Head_hincode.ReadOnly = False
        Me.Head_hincode.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.Head_hincode.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Head_hincode.Size = New System.Drawing.Size(70, 42)
        CellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_hincode.Style = CellStyle7
        Me.Head_hincode.TabIndex = 107
        '
        'Head_Syouhincode
        '
        Me.Head_Syouhincode.Location = New System.Drawing.Point(681, 0)
        Me.Head_Syouhincode.Name = "Head_Syouhincode"
        Me.Head_Syouhincode.ReadOnly = False
        Me.Head_Syouhincode.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.Head_Syouhincode.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Head_Syouhincode.Size = New System.Drawing.Size(70, 42)
        CellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_Syouhincode.Style = CellStyle8
        Me.Head_Syouhincode.TabIndex = 108
        '
        'Head_SyouhinSub
        '
        Me.Head_SyouhinSub.Location = New System.Drawing.Point(751, 0)
        Me.Head_SyouhinSub.Name = "Head_SyouhinSub"
        Me.Head_SyouhinSub.ReadOnly = False
        Me.Head_SyouhinSub.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.Head_SyouhinSub.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Head_SyouhinSub.Size = New System.Drawing.Size(70, 42)
        CellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_SyouhinSub.Style = CellStyle9
        Me.Head_SyouhinSub.TabIndex = 109
        '
        'Head_Trjk
        '
        Me.Head_Trjk.Location = New System.Drawing.Point(821, 0)
        Me.Head_Trjk.Name = "Head_Trjk"
        Me.Head_Trjk.ReadOnly = False
        Me.Head_Trjk.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.Head_Trjk.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Head_Trjk.Size = New System.Drawing.Size(64, 42)
        CellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_Trjk.Style = CellStyle10
        Me.Head_Trjk.TabIndex = 110
        '
        'HeaderCell11
        '
        Me.HeaderCell11.Location = New System.Drawing.Point(885, 0)
        Me.HeaderCell11.Name = "HeaderCell11"
        Me.HeaderCell11.ReadOnly = False
        Me.HeaderCell11.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell11.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell11.Size = New System.Drawing.Size(41, 42)
        CellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell11.Style = CellStyle11
        Me.HeaderCell11.TabIndex = 111
        Me.HeaderCell11.Value = "取引区分"
        '
        'HeaderCell12
        '
        Me.HeaderCell12.Location = New System.Drawing.Point(926, 0)
        Me.HeaderCell12.Name = "HeaderCell12"
        Me.HeaderCell12.ReadOnly = False
        Me.HeaderCell12.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell12.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell12.Size = New System.Drawing.Size(82, 42)
        CellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell12.Style = CellStyle12
        Me.HeaderCell12.TabIndex = 112
        Me.HeaderCell12.Value = "実売単価税抜"
        '
        'HeaderCell13
        '
        Me.HeaderCell13.Location = New System.Drawing.Point(1090, 0)
        Me.HeaderCell13.Name = "HeaderCell13"
        Me.HeaderCell13.ReadOnly = False
        Me.HeaderCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell13.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell13.Size = New System.Drawing.Size(82, 42)
        CellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell13.Style = CellStyle13
        Me.HeaderCell13.TabIndex = 113
        Me.HeaderCell13.Value = "売上数量"
        '
        'HeaderCell14
        '
        Me.HeaderCell14.Location = New System.Drawing.Point(1172, 0)
        Me.HeaderCell14.Name = "HeaderCell14"
        Me.HeaderCell14.ReadOnly = False
        Me.HeaderCell14.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell14.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell14.Size = New System.Drawing.Size(82, 42)
        CellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell14.Style = CellStyle14
        Me.HeaderCell14.TabIndex = 114
        Me.HeaderCell14.Value = "実売金額税抜"
        '
        'HeaderCell15
        '
        Me.HeaderCell15.Location = New System.Drawing.Point(1336, 0)
        Me.HeaderCell15.Name = "HeaderCell15"
        Me.HeaderCell15.ReadOnly = False
        Me.HeaderCell15.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell15.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell15.Size = New System.Drawing.Size(77, 42)
        CellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell15.Style = CellStyle15
        Me.HeaderCell15.TabIndex = 115
        Me.HeaderCell15.Value = "値引額"
        '
        'HeaderCell16
        '
        Me.HeaderCell16.Location = New System.Drawing.Point(1413, 0)
        Me.HeaderCell16.Name = "HeaderCell16"
        Me.HeaderCell16.ReadOnly = False
        Me.HeaderCell16.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell16.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell16.Size = New System.Drawing.Size(77, 42)
        CellStyle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell16.Style = CellStyle16
        Me.HeaderCell16.TabIndex = 116
        Me.HeaderCell16.Value = "割引額"
        '
        'HeaderCell17
        '
        Me.HeaderCell17.Location = New System.Drawing.Point(1490, 0)
        Me.HeaderCell17.Name = "HeaderCell17"
        Me.HeaderCell17.ReadOnly = False
        Me.HeaderCell17.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell17.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell17.Size = New System.Drawing.Size(72, 42)
        CellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell17.Style = CellStyle17
        Me.HeaderCell17.TabIndex = 117
        Me.HeaderCell17.Value = "POS番号"
        '
        'HeaderCell18
        '
        Me.HeaderCell18.Location = New System.Drawing.Point(1562, 0)
        Me.HeaderCell18.Name = "HeaderCell18"
        Me.HeaderCell18.ReadOnly = False
        Me.HeaderCell18.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell18.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell18.Size = New System.Drawing.Size(75, 42)
        CellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell18.Style = CellStyle18
        Me.HeaderCell18.TabIndex = 118
        Me.HeaderCell18.Value = "POSレシート番号"
        '
        'HeaderCell19
        '
        Me.HeaderCell19.Location = New System.Drawing.Point(1008, 0)
        Me.HeaderCell19.Name = "HeaderCell19"
        Me.HeaderCell19.ReadOnly = False
        Me.HeaderCell19.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell19.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell19.Size = New System.Drawing.Size(82, 42)
        CellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell19.Style = CellStyle19
        Me.HeaderCell19.TabIndex = 119
        Me.HeaderCell19.Value = "実売単価税込"
        '
        'HeaderCell20
        '
        Me.HeaderCell20.Location = New System.Drawing.Point(1254, 0)
        Me.HeaderCell20.Name = "HeaderCell20"
        Me.HeaderCell20.ReadOnly = False
        Me.HeaderCell20.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.HeaderCell20.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell20.Size = New System.Drawing.Size(82, 42)
        CellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell20.Style = CellStyle20
        Me.HeaderCell20.TabIndex = 120
        Me.HeaderCell20.Value = "実売金額税込"
        '
        'LabelCell1
        '
        Me.LabelCell1.DataField = "百貨店店舗略称名"
        Me.LabelCell1.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell1.Location = New System.Drawing.Point(40, 0)
        Me.LabelCell1.Name = "LabelCell1"
        Me.LabelCell1.ReadOnly = False
        Me.LabelCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell1.Selectable = False
        Me.LabelCell1.Size = New System.Drawing.Size(66, 21)
        CellStyle21.BackColor = System.Drawing.Color.White
        CellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle21.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.LabelCell1.Style = CellStyle21
        Me.LabelCell1.TabIndex = 0
        Me.LabelCell1.TabStop = False
        '
        'LabelCell5
        '
        Me.LabelCell5.DataField = "商品コード_ＧＴＩＮ"
        Me.LabelCell5.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell5.Location = New System.Drawing.Point(400, 0)
        Me.LabelCell5.Name = "LabelCell5"
        Me.LabelCell5.ReadOnly = False
        Me.LabelCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell5.Selectable = False
        Me.LabelCell5.Size = New System.Drawing.Size(99, 21)
        CellStyle22.BackColor = System.Drawing.Color.White
        CellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell5.Style = CellStyle22
        Me.LabelCell5.TabIndex = 1
        Me.LabelCell5.TabStop = False
        '
        'LabelCell3
        '
        Me.LabelCell3.DataField = "販売時刻_表示用"
        Me.LabelCell3.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell3.Location = New System.Drawing.Point(151, 0)
        Me.LabelCell3.Name = "LabelCell3"
        Me.LabelCell3.ReadOnly = False
        Me.LabelCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell3.Selectable = False
        Me.LabelCell3.Size = New System.Drawing.Size(59, 21)
        CellStyle23.BackColor = System.Drawing.Color.White
        CellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle23.Format = "t"
        CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell3.Style = CellStyle23
        Me.LabelCell3.TabIndex = 2
        Me.LabelCell3.TabStop = False
        '
        'LabelCell4
        '
        Me.LabelCell4.DataField = "型番他"
        Me.LabelCell4.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell4.Location = New System.Drawing.Point(210, 0)
        Me.LabelCell4.Name = "LabelCell4"
        Me.LabelCell4.ReadOnly = False
        Me.LabelCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell4.Selectable = False
        Me.LabelCell4.Size = New System.Drawing.Size(190, 21)
        CellStyle24.BackColor = System.Drawing.Color.White
        CellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle24.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell4.Style = CellStyle24
        Me.LabelCell4.TabIndex = 3
        Me.LabelCell4.TabStop = False
        '
        'LabelCell2
        '
        Me.LabelCell2.DataField = "売上日"
        Me.LabelCell2.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell2.Location = New System.Drawing.Point(106, 0)
        Me.LabelCell2.Name = "LabelCell2"
        Me.LabelCell2.ReadOnly = False
        Me.LabelCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell2.Selectable = False
        Me.LabelCell2.Size = New System.Drawing.Size(45, 21)
        CellStyle25.BackColor = System.Drawing.Color.White
        CellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle25.Format = "MM/dd"
        CellStyle25.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell2.Style = CellStyle25
        Me.LabelCell2.TabIndex = 4
        Me.LabelCell2.TabStop = False
        '
        'LabelCell6
        '
        Me.LabelCell6.DataField = "商品名称"
        Me.LabelCell6.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell6.Location = New System.Drawing.Point(499, 0)
        Me.LabelCell6.Name = "LabelCell6"
        Me.LabelCell6.ReadOnly = False
        Me.LabelCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell6.Selectable = False
        Me.LabelCell6.Size = New System.Drawing.Size(112, 21)
        CellStyle26.BackColor = System.Drawing.Color.White
        CellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle26.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.LabelCell6.Style = CellStyle26
        Me.LabelCell6.TabIndex = 5
        Me.LabelCell6.TabStop = False
        '
        'LabelCell7
        '
        Me.LabelCell7.DataField = "品別番号"
        Me.LabelCell7.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell7.Location = New System.Drawing.Point(611, 0)
        Me.LabelCell7.Name = "LabelCell7"
        Me.LabelCell7.ReadOnly = False
        Me.LabelCell7.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell7.Selectable = False
        Me.LabelCell7.Size = New System.Drawing.Size(70, 21)
        CellStyle27.BackColor = System.Drawing.Color.White
        CellStyle27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle27.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell7.Style = CellStyle27
        Me.LabelCell7.TabIndex = 6
        Me.LabelCell7.TabStop = False
        '
        'LabelCell8
        '
        Me.LabelCell8.DataField = "百貨店商品コード"
        Me.LabelCell8.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell8.Location = New System.Drawing.Point(681, 0)
        Me.LabelCell8.Name = "LabelCell8"
        Me.LabelCell8.ReadOnly = False
        Me.LabelCell8.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell8.Selectable = False
        Me.LabelCell8.Size = New System.Drawing.Size(70, 21)
        CellStyle28.BackColor = System.Drawing.Color.White
        CellStyle28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle28.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle28.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell8.Style = CellStyle28
        Me.LabelCell8.TabIndex = 7
        Me.LabelCell8.TabStop = False
        '
        'Mrt_HSyohinSub
        '
        Me.Mrt_HSyohinSub.DataField = "百貨店商品補助コード"
        Me.Mrt_HSyohinSub.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.Mrt_HSyohinSub.Location = New System.Drawing.Point(751, 0)
        Me.Mrt_HSyohinSub.Name = "Mrt_HSyohinSub"
        Me.Mrt_HSyohinSub.ReadOnly = False
        Me.Mrt_HSyohinSub.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.Mrt_HSyohinSub.Selectable = False
        Me.Mrt_HSyohinSub.Size = New System.Drawing.Size(70, 21)
        CellStyle29.BackColor = System.Drawing.Color.White
        CellStyle29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle29.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_HSyohinSub.Style = CellStyle29
        Me.Mrt_HSyohinSub.TabIndex = 8
        Me.Mrt_HSyohinSub.TabStop = False
        '
        'LabelCell10
        '
        Me.LabelCell10.DataField = "取引条件コード"
        Me.LabelCell10.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell10.Location = New System.Drawing.Point(821, 0)
        Me.LabelCell10.Name = "LabelCell10"
        Me.LabelCell10.ReadOnly = False
        Me.LabelCell10.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell10.Selectable = False
        Me.LabelCell10.Size = New System.Drawing.Size(64, 21)
        CellStyle30.BackColor = System.Drawing.Color.White
        CellStyle30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle30.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle30.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell10.Style = CellStyle30
        Me.LabelCell10.TabIndex = 9
        Me.LabelCell10.TabStop = False
        '
        'LabelCell11
        '
        Me.LabelCell11.DataField = "取引区分_表示用"
        Me.LabelCell11.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell11.Location = New System.Drawing.Point(885, 0)
        Me.LabelCell11.Name = "LabelCell11"
        Me.LabelCell11.ReadOnly = False
        Me.LabelCell11.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell11.Selectable = False
        Me.LabelCell11.Size = New System.Drawing.Size(41, 21)
        CellStyle31.BackColor = System.Drawing.Color.White
        CellStyle31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle31.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle31.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell11.Style = CellStyle31
        Me.LabelCell11.TabIndex = 10
        Me.LabelCell11.TabStop = False
        '
        'LabelCell12
        '
        Me.LabelCell12.DataField = "実売単価税抜_表示用"
        Me.LabelCell12.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell12.Location = New System.Drawing.Point(926, 0)
        Me.LabelCell12.Name = "LabelCell12"
        Me.LabelCell12.ReadOnly = False
        Me.LabelCell12.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell12.Selectable = False
        Me.LabelCell12.Size = New System.Drawing.Size(82, 21)
        CellStyle32.BackColor = System.Drawing.Color.White
        CellStyle32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle32.Format = "N0"
        CellStyle32.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle32.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell12.Style = CellStyle32
        Me.LabelCell12.TabIndex = 11
        Me.LabelCell12.TabStop = False
        '
        'LabelCell13
        '
        Me.LabelCell13.DataField = "実売単価税込_表示用"
        Me.LabelCell13.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell13.Location = New System.Drawing.Point(1008, 0)
        Me.LabelCell13.Name = "LabelCell13"
        Me.LabelCell13.ReadOnly = False
        Me.LabelCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell13.Selectable = False
        Me.LabelCell13.Size = New System.Drawing.Size(82, 21)
        CellStyle33.BackColor = System.Drawing.Color.White
        CellStyle33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle33.Format = "N0"
        CellStyle33.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle33.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell13.Style = CellStyle33
        Me.LabelCell13.TabIndex = 12
        Me.LabelCell13.TabStop = False
        '
        'LabelCell14
        '
        Me.LabelCell14.DataField = "売上数量_表示用"
        Me.LabelCell14.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell14.Location = New System.Drawing.Point(1090, 0)
        Me.LabelCell14.Name = "LabelCell14"
        Me.LabelCell14.ReadOnly = False
        Me.LabelCell14.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell14.Selectable = False
        Me.LabelCell14.Size = New System.Drawing.Size(82, 21)
        CellStyle34.BackColor = System.Drawing.Color.White
        CellStyle34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle34.Format = "N0"
        CellStyle34.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle34.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell14.Style = CellStyle34
        Me.LabelCell14.TabIndex = 13
        Me.LabelCell14.TabStop = False
        '
        'LabelCell15
        '
        Me.LabelCell15.DataField = "実売金額税抜_表示用"
        Me.LabelCell15.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell15.Location = New System.Drawing.Point(1172, 0)
        Me.LabelCell15.Name = "LabelCell15"
        Me.LabelCell15.ReadOnly = False
        Me.LabelCell15.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell15.Selectable = False
        Me.LabelCell15.Size = New System.Drawing.Size(82, 21)
        CellStyle35.BackColor = System.Drawing.Color.White
        CellStyle35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle35.Format = "N0"
        CellStyle35.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle35.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell15.Style = CellStyle35
        Me.LabelCell15.TabIndex = 14
        Me.LabelCell15.TabStop = False
        '
        'LabelCell16
        '
        Me.LabelCell16.DataField = "実売金額税込_表示用"
        Me.LabelCell16.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell16.Location = New System.Drawing.Point(1254, 0)
        Me.LabelCell16.Name = "LabelCell16"
        Me.LabelCell16.ReadOnly = False
        Me.LabelCell16.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell16.Selectable = False
        Me.LabelCell16.Size = New System.Drawing.Size(82, 21)
        CellStyle36.BackColor = System.Drawing.Color.White
        CellStyle36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle36.Format = "N0"
        CellStyle36.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell16.Style = CellStyle36
        Me.LabelCell16.TabIndex = 15
        Me.LabelCell16.TabStop = False
        '
        'LabelCell17
        '
        Me.LabelCell17.DataField = "値引額_表示用"
        Me.LabelCell17.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell17.Location = New System.Drawing.Point(1336, 0)
        Me.LabelCell17.Name = "LabelCell17"
        Me.LabelCell17.ReadOnly = False
        Me.LabelCell17.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell17.Selectable = False
        Me.LabelCell17.Size = New System.Drawing.Size(77, 21)
        CellStyle37.BackColor = System.Drawing.Color.White
        CellStyle37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle37.Format = "N0"
        CellStyle37.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell17.Style = CellStyle37
        Me.LabelCell17.TabIndex = 16
        Me.LabelCell17.TabStop = False
        '
        'LabelCell18
        '
        Me.LabelCell18.DataField = "割引額_表示用"
        Me.LabelCell18.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell18.Location = New System.Drawing.Point(1413, 0)
        Me.LabelCell18.Name = "LabelCell18"
        Me.LabelCell18.ReadOnly = False
        Me.LabelCell18.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell18.Selectable = False
        Me.LabelCell18.Size = New System.Drawing.Size(77, 21)
        CellStyle38.BackColor = System.Drawing.Color.White
        CellStyle38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle38.Format = "N0"
        CellStyle38.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell18.Style = CellStyle38
        Me.LabelCell18.TabIndex = 17
        Me.LabelCell18.TabStop = False
        '
        'LabelCell19
        '
        Me.LabelCell19.DataField = "POS番号"
        Me.LabelCell19.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell19.Location = New System.Drawing.Point(1490, 0)
        Me.LabelCell19.Name = "LabelCell19"
        Me.LabelCell19.ReadOnly = False
        Me.LabelCell19.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell19.Selectable = False
        Me.LabelCell19.Size = New System.Drawing.Size(72, 21)
        CellStyle39.BackColor = System.Drawing.Color.White
        CellStyle39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle39.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle39.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell19.Style = CellStyle39
        Me.LabelCell19.TabIndex = 18
        Me.LabelCell19.TabStop = False
        '
        'LabelCell20
        '
        Me.LabelCell20.DataField = "POSレシート番号"
        Me.LabelCell20.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell20.Location = New System.Drawing.Point(1562, 0)
        Me.LabelCell20.Name = "LabelCell20"
        Me.LabelCell20.ReadOnly = False
        Me.LabelCell20.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell20.Selectable = False
        Me.LabelCell20.Size = New System.Drawing.Size(75, 21)
        CellStyle40.BackColor = System.Drawing.Color.White
        CellStyle40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle40.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle40.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell20.Style = CellStyle40
        Me.LabelCell20.TabIndex = 19
        Me.LabelCell20.TabStop = False
        '
        'LabelCell
        '
        Me.LabelCell.DataField = "百貨店店舗コード"
        Me.LabelCell.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.Subsequent
        Me.LabelCell.Location = New System.Drawing.Point(0, 0)
        Me.LabelCell.Name = "LabelCell"
        Me.LabelCell.ReadOnly = False
        Me.LabelCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.HorizontalVertical
        Me.LabelCell.Selectable = False
        Me.LabelCell.Size = New System.Drawing.Size(40, 21)
        CellStyle41.BackColor = System.Drawing.Color.White
        CellStyle41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle41.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle41.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell.Style = CellStyle41
        Me.LabelCell.TabIndex = 20
        Me.LabelCell.TabStop = False
        '
        'tmpSalesInfo
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 1637

    End Sub
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell5 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell3 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell4 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell2 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents HeaderCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_hincode As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_Syouhincode As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_SyouhinSub As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_Trjk As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell11 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell12 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell13 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell14 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell15 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell16 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell17 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell18 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell6 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell7 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell8 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrt_HSyohinSub As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell10 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell11 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell12 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell13 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell14 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell15 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell16 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell17 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell18 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell19 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents HeaderCell19 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell20 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell20 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell As GrapeCity.Win.MultiRow.LabelCell

End Class
