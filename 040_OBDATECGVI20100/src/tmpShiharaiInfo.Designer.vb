<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpShiharaiInfo
    Inherits GrapeCity.Win.MultiRow.Template

    'Template は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して編集できます。  
    'コード エディタを使って編集しないでください。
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
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.headerCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Hcl_HinbanName = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell7 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.headerCell8 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Chk_Confirm = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Lbl_Tenpo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Keijobi = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_SirToriKbn = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_Hinban = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_DenpyoNo = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_HojoCD = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Lbl_PaymentAmount = New GrapeCity.Win.MultiRow.LabelCell()
        '
        'Row
        '
        Me.Row.Cells.Add(Me.Chk_Confirm)
        Me.Row.Cells.Add(Me.Lbl_Tenpo)
        Me.Row.Cells.Add(Me.Lbl_Keijobi)
        Me.Row.Cells.Add(Me.Lbl_SirToriKbn)
        Me.Row.Cells.Add(Me.Lbl_Hinban)
        Me.Row.Cells.Add(Me.Lbl_DenpyoNo)
        Me.Row.Cells.Add(Me.Lbl_HojoCD)
        Me.Row.Cells.Add(Me.Lbl_PaymentAmount)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.headerCell1)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell2)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell3)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell4)
        Me.columnHeaderSection1.Cells.Add(Me.Hcl_HinbanName)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell6)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell7)
        Me.columnHeaderSection1.Cells.Add(Me.headerCell8)
        Me.columnHeaderSection1.Height = 31
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'headerCell1
        '
        Me.headerCell1.Location = New System.Drawing.Point(0, 0)
        Me.headerCell1.Name = "headerCell1"
        Me.headerCell1.Size = New System.Drawing.Size(36, 31)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell1.Style = CellStyle1
        Me.headerCell1.TabIndex = 0
        Me.headerCell1.Value = "確 認"
        '
        'headerCell2
        '
        Me.headerCell2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.headerCell2.Location = New System.Drawing.Point(36, 0)
        Me.headerCell2.Name = "headerCell2"
        Me.headerCell2.Size = New System.Drawing.Size(178, 31)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell2.Style = CellStyle2
        Me.headerCell2.TabIndex = 1
        Me.headerCell2.Value = "店舗"
        '
        'headerCell3
        '
        Me.headerCell3.Location = New System.Drawing.Point(214, 0)
        Me.headerCell3.Name = "headerCell3"
        Me.headerCell3.Size = New System.Drawing.Size(69, 31)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell3.Style = CellStyle3
        Me.headerCell3.TabIndex = 2
        Me.headerCell3.Value = "買掛計上日"
        '
        'headerCell4
        '
        Me.headerCell4.Location = New System.Drawing.Point(283, 0)
        Me.headerCell4.Name = "headerCell4"
        Me.headerCell4.Size = New System.Drawing.Size(82, 31)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell4.Style = CellStyle4
        Me.headerCell4.TabIndex = 3
        Me.headerCell4.Value = "仕入取引区分"
        '
        'Hcl_HinbanName
        '
        Me.Hcl_HinbanName.Location = New System.Drawing.Point(365, 0)
        Me.Hcl_HinbanName.Name = "Hcl_HinbanName"
        Me.Hcl_HinbanName.Size = New System.Drawing.Size(73, 31)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Hcl_HinbanName.Style = CellStyle5
        Me.Hcl_HinbanName.TabIndex = 4
        Me.Hcl_HinbanName.Value = "品別番号"
        '
        'headerCell6
        '
        Me.headerCell6.Location = New System.Drawing.Point(438, 0)
        Me.headerCell6.Name = "headerCell6"
        Me.headerCell6.Size = New System.Drawing.Size(131, 31)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell6.Style = CellStyle6
        Me.headerCell6.TabIndex = 5
        Me.headerCell6.Value = "伝票番号"
        '
        'headerCell7
        '
        Me.headerCell7.Location = New System.Drawing.Point(569, 0)
        Me.headerCell7.Name = "headerCell7"
        Me.headerCell7.Size = New System.Drawing.Size(287, 31)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell7.Style = CellStyle7
        Me.headerCell7.TabIndex = 6
        Me.headerCell7.Value = "支払案内補助コード"
        '
        'headerCell8
        '
        Me.headerCell8.Location = New System.Drawing.Point(856, 0)
        Me.headerCell8.Name = "headerCell8"
        Me.headerCell8.Size = New System.Drawing.Size(94, 31)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.headerCell8.Style = CellStyle8
        Me.headerCell8.TabIndex = 7
        Me.headerCell8.Value = "支払金額"
        '
        'Chk_Confirm
        '
        Me.Chk_Confirm.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Chk_Confirm.DataField = "確認"
        Me.Chk_Confirm.Location = New System.Drawing.Point(0, 0)
        Me.Chk_Confirm.Name = "Chk_Confirm"
        Me.Chk_Confirm.Size = New System.Drawing.Size(36, 21)
        Me.Chk_Confirm.TabIndex = 0
        '
        'Lbl_Tenpo
        '
        Me.Lbl_Tenpo.DataField = "店舗"
        Me.Lbl_Tenpo.Location = New System.Drawing.Point(36, 0)
        Me.Lbl_Tenpo.Name = "Lbl_Tenpo"
        Me.Lbl_Tenpo.Selectable = False
        Me.Lbl_Tenpo.Size = New System.Drawing.Size(178, 21)
        CellStyle9.BackColor = System.Drawing.Color.White
        CellStyle9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Tenpo.Style = CellStyle9
        Me.Lbl_Tenpo.TabIndex = 1
        Me.Lbl_Tenpo.TabStop = False
        '
        'Lbl_Keijobi
        '
        Me.Lbl_Keijobi.DataField = "買掛計上日"
        Me.Lbl_Keijobi.Location = New System.Drawing.Point(214, 0)
        Me.Lbl_Keijobi.Name = "Lbl_Keijobi"
        Me.Lbl_Keijobi.Selectable = False
        Me.Lbl_Keijobi.Size = New System.Drawing.Size(69, 21)
        CellStyle10.BackColor = System.Drawing.Color.White
        CellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.Format = "yyyy/MM/dd"
        CellStyle10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Keijobi.Style = CellStyle10
        Me.Lbl_Keijobi.TabIndex = 2
        Me.Lbl_Keijobi.TabStop = False
        '
        'Lbl_SirToriKbn
        '
        Me.Lbl_SirToriKbn.DataField = "仕入取引区分"
        Me.Lbl_SirToriKbn.Location = New System.Drawing.Point(283, 0)
        Me.Lbl_SirToriKbn.Name = "Lbl_SirToriKbn"
        Me.Lbl_SirToriKbn.Selectable = False
        Me.Lbl_SirToriKbn.Size = New System.Drawing.Size(82, 21)
        CellStyle11.BackColor = System.Drawing.Color.White
        CellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        Me.Lbl_SirToriKbn.Style = CellStyle11
        Me.Lbl_SirToriKbn.TabIndex = 3
        Me.Lbl_SirToriKbn.TabStop = False
        '
        'Lbl_Hinban
        '
        Me.Lbl_Hinban.DataField = "品別番号"
        Me.Lbl_Hinban.Location = New System.Drawing.Point(365, 0)
        Me.Lbl_Hinban.Name = "Lbl_Hinban"
        Me.Lbl_Hinban.Selectable = False
        Me.Lbl_Hinban.Size = New System.Drawing.Size(73, 21)
        CellStyle12.BackColor = System.Drawing.Color.White
        CellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_Hinban.Style = CellStyle12
        Me.Lbl_Hinban.TabIndex = 4
        Me.Lbl_Hinban.TabStop = False
        '
        'Lbl_DenpyoNo
        '
        Me.Lbl_DenpyoNo.DataField = "伝票番号"
        Me.Lbl_DenpyoNo.Location = New System.Drawing.Point(438, 0)
        Me.Lbl_DenpyoNo.Name = "Lbl_DenpyoNo"
        Me.Lbl_DenpyoNo.Selectable = False
        Me.Lbl_DenpyoNo.Size = New System.Drawing.Size(131, 21)
        CellStyle13.BackColor = System.Drawing.Color.White
        CellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_DenpyoNo.Style = CellStyle13
        Me.Lbl_DenpyoNo.TabIndex = 5
        Me.Lbl_DenpyoNo.TabStop = False
        '
        'Lbl_HojoCD
        '
        Me.Lbl_HojoCD.DataField = "支払案内補助コード"
        Me.Lbl_HojoCD.Location = New System.Drawing.Point(569, 0)
        Me.Lbl_HojoCD.Name = "Lbl_HojoCD"
        Me.Lbl_HojoCD.Selectable = False
        Me.Lbl_HojoCD.Size = New System.Drawing.Size(287, 21)
        CellStyle14.BackColor = System.Drawing.Color.White
        CellStyle14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Lbl_HojoCD.Style = CellStyle14
        Me.Lbl_HojoCD.TabIndex = 6
        Me.Lbl_HojoCD.TabStop = False
        '
        'Lbl_PaymentAmount
        '
        Me.Lbl_PaymentAmount.DataField = "支払金額"
        Me.Lbl_PaymentAmount.Location = New System.Drawing.Point(856, 0)
        Me.Lbl_PaymentAmount.Name = "Lbl_PaymentAmount"
        Me.Lbl_PaymentAmount.Selectable = False
        Me.Lbl_PaymentAmount.Size = New System.Drawing.Size(94, 21)
        CellStyle15.BackColor = System.Drawing.Color.White
        CellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle15.Format = "N0"
        CellStyle15.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.Lbl_PaymentAmount.Style = CellStyle15
        Me.Lbl_PaymentAmount.TabIndex = 7
        Me.Lbl_PaymentAmount.TabStop = False
        '
        'tmpShiharaiInfo
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 950

    End Sub

    Friend WithEvents Chk_Confirm As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Lbl_Tenpo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Keijobi As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_SirToriKbn As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_Hinban As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_DenpyoNo As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_HojoCD As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Lbl_PaymentAmount As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents headerCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Hcl_HinbanName As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents headerCell8 As GrapeCity.Win.MultiRow.HeaderCell

End Class
