<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpHeader2
    Inherits GrapeCity.Win.MultiRow.Template

    'RowTemplate はコンポーネント デザイナから編集できます。
    'コード エディタでは変更しないでください。
    Public Sub New()
        InitializeComponent()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <Global.System.Diagnostics.DebuggerStepThrough()> _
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
        Me.LH_HanbaiBasyo = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Lbl_Company = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Tenpo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Hinbetsu = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Hachukeitai = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_HachuSyuyakuNo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_ZeiKbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_ShiireKbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_HanbaiBasyo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_NouhinBasyo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_MisadashiBasyo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_Company = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_Tenpo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_Hinbetsu = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_Hachukeitai = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_HachuSyuyakuNo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_ZeiKbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_Teikiyou = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_ShiireKbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_NouhinBasyo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.LH_MisadashiBasyo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Txt_Teikiyou2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.LH_Zeiritu = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Zeiritu = New GrapeCity.Win.MultiRow.LabelCell()
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_Company)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Company)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_Tenpo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Tenpo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_Hinbetsu)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Hinbetsu)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_Hachukeitai)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Hachukeitai)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_HachuSyuyakuNo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HachuSyuyakuNo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_ZeiKbn)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_Teikiyou)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_ZeiKbn)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_Teikiyou2)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_ShiireKbn)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_ShiireKbn)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_HanbaiBasyo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HanbaiBasyo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_NouhinBasyo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_NouhinBasyo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_MisadashiBasyo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_MisadashiBasyo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.LH_Zeiritu)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Zeiritu)
        Me.Row.Height = 63
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Width = 1006
        '
        'LH_HanbaiBasyo
        '
        Me.LH_HanbaiBasyo.Location = New System.Drawing.Point(321, 21)
        Me.LH_HanbaiBasyo.Name = "LH_HanbaiBasyo"
        Me.LH_HanbaiBasyo.Selectable = False
        Me.LH_HanbaiBasyo.Size = New System.Drawing.Size(63, 21)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_HanbaiBasyo.Style = CellStyle1
        Me.LH_HanbaiBasyo.TabIndex = 16
        Me.LH_HanbaiBasyo.Value = "販売場所"
        '
        'Lbl_Company
        '
        Me.Lbl_Company.DataField = "表示用_百貨店企業"
        Me.Lbl_Company.Location = New System.Drawing.Point(54, 0)
        Me.Lbl_Company.Name = "Lbl_Company"
        Me.Lbl_Company.ReadOnly = False
        Me.Lbl_Company.Selectable = False
        Me.Lbl_Company.Size = New System.Drawing.Size(106, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_Company.Style = CellStyle2
        Me.Lbl_Company.TabIndex = 1
        '
        'Lbl_Tenpo
        '
        Me.Lbl_Tenpo.DataField = "表示用_納入先"
        Me.Lbl_Tenpo.Location = New System.Drawing.Point(215, 0)
        Me.Lbl_Tenpo.Name = "Lbl_Tenpo"
        Me.Lbl_Tenpo.ReadOnly = False
        Me.Lbl_Tenpo.Selectable = False
        Me.Lbl_Tenpo.Size = New System.Drawing.Size(106, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_Tenpo.Style = CellStyle3
        Me.Lbl_Tenpo.TabIndex = 3
        '
        'Lbl_Hinbetsu
        '
        Me.Lbl_Hinbetsu.DataField = "表示用_品別番号"
        Me.Lbl_Hinbetsu.Location = New System.Drawing.Point(384, 0)
        Me.Lbl_Hinbetsu.Name = "Lbl_Hinbetsu"
        Me.Lbl_Hinbetsu.ReadOnly = False
        Me.Lbl_Hinbetsu.Selectable = False
        Me.Lbl_Hinbetsu.Size = New System.Drawing.Size(189, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_Hinbetsu.Style = CellStyle4
        Me.Lbl_Hinbetsu.TabIndex = 5
        '
        'Lbl_Hachukeitai
        '
        Me.Lbl_Hachukeitai.DataField = "表示用_発注形態"
        Me.Lbl_Hachukeitai.Location = New System.Drawing.Point(638, 0)
        Me.Lbl_Hachukeitai.Name = "Lbl_Hachukeitai"
        Me.Lbl_Hachukeitai.ReadOnly = False
        Me.Lbl_Hachukeitai.Selectable = False
        Me.Lbl_Hachukeitai.Size = New System.Drawing.Size(103, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_Hachukeitai.Style = CellStyle5
        Me.Lbl_Hachukeitai.TabIndex = 7
        '
        'Lbl_HachuSyuyakuNo
        '
        Me.Lbl_HachuSyuyakuNo.DataField = "発注集約管理番号"
        Me.Lbl_HachuSyuyakuNo.Location = New System.Drawing.Point(826, 0)
        Me.Lbl_HachuSyuyakuNo.Name = "Lbl_HachuSyuyakuNo"
        Me.Lbl_HachuSyuyakuNo.ReadOnly = False
        Me.Lbl_HachuSyuyakuNo.Selectable = False
        Me.Lbl_HachuSyuyakuNo.Size = New System.Drawing.Size(180, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_HachuSyuyakuNo.Style = CellStyle6
        Me.Lbl_HachuSyuyakuNo.TabIndex = 9
        '
        'Lbl_ZeiKbn
        '
        Me.Lbl_ZeiKbn.DataField = "表示用_税区分"
        Me.Lbl_ZeiKbn.Location = New System.Drawing.Point(54, 21)
        Me.Lbl_ZeiKbn.Name = "Lbl_ZeiKbn"
        Me.Lbl_ZeiKbn.ReadOnly = False
        Me.Lbl_ZeiKbn.Selectable = False
        Me.Lbl_ZeiKbn.Size = New System.Drawing.Size(106, 21)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_ZeiKbn.Style = CellStyle7
        Me.Lbl_ZeiKbn.TabIndex = 12
        '
        'Lbl_ShiireKbn
        '
        Me.Lbl_ShiireKbn.DataField = "表示用_仕入区分"
        Me.Lbl_ShiireKbn.Location = New System.Drawing.Point(215, 21)
        Me.Lbl_ShiireKbn.Name = "Lbl_ShiireKbn"
        Me.Lbl_ShiireKbn.ReadOnly = False
        Me.Lbl_ShiireKbn.Selectable = False
        Me.Lbl_ShiireKbn.Size = New System.Drawing.Size(106, 21)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_ShiireKbn.Style = CellStyle8
        Me.Lbl_ShiireKbn.TabIndex = 15
        '
        'Lbl_HanbaiBasyo
        '
        Me.Lbl_HanbaiBasyo.DataField = "表示用_販売場所"
        Me.Lbl_HanbaiBasyo.Location = New System.Drawing.Point(384, 21)
        Me.Lbl_HanbaiBasyo.Name = "Lbl_HanbaiBasyo"
        Me.Lbl_HanbaiBasyo.ReadOnly = False
        Me.Lbl_HanbaiBasyo.Selectable = False
        Me.Lbl_HanbaiBasyo.Size = New System.Drawing.Size(189, 21)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_HanbaiBasyo.Style = CellStyle9
        Me.Lbl_HanbaiBasyo.TabIndex = 17
        '
        'Lbl_NouhinBasyo
        '
        Me.Lbl_NouhinBasyo.DataField = "表示用_納品場所"
        Me.Lbl_NouhinBasyo.Location = New System.Drawing.Point(638, 21)
        Me.Lbl_NouhinBasyo.Name = "Lbl_NouhinBasyo"
        Me.Lbl_NouhinBasyo.ReadOnly = False
        Me.Lbl_NouhinBasyo.Selectable = False
        Me.Lbl_NouhinBasyo.Size = New System.Drawing.Size(164, 21)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_NouhinBasyo.Style = CellStyle10
        Me.Lbl_NouhinBasyo.TabIndex = 19
        '
        'Lbl_MisadashiBasyo
        '
        Me.Lbl_MisadashiBasyo.DataField = "表示用_店出場所"
        Me.Lbl_MisadashiBasyo.Location = New System.Drawing.Point(879, 21)
        Me.Lbl_MisadashiBasyo.Name = "Lbl_MisadashiBasyo"
        Me.Lbl_MisadashiBasyo.ReadOnly = False
        Me.Lbl_MisadashiBasyo.Selectable = False
        Me.Lbl_MisadashiBasyo.Size = New System.Drawing.Size(127, 21)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_MisadashiBasyo.Style = CellStyle11
        Me.Lbl_MisadashiBasyo.TabIndex = 21
        '
        'LH_Company
        '
        Me.LH_Company.Location = New System.Drawing.Point(0, 0)
        Me.LH_Company.Name = "LH_Company"
        Me.LH_Company.ReadOnly = False
        Me.LH_Company.Selectable = False
        Me.LH_Company.Size = New System.Drawing.Size(54, 21)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_Company.Style = CellStyle12
        Me.LH_Company.TabIndex = 0
        Me.LH_Company.Value = "小売"
        '
        'LH_Tenpo
        '
        Me.LH_Tenpo.Location = New System.Drawing.Point(160, 0)
        Me.LH_Tenpo.Name = "LH_Tenpo"
        Me.LH_Tenpo.ReadOnly = False
        Me.LH_Tenpo.Selectable = False
        Me.LH_Tenpo.Size = New System.Drawing.Size(55, 21)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_Tenpo.Style = CellStyle13
        Me.LH_Tenpo.TabIndex = 2
        Me.LH_Tenpo.Value = "店舗"
        '
        'LH_Hinbetsu
        '
        Me.LH_Hinbetsu.Location = New System.Drawing.Point(321, 0)
        Me.LH_Hinbetsu.Name = "LH_Hinbetsu"
        Me.LH_Hinbetsu.ReadOnly = False
        Me.LH_Hinbetsu.Selectable = False
        Me.LH_Hinbetsu.Size = New System.Drawing.Size(63, 21)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_Hinbetsu.Style = CellStyle14
        Me.LH_Hinbetsu.TabIndex = 4
        Me.LH_Hinbetsu.Value = "品別番号"
        '
        'LH_Hachukeitai
        '
        Me.LH_Hachukeitai.Location = New System.Drawing.Point(573, 0)
        Me.LH_Hachukeitai.Name = "LH_Hachukeitai"
        Me.LH_Hachukeitai.ReadOnly = False
        Me.LH_Hachukeitai.Selectable = False
        Me.LH_Hachukeitai.Size = New System.Drawing.Size(65, 21)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_Hachukeitai.Style = CellStyle15
        Me.LH_Hachukeitai.TabIndex = 6
        Me.LH_Hachukeitai.Value = "発注形態"
        '
        'LH_HachuSyuyakuNo
        '
        Me.LH_HachuSyuyakuNo.Location = New System.Drawing.Point(741, 0)
        Me.LH_HachuSyuyakuNo.Name = "LH_HachuSyuyakuNo"
        Me.LH_HachuSyuyakuNo.ReadOnly = False
        Me.LH_HachuSyuyakuNo.Selectable = False
        Me.LH_HachuSyuyakuNo.Size = New System.Drawing.Size(85, 21)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_HachuSyuyakuNo.Style = CellStyle16
        Me.LH_HachuSyuyakuNo.TabIndex = 8
        Me.LH_HachuSyuyakuNo.Value = "発注集約番号"
        '
        'LH_ZeiKbn
        '
        Me.LH_ZeiKbn.Location = New System.Drawing.Point(0, 21)
        Me.LH_ZeiKbn.Name = "LH_ZeiKbn"
        Me.LH_ZeiKbn.ReadOnly = False
        Me.LH_ZeiKbn.Selectable = False
        Me.LH_ZeiKbn.Size = New System.Drawing.Size(54, 21)
        CellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_ZeiKbn.Style = CellStyle17
        Me.LH_ZeiKbn.TabIndex = 10
        Me.LH_ZeiKbn.Value = "税区分"
        '
        'LH_Teikiyou
        '
        Me.LH_Teikiyou.Location = New System.Drawing.Point(160, 42)
        Me.LH_Teikiyou.Name = "LH_Teikiyou"
        Me.LH_Teikiyou.Selectable = False
        Me.LH_Teikiyou.Size = New System.Drawing.Size(54, 21)
        CellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_Teikiyou.Style = CellStyle18
        Me.LH_Teikiyou.TabIndex = 11
        Me.LH_Teikiyou.Value = "摘要"
        '
        'LH_ShiireKbn
        '
        Me.LH_ShiireKbn.Location = New System.Drawing.Point(160, 21)
        Me.LH_ShiireKbn.Name = "LH_ShiireKbn"
        Me.LH_ShiireKbn.ReadOnly = False
        Me.LH_ShiireKbn.Selectable = False
        Me.LH_ShiireKbn.Size = New System.Drawing.Size(55, 21)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_ShiireKbn.Style = CellStyle19
        Me.LH_ShiireKbn.TabIndex = 14
        Me.LH_ShiireKbn.Value = "仕入区分"
        '
        'LH_NouhinBasyo
        '
        Me.LH_NouhinBasyo.Location = New System.Drawing.Point(573, 21)
        Me.LH_NouhinBasyo.Name = "LH_NouhinBasyo"
        Me.LH_NouhinBasyo.ReadOnly = False
        Me.LH_NouhinBasyo.Selectable = False
        Me.LH_NouhinBasyo.Size = New System.Drawing.Size(65, 21)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_NouhinBasyo.Style = CellStyle20
        Me.LH_NouhinBasyo.TabIndex = 18
        Me.LH_NouhinBasyo.Value = "納品場所"
        '
        'LH_MisadashiBasyo
        '
        Me.LH_MisadashiBasyo.Location = New System.Drawing.Point(802, 21)
        Me.LH_MisadashiBasyo.Name = "LH_MisadashiBasyo"
        Me.LH_MisadashiBasyo.ReadOnly = False
        Me.LH_MisadashiBasyo.Selectable = False
        Me.LH_MisadashiBasyo.Size = New System.Drawing.Size(77, 21)
        CellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_MisadashiBasyo.Style = CellStyle21
        Me.LH_MisadashiBasyo.TabIndex = 20
        Me.LH_MisadashiBasyo.Value = "店出場所"
        '
        'Txt_Teikiyou2
        '
        Me.Txt_Teikiyou2.DataField = "発注メモ"
        Me.Txt_Teikiyou2.Location = New System.Drawing.Point(215, 42)
        Me.Txt_Teikiyou2.MaxLength = 60
        Me.Txt_Teikiyou2.Name = "Txt_Teikiyou2"
        Me.Txt_Teikiyou2.Size = New System.Drawing.Size(791, 21)
        CellStyle22.BackColor = System.Drawing.Color.White
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.[On]
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Txt_Teikiyou2.Style = CellStyle22
        Me.Txt_Teikiyou2.TabIndex = 0
        Me.Txt_Teikiyou2.TabStop = False
        '
        'LH_Zeiritu
        '
        Me.LH_Zeiritu.Location = New System.Drawing.Point(0, 42)
        Me.LH_Zeiritu.Name = "LH_Zeiritu"
        Me.LH_Zeiritu.Selectable = False
        Me.LH_Zeiritu.Size = New System.Drawing.Size(54, 21)
        CellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.LH_Zeiritu.Style = CellStyle23
        Me.LH_Zeiritu.TabIndex = 22
        Me.LH_Zeiritu.Value = "税率"
        '
        'Lbl_Zeiritu
        '
        Me.Lbl_Zeiritu.DataField = "税率"
        Me.Lbl_Zeiritu.Location = New System.Drawing.Point(54, 42)
        Me.Lbl_Zeiritu.Name = "Lbl_Zeiritu"
        Me.Lbl_Zeiritu.ReadOnly = False
        Me.Lbl_Zeiritu.Selectable = False
        Me.Lbl_Zeiritu.Size = New System.Drawing.Size(106, 21)
        CellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_Zeiritu.Style = CellStyle24
        Me.Lbl_Zeiritu.TabIndex = 23
        '
        'tmpHeader2
        '
        Me.Height = 63
        Me.Width = 1006

    End Sub
    Friend WithEvents LH_HanbaiBasyo As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Lbl_Company As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Tenpo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Hinbetsu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Hachukeitai As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_HachuSyuyakuNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_ZeiKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_ShiireKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_HanbaiBasyo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_NouhinBasyo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_MisadashiBasyo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_Company As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_Tenpo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_Hinbetsu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_Hachukeitai As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_HachuSyuyakuNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_ZeiKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_Teikiyou As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_ShiireKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_NouhinBasyo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents LH_MisadashiBasyo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Txt_Teikiyou2 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents LH_Zeiritu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Zeiritu As GrapeCity.Win.MultiRow.LabelCell

End Class
