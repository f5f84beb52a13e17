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
        Me.Btn_Search = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Cmb_Tenpo = New OBDATEC.UserControll.Cmb_Tenpo
        Me.Cmb_Dept = New OBDATEC.UserControll.Cmb_Company
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Btn_Decide = New System.Windows.Forms.Button
        Me.Btn_Delete = New System.Windows.Forms.Button
        Me.Tbl_Misedashi = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.TmpMisedashi1 = New OBDATEC.GV.S20130.tmpMisedashi
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Search
        '
        Me.Btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Search.Location = New System.Drawing.Point(455, 20)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Search.TabIndex = 3
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Cmb_Tenpo)
        Me.GroupBox1.Controls.Add(Me.Cmb_Dept)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(108, 89)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(813, 54)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "■検索条件"
        '
        'Cmb_Tenpo
        '
        Me.Cmb_Tenpo.DisplayMember = "リスト表示用"
        Me.Cmb_Tenpo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Tenpo.FormattingEnabled = True
        Me.Cmb_Tenpo.Location = New System.Drawing.Point(299, 24)
        Me.Cmb_Tenpo.Name = "Cmb_Tenpo"
        Me.Cmb_Tenpo.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Tenpo.TabIndex = 2
        Me.Cmb_Tenpo.ValueMember = "百貨店店舗ＧＬＮ"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(262, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 154
        Me.Label1.Text = "店舗"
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
        Me.Btn_Decide.Location = New System.Drawing.Point(929, 661)
        Me.Btn_Decide.Name = "Btn_Decide"
        Me.Btn_Decide.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Decide.TabIndex = 6
        Me.Btn_Decide.Text = "確定"
        Me.Btn_Decide.UseVisualStyleBackColor = True
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Location = New System.Drawing.Point(831, 661)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Delete.TabIndex = 5
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'Tbl_Misedashi
        '
        Me.Tbl_Misedashi.AllowUserToAddRows = False
        Me.Tbl_Misedashi.AllowUserToDeleteRows = False
        Me.Tbl_Misedashi.AllowUserToResize = False
        Me.Tbl_Misedashi.Location = New System.Drawing.Point(249, 171)
        Me.Tbl_Misedashi.Name = "Tbl_Misedashi"
        Me.Tbl_Misedashi.Size = New System.Drawing.Size(522, 464)
        Me.Tbl_Misedashi.TabIndex = 4
        Me.Tbl_Misedashi.Template = Me.TmpMisedashi1
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.Btn_Decide)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Controls.Add(Me.Tbl_Misedashi)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "RetailXpert BMSOL"
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.Tbl_Misedashi, 0)
        Me.Controls.SetChildIndex(Me.Btn_Delete, 0)
        Me.Controls.SetChildIndex(Me.Btn_Decide, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TmpMisedashi1 As OBDATEC.GV.S20130.tmpMisedashi
    Friend WithEvents Tbl_Misedashi As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_Decide As System.Windows.Forms.Button
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
    Friend WithEvents Cmb_Tenpo As OBDATEC.UserControll.Cmb_Tenpo
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company

End Class
