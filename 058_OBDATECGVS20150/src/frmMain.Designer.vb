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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cmb_Dept = New OBDATEC.UserControll.Cmb_Company()
        Me.Cmb_Tenpo = New OBDATEC.UserControll.Cmb_Tenpo()
        Me.Cmb_Hinbetsu = New OBDATEC.UserControll.Cmb_Hinbetsu()
        Me.Btn_Search = New System.Windows.Forms.Button()
        Me.Tbl_Torihikijk = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.Btn_Decide = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Cmb_Dept)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Cmb_Tenpo)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Cmb_Hinbetsu)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(940, 56)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "■検索条件"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 20)
        Me.Label1.Text = "小売"
        '
        'Cmb_Dept
        '
        Me.Cmb_Dept.DisplayMember = "リスト表示用"
        Me.Cmb_Dept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Dept.Location = New System.Drawing.Point(52, 20)
        Me.Cmb_Dept.Name = "Cmb_Dept"
        Me.Cmb_Dept.Size = New System.Drawing.Size(180, 20)
        Me.Cmb_Dept.TabIndex = 1
        Me.Cmb_Dept.ValueMember = "百貨店企業ＧＬＮ"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(250, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.Text = "店舗"
        '
        'Cmb_Tenpo
        '
        Me.Cmb_Tenpo.Location = New System.Drawing.Point(292, 20)
        Me.Cmb_Tenpo.Name = "Cmb_Tenpo"
        Me.Cmb_Tenpo.Size = New System.Drawing.Size(200, 20)
        Me.Cmb_Tenpo.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(510, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.Text = "品別番号"
        '
        'Cmb_Hinbetsu
        '
        Me.Cmb_Hinbetsu.Location = New System.Drawing.Point(572, 20)
        Me.Cmb_Hinbetsu.Name = "Cmb_Hinbetsu"
        Me.Cmb_Hinbetsu.Size = New System.Drawing.Size(200, 20)
        Me.Cmb_Hinbetsu.TabIndex = 3
        '
        'Btn_Search
        '
        Me.Btn_Search.Location = New System.Drawing.Point(840, 18)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Search.TabIndex = 4
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = True
        '
        'Tbl_Torihikijk
        '
        Me.Tbl_Torihikijk.Location = New System.Drawing.Point(12, 80)
        Me.Tbl_Torihikijk.Name = "Tbl_Torihikijk"
        Me.Tbl_Torihikijk.Size = New System.Drawing.Size(940, 420)
        Me.Tbl_Torihikijk.TabIndex = 5
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Delete.Location = New System.Drawing.Point(574, 526)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Delete.TabIndex = 6
        Me.Btn_Delete.Text = "削除"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'Btn_Decide
        '
        Me.Btn_Decide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Decide.Location = New System.Drawing.Point(670, 526)
        Me.Btn_Decide.Name = "Btn_Decide"
        Me.Btn_Decide.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Decide.TabIndex = 7
        Me.Btn_Decide.Text = "確定"
        Me.Btn_Decide.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 568)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Tbl_Torihikijk)
        Me.Controls.Add(Me.Btn_Delete)
        Me.Controls.Add(Me.Btn_Decide)
        Me.Name = "frmMain"
        Me.Btn_Close.Location = New System.Drawing.Point(862, 526)
        Me.Btn_Close.Size = New System.Drawing.Size(90, 30)
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Cmb_Tenpo As OBDATEC.UserControll.Cmb_Tenpo
    Friend WithEvents Cmb_Hinbetsu As OBDATEC.UserControll.Cmb_Hinbetsu
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Tbl_Torihikijk As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
    Friend WithEvents Btn_Decide As System.Windows.Forms.Button
End Class
