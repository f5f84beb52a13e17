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
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Btn_Search = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Txt_HaccyuNo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Cmb_SirToriKbn = New OBDATEC.UserControll.Cmb_SirToriKbn
        Me.Txt_Keijobi2 = New OBDATEC.UserControll.Txt_Date
        Me.Txt_Keijobi1 = New OBDATEC.UserControll.Txt_Date
        Me.Cmb_Tenpo = New OBDATEC.UserControll.Cmb_Tenpo
        Me.Cmb_Dept = New OBDATEC.UserControll.Cmb_Company
        Me.Label6 = New System.Windows.Forms.Label
        Me.Txt_DenpyoNo = New System.Windows.Forms.TextBox
        Me.Btn_CsvOutput = New System.Windows.Forms.Button
        Me.Mrs_KeijyouList = New GrapeCity.Win.MultiRow.GcMultiRow
        Me.TmpShiireInfo = New OBDATEC.GV.I10100.tmpShiireInfo
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(59, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "小売"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(514, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "計上日"
        '
        'Btn_Search
        '
        Me.Btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Search.Location = New System.Drawing.Point(839, 59)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(73, 23)
        Me.Btn_Search.TabIndex = 7
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(285, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "店舗"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(478, 59)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 12)
        Me.Label13.TabIndex = 159
        Me.Label13.Text = "仕入取引区分"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(667, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 12)
        Me.Label14.TabIndex = 165
        Me.Label14.Text = "～"
        '
        'Txt_HaccyuNo
        '
        Me.Txt_HaccyuNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_HaccyuNo.Location = New System.Drawing.Point(319, 57)
        Me.Txt_HaccyuNo.MaxLength = 13
        Me.Txt_HaccyuNo.Name = "Txt_HaccyuNo"
        Me.Txt_HaccyuNo.Size = New System.Drawing.Size(121, 19)
        Me.Txt_HaccyuNo.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(238, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 12)
        Me.Label5.TabIndex = 169
        Me.Label5.Text = "発注伝票番号"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Cmb_SirToriKbn)
        Me.GroupBox1.Controls.Add(Me.Txt_Keijobi2)
        Me.GroupBox1.Controls.Add(Me.Txt_Keijobi1)
        Me.GroupBox1.Controls.Add(Me.Cmb_Tenpo)
        Me.GroupBox1.Controls.Add(Me.Cmb_Dept)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Txt_DenpyoNo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Txt_HaccyuNo)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(50, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 91)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "■検索条件"
        '
        'Cmb_SirToriKbn
        '
        Me.Cmb_SirToriKbn.DisplayMember = "リスト表示用"
        Me.Cmb_SirToriKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_SirToriKbn.FormattingEnabled = True
        Me.Cmb_SirToriKbn.Location = New System.Drawing.Point(560, 53)
        Me.Cmb_SirToriKbn.Name = "Cmb_SirToriKbn"
        Me.Cmb_SirToriKbn.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_SirToriKbn.TabIndex = 6
        Me.Cmb_SirToriKbn.ValueMember = "コード"
        '
        'Txt_Keijobi2
        '
        Me.Txt_Keijobi2.Location = New System.Drawing.Point(691, 20)
        Me.Txt_Keijobi2.Mask = "9999/99/99"
        Me.Txt_Keijobi2.Name = "Txt_Keijobi2"
        Me.Txt_Keijobi2.Size = New System.Drawing.Size(100, 19)
        Me.Txt_Keijobi2.TabIndex = 3
        '
        'Txt_Keijobi1
        '
        Me.Txt_Keijobi1.Location = New System.Drawing.Point(560, 19)
        Me.Txt_Keijobi1.Mask = "9999/99/99"
        Me.Txt_Keijobi1.Name = "Txt_Keijobi1"
        Me.Txt_Keijobi1.Size = New System.Drawing.Size(100, 19)
        Me.Txt_Keijobi1.TabIndex = 2
        '
        'Cmb_Tenpo
        '
        Me.Cmb_Tenpo.DisplayMember = "リスト表示用"
        Me.Cmb_Tenpo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Tenpo.FormattingEnabled = True
        Me.Cmb_Tenpo.Location = New System.Drawing.Point(322, 18)
        Me.Cmb_Tenpo.Name = "Cmb_Tenpo"
        Me.Cmb_Tenpo.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Tenpo.TabIndex = 1
        Me.Cmb_Tenpo.ValueMember = "百貨店店舗ＧＬＮ"
        '
        'Cmb_Dept
        '
        Me.Cmb_Dept.DisplayMember = "リスト表示用"
        Me.Cmb_Dept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Dept.FormattingEnabled = True
        Me.Cmb_Dept.Location = New System.Drawing.Point(95, 18)
        Me.Cmb_Dept.Name = "Cmb_Dept"
        Me.Cmb_Dept.Size = New System.Drawing.Size(121, 20)
        Me.Cmb_Dept.TabIndex = 0
        Me.Cmb_Dept.ValueMember = "百貨店企業ＧＬＮ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(37, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 171
        Me.Label6.Text = "伝票番号"
        '
        'Txt_DenpyoNo
        '
        Me.Txt_DenpyoNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_DenpyoNo.Location = New System.Drawing.Point(95, 56)
        Me.Txt_DenpyoNo.MaxLength = 20
        Me.Txt_DenpyoNo.Name = "Txt_DenpyoNo"
        Me.Txt_DenpyoNo.Size = New System.Drawing.Size(121, 19)
        Me.Txt_DenpyoNo.TabIndex = 4
        '
        'Btn_CsvOutput
        '
        Me.Btn_CsvOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_CsvOutput.Location = New System.Drawing.Point(903, 656)
        Me.Btn_CsvOutput.Name = "Btn_CsvOutput"
        Me.Btn_CsvOutput.Size = New System.Drawing.Size(75, 23)
        Me.Btn_CsvOutput.TabIndex = 1
        Me.Btn_CsvOutput.Text = "CSV出力"
        Me.Btn_CsvOutput.UseVisualStyleBackColor = True
        '
        'Mrs_KeijyouList
        '
        Me.Mrs_KeijyouList.AllowUserToAddRows = False
        Me.Mrs_KeijyouList.AllowUserToDeleteRows = False
        Me.Mrs_KeijyouList.AllowUserToResize = False
        Me.Mrs_KeijyouList.AllowUserToZoom = False
        Me.Mrs_KeijyouList.Location = New System.Drawing.Point(50, 168)
        Me.Mrs_KeijyouList.Name = "Mrs_KeijyouList"
        Me.Mrs_KeijyouList.Size = New System.Drawing.Size(936, 482)
        Me.Mrs_KeijyouList.TabIndex = 8
        Me.Mrs_KeijyouList.TabStop = False
        Me.Mrs_KeijyouList.Template = Me.TmpShiireInfo
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 705)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Mrs_KeijyouList)
        Me.Controls.Add(Me.Btn_CsvOutput)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Btn_CsvOutput, 0)
        Me.Controls.SetChildIndex(Me.Mrs_KeijyouList, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Txt_HaccyuNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_DenpyoNo As System.Windows.Forms.TextBox
    Friend WithEvents Btn_CsvOutput As System.Windows.Forms.Button
    Friend WithEvents Mrs_KeijyouList As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents TmpShiireInfo As OBDATEC.GV.I10100.tmpShiireInfo
    Friend WithEvents Txt_Keijobi2 As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Txt_Keijobi1 As OBDATEC.UserControll.Txt_Date
    Friend WithEvents Cmb_Tenpo As OBDATEC.UserControll.Cmb_Tenpo
    Friend WithEvents Cmb_Dept As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents Cmb_SirToriKbn As OBDATEC.UserControll.Cmb_SirToriKbn
End Class
