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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Mrs_ShiireMeisaiHeader2 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpShiireMeisaiHeader21 = New OBDATEC.GV.I10110.tmpShiireMeisaiHeader2()
        Me.Mrs_ShiireMeisaiHeader1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpShiireMeisaiHeader11 = New OBDATEC.GV.I10110.tmpShiireMeisaiHeader1()
        Me.Mrs_ShiireMeisai = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpShiireInfoMeisai1 = New OBDATEC.GV.I10110.tmpShiireInfoMeisai()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(582, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 23)
        Me.Label2.TabIndex = 131
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mrs_ShiireMeisaiHeader2
        '
        Me.Mrs_ShiireMeisaiHeader2.AllowUserToDeleteRows = False
        Me.Mrs_ShiireMeisaiHeader2.AllowUserToResize = False
        Me.Mrs_ShiireMeisaiHeader2.AllowUserToZoom = False
        Me.Mrs_ShiireMeisaiHeader2.Location = New System.Drawing.Point(111, 146)
        Me.Mrs_ShiireMeisaiHeader2.Name = "Mrs_ShiireMeisaiHeader2"
        Me.Mrs_ShiireMeisaiHeader2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Mrs_ShiireMeisaiHeader2.Size = New System.Drawing.Size(773, 45)
        Me.Mrs_ShiireMeisaiHeader2.TabIndex = 132
        Me.Mrs_ShiireMeisaiHeader2.TabStop = False
        Me.Mrs_ShiireMeisaiHeader2.Template = Me.TmpShiireMeisaiHeader21
        Me.Mrs_ShiireMeisaiHeader2.Text = "GcMultiRow3"
        '
        'Mrs_ShiireMeisaiHeader1
        '
        Me.Mrs_ShiireMeisaiHeader1.AllowUserToDeleteRows = False
        Me.Mrs_ShiireMeisaiHeader1.AllowUserToResize = False
        Me.Mrs_ShiireMeisaiHeader1.AllowUserToZoom = False
        Me.Mrs_ShiireMeisaiHeader1.Location = New System.Drawing.Point(582, 68)
        Me.Mrs_ShiireMeisaiHeader1.Name = "Mrs_ShiireMeisaiHeader1"
        Me.Mrs_ShiireMeisaiHeader1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Mrs_ShiireMeisaiHeader1.Size = New System.Drawing.Size(407, 66)
        Me.Mrs_ShiireMeisaiHeader1.TabIndex = 129
        Me.Mrs_ShiireMeisaiHeader1.TabStop = False
        Me.Mrs_ShiireMeisaiHeader1.Template = Me.TmpShiireMeisaiHeader11
        Me.Mrs_ShiireMeisaiHeader1.Text = "GcMultiRow2"
        '
        'Mrs_ShiireMeisai
        '
        Me.Mrs_ShiireMeisai.AllowUserToAddRows = False
        Me.Mrs_ShiireMeisai.AllowUserToDeleteRows = False
        Me.Mrs_ShiireMeisai.AllowUserToResize = False
        Me.Mrs_ShiireMeisai.AllowUserToZoom = False
        Me.Mrs_ShiireMeisai.Location = New System.Drawing.Point(111, 212)
        Me.Mrs_ShiireMeisai.Name = "Mrs_ShiireMeisai"
        Me.Mrs_ShiireMeisai.Size = New System.Drawing.Size(795, 428)
        Me.Mrs_ShiireMeisai.TabIndex = 112
        Me.Mrs_ShiireMeisai.TabStop = False
        Me.Mrs_ShiireMeisai.Template = Me.TmpShiireInfoMeisai1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(98, 669)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(372, 24)
        Me.Label1.TabIndex = 172
        Me.Label1.Text = "【返品１】返品（買取商品では商品の移動を伴う、消化商品では商品の消費者からの返品に伴う）"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(98, 653)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(371, 11)
        Me.Label3.TabIndex = 171
        Me.Label3.Text = "【仕入１】仕入（買取の場合は商品の納品を伴う、消化の場合は商品の販売に伴う）"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(746, 669)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 11)
        Me.Label11.TabIndex = 170
        Me.Label11.Text = "【マイナス調整額】対取引先に請求が発生"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(746, 653)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(189, 11)
        Me.Label10.TabIndex = 169
        Me.Label10.Text = "【プラス調整額】対取引先に支払いが発生"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(488, 669)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(237, 11)
        Me.Label9.TabIndex = 168
        Me.Label9.Text = "【返品２】マークダウン時の商品の移動を伴わない返品"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(488, 653)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(237, 11)
        Me.Label8.TabIndex = 167
        Me.Label8.Text = "【仕入２】マークダウン時の商品の移動を伴わない仕入"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 698)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Mrs_ShiireMeisaiHeader2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Mrs_ShiireMeisaiHeader1)
        Me.Controls.Add(Me.Mrs_ShiireMeisai)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Mrs_ShiireMeisai, 0)
        Me.Controls.SetChildIndex(Me.Mrs_ShiireMeisaiHeader1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Mrs_ShiireMeisaiHeader2, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TmpShiireInfoMeisai1 As OBDATEC.GV.I10110.tmpShiireInfoMeisai
    Friend WithEvents Mrs_ShiireMeisaiHeader1 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Mrs_ShiireMeisai As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Mrs_ShiireMeisaiHeader2 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents TmpShiireMeisaiHeader21 As OBDATEC.GV.I10110.tmpShiireMeisaiHeader2
    Friend WithEvents TmpShiireMeisaiHeader11 As OBDATEC.GV.I10110.tmpShiireMeisaiHeader1
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
