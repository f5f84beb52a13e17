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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Dept = New System.Windows.Forms.Label()
        Me.Cmb_Dept = New OBDATEC.UserControll.Cmb_Company()
        Me.Lbl_Corp = New System.Windows.Forms.Label()
        Me.Cmb_Corp = New System.Windows.Forms.ComboBox()
        Me.Lbl_CutoffDate = New System.Windows.Forms.Label()
        Me.Cmb_CutoffDate = New System.Windows.Forms.ComboBox()
        Me.Lbl_Tenpo = New System.Windows.Forms.Label()
        Me.Cmb_Tenpo = New OBDATEC.UserControll.Cmb_Tenpo()
        Me.Btn_Search = New System.Windows.Forms.Button()
        Me.Mrs_Header = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Mrs_Header2 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Mrs_ShiharaiList = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Btn_Update = New System.Windows.Forms.Button()
        Me.Btn_CsvOutput = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(24, 656)
        Me.Btn_Close.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lbl_Dept)
        Me.GroupBox1.Controls.Add(Me.Cmb_Dept)
        Me.GroupBox1.Controls.Add(Me.Lbl_Corp)
        Me.GroupBox1.Controls.Add(Me.Cmb_Corp)
        Me.GroupBox1.Controls.Add(Me.Lbl_CutoffDate)
        Me.GroupBox1.Controls.Add(Me.Cmb_CutoffDate)
        Me.GroupBox1.Controls.Add(Me.Lbl_Tenpo)
        Me.GroupBox1.Controls.Add(Me.Cmb_Tenpo)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(962, 84)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "■検索条件"
        '
        'Lbl_Dept
        '
        Me.Lbl_Dept.AutoSize = True
        Me.Lbl_Dept.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Dept.Location = New System.Drawing.Point(19, 22)
        Me.Lbl_Dept.Name = "Lbl_Dept"
        Me.Lbl_Dept.Text = "小売"
        '
        'Cmb_Dept
        '
        Me.Cmb_Dept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Dept.Location = New System.Drawing.Point(89, 18)
        Me.Cmb_Dept.Name = "Cmb_Dept"
        Me.Cmb_Dept.Size = New System.Drawing.Size(160, 20)
        Me.Cmb_Dept.TabIndex = 1
        '
        'Lbl_Corp
        '
        Me.Lbl_Corp.AutoSize = True
        Me.Lbl_Corp.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Corp.Location = New System.Drawing.Point(280, 22)
        Me.Lbl_Corp.Name = "Lbl_Corp"
        Me.Lbl_Corp.Text = "支払法人"
        '
        'Cmb_Corp
        '
        Me.Cmb_Corp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Corp.Location = New System.Drawing.Point(350, 18)
        Me.Cmb_Corp.Name = "Cmb_Corp"
        Me.Cmb_Corp.Size = New System.Drawing.Size(240, 20)
        Me.Cmb_Corp.TabIndex = 2
        '
        'Lbl_CutoffDate
        '
        Me.Lbl_CutoffDate.AutoSize = True
        Me.Lbl_CutoffDate.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_CutoffDate.Location = New System.Drawing.Point(620, 22)
        Me.Lbl_CutoffDate.Name = "Lbl_CutoffDate"
        Me.Lbl_CutoffDate.Text = "買掛締日"
        '
        'Cmb_CutoffDate
        '
        Me.Cmb_CutoffDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_CutoffDate.Location = New System.Drawing.Point(690, 18)
        Me.Cmb_CutoffDate.Name = "Cmb_CutoffDate"
        Me.Cmb_CutoffDate.Size = New System.Drawing.Size(110, 20)
        Me.Cmb_CutoffDate.TabIndex = 3
        '
        'Lbl_Tenpo
        '
        Me.Lbl_Tenpo.AutoSize = True
        Me.Lbl_Tenpo.Location = New System.Drawing.Point(19, 54)
        Me.Lbl_Tenpo.Name = "Lbl_Tenpo"
        Me.Lbl_Tenpo.Text = "店舗"
        '
        'Cmb_Tenpo
        '
        Me.Cmb_Tenpo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Tenpo.Location = New System.Drawing.Point(89, 50)
        Me.Cmb_Tenpo.Name = "Cmb_Tenpo"
        Me.Cmb_Tenpo.Size = New System.Drawing.Size(160, 20)
        Me.Cmb_Tenpo.TabIndex = 4
        '
        'Btn_Search
        '
        Me.Btn_Search.Location = New System.Drawing.Point(872, 50)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(73, 23)
        Me.Btn_Search.TabIndex = 5
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = True
        '
        'Mrs_Header
        '
        Me.Mrs_Header.AllowUserToAddRows = False
        Me.Mrs_Header.AllowUserToDeleteRows = False
        Me.Mrs_Header.Location = New System.Drawing.Point(24, 163)
        Me.Mrs_Header.Name = "Mrs_Header"
        Me.Mrs_Header.ReadOnly = True
        Me.Mrs_Header.Size = New System.Drawing.Size(640, 46)
        Me.Mrs_Header.TabIndex = 1
        Me.Mrs_Header.TabStop = False
        '
        'Mrs_Header2
        '
        Me.Mrs_Header2.AllowUserToAddRows = False
        Me.Mrs_Header2.AllowUserToDeleteRows = False
        Me.Mrs_Header2.Location = New System.Drawing.Point(24, 213)
        Me.Mrs_Header2.Name = "Mrs_Header2"
        Me.Mrs_Header2.ReadOnly = True
        Me.Mrs_Header2.Size = New System.Drawing.Size(640, 70)
        Me.Mrs_Header2.TabIndex = 2
        Me.Mrs_Header2.TabStop = False
        '
        'Mrs_ShiharaiList
        '
        Me.Mrs_ShiharaiList.AllowUserToAddRows = False
        Me.Mrs_ShiharaiList.AllowUserToDeleteRows = False
        Me.Mrs_ShiharaiList.Location = New System.Drawing.Point(24, 290)
        Me.Mrs_ShiharaiList.Name = "Mrs_ShiharaiList"
        Me.Mrs_ShiharaiList.Size = New System.Drawing.Size(962, 358)
        Me.Mrs_ShiharaiList.TabIndex = 3
        '
        'Btn_Update
        '
        Me.Btn_Update.Location = New System.Drawing.Point(800, 656)
        Me.Btn_Update.Name = "Btn_Update"
        Me.Btn_Update.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Update.TabIndex = 4
        Me.Btn_Update.Text = "確定"
        Me.Btn_Update.UseVisualStyleBackColor = True
        '
        'Btn_CsvOutput
        '
        Me.Btn_CsvOutput.Location = New System.Drawing.Point(896, 656)
        Me.Btn_CsvOutput.Name = "Btn_CsvOutput"
        Me.Btn_CsvOutput.Size = New System.Drawing.Size(90, 30)
        Me.Btn_CsvOutput.TabIndex = 5
        Me.Btn_CsvOutput.Text = "CSV出力"
        Me.Btn_CsvOutput.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 698)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Mrs_Header)
        Me.Controls.Add(Me.Mrs_Header2)
        Me.Controls.Add(Me.Mrs_ShiharaiList)
        Me.Controls.Add(Me.Btn_Update)
        Me.Controls.Add(Me.Btn_CsvOutput)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Dept As System.Windows.Forms.Label
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Lbl_Corp As System.Windows.Forms.Label
    Friend WithEvents Cmb_Corp As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_CutoffDate As System.Windows.Forms.Label
    Friend WithEvents Cmb_CutoffDate As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Tenpo As System.Windows.Forms.Label
    Friend WithEvents Cmb_Tenpo As OBDATEC.UserControll.Cmb_Tenpo
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Mrs_Header As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Mrs_Header2 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Mrs_ShiharaiList As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_Update As System.Windows.Forms.Button
    Friend WithEvents Btn_CsvOutput As System.Windows.Forms.Button
End Class
