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
        Me.Lbl_Date = New System.Windows.Forms.Label()
        Me.Txt_Date1 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl_Kara = New System.Windows.Forms.Label()
        Me.Txt_Date2 = New System.Windows.Forms.MaskedTextBox()
        Me.Rdo_All = New System.Windows.Forms.RadioButton()
        Me.Rdo_Plan = New System.Windows.Forms.RadioButton()
        Me.Rdo_Result = New System.Windows.Forms.RadioButton()
        Me.Btn_Search = New System.Windows.Forms.Button()
        Me.Mrs_GiftList = New GrapeCity.Win.MultiRow.GcMultiRow()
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
        Me.GroupBox1.Controls.Add(Me.Lbl_Date)
        Me.GroupBox1.Controls.Add(Me.Txt_Date1)
        Me.GroupBox1.Controls.Add(Me.Lbl_Kara)
        Me.GroupBox1.Controls.Add(Me.Txt_Date2)
        Me.GroupBox1.Controls.Add(Me.Rdo_All)
        Me.GroupBox1.Controls.Add(Me.Rdo_Plan)
        Me.GroupBox1.Controls.Add(Me.Rdo_Result)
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
        'Lbl_Date
        '
        Me.Lbl_Date.AutoSize = True
        Me.Lbl_Date.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Date.Location = New System.Drawing.Point(600, 22)
        Me.Lbl_Date.Name = "Lbl_Date"
        Me.Lbl_Date.Text = "出荷予定日"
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
        'Rdo_All
        '
        Me.Rdo_All.AutoSize = True
        Me.Rdo_All.Checked = True
        Me.Rdo_All.Location = New System.Drawing.Point(660, 60)
        Me.Rdo_All.Name = "Rdo_All"
        Me.Rdo_All.Size = New System.Drawing.Size(75, 16)
        Me.Rdo_All.TabIndex = 5
        Me.Rdo_All.TabStop = True
        Me.Rdo_All.Text = "全て"
        '
        'Rdo_Plan
        '
        Me.Rdo_Plan.AutoSize = True
        Me.Rdo_Plan.Location = New System.Drawing.Point(740, 60)
        Me.Rdo_Plan.Name = "Rdo_Plan"
        Me.Rdo_Plan.Size = New System.Drawing.Size(75, 16)
        Me.Rdo_Plan.TabIndex = 6
        Me.Rdo_Plan.Text = "予定"
        '
        'Rdo_Result
        '
        Me.Rdo_Result.AutoSize = True
        Me.Rdo_Result.Location = New System.Drawing.Point(820, 60)
        Me.Rdo_Result.Name = "Rdo_Result"
        Me.Rdo_Result.Size = New System.Drawing.Size(75, 16)
        Me.Rdo_Result.TabIndex = 7
        Me.Rdo_Result.Text = "済"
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
        'Mrs_GiftList
        '
        Me.Mrs_GiftList.AllowUserToAddRows = False
        Me.Mrs_GiftList.AllowUserToDeleteRows = False
        Me.Mrs_GiftList.Location = New System.Drawing.Point(24, 208)
        Me.Mrs_GiftList.Name = "Mrs_GiftList"
        Me.Mrs_GiftList.Size = New System.Drawing.Size(962, 442)
        Me.Mrs_GiftList.TabIndex = 1
        Me.Mrs_GiftList.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 698)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Mrs_GiftList)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Mrs_GiftList, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Dept As System.Windows.Forms.Label
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Lbl_Date As System.Windows.Forms.Label
    Friend WithEvents Txt_Date1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Lbl_Kara As System.Windows.Forms.Label
    Friend WithEvents Txt_Date2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Rdo_All As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo_Plan As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo_Result As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Mrs_GiftList As GrapeCity.Win.MultiRow.GcMultiRow
End Class
