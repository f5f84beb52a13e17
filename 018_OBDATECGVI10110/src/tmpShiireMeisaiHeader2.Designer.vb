<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpShiireMeisaiHeader2
    Inherits GrapeCity.Win.MultiRow.Template

#Region "コンポーネント デザイナー で生成されたコード "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' デザイナーのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Overloads Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.TextBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_DeptName = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_Basho = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_TenpoName = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_HinbanName = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_Hinban = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell9 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_ZeiKbn = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell11 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_ShiireKbn = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TextBoxCell13 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Txt_HenpinMemo = New GrapeCity.Win.MultiRow.TextBoxCell()
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell1)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell2)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_DeptName)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_Basho)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell5)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_TenpoName)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_HinbanName)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_Hinban)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell9)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_ZeiKbn)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell11)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_ShiireKbn)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell13)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_HenpinMemo)
        Me.Row.Height = 42
        '
        'TextBoxCell1
        '
        Me.TextBoxCell1.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxCell1.Name = "TextBoxCell1"
        Me.TextBoxCell1.Selectable = False
        Me.TextBoxCell1.Size = New System.Drawing.Size(74, 21)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle1.Border = Border1
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell1.Style = CellStyle1
        Me.TextBoxCell1.TabIndex = 0
        Me.TextBoxCell1.Value = "百貨店"
        '
        'TextBoxCell2
        '
        Me.TextBoxCell2.Location = New System.Drawing.Point(0, 21)
        Me.TextBoxCell2.Name = "TextBoxCell2"
        Me.TextBoxCell2.Selectable = False
        Me.TextBoxCell2.Size = New System.Drawing.Size(74, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border2.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle2.Border = Border2
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell2.Style = CellStyle2
        Me.TextBoxCell2.TabIndex = 1
        Me.TextBoxCell2.Value = "販売場所"
        '
        'Txt_DeptName
        '
        Me.Txt_DeptName.DataField = "百貨店企業名"
        Me.Txt_DeptName.Location = New System.Drawing.Point(74, 0)
        Me.Txt_DeptName.Name = "Txt_DeptName"
        Me.Txt_DeptName.Selectable = False
        Me.Txt_DeptName.TabIndex = 2
        '
        'Txt_Basho
        '
        Me.Txt_Basho.DataField = "販売場所コード"
        Me.Txt_Basho.Location = New System.Drawing.Point(74, 21)
        Me.Txt_Basho.Name = "Txt_Basho"
        Me.Txt_Basho.Selectable = False
        Me.Txt_Basho.TabIndex = 3
        '
        'TextBoxCell5
        '
        Me.TextBoxCell5.Location = New System.Drawing.Point(154, 0)
        Me.TextBoxCell5.Name = "TextBoxCell5"
        Me.TextBoxCell5.Selectable = False
        Me.TextBoxCell5.Size = New System.Drawing.Size(74, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border3.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle3.Border = Border3
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell5.Style = CellStyle3
        Me.TextBoxCell5.TabIndex = 4
        Me.TextBoxCell5.Value = "店舗"
        '
        'Txt_TenpoName
        '
        Me.Txt_TenpoName.DataField = "計上店舗名"
        Me.Txt_TenpoName.Location = New System.Drawing.Point(228, 0)
        Me.Txt_TenpoName.Name = "Txt_TenpoName"
        Me.Txt_TenpoName.Selectable = False
        Me.Txt_TenpoName.TabIndex = 5
        '
        'Txt_HinbanName
        '
        Me.Txt_HinbanName.Location = New System.Drawing.Point(308, 0)
        Me.Txt_HinbanName.Name = "Txt_HinbanName"
        Me.Txt_HinbanName.Selectable = False
        Me.Txt_HinbanName.Size = New System.Drawing.Size(74, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border4.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle4.Border = Border4
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Txt_HinbanName.Style = CellStyle4
        Me.Txt_HinbanName.TabIndex = 6
        Me.Txt_HinbanName.Value = "品別番号"
        '
        'Txt_Hinban
        '
        Me.Txt_Hinban.DataField = "品別番号"
        Me.Txt_Hinban.Location = New System.Drawing.Point(382, 0)
        Me.Txt_Hinban.Name = "Txt_Hinban"
        Me.Txt_Hinban.Selectable = False
        Me.Txt_Hinban.TabIndex = 7
        '
        'TextBoxCell9
        '
        Me.TextBoxCell9.Location = New System.Drawing.Point(462, 0)
        Me.TextBoxCell9.Name = "TextBoxCell9"
        Me.TextBoxCell9.Selectable = False
        Me.TextBoxCell9.Size = New System.Drawing.Size(74, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border5.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle5.Border = Border5
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell9.Style = CellStyle5
        Me.TextBoxCell9.TabIndex = 8
        Me.TextBoxCell9.Value = "税区分"
        '
        'Txt_ZeiKbn
        '
        Me.Txt_ZeiKbn.DataField = "税区分"
        Me.Txt_ZeiKbn.Location = New System.Drawing.Point(536, 0)
        Me.Txt_ZeiKbn.Name = "Txt_ZeiKbn"
        Me.Txt_ZeiKbn.Selectable = False
        Me.Txt_ZeiKbn.TabIndex = 9
        '
        'TextBoxCell11
        '
        Me.TextBoxCell11.Location = New System.Drawing.Point(616, 0)
        Me.TextBoxCell11.Name = "TextBoxCell11"
        Me.TextBoxCell11.Selectable = False
        Me.TextBoxCell11.Size = New System.Drawing.Size(74, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border6.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle6.Border = Border6
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell11.Style = CellStyle6
        Me.TextBoxCell11.TabIndex = 10
        Me.TextBoxCell11.Value = "仕入区分"
        '
        'Txt_ShiireKbn
        '
        Me.Txt_ShiireKbn.DataField = "仕入区分"
        Me.Txt_ShiireKbn.Location = New System.Drawing.Point(690, 0)
        Me.Txt_ShiireKbn.Name = "Txt_ShiireKbn"
        Me.Txt_ShiireKbn.Selectable = False
        Me.Txt_ShiireKbn.TabIndex = 11
        '
        'TextBoxCell13
        '
        Me.TextBoxCell13.Location = New System.Drawing.Point(154, 21)
        Me.TextBoxCell13.Name = "TextBoxCell13"
        Me.TextBoxCell13.Selectable = False
        Me.TextBoxCell13.Size = New System.Drawing.Size(74, 21)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Border7.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Gray)
        CellStyle7.Border = Border7
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell13.Style = CellStyle7
        Me.TextBoxCell13.TabIndex = 12
        Me.TextBoxCell13.Value = "返品メモ"
        '
        'Txt_HenpinMemo
        '
        Me.Txt_HenpinMemo.DataField = "返品メモ"
        Me.Txt_HenpinMemo.Location = New System.Drawing.Point(228, 21)
        Me.Txt_HenpinMemo.Name = "Txt_HenpinMemo"
        Me.Txt_HenpinMemo.Selectable = False
        Me.Txt_HenpinMemo.Size = New System.Drawing.Size(542, 21)
        Me.Txt_HenpinMemo.TabIndex = 13
        '
        'tmpShiireMeisaiHeader2
        '
        Me.Width = 770

    End Sub
    Friend WithEvents TextBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_DeptName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_Basho As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_TenpoName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_HinbanName As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_Hinban As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell9 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_ZeiKbn As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell11 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_ShiireKbn As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell13 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_HenpinMemo As GrapeCity.Win.MultiRow.TextBoxCell

#End Region

End Class
