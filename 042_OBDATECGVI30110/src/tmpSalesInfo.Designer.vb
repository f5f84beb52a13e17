Imports GrapeCity.Win.MultiRow

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmpSalesInfo
    Inherits GrapeCity.Win.MultiRow.Template

    'テンプレートは dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーで変更する場合があります。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim cellStyle51 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle52 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle53 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle54 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle55 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle56 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle57 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle58 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle59 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle60 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle61 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle62 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle63 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle64 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle65 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle66 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle67 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle68 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle69 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle70 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle71 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle72 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle73 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle74 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle75 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle76 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle77 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle78 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle79 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle80 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim cellStyle81 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell5 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell6 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Head_hincode = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Head_Syouhincode = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Head_SyouhinSub = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Head_Trjk = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell12 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell13 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell14 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell15 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell19 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.HeaderCell20 = New GrapeCity.Win.MultiRow.HeaderCell
        Me.LabelCell4 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell7 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell8 = New GrapeCity.Win.MultiRow.LabelCell
        Me.Mrt_HSyohinSub = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell10 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell12 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell13 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell14 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell15 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell16 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell17 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell1 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell3 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell2 = New GrapeCity.Win.MultiRow.LabelCell
        Me.LabelCell6 = New GrapeCity.Win.MultiRow.LabelCell
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell4)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell7)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell8)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_HSyohinSub)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell10)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell12)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell13)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell14)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell15)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell16)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell17)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell3)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell2)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LabelCell6)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell1)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell2)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell4)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell5)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell6)
        Me.columnHeaderSection1.Cells.Add(Me.Head_hincode)
        Me.columnHeaderSection1.Cells.Add(Me.Head_Syouhincode)
        Me.columnHeaderSection1.Cells.Add(Me.Head_SyouhinSub)
        Me.columnHeaderSection1.Cells.Add(Me.Head_Trjk)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell12)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell13)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell14)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell15)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell19)
        Me.columnHeaderSection1.Cells.Add(Me.HeaderCell20)
        Me.columnHeaderSection1.Height = 42
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'HeaderCell1
        '
        Me.HeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell1.Size = New System.Drawing.Size(106, 42)
        cellStyle51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle51.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell1.Style = cellStyle51
        Me.HeaderCell1.TabIndex = 101
        Me.HeaderCell1.Value = "店舗"
        '
        'HeaderCell2
        '
        Me.HeaderCell2.Location = New System.Drawing.Point(106, 0)
        Me.HeaderCell2.Name = "HeaderCell2"
        Me.HeaderCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell2.Size = New System.Drawing.Size(45, 42)
        cellStyle52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle52.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell2.Style = cellStyle52
        Me.HeaderCell2.TabIndex = 102
        Me.HeaderCell2.Value = "売上日"
        '
        'HeaderCell4
        '
        Me.HeaderCell4.Location = New System.Drawing.Point(151, 0)
        Me.HeaderCell4.Name = "HeaderCell4"
        Me.HeaderCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell4.Size = New System.Drawing.Size(190, 42)
        cellStyle53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle53.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell4.Style = cellStyle53
        Me.HeaderCell4.TabIndex = 104
        Me.HeaderCell4.Value = "型番/カラー/サイズ"
        '
        'HeaderCell5
        '
        Me.HeaderCell5.Location = New System.Drawing.Point(341, 0)
        Me.HeaderCell5.Name = "HeaderCell5"
        Me.HeaderCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell5.Size = New System.Drawing.Size(99, 42)
        cellStyle54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle54.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell5.Style = cellStyle54
        Me.HeaderCell5.TabIndex = 105
        Me.HeaderCell5.Value = "JAN"
        '
        'HeaderCell6
        '
        Me.HeaderCell6.Location = New System.Drawing.Point(440, 0)
        Me.HeaderCell6.Name = "HeaderCell6"
        Me.HeaderCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell6.Size = New System.Drawing.Size(112, 42)
        cellStyle55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle55.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell6.Style = cellStyle55
        Me.HeaderCell6.TabIndex = 106
        Me.HeaderCell6.Value = "商品名称"
        '
        'Head_hincode
        '
        Me.Head_hincode.Location = New System.Drawing.Point(552, 0)
        Me.Head_hincode.Name = "Head_hincode"
        Me.Head_hincode.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Head_hincode.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Head_hincode.Size = New System.Drawing.Size(82, 42)
        cellStyle56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle56.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_hincode.Style = cellStyle56
        Me.Head_hincode.TabIndex = 107
        '
        'Head_Syouhincode
        '
        Me.Head_Syouhincode.Location = New System.Drawing.Point(634, 0)
        Me.Head_Syouhincode.Name = "Head_Syouhincode"
        Me.Head_Syouhincode.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Head_Syouhincode.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Head_Syouhincode.Size = New System.Drawing.Size(70, 42)
        cellStyle57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle57.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_Syouhincode.Style = cellStyle57
        Me.Head_Syouhincode.TabIndex = 108
        '
        'Head_SyouhinSub
        '
        Me.Head_SyouhinSub.Location = New System.Drawing.Point(704, 0)
        Me.Head_SyouhinSub.Name = "Head_SyouhinSub"
        Me.Head_SyouhinSub.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Head_SyouhinSub.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Head_SyouhinSub.Size = New System.Drawing.Size(70, 42)
        cellStyle58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle58.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_SyouhinSub.Style = cellStyle58
        Me.Head_SyouhinSub.TabIndex = 109
        '
        'Head_Trjk
        '
        Me.Head_Trjk.Location = New System.Drawing.Point(774, 0)
        Me.Head_Trjk.Name = "Head_Trjk"
        Me.Head_Trjk.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Head_Trjk.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.Head_Trjk.Size = New System.Drawing.Size(64, 42)
        cellStyle59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle59.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Head_Trjk.Style = cellStyle59
        Me.Head_Trjk.TabIndex = 110
        '
        'HeaderCell12
        '
        Me.HeaderCell12.Location = New System.Drawing.Point(838, 0)
        Me.HeaderCell12.Name = "HeaderCell12"
        Me.HeaderCell12.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell12.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell12.Size = New System.Drawing.Size(82, 42)
        cellStyle60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle60.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell12.Style = cellStyle60
        Me.HeaderCell12.TabIndex = 112
        Me.HeaderCell12.Value = "実売単価税抜"
        '
        'HeaderCell13
        '
        Me.HeaderCell13.Location = New System.Drawing.Point(1002, 0)
        Me.HeaderCell13.Name = "HeaderCell13"
        Me.HeaderCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell13.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell13.Size = New System.Drawing.Size(82, 42)
        cellStyle61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle61.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell13.Style = cellStyle61
        Me.HeaderCell13.TabIndex = 113
        Me.HeaderCell13.Value = "売上数量"
        '
        'HeaderCell14
        '
        Me.HeaderCell14.Location = New System.Drawing.Point(1084, 0)
        Me.HeaderCell14.Name = "HeaderCell14"
        Me.HeaderCell14.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell14.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell14.Size = New System.Drawing.Size(82, 42)
        cellStyle62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle62.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell14.Style = cellStyle62
        Me.HeaderCell14.TabIndex = 114
        Me.HeaderCell14.Value = "実売金額税抜"
        '
        'HeaderCell15
        '
        Me.HeaderCell15.Location = New System.Drawing.Point(1248, 0)
        Me.HeaderCell15.Name = "HeaderCell15"
        Me.HeaderCell15.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell15.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell15.Size = New System.Drawing.Size(82, 42)
        cellStyle63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle63.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell15.Style = cellStyle63
        Me.HeaderCell15.TabIndex = 115
        Me.HeaderCell15.Value = "値引額"
        '
        'HeaderCell19
        '
        Me.HeaderCell19.Location = New System.Drawing.Point(920, 0)
        Me.HeaderCell19.Name = "HeaderCell19"
        Me.HeaderCell19.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell19.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell19.Size = New System.Drawing.Size(82, 42)
        cellStyle64.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle64.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell19.Style = cellStyle64
        Me.HeaderCell19.TabIndex = 119
        Me.HeaderCell19.Value = "実売単価税込"
        '
        'HeaderCell20
        '
        Me.HeaderCell20.Location = New System.Drawing.Point(1166, 0)
        Me.HeaderCell20.Name = "HeaderCell20"
        Me.HeaderCell20.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.HeaderCell20.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.HeaderCell20.Size = New System.Drawing.Size(82, 42)
        cellStyle65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle65.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell20.Style = cellStyle65
        Me.HeaderCell20.TabIndex = 120
        Me.HeaderCell20.Value = "実売金額税込"
        '
        'LabelCell4
        '
        Me.LabelCell4.DataField = "型番他"
        Me.LabelCell4.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell4.Location = New System.Drawing.Point(151, 0)
        Me.LabelCell4.Name = "LabelCell4"
        Me.LabelCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell4.Selectable = False
        Me.LabelCell4.Size = New System.Drawing.Size(190, 21)
        cellStyle66.BackColor = System.Drawing.Color.White
        cellStyle66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle66.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle66.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell4.Style = cellStyle66
        Me.LabelCell4.TabIndex = 2
        '
        'LabelCell7
        '
        Me.LabelCell7.DataField = "品別番号"
        Me.LabelCell7.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell7.Location = New System.Drawing.Point(552, 0)
        Me.LabelCell7.Name = "LabelCell7"
        Me.LabelCell7.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell7.Selectable = False
        Me.LabelCell7.Size = New System.Drawing.Size(82, 21)
        cellStyle67.BackColor = System.Drawing.Color.White
        cellStyle67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle67.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle67.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell7.Style = cellStyle67
        Me.LabelCell7.TabIndex = 6
        '
        'LabelCell8
        '
        Me.LabelCell8.DataField = "百貨店商品コード"
        Me.LabelCell8.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell8.Location = New System.Drawing.Point(634, 0)
        Me.LabelCell8.Name = "LabelCell8"
        Me.LabelCell8.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell8.Selectable = False
        Me.LabelCell8.Size = New System.Drawing.Size(70, 21)
        cellStyle68.BackColor = System.Drawing.Color.White
        cellStyle68.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle68.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle68.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell8.Style = cellStyle68
        Me.LabelCell8.TabIndex = 7
        '
        'Mrt_HSyohinSub
        '
        Me.Mrt_HSyohinSub.DataField = "百貨店商品補助コード"
        Me.Mrt_HSyohinSub.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.Mrt_HSyohinSub.Location = New System.Drawing.Point(704, 0)
        Me.Mrt_HSyohinSub.Name = "Mrt_HSyohinSub"
        Me.Mrt_HSyohinSub.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.Mrt_HSyohinSub.Selectable = False
        Me.Mrt_HSyohinSub.Size = New System.Drawing.Size(70, 21)
        cellStyle69.BackColor = System.Drawing.Color.White
        cellStyle69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle69.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle69.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrt_HSyohinSub.Style = cellStyle69
        Me.Mrt_HSyohinSub.TabIndex = 8
        '
        'LabelCell10
        '
        Me.LabelCell10.DataField = "取引条件コード"
        Me.LabelCell10.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell10.Location = New System.Drawing.Point(774, 0)
        Me.LabelCell10.Name = "LabelCell10"
        Me.LabelCell10.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell10.Selectable = False
        Me.LabelCell10.Size = New System.Drawing.Size(64, 21)
        cellStyle70.BackColor = System.Drawing.Color.White
        cellStyle70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle70.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle70.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell10.Style = cellStyle70
        Me.LabelCell10.TabIndex = 9
        '
        'LabelCell12
        '
        Me.LabelCell12.DataField = "実売単価税抜_表示用"
        Me.LabelCell12.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell12.Location = New System.Drawing.Point(838, 0)
        Me.LabelCell12.Name = "LabelCell12"
        Me.LabelCell12.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell12.Selectable = False
        Me.LabelCell12.Size = New System.Drawing.Size(82, 21)
        cellStyle71.BackColor = System.Drawing.Color.White
        cellStyle71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle71.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle71.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell12.Style = cellStyle71
        Me.LabelCell12.TabIndex = 11
        '
        'LabelCell13
        '
        Me.LabelCell13.DataField = "実売単価税込_表示用"
        Me.LabelCell13.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell13.Location = New System.Drawing.Point(920, 0)
        Me.LabelCell13.Name = "LabelCell13"
        Me.LabelCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell13.Selectable = False
        Me.LabelCell13.Size = New System.Drawing.Size(82, 21)
        cellStyle72.BackColor = System.Drawing.Color.White
        cellStyle72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle72.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle72.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell13.Style = cellStyle72
        Me.LabelCell13.TabIndex = 12
        '
        'LabelCell14
        '
        Me.LabelCell14.DataField = "売上数量_表示用"
        Me.LabelCell14.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell14.Location = New System.Drawing.Point(1002, 0)
        Me.LabelCell14.Name = "LabelCell14"
        Me.LabelCell14.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell14.Selectable = False
        Me.LabelCell14.Size = New System.Drawing.Size(82, 21)
        cellStyle73.BackColor = System.Drawing.Color.White
        cellStyle73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle73.ForeColor = System.Drawing.Color.Black
        cellStyle73.Format = "N0"
        cellStyle73.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle73.PatternColor = System.Drawing.Color.Red
        cellStyle73.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell14.Style = cellStyle73
        Me.LabelCell14.TabIndex = 13
        '
        'LabelCell15
        '
        Me.LabelCell15.DataField = "実売金額税抜_表示用"
        Me.LabelCell15.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell15.Location = New System.Drawing.Point(1084, 0)
        Me.LabelCell15.Name = "LabelCell15"
        Me.LabelCell15.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell15.Selectable = False
        Me.LabelCell15.Size = New System.Drawing.Size(82, 21)
        cellStyle74.BackColor = System.Drawing.Color.White
        cellStyle74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle74.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle74.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell15.Style = cellStyle74
        Me.LabelCell15.TabIndex = 14
        '
        'LabelCell16
        '
        Me.LabelCell16.DataField = "実売金額税込_表示用"
        Me.LabelCell16.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell16.Location = New System.Drawing.Point(1166, 0)
        Me.LabelCell16.Name = "LabelCell16"
        Me.LabelCell16.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell16.Selectable = False
        Me.LabelCell16.Size = New System.Drawing.Size(82, 21)
        cellStyle75.BackColor = System.Drawing.Color.White
        cellStyle75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle75.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle75.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell16.Style = cellStyle75
        Me.LabelCell16.TabIndex = 15
        '
        'LabelCell17
        '
        Me.LabelCell17.DataField = "値引額_表示用"
        Me.LabelCell17.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell17.Location = New System.Drawing.Point(1248, 0)
        Me.LabelCell17.Name = "LabelCell17"
        Me.LabelCell17.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell17.Selectable = False
        Me.LabelCell17.Size = New System.Drawing.Size(82, 21)
        cellStyle76.BackColor = System.Drawing.Color.White
        cellStyle76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle76.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle76.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LabelCell17.Style = cellStyle76
        Me.LabelCell17.TabIndex = 16
        '
        'LabelCell1
        '
        Me.LabelCell1.DataField = "百貨店店舗略称名"
        Me.LabelCell1.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell1.Location = New System.Drawing.Point(40, 0)
        Me.LabelCell1.Name = "LabelCell1"
        Me.LabelCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell1.Selectable = False
        Me.LabelCell1.Size = New System.Drawing.Size(66, 21)
        cellStyle77.BackColor = System.Drawing.Color.White
        cellStyle77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle77.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle77.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.LabelCell1.Style = cellStyle77
        Me.LabelCell1.TabIndex = 2
        '
        'LabelCell
        '
        Me.LabelCell.DataField = "百貨店店舗コード"
        Me.LabelCell.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell.Location = New System.Drawing.Point(0, 0)
        Me.LabelCell.Name = "LabelCell"
        Me.LabelCell.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell.Selectable = False
        Me.LabelCell.Size = New System.Drawing.Size(40, 21)
        cellStyle78.BackColor = System.Drawing.Color.White
        cellStyle78.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle78.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle78.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell.Style = cellStyle78
        Me.LabelCell.TabIndex = 1
        '
        'LabelCell3
        '
        Me.LabelCell3.DataField = "売上日"
        Me.LabelCell3.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell3.Location = New System.Drawing.Point(106, 0)
        Me.LabelCell3.Name = "LabelCell3"
        Me.LabelCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell3.Selectable = False
        Me.LabelCell3.Size = New System.Drawing.Size(45, 21)
        cellStyle79.BackColor = System.Drawing.Color.White
        cellStyle79.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle79.Format = "MM/dd"
        cellStyle79.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle79.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell3.Style = cellStyle79
        Me.LabelCell3.TabIndex = 19
        '
        'LabelCell2
        '
        Me.LabelCell2.DataField = "商品コード_ＧＴＩＮ"
        Me.LabelCell2.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell2.Location = New System.Drawing.Point(341, 0)
        Me.LabelCell2.Name = "LabelCell2"
        Me.LabelCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell2.Selectable = False
        Me.LabelCell2.Size = New System.Drawing.Size(99, 21)
        cellStyle80.BackColor = System.Drawing.Color.White
        cellStyle80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle80.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle80.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LabelCell2.Style = cellStyle80
        Me.LabelCell2.TabIndex = 20
        '
        'LabelCell6
        '
        Me.LabelCell6.DataField = "商品名称"
        Me.LabelCell6.Ellipsis = GrapeCity.Win.MultiRow.MultiRowEllipsisMode.EllipsisEnd
        Me.LabelCell6.Location = New System.Drawing.Point(440, 0)
        Me.LabelCell6.Name = "LabelCell6"
        Me.LabelCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
        Me.LabelCell6.Selectable = False
        Me.LabelCell6.Size = New System.Drawing.Size(112, 21)
        cellStyle81.BackColor = System.Drawing.Color.White
        cellStyle81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cellStyle81.ImeMode = System.Windows.Forms.ImeMode.Off
        cellStyle81.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.LabelCell6.Style = cellStyle81
        Me.LabelCell6.TabIndex = 21
        '
        'tmpSalesInfo
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 1330
    End Sub
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell4 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents HeaderCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_hincode As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_Syouhincode As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_SyouhinSub As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Head_Trjk As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell12 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell13 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell14 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell15 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell7 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell8 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrt_HSyohinSub As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell10 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell12 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell13 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell14 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell15 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell16 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell17 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents HeaderCell19 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell20 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents LabelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell3 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell2 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LabelCell6 As GrapeCity.Win.MultiRow.LabelCell

End Class
