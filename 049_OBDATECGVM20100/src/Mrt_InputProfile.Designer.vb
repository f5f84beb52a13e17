<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mrt_InputProfile
    Inherits GrapeCity.Win.MultiRow.Template

    'テンプレート上でCellを選択した状態でF4を押下することで表示されるプロパティからは
    '設定できないプロパティ（Cellの列挙体プロパティ以外）の設定内容を変更したい場合、
    'コードエディタ上で直接変更を行ってください。

    'Template overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Template Designer
    Private components As System.ComponentModel.IContainer

    'Initialize Template-components.
    'テンプレート上での変更は、全てInitializeComponent()メソッドの中で自動コードとして記録されます。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.Mrc_Select = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Mrl_TenpoCd = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrl_TenpoN = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Mrc_HsyohinSub = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrc_Hsyohin = New OBDATEC.UserControll.Tcl_Cmb_HSyohin()
        Me.Mrc_Trjk = New OBDATEC.UserControll.Tcl_Cmb_Trjk()
        Me.Mrc_Hinbetsu = New OBDATEC.UserControll.Tcl_Cmb_Hinbetsu()
        Me.Mrt_SirKbn = New OBDATEC.UserControll.Tcl_Txt_SirKbn()
        Me.Mrt_GenkaInputKbn = New OBDATEC.UserControll.Tcl_Txt_GenkaInputKbn()
        Me.Mrt_Genka = New OBDATEC.UserControll.Tcl_Txt_Genka()
        Me.Mrt_Yukobi = New OBDATEC.UserControll.Tcl_Txt_Date()
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Select)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_TenpoCd)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_TenpoN)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Hsyohin)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Trjk)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Hinbetsu)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_HsyohinSub)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_SirKbn)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_GenkaInputKbn)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Genka)
        CType(Me.Row,GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_Yukobi)
        Me.Row.Height = 21
        '
        'Mrc_Select
        '
        Me.Mrc_Select.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Select.DataField = "選択"
        Me.Mrc_Select.Location = New System.Drawing.Point(0, 0)
        Me.Mrc_Select.Name = "Mrc_Select"
        Me.Mrc_Select.Size = New System.Drawing.Size(50, 21)
        CellStyle1.BackColor = System.Drawing.Color.White
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle1.Border = Border1
        CellStyle1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_Select.Style = CellStyle1
        Me.Mrc_Select.TabIndex = 0
        Me.Mrc_Select.Value = false
        '
        'Mrl_TenpoCd
        '
        Me.Mrl_TenpoCd.DataField = "店舗コード"
        Me.Mrl_TenpoCd.Location = New System.Drawing.Point(50, 0)
        Me.Mrl_TenpoCd.Name = "Mrl_TenpoCd"
        Me.Mrl_TenpoCd.Size = New System.Drawing.Size(50, 21)
        CellStyle2.BackColor = System.Drawing.Color.Silver
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle2.Border = Border2
        CellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        CellStyle2.ForeColor = System.Drawing.Color.Black
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_TenpoCd.Style = CellStyle2
        Me.Mrl_TenpoCd.TabIndex = 1
        Me.Mrl_TenpoCd.TabStop = false
        '
        'Mrl_TenpoN
        '
        Me.Mrl_TenpoN.DataField = "店舗名称"
        Me.Mrl_TenpoN.Location = New System.Drawing.Point(100, 0)
        Me.Mrl_TenpoN.Name = "Mrl_TenpoN"
        CellStyle3.BackColor = System.Drawing.Color.Silver
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle3.Border = Border3
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        CellStyle3.ForeColor = System.Drawing.Color.Black
        CellStyle3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrl_TenpoN.Style = CellStyle3
        Me.Mrl_TenpoN.TabIndex = 2
        Me.Mrl_TenpoN.TabStop = false
        '
        'Mrc_HsyohinSub
        '
        Me.Mrc_HsyohinSub.DataField = "百貨店商品補助コード"
        Me.Mrc_HsyohinSub.Location = New System.Drawing.Point(553, 0)
        Me.Mrc_HsyohinSub.Name = "Mrc_HsyohinSub"
        Me.Mrc_HsyohinSub.Size = New System.Drawing.Size(123, 21)
        CellStyle16.BackColor = System.Drawing.Color.White
        Border16.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle16.Border = Border16
        CellStyle16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        CellStyle16.ForeColor = System.Drawing.Color.Black
        CellStyle16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrc_HsyohinSub.Style = CellStyle16
        Me.Mrc_HsyohinSub.TabIndex = 4
        '
        'Mrc_Hsyohin
        '
        Me.Mrc_Hsyohin.DataField = "百貨店商品コード"
        Me.Mrc_Hsyohin.Location = New System.Drawing.Point(351, 0)
        Me.Mrc_Hsyohin.Name = "Mrc_Hsyohin"
        Me.Mrc_Hsyohin.Size = New System.Drawing.Size(202, 21)
        CellStyle17.BackColor = System.Drawing.Color.White
        Border17.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle17.Border = Border17
        CellStyle17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        CellStyle17.ForeColor = System.Drawing.Color.Black
        Me.Mrc_Hsyohin.Style = CellStyle17
        Me.Mrc_Hsyohin.TabIndex = 3
        Me.Mrc_Hsyohin.ZeiKbn = ""
        '
        'Mrc_Trjk
        '
        Me.Mrc_Trjk.DataField = "取引条件コード"
        Me.Mrc_Trjk.GenkaKbn = ""
        Me.Mrc_Trjk.Location = New System.Drawing.Point(676, 0)
        Me.Mrc_Trjk.Name = "Mrc_Trjk"
        Me.Mrc_Trjk.Size = New System.Drawing.Size(109, 21)
        CellStyle18.BackColor = System.Drawing.Color.White
        Border18.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle18.Border = Border18
        CellStyle18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        CellStyle18.ForeColor = System.Drawing.Color.Black
        Me.Mrc_Trjk.Style = CellStyle18
        Me.Mrc_Trjk.TabIndex = 5
        '
        'Mrc_Hinbetsu
        '
        Me.Mrc_Hinbetsu.DataField = "品別番号"
        Me.Mrc_Hinbetsu.GenkaInputKbn = ""
        Me.Mrc_Hinbetsu.Location = New System.Drawing.Point(253, 0)
        Me.Mrc_Hinbetsu.Name = "Mrc_Hinbetsu"
        Me.Mrc_Hinbetsu.Size = New System.Drawing.Size(98, 21)
        CellStyle19.BackColor = System.Drawing.Color.White
        Border19.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle19.Border = Border19
        CellStyle19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        CellStyle19.ForeColor = System.Drawing.Color.Black
        Me.Mrc_Hinbetsu.Style = CellStyle19
        Me.Mrc_Hinbetsu.TabIndex = 2
        '
        'Mrt_SirKbn
        '
        Me.Mrt_SirKbn.Location = New System.Drawing.Point(785, 0)
        Me.Mrt_SirKbn.Name = "Mrt_SirKbn"
        Me.Mrt_SirKbn.Size = New System.Drawing.Size(61, 21)
        CellStyle20.BackColor = System.Drawing.Color.Silver
        Border20.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle20.Border = Border20
        CellStyle20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_SirKbn.Style = CellStyle20
        Me.Mrt_SirKbn.TabIndex = 11
        Me.Mrt_SirKbn.TabStop = false
        '
        'Mrt_GenkaInputKbn
        '
        Me.Mrt_GenkaInputKbn.Location = New System.Drawing.Point(846, 0)
        Me.Mrt_GenkaInputKbn.Name = "Mrt_GenkaInputKbn"
        CellStyle21.BackColor = System.Drawing.Color.Silver
        Border21.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle21.Border = Border21
        CellStyle21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_GenkaInputKbn.Style = CellStyle21
        Me.Mrt_GenkaInputKbn.TabIndex = 12
        Me.Mrt_GenkaInputKbn.TabStop = false
        '
        'Mrt_Genka
        '
        Me.Mrt_Genka.AutoDecimalSetting = false
        Me.Mrt_Genka.DataField = "原価"
        CType(Me.Mrt_Genka,GrapeCity.Win.MultiRow.NumericUpDownCell).DecimalPlaces = 2
        CType(Me.Mrt_Genka,GrapeCity.Win.MultiRow.NumericUpDownCell).InterceptArrowKeys = false
        Me.Mrt_Genka.Location = New System.Drawing.Point(926, 0)
        CType(Me.Mrt_Genka,GrapeCity.Win.MultiRow.NumericUpDownCell).Maximum = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        CType(Me.Mrt_Genka,GrapeCity.Win.MultiRow.NumericUpDownCell).Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Mrt_Genka.Name = "Mrt_Genka"
        Me.Mrt_Genka.ReadOnly = true
        CType(Me.Mrt_Genka,GrapeCity.Win.MultiRow.NumericUpDownCell).ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        CellStyle22.BackColor = System.Drawing.Color.Silver
        Border22.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle22.Border = Border22
        CellStyle22.ForeColor = System.Drawing.Color.Black
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Mrt_Genka.Style = CellStyle22
        Me.Mrt_Genka.TabIndex = 6
        CType(Me.Mrt_Genka,GrapeCity.Win.MultiRow.NumericUpDownCell).ThousandsSeparator = true
        '
        'Mrt_Yukobi
        '
        Me.Mrt_Yukobi.DataField = "有効日"
        Me.Mrt_Yukobi.Location = New System.Drawing.Point(180, 0)
        CType(Me.Mrt_Yukobi,GrapeCity.Win.MultiRow.MaskedTextBoxCell).Mask = "0000/00/00"
        Me.Mrt_Yukobi.Name = "Mrt_Yukobi"
        Me.Mrt_Yukobi.Size = New System.Drawing.Size(73, 21)
        CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_Yukobi.Style = CellStyle23
        Me.Mrt_Yukobi.TabIndex = 1
        '
        'Mrt_InputProfile
        '
        Me.Width = 1006
    End Sub
    Friend WithEvents Mrc_Select As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrl_TenpoCd As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrl_TenpoN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Mrc_Hsyohin As OBDATEC.UserControll.Tcl_Cmb_HSyohin
    Friend WithEvents Mrc_Trjk As OBDATEC.UserControll.Tcl_Cmb_Trjk
    Friend WithEvents Mrc_Hinbetsu As OBDATEC.UserControll.Tcl_Cmb_Hinbetsu
    Friend WithEvents Mrc_HsyohinSub As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_SirKbn As OBDATEC.UserControll.Tcl_Txt_SirKbn
    Friend WithEvents Mrt_GenkaInputKbn As OBDATEC.UserControll.Tcl_Txt_GenkaInputKbn
    Friend WithEvents Mrt_Genka As OBDATEC.UserControll.Tcl_Txt_Genka
    Friend WithEvents Mrt_Yukobi As OBDATEC.UserControll.Tcl_Txt_Date

End Class
