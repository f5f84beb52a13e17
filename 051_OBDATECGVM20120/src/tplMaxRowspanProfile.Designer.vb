Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Public Class tplMaxRowspanProfile
    Inherits GrapeCity.Win.MultiRow.Template

#Region " Windows フォーム デザイナで生成されたコード "

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Public Sub New()

        'この呼び出しは、コンポーネント デザイナで必要です。
        InitializeComponent()

    End Sub

    'コンポーネントの後処理に、Dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Dim HeaderCell1 As GrapeCity.Win.MultiRow.HeaderCell = New GrapeCity.Win.MultiRow.HeaderCell()
        Dim HeaderCell2 As GrapeCity.Win.MultiRow.HeaderCell = New GrapeCity.Win.MultiRow.HeaderCell()
        Dim HeaderCell3 As GrapeCity.Win.MultiRow.HeaderCell = New GrapeCity.Win.MultiRow.HeaderCell()
        Dim LabelCell1 As GrapeCity.Win.MultiRow.LabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Dim Cell1 As GrapeCity.Win.MultiRow.LabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        Dim LabelCell2 As GrapeCity.Win.MultiRow.LabelCell = New GrapeCity.Win.MultiRow.LabelCell()
        '
        'HeaderCell1
        '
        HeaderCell1.Location = New System.Drawing.Point(0, 0)
        HeaderCell1.Name = "headerCell1"
        HeaderCell1.TabIndex = 0
        HeaderCell1.Value = "分類項目"
        '
        'HeaderCell2
        '
        HeaderCell2.Location = New System.Drawing.Point(80, 0)
        HeaderCell2.Name = "headerCell2"
        HeaderCell2.Size = New System.Drawing.Size(119, 21)
        HeaderCell2.TabIndex = 1
        HeaderCell2.Value = "リスト"
        '
        'HeaderCell3
        '
        HeaderCell3.Location = New System.Drawing.Point(199, 0)
        HeaderCell3.Name = "headerCell3"
        HeaderCell3.TabIndex = 2
        HeaderCell3.Value = "テスト"
        '
        'ColumnHeaderSection1
        '
        ColumnHeaderSection1.Cells.Add(HeaderCell1)
        ColumnHeaderSection1.Cells.Add(HeaderCell2)
        ColumnHeaderSection1.Cells.Add(HeaderCell3)
        ColumnHeaderSection1.Height = 21
        ColumnHeaderSection1.Name = "columnHeaderSection1"
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {ColumnHeaderSection1})
        '
        'LabelCell1
        '
        LabelCell1.Location = New System.Drawing.Point(0, 0)
        LabelCell1.Name = "GroupCell"
        LabelCell1.Size = New System.Drawing.Size(80, 84)
        LabelCell1.TabIndex = 0
        '
        'Cell1
        '
        Cell1.Location = New System.Drawing.Point(80, 0)
        Cell1.Name = "cell1"
        Cell1.Size = New System.Drawing.Size(119, 84)
        Cell1.TabIndex = 1
        '
        'LabelCell2
        '
        LabelCell2.Location = New System.Drawing.Point(199, 0)
        LabelCell2.Name = "labelCell1"
        LabelCell2.Size = New System.Drawing.Size(80, 84)
        LabelCell2.TabIndex = 8
        '
        'Row
        '
        Me.Row.Cells.Add(LabelCell1)
        Me.Row.Cells.Add(Cell1)
        Me.Row.Cells.Add(LabelCell2)
        Me.Row.Height = 84
        '
        'tplMaxRowspanProfile
        '
        Me.Width = 279

    End Sub

#End Region

End Class
