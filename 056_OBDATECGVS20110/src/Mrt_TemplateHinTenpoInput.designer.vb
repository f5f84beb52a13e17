Imports System.ComponentModel
Imports GrapeCity.Win.MultiRow
Imports OBDATEC.UserControll

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated(), _
 ToolboxItem(True)> _
Partial Public Class Mrt_TemplateHinTenpoInput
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
        Me.Mrc_Sentaku = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.Mrt_HinbetsuNo = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.rowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.Tcl_Cmb_Tenpo = New OBDATEC.UserControll.Tcl_Cmb_Tenpo()
        Me.Mrt_UribaNm = New GrapeCity.Win.MultiRow.TextBoxCell()
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrc_Sentaku)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_HinbetsuNo)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Mrt_UribaNm)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.rowHeaderCell1)
        CType(Me.Row, GrapeCity.Win.MultiRow.Section).Cells.Add(Me.Tcl_Cmb_Tenpo)
        Me.Row.Height = 21
        '
        'Mrc_Sentaku
        '
        Me.Mrc_Sentaku.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.DataField = "選択"
        Me.Mrc_Sentaku.Location = New System.Drawing.Point(48, 0)
        Me.Mrc_Sentaku.Name = "Mrc_Sentaku"
        Me.Mrc_Sentaku.Size = New System.Drawing.Size(45, 21)
        CellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.Mrc_Sentaku.Style = CellStyle1
        Me.Mrc_Sentaku.TabIndex = 20
        '
        'Mrt_HinbetsuNo
        '
        Me.Mrt_HinbetsuNo.DataField = "品別番号"
        Me.Mrt_HinbetsuNo.Location = New System.Drawing.Point(289, 0)
        Me.Mrt_HinbetsuNo.Name = "Mrt_HinbetsuNo"
        Me.Mrt_HinbetsuNo.Size = New System.Drawing.Size(111, 21)
        CellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Mrt_HinbetsuNo.Style = CellStyle2
        Me.Mrt_HinbetsuNo.TabIndex = 22
        '
        'rowHeaderCell1
        '
        Me.rowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.rowHeaderCell1.Name = "rowHeaderCell1"
        Me.rowHeaderCell1.Size = New System.Drawing.Size(48, 21)
        CellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rowHeaderCell1.Style = CellStyle3
        Me.rowHeaderCell1.TabIndex = 7
        Me.rowHeaderCell1.ValueFormat = "%1%"
        '
        'Tcl_Cmb_Tenpo
        '
        Me.Tcl_Cmb_Tenpo.DataField = "百貨店店舗ＧＬＮ"
        Me.Tcl_Cmb_Tenpo.Location = New System.Drawing.Point(93, 0)
        Me.Tcl_Cmb_Tenpo.Name = "Tcl_Cmb_Tenpo"
        Me.Tcl_Cmb_Tenpo.Size = New System.Drawing.Size(196, 21)
        Me.Tcl_Cmb_Tenpo.TabIndex = 21
        '
        'Mrt_UribaNm
        '
        Me.Mrt_UribaNm.DataField = "売場名称"
        Me.Mrt_UribaNm.Location = New System.Drawing.Point(400, 0)
        Me.Mrt_UribaNm.MaxLength = 30
        Me.Mrt_UribaNm.Name = "Mrt_UribaNm"
        Me.Mrt_UribaNm.Size = New System.Drawing.Size(261, 21)
        CellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Mrt_UribaNm.Style = CellStyle4
        Me.Mrt_UribaNm.TabIndex = 23
        '
        'Mrt_TemplateHinTenpoInput
        '
        Me.Width = 661

    End Sub

    Friend WithEvents Mrc_Sentaku As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents Mrt_HinbetsuNo As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents rowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents Mrt_UribaNm As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents Tcl_Cmb_Tenpo As OBDATEC.UserControll.Tcl_Cmb_Tenpo
End Class
