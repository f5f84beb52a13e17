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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Btn_Search = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_ZaikoDate = New System.Windows.Forms.MaskedTextBox()
        Me.Rdo_Tanaoroshi = New System.Windows.Forms.RadioButton()
        Me.Rdo_Tyobo = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.店頭在庫履歴仕入BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDao = New OBDATEC.GV.I50100.dsDao()
        Me.Txt_Kataban = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.店頭在庫履歴品別BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Uco_TenpoList = New OBDATEC.UserControll.Uco_TenpoList()
        Me.Cmb_Kouri = New OBDATEC.UserControll.Cmb_Company()
        Me.Btn_CsvOutput = New System.Windows.Forms.Button()
        Me.百貨店情報マスタTableAdapter1 = New OBDATEC.UserControll.dsDaoTableAdapters.百貨店情報マスタTableAdapter()
        Me.Mrs_ZaikoList = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpZaikoRireki1 = New OBDATEC.GV.I50100.tmpZaikoRireki()
        Me.店頭在庫履歴_仕入TableAdapter1 = New OBDATEC.GV.I50100.dsDaoTableAdapters.店頭在庫履歴_仕入TableAdapter()
        Me.店頭在庫履歴_品別TableAdapter1 = New OBDATEC.GV.I50100.dsDaoTableAdapters.店頭在庫履歴_品別TableAdapter()
        Me.Cmb_Hinbetsu = New System.Windows.Forms.ComboBox()
        Me.Cmb_Siirebun = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.店頭在庫履歴仕入BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.店頭在庫履歴品別BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(24, 656)
        Me.Btn_Close.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(19, 22)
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
        Me.Label4.Location = New System.Drawing.Point(783, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "在庫日付"
        '
        'Btn_Search
        '
        Me.Btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Search.Location = New System.Drawing.Point(872, 95)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(73, 23)
        Me.Btn_Search.TabIndex = 9
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Cmb_Siirebun)
        Me.GroupBox1.Controls.Add(Me.Cmb_Hinbetsu)
        Me.GroupBox1.Controls.Add(Me.Txt_ZaikoDate)
        Me.GroupBox1.Controls.Add(Me.Rdo_Tanaoroshi)
        Me.GroupBox1.Controls.Add(Me.Rdo_Tyobo)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Txt_Kataban)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Uco_TenpoList)
        Me.GroupBox1.Controls.Add(Me.Cmb_Kouri)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(24, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(962, 131)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "■検索条件"
        '
        'Txt_ZaikoDate
        '
        Me.Txt_ZaikoDate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_ZaikoDate.Location = New System.Drawing.Point(845, 18)
        Me.Txt_ZaikoDate.Mask = "9999/99/99"
        Me.Txt_ZaikoDate.Name = "Txt_ZaikoDate"
        Me.Txt_ZaikoDate.Size = New System.Drawing.Size(100, 19)
        Me.Txt_ZaikoDate.TabIndex = 5
        '
        'Rdo_Tanaoroshi
        '
        Me.Rdo_Tanaoroshi.AutoSize = True
        Me.Rdo_Tanaoroshi.Location = New System.Drawing.Point(737, 93)
        Me.Rdo_Tanaoroshi.Name = "Rdo_Tanaoroshi"
        Me.Rdo_Tanaoroshi.Size = New System.Drawing.Size(95, 16)
        Me.Rdo_Tanaoroshi.TabIndex = 8
        Me.Rdo_Tanaoroshi.Text = "棚卸在庫数量"
        Me.Rdo_Tanaoroshi.UseVisualStyleBackColor = True
        '
        'Rdo_Tyobo
        '
        Me.Rdo_Tyobo.AutoSize = True
        Me.Rdo_Tyobo.Checked = True
        Me.Rdo_Tyobo.Location = New System.Drawing.Point(638, 93)
        Me.Rdo_Tyobo.Name = "Rdo_Tyobo"
        Me.Rdo_Tyobo.Size = New System.Drawing.Size(95, 16)
        Me.Rdo_Tyobo.TabIndex = 7
        Me.Rdo_Tyobo.TabStop = True
        Me.Rdo_Tyobo.Text = "帳簿在庫数量"
        Me.Rdo_Tyobo.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(575, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 168
        Me.Label6.Text = "数量区分"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(575, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 167
        Me.Label5.Text = "仕入区分"
        '
        '店頭在庫履歴仕入BindingSource
        '
        Me.店頭在庫履歴仕入BindingSource.DataMember = "店頭在庫履歴_仕入"
        Me.店頭在庫履歴仕入BindingSource.DataSource = Me.DsDao
        '
        'DsDao
        '
        Me.DsDao.DataSetName = "dsDao"
        Me.DsDao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Txt_Kataban
        '
        Me.Txt_Kataban.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_Kataban.Location = New System.Drawing.Point(577, 19)
        Me.Txt_Kataban.MaxLength = 30
        Me.Txt_Kataban.Name = "Txt_Kataban"
        Me.Txt_Kataban.Size = New System.Drawing.Size(191, 19)
        Me.Txt_Kataban.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(541, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "型番"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(240, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "品別番号"
        '
        '店頭在庫履歴品別BindingSource
        '
        Me.店頭在庫履歴品別BindingSource.DataMember = "店頭在庫履歴_品別"
        Me.店頭在庫履歴品別BindingSource.DataSource = Me.DsDao
        '
        'Uco_TenpoList
        '
        Me.Uco_TenpoList.BackColor = System.Drawing.Color.Transparent
        Me.Uco_TenpoList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Uco_TenpoList.Location = New System.Drawing.Point(10, 42)
        Me.Uco_TenpoList.MinimumSize = New System.Drawing.Size(10, 10)
        Me.Uco_TenpoList.Name = "Uco_TenpoList"
        Me.Uco_TenpoList.Size = New System.Drawing.Size(566, 83)
        Me.Uco_TenpoList.TabIndex = 2
        '
        'Cmb_Kouri
        '
        Me.Cmb_Kouri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Kouri.Location = New System.Drawing.Point(79, 18)
        Me.Cmb_Kouri.Name = "Cmb_Kouri"
        Me.Cmb_Kouri.Size = New System.Drawing.Size(143, 20)
        Me.Cmb_Kouri.TabIndex = 1
        '
        'Btn_CsvOutput
        '
        Me.Btn_CsvOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_CsvOutput.Location = New System.Drawing.Point(911, 656)
        Me.Btn_CsvOutput.Name = "Btn_CsvOutput"
        Me.Btn_CsvOutput.Size = New System.Drawing.Size(75, 23)
        Me.Btn_CsvOutput.TabIndex = 11
        Me.Btn_CsvOutput.Text = "CSV出力"
        Me.Btn_CsvOutput.UseVisualStyleBackColor = True
        '
        '百貨店情報マスタTableAdapter1
        '
        Me.百貨店情報マスタTableAdapter1.ClearBeforeFill = True
        '
        'Mrs_ZaikoList
        '
        Me.Mrs_ZaikoList.AllowUserToAddRows = False
        Me.Mrs_ZaikoList.AllowUserToDeleteRows = False
        Me.Mrs_ZaikoList.AllowUserToZoom = False
        Me.Mrs_ZaikoList.Location = New System.Drawing.Point(24, 208)
        Me.Mrs_ZaikoList.Name = "Mrs_ZaikoList"
        Me.Mrs_ZaikoList.ShowResizeTip = CType(1, GrapeCity.Win.MultiRow.ResizeMode)
        Me.Mrs_ZaikoList.Size = New System.Drawing.Size(962, 442)
        Me.Mrs_ZaikoList.TabIndex = 10
        Me.Mrs_ZaikoList.TabStop = False
        Me.Mrs_ZaikoList.Template = Me.TmpZaikoRireki1
        '
        '店頭在庫履歴_仕入TableAdapter1
        '
        Me.店頭在庫履歴_仕入TableAdapter1.ClearBeforeFill = True
        '
        '店頭在庫履歴_品別TableAdapter1
        '
        Me.店頭在庫履歴_品別TableAdapter1.ClearBeforeFill = True
        '
        'Cmb_Hinbetsu
        '
        Me.Cmb_Hinbetsu.DataSource = Me.店頭在庫履歴品別BindingSource
        Me.Cmb_Hinbetsu.DisplayMember = "品別番号"
        Me.Cmb_Hinbetsu.FormattingEnabled = True
        Me.Cmb_Hinbetsu.Location = New System.Drawing.Point(341, 18)
        Me.Cmb_Hinbetsu.Name = "Cmb_Hinbetsu"
        Me.Cmb_Hinbetsu.Size = New System.Drawing.Size(180, 20)
        Me.Cmb_Hinbetsu.TabIndex = 3
        '
        'Cmb_Siirebun
        '
        Me.Cmb_Siirebun.DataSource = Me.店頭在庫履歴仕入BindingSource
        Me.Cmb_Siirebun.DisplayMember = "仕入区分"
        Me.Cmb_Siirebun.FormattingEnabled = True
        Me.Cmb_Siirebun.Location = New System.Drawing.Point(638, 59)
        Me.Cmb_Siirebun.Name = "Cmb_Siirebun"
        Me.Cmb_Siirebun.Size = New System.Drawing.Size(130, 20)
        Me.Cmb_Siirebun.TabIndex = 6
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 698)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Mrs_ZaikoList)
        Me.Controls.Add(Me.Btn_CsvOutput)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Btn_CsvOutput, 0)
        Me.Controls.SetChildIndex(Me.Mrs_ZaikoList, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.店頭在庫履歴仕入BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.店頭在庫履歴品別BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_CsvOutput As System.Windows.Forms.Button
    Friend WithEvents Mrs_ZaikoList As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Cmb_Kouri As OBDATEC.UserControll.Cmb_Company
    Friend WithEvents TmpZaikoRireki1 As OBDATEC.GV.I50100.tmpZaikoRireki
    Friend WithEvents Uco_TenpoList As OBDATEC.UserControll.Uco_TenpoList
    Friend WithEvents Txt_Kataban As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Rdo_Tanaoroshi As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo_Tyobo As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 百貨店情報マスタTableAdapter1 As OBDATEC.UserControll.dsDaoTableAdapters.百貨店情報マスタTableAdapter
    Friend WithEvents Txt_ZaikoDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents 店頭在庫履歴_仕入TableAdapter1 As OBDATEC.GV.I50100.dsDaoTableAdapters.店頭在庫履歴_仕入TableAdapter
    Friend WithEvents 店頭在庫履歴_品別TableAdapter1 As OBDATEC.GV.I50100.dsDaoTableAdapters.店頭在庫履歴_品別TableAdapter
    Friend WithEvents 店頭在庫履歴品別BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDao As OBDATEC.GV.I50100.dsDao
    Friend WithEvents 店頭在庫履歴仕入BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cmb_Hinbetsu As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Siirebun As System.Windows.Forms.ComboBox
End Class
