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
        Me.Btn_Deside = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Cmb_Dept = New OBDATEC.UserControll.Cmb_Company
        Me.Btn_Search = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Btn_Delete = New System.Windows.Forms.Button
        Me.Tbl_Tenpo = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.Tpl_StoreList = New OBDATEC.GV.S20100.tplStoreList
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Deside
        '
        Me.Btn_Deside.Location = New System.Drawing.Point(929, 657)
        Me.Btn_Deside.Name = "Btn_Deside"
        Me.Btn_Deside.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Deside.TabIndex = 5
        Me.Btn_Deside.Text = "確定"
        Me.Btn_Deside.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Cmb_Dept)
        Me.GroupBox3.Controls.Add(Me.Btn_Search)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(90, 89)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(813, 54)
        Me.GroupBox3.TabIndex = 160
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "■検索条件"
        '
        'Cmb_Dept
        '
        Me.Cmb_Dept.DisplayMember = "リスト表示用"
        Me.Cmb_Dept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Dept.FormattingEnabled = True
        Me.Cmb_Dept.Location = New System.Drawing.Point(53, 22)
        Me.Cmb_Dept.Name = "Cmb_Dept"
        Me.Cmb_Dept.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Dept.TabIndex = 1
        Me.Cmb_Dept.ValueMember = "百貨店企業ＧＬＮ"
        '
        'Btn_Search
        '
        Me.Btn_Search.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Search.Location = New System.Drawing.Point(209, 20)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Search.TabIndex = 2
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(8, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 20)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "小売"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Location = New System.Drawing.Point(838, 657)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Delete.TabIndex = 4
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'Tbl_Tenpo
        '
        Me.Tbl_Tenpo.AllowUserToAddRows = False
        Me.Tbl_Tenpo.AllowUserToDeleteRows = False
        Me.Tbl_Tenpo.AllowUserToResize = False
        Me.Tbl_Tenpo.AllowUserToZoom = False
        Me.Tbl_Tenpo.Location = New System.Drawing.Point(90, 149)
        Me.Tbl_Tenpo.Name = "Tbl_Tenpo"
        Me.Tbl_Tenpo.Size = New System.Drawing.Size(645, 497)
        Me.Tbl_Tenpo.TabIndex = 3
        Me.Tbl_Tenpo.Template = Me.Tpl_StoreList
        Me.Tbl_Tenpo.Text = "GcMultiRow1"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 698)
        Me.Controls.Add(Me.Tbl_Tenpo)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Btn_Deside)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Btn_Deside, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.Btn_Delete, 0)
        Me.Controls.SetChildIndex(Me.Tbl_Tenpo, 0)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn_Deside As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
    Friend WithEvents Tbl_Tenpo As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Tpl_StoreList As OBDATEC.GV.S20100.tplStoreList
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company

End Class
