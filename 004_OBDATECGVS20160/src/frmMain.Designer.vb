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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cmb_Dept = New OBDATEC.UserControll.Cmb_Company()
        Me.Btn_Search = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_Decide = New System.Windows.Forms.Button()
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.Tbl_Hanbaibasho = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Template11 = New OBDATEC.GV.S20160.tmpHanbaibasho()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Cmb_Dept)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(90, 89)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(813, 54)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "■検索条件"
        '
        'Cmb_Dept
        '
        Me.Cmb_Dept.DisplayMember = "リスト表示用"
        Me.Cmb_Dept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Dept.FormattingEnabled = True
        Me.Cmb_Dept.Location = New System.Drawing.Point(98, 24)
        Me.Cmb_Dept.Name = "Cmb_Dept"
        Me.Cmb_Dept.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Dept.TabIndex = 1
        Me.Cmb_Dept.ValueMember = "百貨店企業ＧＬＮ"
        '
        'Btn_Search
        '
        Me.Btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Search.Location = New System.Drawing.Point(322, 22)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Search.TabIndex = 2
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(61, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "小売"
        '
        'Btn_Decide
        '
        Me.Btn_Decide.Location = New System.Drawing.Point(926, 669)
        Me.Btn_Decide.Name = "Btn_Decide"
        Me.Btn_Decide.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Decide.TabIndex = 5
        Me.Btn_Decide.Text = "確定"
        Me.Btn_Decide.UseVisualStyleBackColor = True
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Location = New System.Drawing.Point(828, 669)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Delete.TabIndex = 4
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'Tbl_Hanbaibasho
        '
        Me.Tbl_Hanbaibasho.AllowUserToAddRows = False
        Me.Tbl_Hanbaibasho.AllowUserToDeleteRows = False
        Me.Tbl_Hanbaibasho.AllowUserToResize = False
        Me.Tbl_Hanbaibasho.Location = New System.Drawing.Point(214, 167)
        Me.Tbl_Hanbaibasho.Name = "Tbl_Hanbaibasho"
        Me.Tbl_Hanbaibasho.Size = New System.Drawing.Size(550, 485)
        Me.Tbl_Hanbaibasho.TabIndex = 3
        Me.Tbl_Hanbaibasho.Template = Me.Template11
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.Btn_Decide)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Controls.Add(Me.Tbl_Hanbaibasho)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "RetailXpert BMSOL"
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.Tbl_Hanbaibasho, 0)
        Me.Controls.SetChildIndex(Me.Btn_Delete, 0)
        Me.Controls.SetChildIndex(Me.Btn_Decide, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Template11 As OBDATEC.GV.S20160.tmpHanbaibasho
    Friend WithEvents Tbl_Hanbaibasho As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_Decide As System.Windows.Forms.Button
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company

End Class
