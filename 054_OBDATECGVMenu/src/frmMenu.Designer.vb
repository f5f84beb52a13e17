<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Pnl_Groups = New System.Windows.Forms.TableLayoutPanel()
        Me.Grp_B = New System.Windows.Forms.GroupBox()
        Me.Flp_B = New System.Windows.Forms.FlowLayoutPanel()
        Me.Grp_C = New System.Windows.Forms.GroupBox()
        Me.Flp_C = New System.Windows.Forms.FlowLayoutPanel()
        Me.Grp_I = New System.Windows.Forms.GroupBox()
        Me.Flp_I = New System.Windows.Forms.FlowLayoutPanel()
        Me.Grp_M = New System.Windows.Forms.GroupBox()
        Me.Flp_M = New System.Windows.Forms.FlowLayoutPanel()
        Me.Grp_S = New System.Windows.Forms.GroupBox()
        Me.Flp_S = New System.Windows.Forms.FlowLayoutPanel()
        Me.Pnl_Groups.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_Groups
        '
        Me.Pnl_Groups.ColumnCount = 5
        For i As Integer = 0 To 4
            Me.Pnl_Groups.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Next
        Me.Pnl_Groups.Controls.Add(Me.Grp_B, 0, 0)
        Me.Pnl_Groups.Controls.Add(Me.Grp_C, 1, 0)
        Me.Pnl_Groups.Controls.Add(Me.Grp_I, 2, 0)
        Me.Pnl_Groups.Controls.Add(Me.Grp_M, 3, 0)
        Me.Pnl_Groups.Controls.Add(Me.Grp_S, 4, 0)
        Me.Pnl_Groups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_Groups.Name = "Pnl_Groups"
        Me.Pnl_Groups.RowCount = 1
        Me.Pnl_Groups.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'Grp_B .. Grp_S
        '
        InitGroup(Me.Grp_B, Me.Flp_B, "Grp_B", "伝票")
        InitGroup(Me.Grp_C, Me.Flp_C, "Grp_C", "選択")
        InitGroup(Me.Grp_I, Me.Flp_I, "Grp_I", "照会")
        InitGroup(Me.Grp_M, Me.Flp_M, "Grp_M", "マスタ")
        InitGroup(Me.Grp_S, Me.Flp_S, "Grp_S", "システム・送受信")
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1240, 620)
        Me.Controls.Add(Me.Pnl_Groups)
        Me.Font = New System.Drawing.Font("IPAGothic", 9.0!)
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "メニュー"
        Me.Pnl_Groups.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private Sub InitGroup(ByVal poGroup As System.Windows.Forms.GroupBox, ByVal poFlow As System.Windows.Forms.FlowLayoutPanel, ByVal psName As String, ByVal psText As String)
        poFlow.Dock = System.Windows.Forms.DockStyle.Fill
        poFlow.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        poFlow.AutoScroll = True
        poFlow.WrapContents = False
        poGroup.Controls.Add(poFlow)
        poGroup.Dock = System.Windows.Forms.DockStyle.Fill
        poGroup.Name = psName
        poGroup.Text = psText
    End Sub

    Friend WithEvents Pnl_Groups As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Grp_B As System.Windows.Forms.GroupBox
    Friend WithEvents Flp_B As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Grp_C As System.Windows.Forms.GroupBox
    Friend WithEvents Flp_C As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Grp_I As System.Windows.Forms.GroupBox
    Friend WithEvents Flp_I As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Grp_M As System.Windows.Forms.GroupBox
    Friend WithEvents Flp_M As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Grp_S As System.Windows.Forms.GroupBox
    Friend WithEvents Flp_S As System.Windows.Forms.FlowLayoutPanel
End Class
