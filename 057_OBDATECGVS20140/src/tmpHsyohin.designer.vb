<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmpHsyohin
    Inherits GrapeCity.Win.MultiRow.Template

    'Template overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.columnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.H_ShohinCdNm = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_No = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_ShohinCd = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_Sentaku = New GrapeCity.Win.MultiRow.HeaderCell
        Me.H_TaxKbn = New GrapeCity.Win.MultiRow.HeaderCell
        Me.Mrc_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell
        Me.Mrt_ShohinCd = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Mrt_ShohinCdNm = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell
        Me.Tcl_Cmb_TaxKbn = New OBDATEC.UserControll.Tcl_Cmb_ZeiKbn
        '
        'Row
        '
        Me.Row.Cells.Add(Me.Mrc_Sentaku)
        Me.Row.Cells.Add(Me.Mrt_ShohinCd)
        Me.Row.Cells.Add(Me.Mrt_ShohinCdNm)
        Me.Row.Cells.Add(Me.rowHeaderCell1)
        Me.Row.Cells.Add(Me.Tcl_Cmb_TaxKbn)
        Me.Row.Height = 21
        '
        'columnHeaderSection1
        '
        Me.columnHeaderSection1.Cells.Add(Me.H_ShohinCdNm)
        Me.columnHeaderSection1.Cells.Add(Me.H_No)
        Me.columnHeaderSection1.Cells.Add(Me.H_ShohinCd)
        Me.columnHeaderSection1.Cells.Add(Me.H_Sentaku)
        Me.columnHeaderSection1.Cells.Add(Me.H_TaxKbn)
        Me.columnHeaderSection1.Height = 21
        Me.columnHeaderSection1.Name = "columnHeaderSection1"
        '
        'H_ShohinCdNm
        '
        Me.H_ShohinCdNm.Location = New System.Drawing.Point(231, 0)
        Me.H_ShohinCdNm.Name = "H_ShohinCdNm"
        Me.H_ShohinCdNm.Size = New System.Drawing.Size(278, 21)
        CellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_ShohinCdNm.Style = CellStyle11
        Me.H_ShohinCdNm.TabIndex = 0
        Me.H_ShohinCdNm.Value = "百貨店商品コード名称"
        '
        'H_No
        '
        Me.H_No.Location = New System.Drawing.Point(0, 0)
        Me.H_No.Name = "H_No"
        Me.H_No.Size = New System.Drawing.Size(48, 21)
        CellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_No.Style = CellStyle12
        Me.H_No.TabIndex = 1
        Me.H_No.Value = "No"
        '
        'H_ShohinCd
        '
        Me.H_ShohinCd.Location = New System.Drawing.Point(93, 0)
        Me.H_ShohinCd.Name = "H_ShohinCd"
        Me.H_ShohinCd.Size = New System.Drawing.Size(138, 21)
        CellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.ForeColor = System.Drawing.Color.Blue
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_ShohinCd.Style = CellStyle13
        Me.H_ShohinCd.TabIndex = 2
        Me.H_ShohinCd.Value = "百貨店商品コード"
        '
        'H_Sentaku
        '
        Me.H_Sentaku.Location = New System.Drawing.Point(48, 0)
        Me.H_Sentaku.Name = "H_Sentaku"
        Me.H_Sentaku.Size = New System.Drawing.Size(45, 21)
        CellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Sentaku.Style = CellStyle14
        Me.H_Sentaku.TabIndex = 3
        Me.H_Sentaku.Value = "削除"
        '
        'H_TaxKbn
        '
        Me.H_TaxKbn.Location = New System.Drawing.Point(509, 0)
        Me.H_TaxKbn.Name = "H_TaxKbn"
        CellStyle15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        CellStyle15.ForeColor = System.Drawing.Color.Blue
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_TaxKbn.Style = CellStyle15
        Me.H_TaxKbn.TabIndex = 4
        Me.H_TaxKbn.Value = "税区分"
        '
        'Mrc_Sentaku
        '
        Me.Mrc_Sentaku.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.DataField = "選択"
        Me.Mrc_Sentaku.Location = New System.Drawing.Point(48, 0)
        Me.Mrc_Sentaku.Name = "Mrc_Sentaku"
        Me.Mrc_Sentaku.Size = New System.Drawing.Size(45, 21)
        CellStyle16.BackColor = System.Drawing.Color.White
        CellStyle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle16.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.Style = CellStyle16
        Me.Mrc_Sentaku.TabIndex = 3
        '
        'Mrt_ShohinCd
        '
        Me.Mrt_ShohinCd.DataField = "百貨店商品コード"
        Me.Mrt_ShohinCd.Location = New System.Drawing.Point(93, 0)
        Me.Mrt_ShohinCd.Name = "Mrt_ShohinCd"
        Me.Mrt_ShohinCd.Size = New System.Drawing.Size(138, 21)
        CellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_ShohinCd.Style = CellStyle17
        Me.Mrt_ShohinCd.TabIndex = 4
        '
        'Mrt_ShohinCdNm
        '
        Me.Mrt_ShohinCdNm.DataField = "百貨店商品コード名称"
        Me.Mrt_ShohinCdNm.Location = New System.Drawing.Point(231, 0)
        Me.Mrt_ShohinCdNm.MaxLength = 30
        Me.Mrt_ShohinCdNm.Name = "Mrt_ShohinCdNm"
        Me.Mrt_ShohinCdNm.Size = New System.Drawing.Size(278, 21)
        CellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle18.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Mrt_ShohinCdNm.Style = CellStyle18
        Me.Mrt_ShohinCdNm.TabIndex = 5
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(48, 21)
        CellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rowHeaderCell1.Style = CellStyle1
        Me.rowHeaderCell1.TabIndex = 6
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'Tcl_Cmb_TaxKbn
        '
        Me.Tcl_Cmb_TaxKbn.DataField = "税区分"
        Me.Tcl_Cmb_TaxKbn.Location = New System.Drawing.Point(509, 0)
        Me.Tcl_Cmb_TaxKbn.Name = "Tcl_Cmb_TaxKbn"
        Me.Tcl_Cmb_TaxKbn.TabIndex = 7
        '
        'tmpHsyohin
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.columnHeaderSection1})
        Me.Width = 589

    End Sub
    Friend WithEvents Mrc_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrt_ShohinCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_ShohinCdNm As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents columnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents H_ShohinCdNm As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_No As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_ShohinCd As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Sentaku As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents Tcl_Cmb_TaxKbn As OBDATEC.UserControll.Tcl_Cmb_ZeiKbn
    Friend WithEvents H_TaxKbn As GrapeCity.Win.MultiRow.HeaderCell
End Class
