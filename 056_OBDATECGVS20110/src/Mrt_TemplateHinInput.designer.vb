Imports System.ComponentModel
Imports GrapeCity.Win.MultiRow

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated(), _
 ToolboxItem(True)> _
Partial Public Class Mrt_TemplateHinInput
    Inherits GrapeCity.Win.MultiRow.Template

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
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
        Me.Header = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.H_Sentaku = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_No = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_HinbetsuNo = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_UribaNm = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.H_Ten = New GrapeCity.Win.MultiRow.HeaderCell()
        Me.Tcl_Btn_SetAll = New GrapeCity.Win.MultiRow.ButtonCell()
        Me.Mrt_H_HinbetsuNo = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.Mrt_H_UribaNm = New GrapeCity.Win.MultiRow.TextBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Tcl_Btn_SetAll)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_H_HinbetsuNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_H_UribaNm)
        Me.Row.Height = 21
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Sentaku)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_No)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_HinbetsuNo)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_UribaNm)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.H_Ten)
        CType(Me.Header, GrapeCity.Win.MultiRow.Section).Height = 21
        Me.Header.Name = "Header"
        '
        'H_Sentaku
        '
        Me.H_Sentaku.Location = New System.Drawing.Point(48, 0)
        Me.H_Sentaku.Name = "H_Sentaku"
        Me.H_Sentaku.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Columns
        Me.H_Sentaku.Size = New System.Drawing.Size(45, 21)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Sentaku.Style = CellStyle1
        Me.H_Sentaku.TabIndex = 0
        Me.H_Sentaku.Value = "削除"
        '
        'H_No
        '
        Me.H_No.Location = New System.Drawing.Point(0, 0)
        Me.H_No.Name = "H_No"
        Me.H_No.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Columns
        Me.H_No.Size = New System.Drawing.Size(48, 21)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_No.Style = CellStyle2
        Me.H_No.TabIndex = 1
        Me.H_No.Value = "No"
        '
        'H_HinbetsuNo
        '
        Me.H_HinbetsuNo.Location = New System.Drawing.Point(289, 0)
        Me.H_HinbetsuNo.Name = "H_HinbetsuNo"
        Me.H_HinbetsuNo.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Columns
        Me.H_HinbetsuNo.Size = New System.Drawing.Size(111, 21)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.Color.Blue
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_HinbetsuNo.Style = CellStyle3
        Me.H_HinbetsuNo.TabIndex = 3
        Me.H_HinbetsuNo.Value = "品別番号"
        '
        'H_UribaNm
        '
        Me.H_UribaNm.Location = New System.Drawing.Point(400, 0)
        Me.H_UribaNm.Name = "H_UribaNm"
        Me.H_UribaNm.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Columns
        Me.H_UribaNm.Size = New System.Drawing.Size(261, 21)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_UribaNm.Style = CellStyle4
        Me.H_UribaNm.TabIndex = 4
        Me.H_UribaNm.Value = "売場名称"
        '
        'H_Ten
        '
        Me.H_Ten.Location = New System.Drawing.Point(93, 0)
        Me.H_Ten.Name = "H_Ten"
        Me.H_Ten.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Columns
        Me.H_Ten.Size = New System.Drawing.Size(196, 21)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ForeColor = System.Drawing.Color.Blue
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.H_Ten.Style = CellStyle5
        Me.H_Ten.TabIndex = 12
        Me.H_Ten.Value = "店舗"
        '
        'Tcl_Btn_SetAll
        '
        Me.Tcl_Btn_SetAll.Location = New System.Drawing.Point(124, 0)
        Me.Tcl_Btn_SetAll.Name = "Tcl_Btn_SetAll"
        Me.Tcl_Btn_SetAll.Size = New System.Drawing.Size(150, 21)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle6.SelectionForeColor = System.Drawing.SystemColors.ControlText
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Tcl_Btn_SetAll.Style = CellStyle6
        Me.Tcl_Btn_SetAll.TabIndex = 10
        Me.Tcl_Btn_SetAll.Value = "一括入力"
        '
        'Mrt_H_HinbetsuNo
        '
        Me.Mrt_H_HinbetsuNo.DataField = "品別番号"
        Me.Mrt_H_HinbetsuNo.Location = New System.Drawing.Point(289, 0)
        Me.Mrt_H_HinbetsuNo.Name = "Mrt_H_HinbetsuNo"
        Me.Mrt_H_HinbetsuNo.Size = New System.Drawing.Size(111, 21)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_H_HinbetsuNo.Style = CellStyle7
        Me.Mrt_H_HinbetsuNo.TabIndex = 11
        '
        'Mrt_H_UribaNm
        '
        Me.Mrt_H_UribaNm.DataField = "売場名称"
        Me.Mrt_H_UribaNm.Location = New System.Drawing.Point(400, 0)
        Me.Mrt_H_UribaNm.MaxLength = 30
        Me.Mrt_H_UribaNm.Name = "Mrt_H_UribaNm"
        Me.Mrt_H_UribaNm.Size = New System.Drawing.Size(261, 21)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrt_H_UribaNm.Style = CellStyle8
        Me.Mrt_H_UribaNm.TabIndex = 12
        '
        'Mrt_TemplateHinInput
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.Header})
        Me.Width = 661

    End Sub

    Friend WithEvents Tcl_Btn_SetAll As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents Mrt_H_HinbetsuNo As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Mrt_H_UribaNm As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Header As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents H_Sentaku As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_No As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_HinbetsuNo As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_UribaNm As GrapeCity.Win.MultiRow.HeaderCell
    Friend WithEvents H_Ten As GrapeCity.Win.MultiRow.HeaderCell
End Class
