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
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.Txt_Date2 = New OBDATEC.UserControll.Txt_Date()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Txt_Date1 = New OBDATEC.UserControll.Txt_Date()
    Me.Lbl_Date1 = New System.Windows.Forms.RadioButton()
    Me.Lbl_Date2 = New System.Windows.Forms.RadioButton()
    Me.Cmb_Company = New OBDATEC.UserControll.Cmb_Company()
    Me.Txt_DenpyouNo = New System.Windows.Forms.TextBox()
    Me.btn_Search = New System.Windows.Forms.Button()
    Me.Lbl_DenpyouNumber = New System.Windows.Forms.Label()
    Me.Lbl_Hyakkaten = New System.Windows.Forms.Label()
    Me.Btn_PrintPlabel = New System.Windows.Forms.Button()
    Me.Btn_Kakutei = New System.Windows.Forms.Button()
    Me.Btn_PrintMeisai = New System.Windows.Forms.Button()
    Me.Btn_OutputCsv = New System.Windows.Forms.Button()
    Me.Btn_Delete = New System.Windows.Forms.Button()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.Btn_PrintDenpyou = New System.Windows.Forms.Button()
    Me.Tbl_DenpyouPrint = New GrapeCity.Win.MultiRow.GcMultiRow()
    Me.TmpDenpyouList1 = New OBDATEC.GV.B20100.tmpDenpyouList()
    Me.Btn_TestPrint = New System.Windows.Forms.Button()
    Me.GroupBox1.SuspendLayout()
    Me.GroupBox2.SuspendLayout()
    Me.SuspendLayout()
    '
    'Btn_Close
    '
    Me.Btn_Close.TabIndex = 13
    '
    'GroupBox1
    '
    Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
    Me.GroupBox1.Controls.Add(Me.GroupBox2)
    Me.GroupBox1.Controls.Add(Me.Cmb_Company)
    Me.GroupBox1.Controls.Add(Me.Txt_DenpyouNo)
    Me.GroupBox1.Controls.Add(Me.btn_Search)
    Me.GroupBox1.Controls.Add(Me.Lbl_DenpyouNumber)
    Me.GroupBox1.Controls.Add(Me.Lbl_Hyakkaten)
    Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.GroupBox1.Location = New System.Drawing.Point(56, 71)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(860, 94)
    Me.GroupBox1.TabIndex = 0
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "■検索条件入力"
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.Txt_Date2)
    Me.GroupBox2.Controls.Add(Me.Label2)
    Me.GroupBox2.Controls.Add(Me.Txt_Date1)
    Me.GroupBox2.Controls.Add(Me.Lbl_Date1)
    Me.GroupBox2.Controls.Add(Me.Lbl_Date2)
    Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
    Me.GroupBox2.Location = New System.Drawing.Point(267, 18)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(530, 37)
    Me.GroupBox2.TabIndex = 2
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "対象日付範囲"
    '
    'Txt_Date2
    '
    Me.Txt_Date2.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Txt_Date2.Location = New System.Drawing.Point(426, 12)
    Me.Txt_Date2.Mask = "9999/99/99"
    Me.Txt_Date2.Name = "Txt_Date2"
    Me.Txt_Date2.Size = New System.Drawing.Size(100, 19)
    Me.Txt_Date2.TabIndex = 3
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.ForeColor = System.Drawing.Color.Black
    Me.Label2.Location = New System.Drawing.Point(394, 11)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(26, 20)
    Me.Label2.TabIndex = 18
    Me.Label2.Text = "～"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Txt_Date1
    '
    Me.Txt_Date1.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Txt_Date1.Location = New System.Drawing.Point(288, 12)
    Me.Txt_Date1.Mask = "9999/99/99"
    Me.Txt_Date1.Name = "Txt_Date1"
    Me.Txt_Date1.Size = New System.Drawing.Size(100, 19)
    Me.Txt_Date1.TabIndex = 2
    '
    'Lbl_Date1
    '
    Me.Lbl_Date1.AutoSize = True
    Me.Lbl_Date1.Checked = True
    Me.Lbl_Date1.ForeColor = System.Drawing.Color.Black
    Me.Lbl_Date1.Location = New System.Drawing.Point(32, 18)
    Me.Lbl_Date1.Name = "Lbl_Date1"
    Me.Lbl_Date1.Size = New System.Drawing.Size(14, 13)
    Me.Lbl_Date1.TabIndex = 1
    Me.Lbl_Date1.TabStop = True
    Me.Lbl_Date1.Tag = ""
    Me.Lbl_Date1.UseVisualStyleBackColor = True
    '
    'Lbl_Date2
    '
    Me.Lbl_Date2.AutoSize = True
    Me.Lbl_Date2.ForeColor = System.Drawing.Color.Black
    Me.Lbl_Date2.Location = New System.Drawing.Point(173, 18)
    Me.Lbl_Date2.Name = "Lbl_Date2"
    Me.Lbl_Date2.Size = New System.Drawing.Size(14, 13)
    Me.Lbl_Date2.TabIndex = 10
    Me.Lbl_Date2.UseVisualStyleBackColor = True
    '
    'Cmb_Company
    '
    Me.Cmb_Company.DisplayMember = "百貨店"
    Me.Cmb_Company.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.Cmb_Company.FormattingEnabled = True
    Me.Cmb_Company.Location = New System.Drawing.Point(93, 29)
    Me.Cmb_Company.Name = "Cmb_Company"
    Me.Cmb_Company.Size = New System.Drawing.Size(144, 20)
    Me.Cmb_Company.TabIndex = 1
    Me.Cmb_Company.ValueMember = "百貨店企業ＧＬＮ"
    '
    'Txt_DenpyouNo
    '
    Me.Txt_DenpyouNo.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.Txt_DenpyouNo.Location = New System.Drawing.Point(93, 66)
    Me.Txt_DenpyouNo.MaxLength = 13
    Me.Txt_DenpyouNo.Name = "Txt_DenpyouNo"
    Me.Txt_DenpyouNo.Size = New System.Drawing.Size(144, 19)
    Me.Txt_DenpyouNo.TabIndex = 3
    '
    'btn_Search
    '
    Me.btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.btn_Search.Location = New System.Drawing.Point(733, 66)
    Me.btn_Search.Name = "btn_Search"
    Me.btn_Search.Size = New System.Drawing.Size(121, 23)
    Me.btn_Search.TabIndex = 4
    Me.btn_Search.Text = "検索"
    Me.btn_Search.UseVisualStyleBackColor = False
    '
    'Lbl_DenpyouNumber
    '
    Me.Lbl_DenpyouNumber.BackColor = System.Drawing.Color.Transparent
    Me.Lbl_DenpyouNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Lbl_DenpyouNumber.ForeColor = System.Drawing.Color.Black
    Me.Lbl_DenpyouNumber.Location = New System.Drawing.Point(30, 66)
    Me.Lbl_DenpyouNumber.Name = "Lbl_DenpyouNumber"
    Me.Lbl_DenpyouNumber.Size = New System.Drawing.Size(62, 19)
    Me.Lbl_DenpyouNumber.TabIndex = 13
    Me.Lbl_DenpyouNumber.Text = "伝票番号"
    Me.Lbl_DenpyouNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Lbl_Hyakkaten
    '
    Me.Lbl_Hyakkaten.BackColor = System.Drawing.Color.Transparent
    Me.Lbl_Hyakkaten.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Lbl_Hyakkaten.ForeColor = System.Drawing.Color.Blue
    Me.Lbl_Hyakkaten.Location = New System.Drawing.Point(38, 29)
    Me.Lbl_Hyakkaten.Name = "Lbl_Hyakkaten"
    Me.Lbl_Hyakkaten.Size = New System.Drawing.Size(60, 20)
    Me.Lbl_Hyakkaten.TabIndex = 0
    Me.Lbl_Hyakkaten.Text = "小売"
    Me.Lbl_Hyakkaten.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Btn_PrintPlabel
    '
    Me.Btn_PrintPlabel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
    Me.Btn_PrintPlabel.Location = New System.Drawing.Point(723, 668)
    Me.Btn_PrintPlabel.Name = "Btn_PrintPlabel"
    Me.Btn_PrintPlabel.Size = New System.Drawing.Size(75, 22)
    Me.Btn_PrintPlabel.TabIndex = 10
    Me.Btn_PrintPlabel.Text = "値札発行"
    Me.Btn_PrintPlabel.UseVisualStyleBackColor = True
    '
    'Btn_Kakutei
    '
    Me.Btn_Kakutei.Location = New System.Drawing.Point(912, 668)
    Me.Btn_Kakutei.Name = "Btn_Kakutei"
    Me.Btn_Kakutei.Size = New System.Drawing.Size(91, 22)
    Me.Btn_Kakutei.TabIndex = 12
    Me.Btn_Kakutei.Text = "納品提案確定"
    Me.Btn_Kakutei.UseVisualStyleBackColor = True
    '
    'Btn_PrintMeisai
    '
    Me.Btn_PrintMeisai.ForeColor = System.Drawing.Color.Black
    Me.Btn_PrintMeisai.Location = New System.Drawing.Point(563, 668)
    Me.Btn_PrintMeisai.Name = "Btn_PrintMeisai"
    Me.Btn_PrintMeisai.Size = New System.Drawing.Size(75, 22)
    Me.Btn_PrintMeisai.TabIndex = 8
    Me.Btn_PrintMeisai.Text = "明細印刷"
    Me.ToolTip1.SetToolTip(Me.Btn_PrintMeisai, "伝票印刷/明細印刷")
    Me.Btn_PrintMeisai.UseVisualStyleBackColor = True
    '
    'Btn_OutputCsv
    '
    Me.Btn_OutputCsv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
    Me.Btn_OutputCsv.Location = New System.Drawing.Point(643, 668)
    Me.Btn_OutputCsv.Name = "Btn_OutputCsv"
    Me.Btn_OutputCsv.Size = New System.Drawing.Size(75, 22)
    Me.Btn_OutputCsv.TabIndex = 9
    Me.Btn_OutputCsv.Text = "ＣＳＶ出力"
    Me.ToolTip1.SetToolTip(Me.Btn_OutputCsv, "ＣＳＶ出力")
    Me.Btn_OutputCsv.UseVisualStyleBackColor = True
    '
    'Btn_Delete
    '
    Me.Btn_Delete.Location = New System.Drawing.Point(831, 668)
    Me.Btn_Delete.Name = "Btn_Delete"
    Me.Btn_Delete.Size = New System.Drawing.Size(75, 22)
    Me.Btn_Delete.TabIndex = 11
    Me.Btn_Delete.Text = "削除"
    Me.Btn_Delete.UseVisualStyleBackColor = True
    '
    'Btn_PrintDenpyou
    '
    Me.Btn_PrintDenpyou.ForeColor = System.Drawing.Color.Black
    Me.Btn_PrintDenpyou.Location = New System.Drawing.Point(483, 668)
    Me.Btn_PrintDenpyou.Name = "Btn_PrintDenpyou"
    Me.Btn_PrintDenpyou.Size = New System.Drawing.Size(75, 22)
    Me.Btn_PrintDenpyou.TabIndex = 7
    Me.Btn_PrintDenpyou.Text = "伝票印刷"
    Me.ToolTip1.SetToolTip(Me.Btn_PrintDenpyou, "伝票印刷/明細印刷")
    Me.Btn_PrintDenpyou.UseVisualStyleBackColor = True
    '
    'Tbl_DenpyouPrint
    '
    Me.Tbl_DenpyouPrint.AllowUserToAddRows = False
    Me.Tbl_DenpyouPrint.Location = New System.Drawing.Point(22, 190)
    Me.Tbl_DenpyouPrint.Name = "Tbl_DenpyouPrint"
    Me.Tbl_DenpyouPrint.ShowResizeTip = GrapeCity.Win.MultiRow.ResizeMode.Horizontal
    Me.Tbl_DenpyouPrint.Size = New System.Drawing.Size(980, 454)
    Me.Tbl_DenpyouPrint.TabIndex = 3
    Me.Tbl_DenpyouPrint.Template = Me.TmpDenpyouList1
    '
    'Btn_TestPrint
    '
    Me.Btn_TestPrint.Location = New System.Drawing.Point(402, 667)
    Me.Btn_TestPrint.Name = "Btn_TestPrint"
    Me.Btn_TestPrint.Size = New System.Drawing.Size(75, 23)
    Me.Btn_TestPrint.TabIndex = 101
    Me.Btn_TestPrint.Text = "テスト印刷"
    Me.Btn_TestPrint.UseVisualStyleBackColor = True
    '
    'frmMain
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1018, 698)
    Me.Controls.Add(Me.Btn_TestPrint)
    Me.Controls.Add(Me.Btn_PrintDenpyou)
    Me.Controls.Add(Me.Btn_Delete)
    Me.Controls.Add(Me.Btn_OutputCsv)
    Me.Controls.Add(Me.Btn_PrintMeisai)
    Me.Controls.Add(Me.Btn_Kakutei)
    Me.Controls.Add(Me.Btn_PrintPlabel)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.Tbl_DenpyouPrint)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmMain"
    Me.Text = ""
    Me.Controls.SetChildIndex(Me.Btn_Close, 0)
    Me.Controls.SetChildIndex(Me.Tbl_DenpyouPrint, 0)
    Me.Controls.SetChildIndex(Me.GroupBox1, 0)
    Me.Controls.SetChildIndex(Me.Btn_PrintPlabel, 0)
    Me.Controls.SetChildIndex(Me.Btn_Kakutei, 0)
    Me.Controls.SetChildIndex(Me.Btn_PrintMeisai, 0)
    Me.Controls.SetChildIndex(Me.Btn_OutputCsv, 0)
    Me.Controls.SetChildIndex(Me.Btn_Delete, 0)
    Me.Controls.SetChildIndex(Me.Btn_PrintDenpyou, 0)
    Me.Controls.SetChildIndex(Me.Btn_TestPrint, 0)
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents Lbl_Hyakkaten As System.Windows.Forms.Label
  Friend WithEvents btn_Search As System.Windows.Forms.Button
  Friend WithEvents Txt_DenpyouNo As System.Windows.Forms.TextBox
  Friend WithEvents Lbl_DenpyouNumber As System.Windows.Forms.Label
  Friend WithEvents Btn_PrintPlabel As System.Windows.Forms.Button
  Friend WithEvents Cmb_Company As OBDATEC.UserControll.Cmb_Company
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents Lbl_Date1 As System.Windows.Forms.RadioButton
  Friend WithEvents Lbl_Date2 As System.Windows.Forms.RadioButton
  Friend WithEvents Txt_Date2 As OBDATEC.UserControll.Txt_Date
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Txt_Date1 As OBDATEC.UserControll.Txt_Date
  Friend WithEvents Btn_Kakutei As System.Windows.Forms.Button
  Friend WithEvents Btn_PrintMeisai As System.Windows.Forms.Button
  Friend WithEvents Btn_OutputCsv As System.Windows.Forms.Button
  Friend WithEvents Btn_Delete As System.Windows.Forms.Button
  Friend WithEvents Tbl_DenpyouPrint As GrapeCity.Win.MultiRow.GcMultiRow
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents Btn_PrintDenpyou As System.Windows.Forms.Button
  Friend WithEvents TmpDenpyouList1 As OBDATEC.GV.B20100.tmpDenpyouList
  Friend WithEvents Btn_TestPrint As System.Windows.Forms.Button

End Class
