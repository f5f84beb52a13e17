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
        Me.Lbl_Dept = New System.Windows.Forms.Label()
        Me.Cmb_Dept = New OBDATEC.UserControll.Cmb_Company()
        Me.Uco_TenpoList = New OBDATEC.UserControll.Uco_TenpoList()
        Me.Lbl_Date = New System.Windows.Forms.Label()
        Me.Txt_Date1 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl_Kara = New System.Windows.Forms.Label()
        Me.Txt_Date2 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl_Hinbetsu = New System.Windows.Forms.Label()
        Me.Cmb_Hinbetsu = New System.Windows.Forms.ComboBox()
        Me.Btn_Search = New System.Windows.Forms.Button()
        Me.Mrs_SalesList = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(24, 656)
        Me.Btn_Close.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lbl_Dept)
        Me.GroupBox1.Controls.Add(Me.Cmb_Dept)
        Me.GroupBox1.Controls.Add(Me.Uco_TenpoList)
        Me.GroupBox1.Controls.Add(Me.Lbl_Date)
        Me.GroupBox1.Controls.Add(Me.Txt_Date1)
        Me.GroupBox1.Controls.Add(Me.Lbl_Kara)
        Me.GroupBox1.Controls.Add(Me.Txt_Date2)
        Me.GroupBox1.Controls.Add(Me.Lbl_Hinbetsu)
        Me.GroupBox1.Controls.Add(Me.Cmb_Hinbetsu)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(962, 131)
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
        Me.Cmb_Dept.Location = New System.Drawing.Point(79, 18)
        Me.Cmb_Dept.Name = "Cmb_Dept"
        Me.Cmb_Dept.Size = New System.Drawing.Size(143, 20)
        Me.Cmb_Dept.TabIndex = 1
        '
        'Uco_TenpoList
        '
        Me.Uco_TenpoList.BackColor = System.Drawing.Color.Transparent
        Me.Uco_TenpoList.Location = New System.Drawing.Point(10, 42)
        Me.Uco_TenpoList.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Uco_TenpoList.Name = "Uco_TenpoList"
        Me.Uco_TenpoList.Size = New System.Drawing.Size(566, 83)
        Me.Uco_TenpoList.TabIndex = 2
        '
        'Lbl_Date
        '
        Me.Lbl_Date.AutoSize = True
        Me.Lbl_Date.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Date.Location = New System.Drawing.Point(600, 22)
        Me.Lbl_Date.Name = "Lbl_Date"
        Me.Lbl_Date.Text = "売上日"
        '
        'Txt_Date1
        '
        Me.Txt_Date1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Date1.Location = New System.Drawing.Point(660, 18)
        Me.Txt_Date1.Mask = "9999/99/99"
        Me.Txt_Date1.Name = "Txt_Date1"
        Me.Txt_Date1.Size = New System.Drawing.Size(100, 19)
        Me.Txt_Date1.TabIndex = 3
        '
        'Lbl_Kara
        '
        Me.Lbl_Kara.AutoSize = True
        Me.Lbl_Kara.Location = New System.Drawing.Point(766, 22)
        Me.Lbl_Kara.Name = "Lbl_Kara"
        Me.Lbl_Kara.Text = "～"
        '
        'Txt_Date2
        '
        Me.Txt_Date2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Date2.Location = New System.Drawing.Point(790, 18)
        Me.Txt_Date2.Mask = "9999/99/99"
        Me.Txt_Date2.Name = "Txt_Date2"
        Me.Txt_Date2.Size = New System.Drawing.Size(100, 19)
        Me.Txt_Date2.TabIndex = 4
        '
        'Lbl_Hinbetsu
        '
        Me.Lbl_Hinbetsu.AutoSize = True
        Me.Lbl_Hinbetsu.Location = New System.Drawing.Point(600, 62)
        Me.Lbl_Hinbetsu.Name = "Lbl_Hinbetsu"
        Me.Lbl_Hinbetsu.Text = "品番"
        '
        'Cmb_Hinbetsu
        '
        Me.Cmb_Hinbetsu.Location = New System.Drawing.Point(660, 58)
        Me.Cmb_Hinbetsu.Name = "Cmb_Hinbetsu"
        Me.Cmb_Hinbetsu.Size = New System.Drawing.Size(130, 20)
        Me.Cmb_Hinbetsu.TabIndex = 5
        '
        'Btn_Search
        '
        Me.Btn_Search.Location = New System.Drawing.Point(872, 95)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(73, 23)
        Me.Btn_Search.TabIndex = 7
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = True
        '
        'Mrs_SalesList
        '
        Me.Mrs_SalesList.AllowUserToAddRows = False
        Me.Mrs_SalesList.AllowUserToDeleteRows = False
        Me.Mrs_SalesList.Location = New System.Drawing.Point(24, 208)
        Me.Mrs_SalesList.Name = "Mrs_SalesList"
        Me.Mrs_SalesList.Size = New System.Drawing.Size(962, 442)
        Me.Mrs_SalesList.TabIndex = 1
        Me.Mrs_SalesList.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 698)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Mrs_SalesList)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Mrs_SalesList, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Dept As System.Windows.Forms.Label
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Uco_TenpoList As OBDATEC.UserControll.Uco_TenpoList
    Friend WithEvents Lbl_Date As System.Windows.Forms.Label
    Friend WithEvents Txt_Date1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Lbl_Kara As System.Windows.Forms.Label
    Friend WithEvents Txt_Date2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Lbl_Hinbetsu As System.Windows.Forms.Label
    Friend WithEvents Cmb_Hinbetsu As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Mrs_SalesList As GrapeCity.Win.MultiRow.GcMultiRow
End Class
