<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Class tplStoreList
    Inherits GrapeCity.Win.MultiRow.Template

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.HeaderCell1 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell2 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell3 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell4 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell5 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell6 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.HeaderCell7 = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Mrc_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Mrl_TenpoNM = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrl_TenpoSNM = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_TenpoCd = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_TenpoGLN = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.RowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Mrc_NouhinBasyo = New OBDATEC.UserControll.Tcl_Cmb_NouhinBasyo()
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).BackColor = System.Drawing.Color.White
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Sentaku)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_TenpoNM)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrl_TenpoSNM)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_NouhinBasyo)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_TenpoCd)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_TenpoGLN)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.RowHeaderCell1)
        Me.Row.Height = 21
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell1)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell2)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell3)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell4)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell5)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell6)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeaderCell7)
        DirectCast(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.HeaderCell1.Location = New System.Drawing.Point(40, 0)
        Me.HeaderCell1.Name = "HeaderCell1"
        Me.HeaderCell1.Size = New System.Drawing.Size(47, 21)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell1.Style = CellStyle1
        Me.HeaderCell1.TabIndex = 0
        Me.HeaderCell1.Value = "削除"
        Me.HeaderCell2.Location = New System.Drawing.Point(0, 0)
        Me.HeaderCell2.Name = "HeaderCell2"
        Me.HeaderCell2.Size = New System.Drawing.Size(40, 21)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell2.Style = CellStyle2
        Me.HeaderCell2.TabIndex = 1
        Me.HeaderCell2.Value = "No."
        Me.HeaderCell3.Location = New System.Drawing.Point(209, 0)
        Me.HeaderCell3.Name = "HeaderCell3"
        Me.HeaderCell3.Size = New System.Drawing.Size(69, 21)
        CellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.Color.Blue
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell3.Style = CellStyle3
        Me.HeaderCell3.TabIndex = 2
        Me.HeaderCell3.Value = "店舗コード"
        Me.HeaderCell4.Location = New System.Drawing.Point(87, 0)
        Me.HeaderCell4.Name = "HeaderCell4"
        Me.HeaderCell4.Size = New System.Drawing.Size(122, 21)
        CellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.Color.Blue
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell4.Style = CellStyle4
        Me.HeaderCell4.TabIndex = 3
        Me.HeaderCell4.Value = "店舗ＧＬＮ"
        Me.HeaderCell5.Location = New System.Drawing.Point(278, 0)
        Me.HeaderCell5.Name = "HeaderCell5"
        Me.HeaderCell5.Size = New System.Drawing.Size(69, 21)
        CellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        CellStyle5.ForeColor = System.Drawing.Color.Blue
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell5.Style = CellStyle5
        Me.HeaderCell5.TabIndex = 4
        Me.HeaderCell5.Value = "店舗名称"
        Me.HeaderCell6.Location = New System.Drawing.Point(347, 0)
        Me.HeaderCell6.Name = "HeaderCell6"
        Me.HeaderCell6.Size = New System.Drawing.Size(69, 21)
        CellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        CellStyle6.ForeColor = System.Drawing.Color.Blue
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell6.Style = CellStyle6
        Me.HeaderCell6.TabIndex = 5
        Me.HeaderCell6.Value = "店舗略称"
        Me.HeaderCell7.Location = New System.Drawing.Point(416, 0)
        Me.HeaderCell7.Name = "HeaderCell7"
        Me.HeaderCell7.Size = New System.Drawing.Size(204, 21)
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeaderCell7.Style = CellStyle7
        Me.HeaderCell7.TabIndex = 6
        Me.HeaderCell7.Value = "納品場所"
        Me.Mrc_Sentaku.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.DataField = "選択"
        Me.Mrc_Sentaku.Location = New System.Drawing.Point(40, 0)
        Me.Mrc_Sentaku.Name = "Mrc_Sentaku"
        Me.Mrc_Sentaku.Size = New System.Drawing.Size(47, 21)
        Me.Mrc_Sentaku.TabIndex = 0
        Me.Mrl_TenpoNM.DataField = "百貨店店舗名"
        Me.Mrl_TenpoNM.Location = New System.Drawing.Point(278, 0)
        Me.Mrl_TenpoNM.MaxLength = 30
        Me.Mrl_TenpoNM.Name = "Mrl_TenpoNM"
        Me.Mrl_TenpoNM.Size = New System.Drawing.Size(69, 21)
        CellStyle8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrl_TenpoNM.Style = CellStyle8
        Me.Mrl_TenpoNM.TabIndex = 3
        Me.Mrl_TenpoSNM.DataField = "百貨店店舗略称名"
        Me.Mrl_TenpoSNM.Location = New System.Drawing.Point(347, 0)
        Me.Mrl_TenpoSNM.MaxLength = 5
        Me.Mrl_TenpoSNM.Name = "Mrl_TenpoSNM"
        Me.Mrl_TenpoSNM.Size = New System.Drawing.Size(69, 21)
        CellStyle9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrl_TenpoSNM.Style = CellStyle9
        Me.Mrl_TenpoSNM.TabIndex = 4
        Me.Mrt_TenpoCd.DataField = "百貨店店舗コード"
        Me.Mrt_TenpoCd.Location = New System.Drawing.Point(209, 0)
        Me.Mrt_TenpoCd.MaxLength = 13
        Me.Mrt_TenpoCd.Name = "Mrt_TenpoCd"
        Me.Mrt_TenpoCd.Size = New System.Drawing.Size(69, 21)
        CellStyle10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_TenpoCd.Style = CellStyle10
        Me.Mrt_TenpoCd.TabIndex = 2
        Me.Mrt_TenpoGLN.DataField = "百貨店店舗ＧＬＮ"
        Me.Mrt_TenpoGLN.Location = New System.Drawing.Point(87, 0)
        Me.Mrt_TenpoGLN.MaxLength = 13
        Me.Mrt_TenpoGLN.Name = "Mrt_TenpoGLN"
        Me.Mrt_TenpoGLN.Size = New System.Drawing.Size(122, 21)
        CellStyle11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_TenpoGLN.Style = CellStyle11
        Me.Mrt_TenpoGLN.TabIndex = 1
        Me.RowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.RowHeaderCell1.Name = "RowHeaderCell1"
        Me.RowHeaderCell1.Size = New System.Drawing.Size(40, 21)
        Me.RowHeaderCell1.TabIndex = 9
        Me.RowHeaderCell1.ValueFormat = "%1%"
        Me.Mrc_NouhinBasyo.DataField = "納品場所ＧＬＮ"
        Me.Mrc_NouhinBasyo.Location = New System.Drawing.Point(416, 0)
        Me.Mrc_NouhinBasyo.Name = "Mrc_NouhinBasyo"
        Me.Mrc_NouhinBasyo.Size = New System.Drawing.Size(204, 21)
        Me.Mrc_NouhinBasyo.TabIndex = 5
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 620
    End Sub
    Friend WithEvents HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell4 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell5 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell6 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents HeaderCell7 As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents CheckBoxCell1 As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents LabelCell1 As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents TextBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents ComboBoxCell1 As GrapeCity.Win.MultiRow.ComboBoxCell
    Friend WithEvents Mrc_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrl_TenpoNM As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrl_TenpoSNM As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrc_NouhinBasyo As OBDATEC.UserControll.Tcl_Cmb_NouhinBasyo
    Friend WithEvents Mrt_TenpoCd As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_TenpoGLN As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents RowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
End Class
