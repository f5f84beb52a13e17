<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class tmpZaikoRireki
    Inherits GrapeCity.Win.MultiRow.Template

    'テンプレートのコンポーネントを上書きするには、Dispose を上書きします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは、コンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.ColumnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.HeadTenpo = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.HeadTenpoTitle = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.RowHinbetsu = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.RowKataban = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.RowJan = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.RowZaiko = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.RowShouhin = New GrapeCity.Win.MultiRow.TextBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.RowHinbetsu)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.RowKataban)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.RowJan)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.RowZaiko)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.RowShouhin)
        Me.Row.Height = 21
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.ColumnHeaderCell1)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.ColumnHeaderCell2)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.ColumnHeaderCell3)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeadTenpo)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.HeadTenpoTitle)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.ColumnHeaderCell4)
        CType(Me.ColumnHeaderSection1, GrapeCity.Win.MultiRow.Section).Height = 41
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.ColumnHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.ColumnHeaderCell1.Name = "ColumnHeaderCell1"
        Me.ColumnHeaderCell1.Size = New System.Drawing.Size(100, 41)
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell1.Style = CellStyle1
        Me.ColumnHeaderCell1.TabIndex = 0
        Me.ColumnHeaderCell1.Value = "品別番号"
        Me.ColumnHeaderCell2.Location = New System.Drawing.Point(100, 0)
        Me.ColumnHeaderCell2.Name = "ColumnHeaderCell2"
        Me.ColumnHeaderCell2.Size = New System.Drawing.Size(156, 41)
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell2.Style = CellStyle2
        Me.ColumnHeaderCell2.TabIndex = 1
        Me.ColumnHeaderCell2.Value = "型番/カラー/サイズ"
        Me.ColumnHeaderCell3.Location = New System.Drawing.Point(355, 0)
        Me.ColumnHeaderCell3.Name = "ColumnHeaderCell3"
        Me.ColumnHeaderCell3.Size = New System.Drawing.Size(99, 41)
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell3.Style = CellStyle3
        Me.ColumnHeaderCell3.TabIndex = 2
        Me.ColumnHeaderCell3.Value = "JAN"
        Me.HeadTenpo.Location = New System.Drawing.Point(454, 21)
        Me.HeadTenpo.Name = "HeadTenpo"
        Me.HeadTenpo.Size = New System.Drawing.Size(65, 20)
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeadTenpo.Style = CellStyle4
        Me.HeadTenpo.TabIndex = 3
        Me.HeadTenpo.Value = "店舗"
        Me.HeadTenpo.Visible = False
        Me.HeadTenpoTitle.Location = New System.Drawing.Point(454, 0)
        Me.HeadTenpoTitle.Name = "HeadTenpoTitle"
        Me.HeadTenpoTitle.Size = New System.Drawing.Size(65, 21)
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.HeadTenpoTitle.Style = CellStyle5
        Me.HeadTenpoTitle.TabIndex = 7
        Me.HeadTenpoTitle.Value = "店舗"
        Me.HeadTenpoTitle.Visible = False
        Me.ColumnHeaderCell4.Location = New System.Drawing.Point(256, 0)
        Me.ColumnHeaderCell4.Name = "ColumnHeaderCell4"
        Me.ColumnHeaderCell4.Size = New System.Drawing.Size(99, 41)
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.ColumnHeaderCell4.Style = CellStyle6
        Me.ColumnHeaderCell4.TabIndex = 8
        Me.ColumnHeaderCell4.Value = "商品名"
        Me.RowHinbetsu.DataField = "品別番号"
        Me.RowHinbetsu.Location = New System.Drawing.Point(0, 0)
        Me.RowHinbetsu.Name = "RowHinbetsu"
        Me.RowHinbetsu.ReadOnly = True
        Me.RowHinbetsu.Selectable = False
        Me.RowHinbetsu.Size = New System.Drawing.Size(100, 21)
        Me.RowHinbetsu.TabIndex = 0
        Me.RowKataban.DataField = "表示型番"
        Me.RowKataban.Location = New System.Drawing.Point(100, 0)
        Me.RowKataban.Name = "RowKataban"
        Me.RowKataban.ReadOnly = True
        Me.RowKataban.Selectable = False
        Me.RowKataban.Size = New System.Drawing.Size(156, 21)
        Me.RowKataban.TabIndex = 1
        Me.RowJan.DataField = "商品コード_ＧＴＩＮ"
        Me.RowJan.Location = New System.Drawing.Point(355, 0)
        Me.RowJan.Name = "RowJan"
        Me.RowJan.ReadOnly = True
        Me.RowJan.Selectable = False
        Me.RowJan.Size = New System.Drawing.Size(99, 21)
        Me.RowJan.TabIndex = 2
        Me.RowZaiko.Location = New System.Drawing.Point(454, 0)
        Me.RowZaiko.Name = "RowZaiko"
        Me.RowZaiko.ReadOnly = True
        Me.RowZaiko.Selectable = False
        Me.RowZaiko.Size = New System.Drawing.Size(65, 21)
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.BottomRight
        Me.RowZaiko.Style = CellStyle7
        Me.RowZaiko.TabIndex = 3
        Me.RowZaiko.Visible = False
        Me.RowShouhin.DataField = "商品名称"
        Me.RowShouhin.Location = New System.Drawing.Point(256, 0)
        Me.RowShouhin.Name = "RowShouhin"
        Me.RowShouhin.ReadOnly = True
        Me.RowShouhin.Selectable = False
        Me.RowShouhin.Size = New System.Drawing.Size(99, 21)
        Me.RowShouhin.TabIndex = 4
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Width = 454

    End Sub
    Private ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private ColumnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private ColumnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private ColumnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private HeadTenpo As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private RowHinbetsu As GrapeCity.Win.MultiRow.TextBoxCell
    Private RowKataban As GrapeCity.Win.MultiRow.TextBoxCell
    Private RowJan As GrapeCity.Win.MultiRow.TextBoxCell
    Private RowZaiko As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents HeadTenpoTitle As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents RowShouhin As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents ColumnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell

End Class
