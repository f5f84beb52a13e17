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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Txt_SaiBunruiCd = New System.Windows.Forms.TextBox()
        Me.Btn_Search = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_SizeInput = New System.Windows.Forms.Button()
        Me.Btn_SizeDelete = New System.Windows.Forms.Button()
        Me.Tbl_SizeList = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Template11 = New OBDATEC.GV.M30110.tmpSize()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.TabIndex = 4
        Me.Btn_Close.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Txt_SaiBunruiCd)
        Me.GroupBox3.Controls.Add(Me.Btn_Search)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(90, 89)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(813, 54)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "■検索条件"
        '
        'Txt_SaiBunruiCd
        '
        Me.Txt_SaiBunruiCd.BackColor = System.Drawing.Color.White
        Me.Txt_SaiBunruiCd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_SaiBunruiCd.Location = New System.Drawing.Point(130, 24)
        Me.Txt_SaiBunruiCd.MaxLength = 2
        Me.Txt_SaiBunruiCd.Name = "Txt_SaiBunruiCd"
        Me.Txt_SaiBunruiCd.Size = New System.Drawing.Size(48, 19)
        Me.Txt_SaiBunruiCd.TabIndex = 1
        '
        'Btn_Search
        '
        Me.Btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Search.Location = New System.Drawing.Point(213, 22)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Search.TabIndex = 2
        Me.Btn_Search.Text = "検索"
        Me.Btn_Search.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(39, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 20)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "細分類コード"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_SizeInput
        '
        Me.Btn_SizeInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_SizeInput.Location = New System.Drawing.Point(929, 669)
        Me.Btn_SizeInput.Name = "Btn_SizeInput"
        Me.Btn_SizeInput.Size = New System.Drawing.Size(75, 23)
        Me.Btn_SizeInput.TabIndex = 3
        Me.Btn_SizeInput.TabStop = False
        Me.Btn_SizeInput.Text = "確定"
        Me.Btn_SizeInput.UseVisualStyleBackColor = True
        '
        'Btn_SizeDelete
        '
        Me.Btn_SizeDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_SizeDelete.Location = New System.Drawing.Point(831, 669)
        Me.Btn_SizeDelete.Name = "Btn_SizeDelete"
        Me.Btn_SizeDelete.Size = New System.Drawing.Size(75, 23)
        Me.Btn_SizeDelete.TabIndex = 2
        Me.Btn_SizeDelete.TabStop = False
        Me.Btn_SizeDelete.Text = "削除"
        Me.Btn_SizeDelete.UseVisualStyleBackColor = True
        '
        'Tbl_SizeList
        '
        Me.Tbl_SizeList.AllowUserToAddRows = False
        Me.Tbl_SizeList.AllowUserToResize = False
        Me.Tbl_SizeList.Location = New System.Drawing.Point(106, 166)
        Me.Tbl_SizeList.Name = "Tbl_SizeList"
        Me.Tbl_SizeList.Size = New System.Drawing.Size(774, 485)
        Me.Tbl_SizeList.TabIndex = 1
        Me.Tbl_SizeList.TabStop = False
        Me.Tbl_SizeList.Template = Me.Template11
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 698)
        Me.Controls.Add(Me.Btn_SizeInput)
        Me.Controls.Add(Me.Btn_SizeDelete)
        Me.Controls.Add(Me.Tbl_SizeList)
        Me.Controls.Add(Me.GroupBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.Tbl_SizeList, 0)
        Me.Controls.SetChildIndex(Me.Btn_SizeDelete, 0)
        Me.Controls.SetChildIndex(Me.Btn_SizeInput, 0)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Template11 As OBDATEC.GV.M30110.tmpSize
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Search As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tbl_SizeList As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_SizeInput As System.Windows.Forms.Button
    Friend WithEvents Btn_SizeDelete As System.Windows.Forms.Button
    Friend WithEvents Txt_SaiBunruiCd As System.Windows.Forms.TextBox
End Class
