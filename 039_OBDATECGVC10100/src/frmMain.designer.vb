<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits OBDATEC.FW.frmBase.frmDialogBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Gpb_Search = New System.Windows.Forms.GroupBox
        Me.Btn_Search = New System.Windows.Forms.Button
        Me.Lbl_JanKara = New System.Windows.Forms.Label
        Me.Txt_JanTo = New System.Windows.Forms.TextBox
        Me.Txt_JanFrom = New System.Windows.Forms.TextBox
        Me.Lbl_JAN = New System.Windows.Forms.Label
        Me.Lbl_Size = New System.Windows.Forms.Label
        Me.Cmb_Size = New OBDATEC.UserControll.Cmb_Size
        Me.Cmb_Color = New OBDATEC.UserControll.Cmb_Color
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lbl_Kataban = New System.Windows.Forms.Label
        Me.Txt_Kataban = New System.Windows.Forms.TextBox
        Me.Btn_Decide = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.Tbl_SyohinSelect = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.oTpl = New OBDATEC.GV.C10100.tpl_SyohinSelect
        Me.Gpb_Search.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(12, 427)
        Me.Btn_Close.TabIndex = 4
        '
        'Gpb_Search
        '
        Me.Gpb_Search.BackColor = System.Drawing.Color.Transparent
        Me.Gpb_Search.Controls.Add(Me.Btn_Search)
        Me.Gpb_Search.Controls.Add(Me.Lbl_JanKara)
        Me.Gpb_Search.Controls.Add(Me.Txt_JanTo)
        Me.Gpb_Search.Controls.Add(Me.Txt_JanFrom)
        Me.Gpb_Search.Controls.Add(Me.Lbl_JAN)
        Me.Gpb_Search.Controls.Add(Me.Lbl_Size)
        Me.Gpb_Search.Controls.Add(Me.Cmb_Size)
        Me.Gpb_Search.Controls.Add(Me.Cmb_Color)
        Me.Gpb_Search.Controls.Add(Me.Label1)
        Me.Gpb_Search.Controls.Add(Me.Lbl_Kataban)
        Me.Gpb_Search.Controls.Add(Me.Txt_Kataban)
        Me.Gpb_Search.Location = New System.Drawing.Point(12, 12)
        Me.Gpb_Search.Name = "Gpb_Search"
        Me.Gpb_Search.Size = New System.Drawing.Size(789, 73)
        Me.Gpb_Search.TabIndex = 0
        Me.Gpb_Search.TabStop = False
        Me.Gpb_Search.Text = "■抽出条件"
        '
        'Btn_Search
        '
        Me.Btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Search.Location = New System.Drawing.Point(539, 45)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Search.TabIndex = 7
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = False
        '
        'Lbl_JanKara
        '
        Me.Lbl_JanKara.AutoSize = True
        Me.Lbl_JanKara.Location = New System.Drawing.Point(161, 50)
        Me.Lbl_JanKara.Name = "Lbl_JanKara"
        Me.Lbl_JanKara.Size = New System.Drawing.Size(17, 12)
        Me.Lbl_JanKara.TabIndex = 9
        Me.Lbl_JanKara.Text = "～"
        '
        'Txt_JanTo
        '
        Me.Txt_JanTo.Location = New System.Drawing.Point(184, 47)
        Me.Txt_JanTo.MaxLength = 13
        Me.Txt_JanTo.Name = "Txt_JanTo"
        Me.Txt_JanTo.Size = New System.Drawing.Size(91, 19)
        Me.Txt_JanTo.TabIndex = 6
        '
        'Txt_JanFrom
        '
        Me.Txt_JanFrom.Location = New System.Drawing.Point(64, 47)
        Me.Txt_JanFrom.MaxLength = 13
        Me.Txt_JanFrom.Name = "Txt_JanFrom"
        Me.Txt_JanFrom.Size = New System.Drawing.Size(91, 19)
        Me.Txt_JanFrom.TabIndex = 5
        '
        'Lbl_JAN
        '
        Me.Lbl_JAN.AutoSize = True
        Me.Lbl_JAN.Location = New System.Drawing.Point(3, 50)
        Me.Lbl_JAN.Name = "Lbl_JAN"
        Me.Lbl_JAN.Size = New System.Drawing.Size(55, 12)
        Me.Lbl_JAN.TabIndex = 6
        Me.Lbl_JAN.Text = "JANコード"
        '
        'Lbl_Size
        '
        Me.Lbl_Size.AutoSize = True
        Me.Lbl_Size.Location = New System.Drawing.Point(462, 21)
        Me.Lbl_Size.Name = "Lbl_Size"
        Me.Lbl_Size.Size = New System.Drawing.Size(34, 12)
        Me.Lbl_Size.TabIndex = 5
        Me.Lbl_Size.Text = "サイズ"
        '
        'Cmb_Size
        '
        Me.Cmb_Size.FormattingEnabled = True
        Me.Cmb_Size.Location = New System.Drawing.Point(502, 17)
        Me.Cmb_Size.Name = "Cmb_Size"
        Me.Cmb_Size.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Size.TabIndex = 4
        '
        'Cmb_Color
        '
        Me.Cmb_Color.FormattingEnabled = True
        Me.Cmb_Color.Location = New System.Drawing.Point(335, 17)
        Me.Cmb_Color.Name = "Cmb_Color"
        Me.Cmb_Color.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Color.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(297, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "カラー"
        '
        'Lbl_Kataban
        '
        Me.Lbl_Kataban.AutoSize = True
        Me.Lbl_Kataban.Location = New System.Drawing.Point(26, 21)
        Me.Lbl_Kataban.Name = "Lbl_Kataban"
        Me.Lbl_Kataban.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Kataban.TabIndex = 1
        Me.Lbl_Kataban.Text = "型番"
        '
        'Txt_Kataban
        '
        Me.Txt_Kataban.Location = New System.Drawing.Point(64, 18)
        Me.Txt_Kataban.MaxLength = 30
        Me.Txt_Kataban.Name = "Txt_Kataban"
        Me.Txt_Kataban.Size = New System.Drawing.Size(220, 19)
        Me.Txt_Kataban.TabIndex = 2
        '
        'Btn_Decide
        '
        Me.Btn_Decide.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Decide.Location = New System.Drawing.Point(636, 438)
        Me.Btn_Decide.Name = "Btn_Decide"
        Me.Btn_Decide.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Decide.TabIndex = 3
        Me.Btn_Decide.Text = "商品追加"
        Me.Btn_Decide.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnCancel.Location = New System.Drawing.Point(726, 438)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.TabIndex = 2
        Me.BtnCancel.Text = "キャンセル"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'Tbl_SyohinSelect
        '
        Me.Tbl_SyohinSelect.AllowUserToAddRows = False
        Me.Tbl_SyohinSelect.AllowUserToDeleteRows = False
        Me.Tbl_SyohinSelect.AllowUserToResize = False
        Me.Tbl_SyohinSelect.Location = New System.Drawing.Point(12, 88)
        Me.Tbl_SyohinSelect.Name = "Tbl_SyohinSelect"
        Me.Tbl_SyohinSelect.Size = New System.Drawing.Size(792, 334)
        Me.Tbl_SyohinSelect.TabIndex = 1
        Me.Tbl_SyohinSelect.Template = Me.oTpl
        Me.Tbl_SyohinSelect.Text = "GcMultiRow1"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 467)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.Btn_Decide)
        Me.Controls.Add(Me.Tbl_SyohinSelect)
        Me.Controls.Add(Me.Gpb_Search)
        Me.Name = "frmMain"
        Me.Text = "RetailXpert BMSOL"
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Gpb_Search, 0)
        Me.Controls.SetChildIndex(Me.Tbl_SyohinSelect, 0)
        Me.Controls.SetChildIndex(Me.Btn_Decide, 0)
        Me.Controls.SetChildIndex(Me.BtnCancel, 0)
        Me.Gpb_Search.ResumeLayout(False)
        Me.Gpb_Search.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Gpb_Search As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Kataban As System.Windows.Forms.Label
    Friend WithEvents Txt_Kataban As System.Windows.Forms.TextBox
    Friend WithEvents Cmb_Color As OBDATEC.UserControll.Cmb_Color
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Size As System.Windows.Forms.Label
    Friend WithEvents Cmb_Size As OBDATEC.UserControll.Cmb_Size
    Friend WithEvents Txt_JanFrom As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_JAN As System.Windows.Forms.Label
    Friend WithEvents Lbl_JanKara As System.Windows.Forms.Label
    Friend WithEvents Txt_JanTo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Tbl_SyohinSelect As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents oTpl As tpl_SyohinSelect
    Friend WithEvents Btn_Decide As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button

End Class
