<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cmb_Dept = New OBDATEC.UserControll.Cmb_Company()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_Search = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Uco_TenpoList = New OBDATEC.UserControll.Uco_TenpoList()
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.Btn_Decide = New System.Windows.Forms.Button()
        Me.Tbl_D_Hinbetsu = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Mrt_TemplateHinTenpoInput1 = New OBDATEC.GV.S20110.Mrt_TemplateHinTenpoInput()
        Me.Tbl_H_Hinbetsu = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Mrt_TemplateHinInput1 = New OBDATEC.GV.S20110.Mrt_TemplateHinInput()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Cmb_Dept)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Uco_TenpoList)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(103, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(813, 129)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "■検索条件"
        '
        'Cmb_Dept
        '
        Me.Cmb_Dept.DisplayMember = "リスト表示用"
        Me.Cmb_Dept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Dept.FormattingEnabled = True
        Me.Cmb_Dept.Location = New System.Drawing.Point(67, 22)
        Me.Cmb_Dept.Name = "Cmb_Dept"
        Me.Cmb_Dept.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Dept.TabIndex = 1
        Me.Cmb_Dept.ValueMember = "百貨店企業ＧＬＮ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(252, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "店舗"
        '
        'Btn_Search
        '
        Me.Btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Search.Location = New System.Drawing.Point(732, 100)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Search.TabIndex = 3
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(30, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "小売"
        '
        'Uco_TenpoList
        '
        Me.Uco_TenpoList.BackColor = System.Drawing.Color.Transparent
        Me.Uco_TenpoList.Location = New System.Drawing.Point(245, 18)
        Me.Uco_TenpoList.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Uco_TenpoList.Name = "Uco_TenpoList"
        Me.Uco_TenpoList.Size = New System.Drawing.Size(562, 83)
        Me.Uco_TenpoList.TabIndex = 2
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_Delete.Location = New System.Drawing.Point(828, 669)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Delete.TabIndex = 30
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'Btn_Decide
        '
        Me.Btn_Decide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_Decide.Location = New System.Drawing.Point(926, 669)
        Me.Btn_Decide.Name = "Btn_Decide"
        Me.Btn_Decide.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Decide.TabIndex = 31
        Me.Btn_Decide.Text = "確定"
        Me.Btn_Decide.UseVisualStyleBackColor = True
        '
        'Tbl_D_Hinbetsu
        '
        Me.Tbl_D_Hinbetsu.AllowUserToAddRows = False
        Me.Tbl_D_Hinbetsu.AllowUserToDeleteRows = False
        Me.Tbl_D_Hinbetsu.AllowUserToResize = False
        Me.Tbl_D_Hinbetsu.Location = New System.Drawing.Point(190, 250)
        Me.Tbl_D_Hinbetsu.Name = "Tbl_D_Hinbetsu"
        Me.Tbl_D_Hinbetsu.Size = New System.Drawing.Size(690, 412)
        Me.Tbl_D_Hinbetsu.TabIndex = 5
        Me.Tbl_D_Hinbetsu.Template = Me.Mrt_TemplateHinTenpoInput1
        '
        'Tbl_H_Hinbetsu
        '
        Me.Tbl_H_Hinbetsu.AllowUserToAddRows = False
        Me.Tbl_H_Hinbetsu.AllowUserToDeleteRows = False
        Me.Tbl_H_Hinbetsu.AllowUserToResize = False
        Me.Tbl_H_Hinbetsu.Location = New System.Drawing.Point(190, 207)
        Me.Tbl_H_Hinbetsu.Name = "Tbl_H_Hinbetsu"
        Me.Tbl_H_Hinbetsu.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tbl_H_Hinbetsu.Size = New System.Drawing.Size(690, 44)
        Me.Tbl_H_Hinbetsu.TabIndex = 4
        Me.Tbl_H_Hinbetsu.Template = Me.Mrt_TemplateHinInput1
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 705)
        Me.Controls.Add(Me.Tbl_D_Hinbetsu)
        Me.Controls.Add(Me.Btn_Decide)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Tbl_H_Hinbetsu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Tbl_H_Hinbetsu, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.Btn_Delete, 0)
        Me.Controls.SetChildIndex(Me.Btn_Decide, 0)
        Me.Controls.SetChildIndex(Me.Tbl_D_Hinbetsu, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
    Friend WithEvents Btn_Decide As System.Windows.Forms.Button
    Friend WithEvents Template11 As Mrt_TemplateHinTenpoInput
    Friend WithEvents Template12 As frmMain
    Friend WithEvents Tbl_H_Hinbetsu As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Tbl_D_Hinbetsu As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Mrt_TemplateHinTenpoInput1 As Mrt_TemplateHinTenpoInput
    Friend WithEvents Mrt_TemplateHinInput1 As Mrt_TemplateHinInput
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Uco_TenpoList As OBDATEC.UserControll.Uco_TenpoList

End Class
