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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tbl_Header1 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpHeader11 = New OBDATEC.GV.B20110.tmpHeader1()
        Me.Tbl_Header2 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.TmpHeader21 = New OBDATEC.GV.B20110.tmpHeader2()
        Me.Tbl_Meisai = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Lbl_TotalTitle = New System.Windows.Forms.Label()
        Me.Lbl_TotalSuryo = New System.Windows.Forms.Label()
        Me.Lbl_TotalGenka = New System.Windows.Forms.Label()
        Me.Lbl_TotalBaika = New System.Windows.Forms.Label()
        Me.Btn_Update = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Tbl_Header1
        '
        Me.Tbl_Header1.AllowUserToAddRows = False
        Me.Tbl_Header1.AllowUserToDeleteRows = False
        Me.Tbl_Header1.Location = New System.Drawing.Point(12, 12)
        Me.Tbl_Header1.Name = "Tbl_Header1"
        Me.Tbl_Header1.Size = New System.Drawing.Size(980, 60)
        Me.Tbl_Header1.TabIndex = 0
        Me.Tbl_Header1.Template = Me.TmpHeader11
        '
        'Tbl_Header2
        '
        Me.Tbl_Header2.AllowUserToAddRows = False
        Me.Tbl_Header2.AllowUserToDeleteRows = False
        Me.Tbl_Header2.Location = New System.Drawing.Point(12, 78)
        Me.Tbl_Header2.Name = "Tbl_Header2"
        Me.Tbl_Header2.Size = New System.Drawing.Size(980, 90)
        Me.Tbl_Header2.TabIndex = 1
        Me.Tbl_Header2.Template = Me.TmpHeader21
        '
        'Tbl_Meisai
        '
        Me.Tbl_Meisai.AllowUserToAddRows = False
        Me.Tbl_Meisai.AllowUserToDeleteRows = False
        Me.Tbl_Meisai.Location = New System.Drawing.Point(12, 174)
        Me.Tbl_Meisai.Name = "Tbl_Meisai"
        Me.Tbl_Meisai.Size = New System.Drawing.Size(980, 400)
        Me.Tbl_Meisai.TabIndex = 2
        '
        'Lbl_TotalTitle
        '
        Me.Lbl_TotalTitle.Location = New System.Drawing.Point(12, 584)
        Me.Lbl_TotalTitle.Name = "Lbl_TotalTitle"
        Me.Lbl_TotalTitle.Size = New System.Drawing.Size(60, 20)
        Me.Lbl_TotalTitle.Text = "合計"
        '
        'Lbl_TotalSuryo
        '
        Me.Lbl_TotalSuryo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_TotalSuryo.Location = New System.Drawing.Point(80, 584)
        Me.Lbl_TotalSuryo.Name = "Lbl_TotalSuryo"
        Me.Lbl_TotalSuryo.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_TotalSuryo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_TotalGenka
        '
        Me.Lbl_TotalGenka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_TotalGenka.Location = New System.Drawing.Point(240, 584)
        Me.Lbl_TotalGenka.Name = "Lbl_TotalGenka"
        Me.Lbl_TotalGenka.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_TotalGenka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_TotalBaika
        '
        Me.Lbl_TotalBaika.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_TotalBaika.Location = New System.Drawing.Point(400, 584)
        Me.Lbl_TotalBaika.Name = "Lbl_TotalBaika"
        Me.Lbl_TotalBaika.Size = New System.Drawing.Size(150, 20)
        Me.Lbl_TotalBaika.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Update
        '
        Me.Btn_Update.Location = New System.Drawing.Point(796, 614)
        Me.Btn_Update.Name = "Btn_Update"
        Me.Btn_Update.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Update.TabIndex = 3
        Me.Btn_Update.Text = "登録"
        Me.Btn_Update.UseVisualStyleBackColor = True
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(902, 614)
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 656)
        Me.Controls.Add(Me.Tbl_Header1)
        Me.Controls.Add(Me.Tbl_Header2)
        Me.Controls.Add(Me.Tbl_Meisai)
        Me.Controls.Add(Me.Lbl_TotalTitle)
        Me.Controls.Add(Me.Lbl_TotalSuryo)
        Me.Controls.Add(Me.Lbl_TotalGenka)
        Me.Controls.Add(Me.Lbl_TotalBaika)
        Me.Controls.Add(Me.Btn_Update)
        Me.Name = "frmMain"
        Me.Text = "伝票明細"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tbl_Header1 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents TmpHeader11 As OBDATEC.GV.B20110.tmpHeader1
    Friend WithEvents Tbl_Header2 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents TmpHeader21 As OBDATEC.GV.B20110.tmpHeader2
    Friend WithEvents Tbl_Meisai As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Lbl_TotalTitle As System.Windows.Forms.Label
    Friend WithEvents Lbl_TotalSuryo As System.Windows.Forms.Label
    Friend WithEvents Lbl_TotalGenka As System.Windows.Forms.Label
    Friend WithEvents Lbl_TotalBaika As System.Windows.Forms.Label
    Friend WithEvents Btn_Update As System.Windows.Forms.Button
End Class
