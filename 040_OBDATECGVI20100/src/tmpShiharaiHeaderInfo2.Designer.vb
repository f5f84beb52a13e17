<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmpShiharaiHeaderInfo2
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
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents TextBoxCell2 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell4 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell6 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TextBoxCell7 As GrapeCity.Win.MultiRow.TextBoxCell

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection
        Me.TextBoxCell2 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell4 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell6 = New GrapeCity.Win.MultiRow.TextBoxCell
        Me.TextBoxCell7 = New GrapeCity.Win.MultiRow.TextBoxCell
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell2)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell4)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell6)
        DirectCast(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.TextBoxCell7)
        '
        'Row
        '
        Me.Row.Height = 42
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Width = 360
        '
        'ColumnHeaderSection1
        '
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 1
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Width = 360
        '
        'TextBoxCell2
        '
        Me.TextBoxCell2.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxCell2.Name = "TextBoxCell2"
        Me.TextBoxCell2.Selectable = False
        Me.TextBoxCell2.Size = New System.Drawing.Size(100, 21)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell2.Style = CellStyle1
        Me.TextBoxCell2.TabIndex = 0
        Me.TextBoxCell2.Value = "事業者登録番号１"
        '
        'TextBoxCell4
        '
        Me.TextBoxCell4.DataField = "事業者登録番号１"
        Me.TextBoxCell4.Location = New System.Drawing.Point(100, 0)
        Me.TextBoxCell4.Name = "TextBoxCell4"
        Me.TextBoxCell4.Selectable = False
        Me.TextBoxCell4.Size = New System.Drawing.Size(260, 21)
        CellStyle2.Format = "N0"
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell4.Style = CellStyle2
        Me.TextBoxCell4.TabIndex = 1
        '
        'TextBoxCell6
        '
        Me.TextBoxCell6.Location = New System.Drawing.Point(0, 21)
        Me.TextBoxCell6.Name = "TextBoxCell6"
        Me.TextBoxCell6.Selectable = False
        Me.TextBoxCell6.Size = New System.Drawing.Size(100, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell6.Style = CellStyle3
        Me.TextBoxCell6.TabIndex = 2
        Me.TextBoxCell6.Value = "事業者登録番号２"
        '
        'TextBoxCell7
        '
        Me.TextBoxCell7.DataField = "事業者登録番号２"
        Me.TextBoxCell7.Location = New System.Drawing.Point(100, 21)
        Me.TextBoxCell7.Name = "TextBoxCell7"
        Me.TextBoxCell7.Selectable = False
        Me.TextBoxCell7.Size = New System.Drawing.Size(260, 21)
        CellStyle4.Format = "N0"
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.TextBoxCell7.Style = CellStyle4
        Me.TextBoxCell7.TabIndex = 3
        '
        'tmpShiharaiHeaderInfo2
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Height = 43
        Me.Width = 360

    End Sub

End Class
