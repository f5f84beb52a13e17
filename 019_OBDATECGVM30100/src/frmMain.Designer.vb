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

    '''<summary>
    '''Windows フォーム デザイナで必要です。
    '''</summary>
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Btn_ColorInput = New System.Windows.Forms.Button()
        Me.Btn_ColorDelete = New System.Windows.Forms.Button()
        Me.Tbl_ColorList = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Template11 = New OBDATEC.GV.M30100.tmpColor()
        Me.SuspendLayout()
        '
        'Btn_ColorInput
        '
        Me.Btn_ColorInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ColorInput.Location = New System.Drawing.Point(926, 669)
        Me.Btn_ColorInput.Name = "Btn_ColorInput"
        Me.Btn_ColorInput.Size = New System.Drawing.Size(75, 23)
        Me.Btn_ColorInput.TabIndex = 3
        Me.Btn_ColorInput.Text = "確定"
        Me.Btn_ColorInput.UseVisualStyleBackColor = True
        '
        'Btn_ColorDelete
        '
        Me.Btn_ColorDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ColorDelete.Location = New System.Drawing.Point(828, 669)
        Me.Btn_ColorDelete.Name = "Btn_ColorDelete"
        Me.Btn_ColorDelete.Size = New System.Drawing.Size(75, 23)
        Me.Btn_ColorDelete.TabIndex = 2
        Me.Btn_ColorDelete.Text = "削除"
        Me.Btn_ColorDelete.UseVisualStyleBackColor = True
        '
        'Tbl_ColorList
        '
        Me.Tbl_ColorList.AllowUserToAddRows = False
        Me.Tbl_ColorList.AllowUserToResize = False
        Me.Tbl_ColorList.Location = New System.Drawing.Point(157, 101)
        Me.Tbl_ColorList.Name = "Tbl_ColorList"
        Me.Tbl_ColorList.Size = New System.Drawing.Size(689, 542)
        Me.Tbl_ColorList.TabIndex = 0
        Me.Tbl_ColorList.Template = Me.Template11
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 698)
        Me.Controls.Add(Me.Btn_ColorInput)
        Me.Controls.Add(Me.Btn_ColorDelete)
        Me.Controls.Add(Me.Tbl_ColorList)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.Tbl_ColorList, 0)
        Me.Controls.SetChildIndex(Me.Btn_ColorDelete, 0)
        Me.Controls.SetChildIndex(Me.Btn_ColorInput, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Template11 As OBDATEC.GV.M30100.tmpColor
    Friend WithEvents Tbl_ColorList As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Btn_ColorInput As System.Windows.Forms.Button
    Friend WithEvents Btn_ColorDelete As System.Windows.Forms.Button

End Class
