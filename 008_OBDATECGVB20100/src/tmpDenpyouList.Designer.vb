<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Partial Class tmpDenpyouList
    Inherits GrapeCity.Win.MultiRow.Template

    'Template 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border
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
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.Header = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.H_NounyuTeianbi = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_NouhinTeianNo = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Company = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Code = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Teian = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Next = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_HachuKiboubi = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_HachuBi = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_NounyuShiteiBi = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_SyukkaYoteibi = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_NouhinYoteibi = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_NouhinKenpinbi = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_HachuDenpyouNo = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_SyukkaDenpyouNo = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Hachu = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Syukka = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Jyuryo = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_ShiireDenpyou = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Btn_Meisai = New GrapeCity.Win.MultiRow.ButtonCell
        Me.Lbl_NounyuTeianbi = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_NouhinTeianNo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_HanbaiBasyo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_Hsyohin = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_suryo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_Kingaku = New GrapeCity.Win.MultiRow.LabelCell
        Me.ck_Action = New GrapeCity.Win.MultiRow.CheckBoxCell
        Me.lbl_Store = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_HachuKiboubi = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_HachuBi = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_NounyuShiteiBi = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_SyukkaYoteibi = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_NouhinYoteibi = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_NouhinKenpinbi = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_HachuDenpyouNo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_SyukkaDenpyouNo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_HachuSuryo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_HachuKingaku = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_SyukkaSuryo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_SyukkaKingaku = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_JyuryoSuryo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_JyuryoKingaku = New GrapeCity.Win.MultiRow.LabelCell
        Me.lbl_StoreＧＬＮ = New GrapeCity.Win.MultiRow.LabelCell
        Me.lbl_DenpyouNo = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_DTKbn = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_ZeiKbn = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_Zeiritsu = New GrapeCity.Win.MultiRow.LabelCell
        Me.Lbl_ShiireDenpyou = New GrapeCity.Win.MultiRow.LabelCell
        Me.H_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border1.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Silver)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Border = Border1
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_ZeiKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Zeiritsu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_DTKbn)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_DenpyouNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_StoreＧＬＮ)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Btn_Meisai)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_NounyuTeianbi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_NouhinTeianNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HanbaiBasyo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Hsyohin)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_suryo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_Kingaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.ck_Action)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.lbl_Store)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HachuKiboubi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HachuBi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_NounyuShiteiBi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_SyukkaYoteibi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_NouhinYoteibi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_NouhinKenpinbi)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HachuDenpyouNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_SyukkaDenpyouNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HachuSuryo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_HachuKingaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_SyukkaSuryo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_SyukkaKingaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_JyuryoSuryo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_JyuryoKingaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Lbl_ShiireDenpyou)
        Me.Row.Height = 42
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_NounyuTeianbi)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_NouhinTeianNo)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Company)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Code)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Teian)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Next)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Sentaku)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_HachuKiboubi)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_HachuBi)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_NounyuShiteiBi)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_SyukkaYoteibi)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_NouhinYoteibi)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_NouhinKenpinbi)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_HachuDenpyouNo)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_SyukkaDenpyouNo)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Hachu)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Syukka)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Jyuryo)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_ShiireDenpyou)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Height = 31
        Me.Header.Name = "Header"
        '
        'H_NounyuTeianbi
        '
        Me.H_NounyuTeianbi.Location = New System.Drawing.Point(0, 0)
        Me.H_NounyuTeianbi.Name = "H_NounyuTeianbi"
        Me.H_NounyuTeianbi.Size = New System.Drawing.Size(80, 31)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_NounyuTeianbi.Style = CellStyle1
        Me.H_NounyuTeianbi.TabIndex = 0
        Me.H_NounyuTeianbi.TabStop = False
        Me.H_NounyuTeianbi.Value = "納入提案日"
        '
        'H_NouhinTeianNo
        '
        Me.H_NouhinTeianNo.Location = New System.Drawing.Point(560, 0)
        Me.H_NouhinTeianNo.Name = "H_NouhinTeianNo"
        Me.H_NouhinTeianNo.Size = New System.Drawing.Size(90, 31)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_NouhinTeianNo.Style = CellStyle2
        Me.H_NouhinTeianNo.TabIndex = 1
        Me.H_NouhinTeianNo.TabStop = False
        Me.H_NouhinTeianNo.Value = "納品提案番号"
        '
        'H_Company
        '
        Me.H_Company.Location = New System.Drawing.Point(830, 0)
        Me.H_Company.Name = "H_Company"
        Me.H_Company.Size = New System.Drawing.Size(80, 31)
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Company.Style = CellStyle3
        Me.H_Company.TabIndex = 2
        Me.H_Company.TabStop = False
        Me.H_Company.Value = "店舗名"
        '
        'H_Code
        '
        Me.H_Code.Location = New System.Drawing.Point(910, 0)
        Me.H_Code.Name = "H_Code"
        Me.H_Code.Size = New System.Drawing.Size(80, 31)
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Code.Style = CellStyle4
        Me.H_Code.TabIndex = 3
        Me.H_Code.TabStop = False
        Me.H_Code.Value = "　販売場所/品別番号"
        '
        'H_Teian
        '
        Me.H_Teian.Location = New System.Drawing.Point(990, 0)
        Me.H_Teian.Name = "H_Teian"
        Me.H_Teian.Size = New System.Drawing.Size(90, 31)
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Teian.Style = CellStyle5
        Me.H_Teian.TabIndex = 4
        Me.H_Teian.TabStop = False
        Me.H_Teian.Value = "　 納品提案 　数量/金額合計"
        '
        'H_Next
        '
        Me.H_Next.Location = New System.Drawing.Point(1416, 0)
        Me.H_Next.Name = "H_Next"
        Me.H_Next.Size = New System.Drawing.Size(105, 31)
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Next.Style = CellStyle6
        Me.H_Next.TabIndex = 5
        Me.H_Next.TabStop = False
        Me.H_Next.Value = "次画面へ"
        '
        'H_HachuKiboubi
        '
        Me.H_HachuKiboubi.Location = New System.Drawing.Point(80, 0)
        Me.H_HachuKiboubi.Name = "H_HachuKiboubi"
        Me.H_HachuKiboubi.Size = New System.Drawing.Size(80, 31)
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_HachuKiboubi.Style = CellStyle7
        Me.H_HachuKiboubi.TabIndex = 7
        Me.H_HachuKiboubi.TabStop = False
        Me.H_HachuKiboubi.Value = "発注希望日"
        '
        'H_HachuBi
        '
        Me.H_HachuBi.Location = New System.Drawing.Point(160, 0)
        Me.H_HachuBi.Name = "H_HachuBi"
        Me.H_HachuBi.Size = New System.Drawing.Size(80, 31)
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_HachuBi.Style = CellStyle8
        Me.H_HachuBi.TabIndex = 8
        Me.H_HachuBi.TabStop = False
        Me.H_HachuBi.Value = "発注日"
        '
        'H_NounyuShiteiBi
        '
        Me.H_NounyuShiteiBi.Location = New System.Drawing.Point(240, 0)
        Me.H_NounyuShiteiBi.Name = "H_NounyuShiteiBi"
        Me.H_NounyuShiteiBi.Size = New System.Drawing.Size(80, 31)
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_NounyuShiteiBi.Style = CellStyle9
        Me.H_NounyuShiteiBi.TabIndex = 9
        Me.H_NounyuShiteiBi.TabStop = False
        Me.H_NounyuShiteiBi.Value = "納入指定日"
        '
        'H_SyukkaYoteibi
        '
        Me.H_SyukkaYoteibi.Location = New System.Drawing.Point(320, 0)
        Me.H_SyukkaYoteibi.Name = "H_SyukkaYoteibi"
        Me.H_SyukkaYoteibi.Size = New System.Drawing.Size(80, 31)
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_SyukkaYoteibi.Style = CellStyle10
        Me.H_SyukkaYoteibi.TabIndex = 10
        Me.H_SyukkaYoteibi.TabStop = False
        Me.H_SyukkaYoteibi.Value = "出荷予定日"
        '
        'H_NouhinYoteibi
        '
        Me.H_NouhinYoteibi.Location = New System.Drawing.Point(400, 0)
        Me.H_NouhinYoteibi.Name = "H_NouhinYoteibi"
        Me.H_NouhinYoteibi.Size = New System.Drawing.Size(80, 31)
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_NouhinYoteibi.Style = CellStyle11
        Me.H_NouhinYoteibi.TabIndex = 11
        Me.H_NouhinYoteibi.TabStop = False
        Me.H_NouhinYoteibi.Value = "納品予定日"
        '
        'H_NouhinKenpinbi
        '
        Me.H_NouhinKenpinbi.Location = New System.Drawing.Point(480, 0)
        Me.H_NouhinKenpinbi.Name = "H_NouhinKenpinbi"
        Me.H_NouhinKenpinbi.Size = New System.Drawing.Size(80, 31)
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_NouhinKenpinbi.Style = CellStyle12
        Me.H_NouhinKenpinbi.TabIndex = 12
        Me.H_NouhinKenpinbi.TabStop = False
        Me.H_NouhinKenpinbi.Value = "納品検品日"
        '
        'H_HachuDenpyouNo
        '
        Me.H_HachuDenpyouNo.Location = New System.Drawing.Point(650, 0)
        Me.H_HachuDenpyouNo.Name = "H_HachuDenpyouNo"
        Me.H_HachuDenpyouNo.Size = New System.Drawing.Size(90, 31)
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_HachuDenpyouNo.Style = CellStyle13
        Me.H_HachuDenpyouNo.TabIndex = 13
        Me.H_HachuDenpyouNo.TabStop = False
        Me.H_HachuDenpyouNo.Value = "発注伝票番号"
        '
        'H_SyukkaDenpyouNo
        '
        Me.H_SyukkaDenpyouNo.Location = New System.Drawing.Point(740, 0)
        Me.H_SyukkaDenpyouNo.Name = "H_SyukkaDenpyouNo"
        Me.H_SyukkaDenpyouNo.Size = New System.Drawing.Size(90, 31)
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_SyukkaDenpyouNo.Style = CellStyle14
        Me.H_SyukkaDenpyouNo.TabIndex = 14
        Me.H_SyukkaDenpyouNo.TabStop = False
        Me.H_SyukkaDenpyouNo.Value = "出荷伝票番号"
        '
        'H_Hachu
        '
        Me.H_Hachu.Location = New System.Drawing.Point(1080, 0)
        Me.H_Hachu.Name = "H_Hachu"
        Me.H_Hachu.Size = New System.Drawing.Size(90, 31)
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Hachu.Style = CellStyle15
        Me.H_Hachu.TabIndex = 16
        Me.H_Hachu.TabStop = False
        Me.H_Hachu.Value = "　　　発注　　　数量/金額合計"
        '
        'H_Syukka
        '
        Me.H_Syukka.Location = New System.Drawing.Point(1170, 0)
        Me.H_Syukka.Name = "H_Syukka"
        Me.H_Syukka.Size = New System.Drawing.Size(90, 31)
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Syukka.Style = CellStyle16
        Me.H_Syukka.TabIndex = 17
        Me.H_Syukka.TabStop = False
        Me.H_Syukka.Value = "　　 出荷　　　　数量/金額合計"
        '
        'H_Jyuryo
        '
        Me.H_Jyuryo.Location = New System.Drawing.Point(1260, 0)
        Me.H_Jyuryo.Name = "H_Jyuryo"
        Me.H_Jyuryo.Size = New System.Drawing.Size(90, 31)
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Jyuryo.Style = CellStyle17
        Me.H_Jyuryo.TabIndex = 18
        Me.H_Jyuryo.TabStop = False
        Me.H_Jyuryo.Value = "　 検品受領　　数量/金額合計"
        '
        'H_ShiireDenpyou
        '
        Me.H_ShiireDenpyou.Location = New System.Drawing.Point(1350, 0)
        Me.H_ShiireDenpyou.Name = "H_ShiireDenpyou"
        Me.H_ShiireDenpyou.Size = New System.Drawing.Size(66, 31)
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_ShiireDenpyou.Style = CellStyle18
        Me.H_ShiireDenpyou.TabIndex = 19
        Me.H_ShiireDenpyou.TabStop = False
        Me.H_ShiireDenpyou.Value = "仕入伝票"
        '
        'Btn_Meisai
        '
        Me.Btn_Meisai.Location = New System.Drawing.Point(1421, 11)
        Me.Btn_Meisai.Name = "Btn_Meisai"
        Me.Btn_Meisai.Size = New System.Drawing.Size(100, 21)
        Me.Btn_Meisai.TabIndex = 5
        Me.Btn_Meisai.Value = "商品明細"
        '
        'Lbl_NounyuTeianbi
        '
        Me.Lbl_NounyuTeianbi.DataField = "納入提案日"
        Me.Lbl_NounyuTeianbi.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_NounyuTeianbi.Name = "Lbl_NounyuTeianbi"
        Me.Lbl_NounyuTeianbi.Size = New System.Drawing.Size(80, 42)
        CellStyle19.Format = "yyyy/MM/dd"
        CellStyle19.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_NounyuTeianbi.Style = CellStyle19
        Me.Lbl_NounyuTeianbi.TabIndex = 2
        Me.Lbl_NounyuTeianbi.TabStop = False
        '
        'Lbl_NouhinTeianNo
        '
        Me.Lbl_NouhinTeianNo.DataField = "納品提案番号"
        Me.Lbl_NouhinTeianNo.Location = New System.Drawing.Point(560, 0)
        Me.Lbl_NouhinTeianNo.Name = "Lbl_NouhinTeianNo"
        Me.Lbl_NouhinTeianNo.Size = New System.Drawing.Size(90, 42)
        CellStyle20.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_NouhinTeianNo.Style = CellStyle20
        Me.Lbl_NouhinTeianNo.TabIndex = 3
        Me.Lbl_NouhinTeianNo.TabStop = False
        '
        'Lbl_HanbaiBasyo
        '
        Me.Lbl_HanbaiBasyo.DataField = "販売場所コード"
        Me.Lbl_HanbaiBasyo.Location = New System.Drawing.Point(910, 0)
        Me.Lbl_HanbaiBasyo.Name = "Lbl_HanbaiBasyo"
        Me.Lbl_HanbaiBasyo.TabIndex = 9
        Me.Lbl_HanbaiBasyo.TabStop = False
        '
        'Lbl_Hsyohin
        '
        Me.Lbl_Hsyohin.DataField = "品別番号"
        Me.Lbl_Hsyohin.Location = New System.Drawing.Point(910, 21)
        Me.Lbl_Hsyohin.Name = "Lbl_Hsyohin"
        Me.Lbl_Hsyohin.TabIndex = 10
        Me.Lbl_Hsyohin.TabStop = False
        '
        'Lbl_suryo
        '
        Me.Lbl_suryo.DataField = "提案数量"
        Me.Lbl_suryo.Location = New System.Drawing.Point(990, 0)
        Me.Lbl_suryo.Name = "Lbl_suryo"
        Me.Lbl_suryo.Size = New System.Drawing.Size(90, 21)
        CellStyle21.Format = "#,##0"
        CellStyle21.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_suryo.Style = CellStyle21
        Me.Lbl_suryo.TabIndex = 11
        Me.Lbl_suryo.TabStop = False
        '
        'Lbl_Kingaku
        '
        Me.Lbl_Kingaku.DataField = "納品提案売価金額合計"
        Me.Lbl_Kingaku.Location = New System.Drawing.Point(990, 21)
        Me.Lbl_Kingaku.Name = "Lbl_Kingaku"
        Me.Lbl_Kingaku.Size = New System.Drawing.Size(90, 21)
        CellStyle22.Format = "#,##0"
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_Kingaku.Style = CellStyle22
        Me.Lbl_Kingaku.TabIndex = 12
        Me.Lbl_Kingaku.TabStop = False
        '
        'ck_Action
        '
        Me.ck_Action.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ck_Action.DataField = "選択"
        Me.ck_Action.Location = New System.Drawing.Point(1521, 0)
        Me.ck_Action.Name = "ck_Action"
        Me.ck_Action.Size = New System.Drawing.Size(35, 42)
        CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ck_Action.Style = CellStyle23
        Me.ck_Action.TabIndex = 6
        '
        'lbl_Store
        '
        Me.lbl_Store.DataField = "納入先名称"
        Me.lbl_Store.Location = New System.Drawing.Point(830, 0)
        Me.lbl_Store.Name = "lbl_Store"
        Me.lbl_Store.Size = New System.Drawing.Size(80, 42)
        Me.lbl_Store.TabIndex = 15
        Me.lbl_Store.TabStop = False
        '
        'Lbl_HachuKiboubi
        '
        Me.Lbl_HachuKiboubi.DataField = "発注希望日"
        Me.Lbl_HachuKiboubi.Location = New System.Drawing.Point(80, 0)
        Me.Lbl_HachuKiboubi.Name = "Lbl_HachuKiboubi"
        Me.Lbl_HachuKiboubi.Size = New System.Drawing.Size(80, 42)
        CellStyle24.Format = "yyyy/MM/dd"
        CellStyle24.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_HachuKiboubi.Style = CellStyle24
        Me.Lbl_HachuKiboubi.TabIndex = 19
        Me.Lbl_HachuKiboubi.TabStop = False
        '
        'Lbl_HachuBi
        '
        Me.Lbl_HachuBi.DataField = "発注日"
        Me.Lbl_HachuBi.Location = New System.Drawing.Point(160, 0)
        Me.Lbl_HachuBi.Name = "Lbl_HachuBi"
        Me.Lbl_HachuBi.Size = New System.Drawing.Size(80, 42)
        CellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle25.Format = "yyyy/MM/dd"
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_HachuBi.Style = CellStyle25
        Me.Lbl_HachuBi.TabIndex = 20
        Me.Lbl_HachuBi.TabStop = False
        '
        'Lbl_NounyuShiteiBi
        '
        Me.Lbl_NounyuShiteiBi.DataField = "納入指定日"
        Me.Lbl_NounyuShiteiBi.Location = New System.Drawing.Point(240, 0)
        Me.Lbl_NounyuShiteiBi.Name = "Lbl_NounyuShiteiBi"
        Me.Lbl_NounyuShiteiBi.Size = New System.Drawing.Size(80, 42)
        CellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle26.Format = "yyyy/MM/dd"
        CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_NounyuShiteiBi.Style = CellStyle26
        Me.Lbl_NounyuShiteiBi.TabIndex = 21
        Me.Lbl_NounyuShiteiBi.TabStop = False
        '
        'Lbl_SyukkaYoteibi
        '
        Me.Lbl_SyukkaYoteibi.DataField = "出荷予定日"
        Me.Lbl_SyukkaYoteibi.Location = New System.Drawing.Point(320, 0)
        Me.Lbl_SyukkaYoteibi.Name = "Lbl_SyukkaYoteibi"
        Me.Lbl_SyukkaYoteibi.Size = New System.Drawing.Size(80, 42)
        CellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle27.Format = "yyyy/MM/dd"
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_SyukkaYoteibi.Style = CellStyle27
        Me.Lbl_SyukkaYoteibi.TabIndex = 22
        Me.Lbl_SyukkaYoteibi.TabStop = False
        '
        'Lbl_NouhinYoteibi
        '
        Me.Lbl_NouhinYoteibi.DataField = "納品予定日"
        Me.Lbl_NouhinYoteibi.Location = New System.Drawing.Point(400, 0)
        Me.Lbl_NouhinYoteibi.Name = "Lbl_NouhinYoteibi"
        Me.Lbl_NouhinYoteibi.Size = New System.Drawing.Size(80, 42)
        CellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle28.Format = "yyyy/MM/dd"
        CellStyle28.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_NouhinYoteibi.Style = CellStyle28
        Me.Lbl_NouhinYoteibi.TabIndex = 23
        Me.Lbl_NouhinYoteibi.TabStop = False
        '
        'Lbl_NouhinKenpinbi
        '
        Me.Lbl_NouhinKenpinbi.DataField = "納品検品日"
        Me.Lbl_NouhinKenpinbi.Location = New System.Drawing.Point(480, 0)
        Me.Lbl_NouhinKenpinbi.Name = "Lbl_NouhinKenpinbi"
        Me.Lbl_NouhinKenpinbi.Size = New System.Drawing.Size(80, 42)
        CellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle29.Format = "yyyy/MM/dd"
        CellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_NouhinKenpinbi.Style = CellStyle29
        Me.Lbl_NouhinKenpinbi.TabIndex = 24
        Me.Lbl_NouhinKenpinbi.TabStop = False
        '
        'Lbl_HachuDenpyouNo
        '
        Me.Lbl_HachuDenpyouNo.DataField = "発注伝票番号"
        Me.Lbl_HachuDenpyouNo.Location = New System.Drawing.Point(650, 0)
        Me.Lbl_HachuDenpyouNo.Name = "Lbl_HachuDenpyouNo"
        Me.Lbl_HachuDenpyouNo.Size = New System.Drawing.Size(90, 42)
        CellStyle30.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle30.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_HachuDenpyouNo.Style = CellStyle30
        Me.Lbl_HachuDenpyouNo.TabIndex = 25
        Me.Lbl_HachuDenpyouNo.TabStop = False
        '
        'Lbl_SyukkaDenpyouNo
        '
        Me.Lbl_SyukkaDenpyouNo.DataField = "出荷伝票番号"
        Me.Lbl_SyukkaDenpyouNo.Location = New System.Drawing.Point(740, 0)
        Me.Lbl_SyukkaDenpyouNo.Name = "Lbl_SyukkaDenpyouNo"
        Me.Lbl_SyukkaDenpyouNo.Size = New System.Drawing.Size(90, 42)
        CellStyle31.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle31.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_SyukkaDenpyouNo.Style = CellStyle31
        Me.Lbl_SyukkaDenpyouNo.TabIndex = 26
        Me.Lbl_SyukkaDenpyouNo.TabStop = False
        '
        'Lbl_HachuSuryo
        '
        Me.Lbl_HachuSuryo.DataField = "発注伝票売価金額合計"
        Me.Lbl_HachuSuryo.Location = New System.Drawing.Point(1080, 21)
        Me.Lbl_HachuSuryo.Name = "Lbl_HachuSuryo"
        Me.Lbl_HachuSuryo.Size = New System.Drawing.Size(90, 21)
        CellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle32.Format = "#,##0"
        CellStyle32.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_HachuSuryo.Style = CellStyle32
        Me.Lbl_HachuSuryo.TabIndex = 28
        Me.Lbl_HachuSuryo.TabStop = False
        '
        'Lbl_HachuKingaku
        '
        Me.Lbl_HachuKingaku.DataField = "発注数量"
        Me.Lbl_HachuKingaku.Location = New System.Drawing.Point(1080, 0)
        Me.Lbl_HachuKingaku.Name = "Lbl_HachuKingaku"
        Me.Lbl_HachuKingaku.Size = New System.Drawing.Size(90, 21)
        CellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle33.Format = "#,##0"
        CellStyle33.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_HachuKingaku.Style = CellStyle33
        Me.Lbl_HachuKingaku.TabIndex = 29
        Me.Lbl_HachuKingaku.TabStop = False
        '
        'Lbl_SyukkaSuryo
        '
        Me.Lbl_SyukkaSuryo.DataField = "出荷伝票売価金額合計"
        Me.Lbl_SyukkaSuryo.Location = New System.Drawing.Point(1170, 21)
        Me.Lbl_SyukkaSuryo.Name = "Lbl_SyukkaSuryo"
        Me.Lbl_SyukkaSuryo.Size = New System.Drawing.Size(90, 21)
        CellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle34.Format = "#,##0"
        CellStyle34.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_SyukkaSuryo.Style = CellStyle34
        Me.Lbl_SyukkaSuryo.TabIndex = 30
        Me.Lbl_SyukkaSuryo.TabStop = False
        '
        'Lbl_SyukkaKingaku
        '
        Me.Lbl_SyukkaKingaku.DataField = "出荷数量"
        Me.Lbl_SyukkaKingaku.Location = New System.Drawing.Point(1170, 0)
        Me.Lbl_SyukkaKingaku.Name = "Lbl_SyukkaKingaku"
        Me.Lbl_SyukkaKingaku.Size = New System.Drawing.Size(90, 21)
        CellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle35.Format = "#,##0"
        CellStyle35.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_SyukkaKingaku.Style = CellStyle35
        Me.Lbl_SyukkaKingaku.TabIndex = 31
        Me.Lbl_SyukkaKingaku.TabStop = False
        '
        'Lbl_JyuryoSuryo
        '
        Me.Lbl_JyuryoSuryo.DataField = "納品受入確定数量"
        Me.Lbl_JyuryoSuryo.Location = New System.Drawing.Point(1260, 0)
        Me.Lbl_JyuryoSuryo.Name = "Lbl_JyuryoSuryo"
        Me.Lbl_JyuryoSuryo.Size = New System.Drawing.Size(90, 21)
        CellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle36.Format = "#,##0"
        CellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_JyuryoSuryo.Style = CellStyle36
        Me.Lbl_JyuryoSuryo.TabIndex = 32
        Me.Lbl_JyuryoSuryo.TabStop = False
        '
        'Lbl_JyuryoKingaku
        '
        Me.Lbl_JyuryoKingaku.DataField = "検品受領伝票売価金額合計"
        Me.Lbl_JyuryoKingaku.Location = New System.Drawing.Point(1260, 21)
        Me.Lbl_JyuryoKingaku.Name = "Lbl_JyuryoKingaku"
        Me.Lbl_JyuryoKingaku.Size = New System.Drawing.Size(90, 21)
        CellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle37.Format = "#,##0"
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_JyuryoKingaku.Style = CellStyle37
        Me.Lbl_JyuryoKingaku.TabIndex = 33
        Me.Lbl_JyuryoKingaku.TabStop = False
        '
        'lbl_StoreＧＬＮ
        '
        Me.lbl_StoreＧＬＮ.DataField = "納入先ＧＬＮ"
        Me.lbl_StoreＧＬＮ.Location = New System.Drawing.Point(830, 0)
        Me.lbl_StoreＧＬＮ.Name = "lbl_StoreＧＬＮ"
        Me.lbl_StoreＧＬＮ.TabIndex = 34
        Me.lbl_StoreＧＬＮ.TabStop = False
        Me.lbl_StoreＧＬＮ.Visible = False
        '
        'lbl_DenpyouNo
        '
        Me.lbl_DenpyouNo.DataField = "伝票番号"
        Me.lbl_DenpyouNo.Location = New System.Drawing.Point(830, 0)
        Me.lbl_DenpyouNo.Name = "lbl_DenpyouNo"
        Me.lbl_DenpyouNo.TabIndex = 35
        Me.lbl_DenpyouNo.TabStop = False
        Me.lbl_DenpyouNo.Visible = False
        '
        'Lbl_DTKbn
        '
        Me.Lbl_DTKbn.DataField = "ダラー単品区分"
        Me.Lbl_DTKbn.Location = New System.Drawing.Point(830, 0)
        Me.Lbl_DTKbn.Name = "Lbl_DTKbn"
        Me.Lbl_DTKbn.TabIndex = 36
        Me.Lbl_DTKbn.TabStop = False
        Me.Lbl_DTKbn.Visible = False
        '
        'Lbl_ZeiKbn
        '
        Me.Lbl_ZeiKbn.DataField = "税区分"
        Me.Lbl_ZeiKbn.Location = New System.Drawing.Point(830, 0)
        Me.Lbl_ZeiKbn.Name = "Lbl_ZeiKbn"
        Me.Lbl_ZeiKbn.TabIndex = 37
        Me.Lbl_ZeiKbn.TabStop = False
        Me.Lbl_ZeiKbn.Visible = False
        '
        'Lbl_Zeiritsu
        '
        Me.Lbl_Zeiritsu.DataField = "税率"
        Me.Lbl_Zeiritsu.Location = New System.Drawing.Point(830, 0)
        Me.Lbl_Zeiritsu.Name = "Lbl_Zeiritsu"
        Me.Lbl_Zeiritsu.TabIndex = 38
        Me.Lbl_Zeiritsu.TabStop = False
        Me.Lbl_Zeiritsu.Visible = False
        '
        'Lbl_ShiireDenpyou
        '
        Me.Lbl_ShiireDenpyou.DataField = "仕入伝票"
        Me.Lbl_ShiireDenpyou.Location = New System.Drawing.Point(1350, 0)
        Me.Lbl_ShiireDenpyou.Name = "Lbl_ShiireDenpyou"
        Me.Lbl_ShiireDenpyou.Size = New System.Drawing.Size(66, 42)
        CellStyle38.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Lbl_ShiireDenpyou.Style = CellStyle38
        Me.Lbl_ShiireDenpyou.TabIndex = 39
        Me.Lbl_ShiireDenpyou.TabStop = False
        '
        'H_Sentaku
        '
        Me.H_Sentaku.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.H_Sentaku.Location = New System.Drawing.Point(1521, 0)
        Me.H_Sentaku.Name = "H_Sentaku"
        Me.H_Sentaku.ReadOnly = True
        Me.H_Sentaku.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Both
        Me.H_Sentaku.Selectable = False
        Me.H_Sentaku.Size = New System.Drawing.Size(35, 31)
        CellStyle39.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Sentaku.Style = CellStyle39
        Me.H_Sentaku.TabIndex = 6
        Me.H_Sentaku.TabStop = False
        Me.H_Sentaku.Text = "選択"
        Me.H_Sentaku.Value = False
        '
        'tmpDenpyouList
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.Header})
        Me.Width = 1556

    End Sub
    Friend WithEvents Btn_Meisai As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents Lbl_NounyuTeianbi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_NouhinTeianNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_HanbaiBasyo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Hsyohin As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_suryo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Kingaku As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents ck_Action As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents lbl_Store As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Header As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents H_NounyuTeianbi As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_NouhinTeianNo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Company As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Code As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Teian As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Next As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_HachuKiboubi As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_HachuKiboubi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents H_HachuBi As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_NounyuShiteiBi As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_HachuBi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_NounyuShiteiBi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_SyukkaYoteibi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_NouhinYoteibi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents H_SyukkaYoteibi As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_NouhinYoteibi As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_NouhinKenpinbi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents H_NouhinKenpinbi As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_HachuDenpyouNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents H_HachuDenpyouNo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_SyukkaDenpyouNo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_SyukkaDenpyouNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents H_Hachu As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Syukka As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_HachuSuryo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_HachuKingaku As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_SyukkaSuryo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_SyukkaKingaku As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents H_Jyuryo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Lbl_JyuryoSuryo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_JyuryoKingaku As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_StoreＧＬＮ As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents lbl_DenpyouNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_DTKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_ZeiKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Zeiritsu As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_ShiireDenpyou As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents H_ShiireDenpyou As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
End Class
