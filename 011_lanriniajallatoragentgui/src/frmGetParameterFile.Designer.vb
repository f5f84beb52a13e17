<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetParameterFile
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGetParameterFile))
        Me.btnFile = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.OpenParameterFile = New System.Windows.Forms.OpenFileDialog
        Me.IsLANRINIA = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnConfirm = New System.Windows.Forms.Button
        Me.btnProxy = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lsvSaveFile = New System.Windows.Forms.ListView
        Me.clhServerName = New System.Windows.Forms.ColumnHeader
        Me.clhVersion = New System.Windows.Forms.ColumnHeader
        Me.clhServerID = New System.Windows.Forms.ColumnHeader
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnFile
        '
        Me.btnFile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFile.Location = New System.Drawing.Point(176, 244)
        Me.btnFile.Name = "btnFile"
        Me.btnFile.Size = New System.Drawing.Size(115, 23)
        Me.btnFile.TabIndex = 1
        Me.btnFile.Text = "パターンファイル取込"
        Me.btnFile.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnExit.Location = New System.Drawing.Point(12, 228)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(44, 44)
        Me.btnExit.TabIndex = 4
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'OpenParameterFile
        '
        Me.OpenParameterFile.Filter = "取引先パターンファイル(*.xml)|*.xml"
        '
        'IsLANRINIA
        '
        Me.IsLANRINIA.AutoSize = True
        Me.IsLANRINIA.BackColor = System.Drawing.Color.Transparent
        Me.IsLANRINIA.Location = New System.Drawing.Point(68, 236)
        Me.IsLANRINIA.Name = "IsLANRINIA"
        Me.IsLANRINIA.Size = New System.Drawing.Size(41, 16)
        Me.IsLANRINIA.TabIndex = 5
        Me.IsLANRINIA.Text = "LANRINIA"
        Me.IsLANRINIA.UseVisualStyleBackColor = False
        Me.IsLANRINIA.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lsvSaveFile)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(408, 204)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "取込済パターンファイル一覧"
        '
        'btnConfirm
        '
        Me.btnConfirm.Location = New System.Drawing.Point(304, 244)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(116, 23)
        Me.btnConfirm.TabIndex = 2
        Me.btnConfirm.Text = "入力内容確認"
        Me.btnConfirm.UseVisualStyleBackColor = True
        '
        'btnProxy
        '
        Me.btnProxy.Location = New System.Drawing.Point(304, 276)
        Me.btnProxy.Name = "btnProxy"
        Me.btnProxy.Size = New System.Drawing.Size(116, 23)
        Me.btnProxy.TabIndex = 3
        Me.btnProxy.TabStop = False
        Me.btnProxy.Text = "プロキシ設定"
        Me.btnProxy.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(12, 280)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(279, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "※必要がある方のみ設定して下さい　⇒"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lsvSaveFile
        '
        Me.lsvSaveFile.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clhServerID, Me.clhServerName, Me.clhVersion})
        Me.lsvSaveFile.FullRowSelect = True
        Me.lsvSaveFile.GridLines = True
        Me.lsvSaveFile.HideSelection = False
        Me.lsvSaveFile.Location = New System.Drawing.Point(16, 20)
        Me.lsvSaveFile.MultiSelect = False
        Me.lsvSaveFile.Name = "lsvSaveFile"
        Me.lsvSaveFile.ShowGroups = False
        Me.lsvSaveFile.Size = New System.Drawing.Size(380, 172)
        Me.lsvSaveFile.TabIndex = 0
        Me.lsvSaveFile.UseCompatibleStateImageBehavior = False
        Me.lsvSaveFile.View = System.Windows.Forms.View.Details
        '
        'clhServerName
        '
        Me.clhServerName.Text = "サーバ名称"
        Me.clhServerName.Width = 133
        '
        'clhVersion
        '
        Me.clhVersion.Text = "バージョン"
        Me.clhVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.clhVersion.Width = 57
        '
        'clhServerID
        '
        Me.clhServerID.Text = "サーバID"
        Me.clhServerID.Width = 170
        '
        'frmGetParameterFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnProxy)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.IsLANRINIA)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnFile)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGetParameterFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "取引先パターンファイル取込"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFile As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents OpenParameterFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents IsLANRINIA As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnConfirm As System.Windows.Forms.Button
    Friend WithEvents btnProxy As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lsvSaveFile As System.Windows.Forms.ListView
    Friend WithEvents clhServerID As System.Windows.Forms.ColumnHeader
    Friend WithEvents clhServerName As System.Windows.Forms.ColumnHeader
    Friend WithEvents clhVersion As System.Windows.Forms.ColumnHeader
End Class
