<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmpShiharaiHeaderInfo
    Inherits GrapeCity.Win.MultiRow.Template

    'テンプレートで Dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Txt_対象期間 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell3 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_支払日 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell5 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Txt_今回支払高 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell1 As GrapeCity.Win.MultiRow.TextBoxCell

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.Txt_対象期間 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell3 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Txt_支払日 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell5 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.Txt_今回支払高 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell1 = New GrapeCity.Win.MultiRow.TextBoxCell
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell1)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_対象期間)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell3)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_支払日)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell5)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Txt_今回支払高)
        '
        'Row
        '
        Me.Row.Height = 21
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Width = 620
        '
        'Txt_対象期間
        '
        Me.Txt_対象期間.DataField = "対象期間"
        Me.Txt_対象期間.Location = New System.Drawing.Point(136, 0)
        Me.Txt_対象期間.Name = "Txt_対象期間"
        Me.Txt_対象期間.Selectable = False
        Me.Txt_対象期間.Size = New System.Drawing.Size(148, 21)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Txt_対象期間.Style = CellStyle1
        Me.Txt_対象期間.TabIndex = 1
        '
        'TextBoxCell3
        '
        Me.TextBoxCell3.Location = New System.Drawing.Point(284, 0)
        Me.TextBoxCell3.Name = "TextBoxCell3"
        Me.TextBoxCell3.Selectable = False
        Me.TextBoxCell3.Size = New System.Drawing.Size(90, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell3.Style = CellStyle2
        Me.TextBoxCell3.TabIndex = 2
        Me.TextBoxCell3.Value = "買掛金支払日"
        '
        'Txt_支払日
        '
        Me.Txt_支払日.DataField = "買掛金支払日"
        Me.Txt_支払日.Location = New System.Drawing.Point(374, 0)
        Me.Txt_支払日.Name = "Txt_支払日"
        Me.Txt_支払日.Selectable = False
        Me.Txt_支払日.Size = New System.Drawing.Size(75, 21)
        CellStyle3.Format = "yyyy/MM/dd"
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Txt_支払日.Style = CellStyle3
        Me.Txt_支払日.TabIndex = 3
        '
        'TextBoxCell5
        '
        Me.TextBoxCell5.Location = New System.Drawing.Point(449, 0)
        Me.TextBoxCell5.Name = "TextBoxCell5"
        Me.TextBoxCell5.Selectable = False
        Me.TextBoxCell5.Size = New System.Drawing.Size(90, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell5.Style = CellStyle4
        Me.TextBoxCell5.TabIndex = 4
        Me.TextBoxCell5.Value = "今回支払高"
        '
        'Txt_今回支払高
        '
        Me.Txt_今回支払高.DataField = "今回支払高"
        Me.Txt_今回支払高.Location = New System.Drawing.Point(539, 0)
        Me.Txt_今回支払高.Name = "Txt_今回支払高"
        Me.Txt_今回支払高.Selectable = False
        Me.Txt_今回支払高.Size = New System.Drawing.Size(81, 21)
        CellStyle5.Format = "N0"
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Txt_今回支払高.Style = CellStyle5
        Me.Txt_今回支払高.TabIndex = 5
        '
        'TextBoxCell1
        '
        Me.TextBoxCell1.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxCell1.Name = "TextBoxCell1"
        Me.TextBoxCell1.Selectable = False
        Me.TextBoxCell1.Size = New System.Drawing.Size(136, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell1.Style = CellStyle6
        Me.TextBoxCell1.TabIndex = 0
        Me.TextBoxCell1.Value = "買掛金支払対象期間"
        '
        'tmpShiharaiHeaderInfo
        '
        Me.Height = 21
        Me.Width = 620

    End Sub

End Class
