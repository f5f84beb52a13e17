<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits OBDATEC.FW.frmBase.frmDialogBase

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
	Me.Ofd_パターンファイル指定 = New System.Windows.Forms.OpenFileDialog()
	Me.Gpb_取込済パターンファイル一覧 = New System.Windows.Forms.GroupBox()
	Me.Mrs_パターンファイル一覧 = New GrapeCity.Win.MultiRow.GcMultiRow()
	Me.Tmp_PtnFile1 = New OBDATEC.GV.S80110.Tmp_PtnFile()
	Me.Btn_取込 = New System.Windows.Forms.Button()
	Me.Gpb_取込済パターンファイル一覧.SuspendLayout()
	Me.SuspendLayout()
	'
	'Btn_Close
	'
	Me.Btn_Close.Location = New System.Drawing.Point(12, 238)
	'
	'Ofd_パターンファイル指定
	'
	Me.Ofd_パターンファイル指定.Filter = "パターンファイル(*.ptn)|*.ptn"
	Me.Ofd_パターンファイル指定.Title = "パターンファイルを選択してください"
	'
	'Gpb_取込済パターンファイル一覧
	'
	Me.Gpb_取込済パターンファイル一覧.BackColor = System.Drawing.Color.Transparent
	Me.Gpb_取込済パターンファイル一覧.Controls.Add(Me.Mrs_パターンファイル一覧)
	Me.Gpb_取込済パターンファイル一覧.Location = New System.Drawing.Point(12, 12)
	Me.Gpb_取込済パターンファイル一覧.Name = "Gpb_取込済パターンファイル一覧"
	Me.Gpb_取込済パターンファイル一覧.Size = New System.Drawing.Size(406, 211)
	Me.Gpb_取込済パターンファイル一覧.TabIndex = 101
	Me.Gpb_取込済パターンファイル一覧.TabStop = False
	Me.Gpb_取込済パターンファイル一覧.Text = "取込済パターンファイル一覧"
	'
	'Mrs_パターンファイル一覧
	'
	Me.Mrs_パターンファイル一覧.AllowClipboard = False
	Me.Mrs_パターンファイル一覧.AllowUserToAddRows = False
	Me.Mrs_パターンファイル一覧.AllowUserToDeleteRows = False
	Me.Mrs_パターンファイル一覧.AllowUserToResize = False
	Me.Mrs_パターンファイル一覧.AllowUserToZoom = False
	Me.Mrs_パターンファイル一覧.Location = New System.Drawing.Point(12, 18)
	Me.Mrs_パターンファイル一覧.Name = "Mrs_パターンファイル一覧"
	Me.Mrs_パターンファイル一覧.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
	Me.Mrs_パターンファイル一覧.Size = New System.Drawing.Size(380, 181)
	Me.Mrs_パターンファイル一覧.TabIndex = 0
	Me.Mrs_パターンファイル一覧.Template = Me.Tmp_PtnFile1
	Me.Mrs_パターンファイル一覧.Text = "GcMultiRow1"
	Me.Mrs_パターンファイル一覧.ViewMode = GrapeCity.Win.MultiRow.ViewMode.ListBox
	'
	'Btn_取込
	'
	Me.Btn_取込.Location = New System.Drawing.Point(302, 245)
	Me.Btn_取込.Name = "Btn_取込"
	Me.Btn_取込.Size = New System.Drawing.Size(116, 23)
	Me.Btn_取込.TabIndex = 102
	Me.Btn_取込.Text = "パターンファイル取込"
	Me.Btn_取込.UseVisualStyleBackColor = True
	'
	'frmMain
	'
	Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
	Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
	Me.ClientSize = New System.Drawing.Size(432, 280)
	Me.ControlBox = False
	Me.Controls.Add(Me.Btn_取込)
	Me.Controls.Add(Me.Gpb_取込済パターンファイル一覧)
	Me.Name = "frmMain"
	Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
	Me.Text = "パターンファイル取込（アプリケーション）"
	Me.Controls.SetChildIndex(Me.Btn_Close, 0)
	Me.Controls.SetChildIndex(Me.Gpb_取込済パターンファイル一覧, 0)
	Me.Controls.SetChildIndex(Me.Btn_取込, 0)
	Me.Gpb_取込済パターンファイル一覧.ResumeLayout(False)
	Me.ResumeLayout(False)

End Sub
	Friend WithEvents Gpb_取込済パターンファイル一覧 As System.Windows.Forms.GroupBox
    Friend WithEvents Mrs_パターンファイル一覧 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_取込 As System.Windows.Forms.Button
    Friend WithEvents Tmp_PtnFile1 As OBDATEC.GV.S80110.Tmp_PtnFile
    Public WithEvents Ofd_パターンファイル指定 As System.Windows.Forms.OpenFileDialog
End Class
