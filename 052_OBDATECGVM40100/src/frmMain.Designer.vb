Imports OBDATEC.FW

Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

#Region "定数定義"

    ''' <summary>
    ''' 該当フォームで使用する定数を定義します。
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Enum menCheckBus
        Search = 1
        Update = 2
        Close = 3
    End Enum


    ''' <summary>
    '''取込み商品マスタ_カタログの項目順
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Enum 商品マスタ_カタログ項目
        取引先型番                                  '-参考-
        取引先型番補助                              '-参考-
        取引先型番名称                              '-参考-
        グループ                                    '-参考-
        商品名称                                    '○
        商品名称半角カナ                            '○
        製造元企業ＧＬＮ                            '○
        商品管理区分                                '○
        プロパー_セール区分                         '○
        展開予定開始日                              '-参考-
        展開予定終了日                              '-参考-
        展開年度                                    '-参考-
        メーカー希望小売価格_スタイル               '○
        シーズンコード                              '○
        メーカーブランド                            '-参考-
        商品カテゴリー                              '○
        商品標準分類コード                          '○
        素材１                                      '○
        素材２                                      '○
        原産国                                      '○
        商品属性_スタイル_００                      '○
        商品属性_スタイル_０１                      '○
        商品属性_スタイル_０２                      '○
        商品属性_スタイル_０３                      '○
        商品属性_スタイル_０４                      '○
        商品属性_スタイル_０５                      '○
        商品属性_スタイル_０６                      '○
        商品属性_スタイル_０７                      '○
        商品属性_スタイル_０８                      '○
        商品属性_スタイル_０９                      '○
        商品属性_スタイル_１０                      '○
        商品属性_スタイル_１１                      '○
        商品属性_スタイル_１２                      '○
        商品属性_スタイル_１３                      '○
        商品属性_スタイル_１４                      '○
        商品属性_スタイル_１５                      '○
        商品属性_スタイル_１６                      '○
        商品属性_スタイル_１７                      '○
        商品属性_スタイル_１８                      '○
        商品属性_スタイル_１９                      '○
        税区分                                      '○
        税率                                        '○
        有効日                                      '○
        削除予定日                                  '-参考-
        発注単位入数                                '○
        発注単位数                                  '○
        最小発注単位                                '○
        納入形態                                    '○
        商品コードチェックフラグ
        商品コード_ＧＴＩＮ
        レシート商品名                              '-参考-
        レシート商品名半角カナ                      '-参考-
        商品単品名称                                '○
        商品単品名称半角カナ                        '○
        メーカーカラーコード                        '-参考-
        細分類コード
        メーカーサイズコード
        小売指示売単価                              '-参考-
        メーカー希望小売価格_ＧＴＩＮ               '○
        ＧＴＩＮ原価                                '○
        商品属性_単品_００                          '○
        商品属性_単品_０１                          '○
        商品属性_単品_０２                          '○
        商品属性_単品_０３                          '○
        商品属性_単品_０４                          '○
        商品属性_単品_０５                          '○
        商品属性_単品_０６                          '○
        商品属性_単品_０７                          '○
        商品属性_単品_０８                          '○
        商品属性_単品_０９                          '○
        商品属性_単品_１０                          '○
        商品属性_単品_１１                          '○
        商品属性_単品_１２                          '○
        商品属性_単品_１３                          '○
        商品属性_単品_１４                          '○
        商品属性_単品_１５                          '○
        商品属性_単品_１６                          '○
        商品属性_単品_１７                          '○
        商品属性_単品_１８                          '○
        商品属性_単品_１９                          '○
    End Enum


    ''' <summary>
    ''' カラーマスタ項目順
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum カラーマスタ項目

        メーカーカラーコード                        '○
        標準カラーコード                            '-参考-
        カラー名称                                  '○
        カラー名称半角カナ                          '○

    End Enum

    ''' <summary>
    ''' サイズマスタ項目順
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum サイズマスタ項目

        細分類コード
        メーカーサイズコード                        '○
        共通サイズコード                            '-参考-
        サイズ名称                                  '○
        サイズ名称半角カナ                          '○

    End Enum

    ''' <summary>
    '''ファイル取込  コードリストチェック項目順
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Enum コードリストチェック項目
        商品管理区分                                '○
        プロパー_セール区分                         '○
        シーズンコード                              '○
        商品カテゴリー                              '○
        商品標準分類コード                          '○
        素材１                                      '○
        素材２                                      '○
        原産国                                      '○
        税区分                                      '○
        納入形態                                    '○

    End Enum

#End Region

#Region "変数定義"

#End Region

#Region "税率情報取得処理"

    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    ''' <summary>
    ''' 税率情報取得処理
    ''' </summary>
    ''' <param name="CN">共通接続子</param>
    ''' <param name="NowTaxRateList">現行税率リスト</param>
    ''' <param name="NewTaxRateList">新税率リスト</param>
    ''' <param name="ApplyDate">新税率適用開始日</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' 10.07.02 ・新規作成
    ''' </history>
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub Fs_GetTaxRateInfo(ByVal CN As ADODB.Connection, ByRef NowTaxRateList As System.Collections.ArrayList _
                                , ByRef NewTaxRateList As System.Collections.ArrayList, ByRef ApplyDate As Date)

        Try
            Dim sbSQL As New System.Text.StringBuilder
            Dim strSQL As String = String.Empty                 'SQL文
            Dim rs As New ADODB.Recordset                       'レコードセット

            Dim TaxArray() As String                            '現行税率・新税率配列
            Dim dTaxRate As Decimal = Decimal.Zero              '税率
            Dim strTaxRate As String = String.Empty             '文字列税率
            Dim strApplyDate As String = String.Empty           '適用開始日

            NowTaxRateList = New System.Collections.ArrayList
            NewTaxRateList = New System.Collections.ArrayList
            ' Outputs are reset first. A missing rate row leaves an empty list, and a missing
            ' start-date row leaves ApplyDate as Nothing, which is Date.MinValue (0001/01/01), not
            ' 9999/12/31.
            ApplyDate = Nothing

            sbSQL.Append("SELECT * FROM システム設定 ")
            sbSQL.Append("WHERE  区分名称 = '税率'")
            strSQL = sbSQL.ToString()

            ' The query has no ORDER BY, so the order of rows, and with it which duplicate wins,
            ' is not fixed.
            rs.Open(strSQL, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
            Try

            ' Every row with 区分名称 '税率' is visited. Duplicate rate rows append to the same list,
            ' and among duplicate start-date rows the last one read wins.
            Do Until rs.EOF

                ' A NULL field value turns into an empty string here, so it falls into Case Else
                ' rather than throwing.
                Select Case rs.Fields("コード_値").Value.ToString()
                    Case "現行税率"
                        strTaxRate = rs.Fields("内容").Value.ToString()

                        ' A limit of -1 splits on every comma. For example, "8,10" gives 8 and 10,
                        ' and "8,,10," also gives 8 and 10 because empty pieces are skipped.
                        TaxArray = Split(strTaxRate, ",", -1, CompareMethod.Text)
                        For Each Rate As String In TaxArray
                            ' Only exactly empty pieces are skipped. A piece of only spaces
                            ' reaches Decimal.Parse, fails, and ends in the exception at the
                            ' bottom.
                            If Not Rate.Equals(String.Empty) Then
                                ' Parsed with the current culture, so the decimal separator in the
                                ' stored text must match the machine's settings.
                                dTaxRate = Decimal.Parse(Rate)
                                NowTaxRateList.Add(dTaxRate)
                            End If
                        Next

                    Case "新税率"
                        strTaxRate = rs.Fields("内容").Value.ToString()

                        TaxArray = Split(strTaxRate, ",", -1, CompareMethod.Text)
                        For Each Rate As String In TaxArray
                            If Not Rate.Equals(String.Empty) Then
                                dTaxRate = Decimal.Parse(Rate)
                                NewTaxRateList.Add(dTaxRate)
                            End If
                        Next

                    Case "新税率適用開始日"
                        strApplyDate = rs.Fields("内容").Value.ToString()
                        If strApplyDate.Equals(String.Empty) Then
                            ' An empty or NULL start date means the new rates have no start, so a
                            ' far future date is used and they never apply.
                            ApplyDate = Date.Parse("9999/12/31")
                        Else
                            ' Parsed with the current culture; an unreadable date throws and is
                            ' rewrapped below.
                            ApplyDate = Date.Parse(strApplyDate)
                        End If

                    ' Other codes in this category are read but ignored.
                    Case Else
                End Select

                ' Without this step the loop never reaches EOF.
                rs.MoveNext()
            Loop

            Finally
                rs.Close()
            End Try

        Catch ex As Exception
            ' Only the message text is passed on, not the original exception type or stack trace.
            ' The output lists may already hold part of the rates when this is thrown.
            Throw New Exception("税率情報取得処理にて例外エラー発生" & vbNewLine & ex.Message)
        End Try

    End Sub
#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally, so the base form is disposed even if the component container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.rBtn_Itemmst = New System.Windows.Forms.RadioButton
        Me.rBtn_Colormst = New System.Windows.Forms.RadioButton
        Me.rBtn_Sizemst = New System.Windows.Forms.RadioButton
        Me.RmstGroup = New System.Windows.Forms.GroupBox
        Me.Lbl_ReferenceFile = New System.Windows.Forms.Label
        Me.Lbl_Rmst = New System.Windows.Forms.Label
        Me.Btn_Taking = New System.Windows.Forms.Button
        Me.Btn_Reference = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lbx_ErrBox = New System.Windows.Forms.ListBox
        Me.Lbl_Input_Value = New System.Windows.Forms.Label
        Me.Lbl_ErrCount_Value = New System.Windows.Forms.Label
        Me.Lbl_OkCount_Value = New System.Windows.Forms.Label
        Me.Lbl_Input = New System.Windows.Forms.Label
        Me.Lbl_ErrCount = New System.Windows.Forms.Label
        Me.Lbl_OkCount = New System.Windows.Forms.Label
        Me.RmstGroup.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.TabIndex = 8
        '
        'rBtn_Itemmst
        '
        Me.rBtn_Itemmst.AutoSize = True
        Me.rBtn_Itemmst.Location = New System.Drawing.Point(28, 36)
        Me.rBtn_Itemmst.Name = "rBtn_Itemmst"
        Me.rBtn_Itemmst.Size = New System.Drawing.Size(73, 16)
        Me.rBtn_Itemmst.TabIndex = 1
        Me.rBtn_Itemmst.TabStop = True
        Me.rBtn_Itemmst.Text = "商品マスタ"
        Me.rBtn_Itemmst.UseVisualStyleBackColor = True
        '
        'rBtn_Colormst
        '
        Me.rBtn_Colormst.AutoSize = True
        Me.rBtn_Colormst.Location = New System.Drawing.Point(118, 36)
        Me.rBtn_Colormst.Name = "rBtn_Colormst"
        Me.rBtn_Colormst.Size = New System.Drawing.Size(76, 16)
        Me.rBtn_Colormst.TabIndex = 2
        Me.rBtn_Colormst.TabStop = True
        Me.rBtn_Colormst.Text = "カラーマスタ"
        Me.rBtn_Colormst.UseVisualStyleBackColor = True
        '
        'rBtn_Sizemst
        '
        Me.rBtn_Sizemst.AutoSize = True
        Me.rBtn_Sizemst.Location = New System.Drawing.Point(212, 36)
        Me.rBtn_Sizemst.Name = "rBtn_Sizemst"
        Me.rBtn_Sizemst.Size = New System.Drawing.Size(78, 16)
        Me.rBtn_Sizemst.TabIndex = 3
        Me.rBtn_Sizemst.TabStop = True
        Me.rBtn_Sizemst.Text = "サイズマスタ"
        Me.rBtn_Sizemst.UseVisualStyleBackColor = True
        '
        'RmstGroup
        '
        Me.RmstGroup.BackColor = System.Drawing.Color.Transparent
        Me.RmstGroup.Controls.Add(Me.Lbl_ReferenceFile)
        Me.RmstGroup.Controls.Add(Me.rBtn_Sizemst)
        Me.RmstGroup.Controls.Add(Me.Lbl_Rmst)
        Me.RmstGroup.Controls.Add(Me.rBtn_Colormst)
        Me.RmstGroup.Controls.Add(Me.rBtn_Itemmst)
        Me.RmstGroup.Controls.Add(Me.Btn_Taking)
        Me.RmstGroup.Controls.Add(Me.Btn_Reference)
        Me.RmstGroup.Location = New System.Drawing.Point(90, 133)
        Me.RmstGroup.Name = "RmstGroup"
        Me.RmstGroup.Size = New System.Drawing.Size(823, 130)
        Me.RmstGroup.TabIndex = 0
        Me.RmstGroup.TabStop = False
        Me.RmstGroup.Text = "■マスタ取込"
        '
        'Lbl_ReferenceFile
        '
        Me.Lbl_ReferenceFile.BackColor = System.Drawing.Color.White
        Me.Lbl_ReferenceFile.Location = New System.Drawing.Point(26, 66)
        Me.Lbl_ReferenceFile.Name = "Lbl_ReferenceFile"
        Me.Lbl_ReferenceFile.Size = New System.Drawing.Size(621, 23)
        Me.Lbl_ReferenceFile.TabIndex = 160
        Me.Lbl_ReferenceFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Rmst
        '
        Me.Lbl_Rmst.AutoSize = True
        Me.Lbl_Rmst.Location = New System.Drawing.Point(26, 101)
        Me.Lbl_Rmst.Name = "Lbl_Rmst"
        Me.Lbl_Rmst.Size = New System.Drawing.Size(261, 12)
        Me.Lbl_Rmst.TabIndex = 3
        Me.Lbl_Rmst.Text = "※参照ボタンを押下して対象ファイルを指定してください"
        '
        'Btn_Taking
        '
        Me.Btn_Taking.Location = New System.Drawing.Point(742, 66)
        Me.Btn_Taking.Name = "Btn_Taking"
        Me.Btn_Taking.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Taking.TabIndex = 5
        Me.Btn_Taking.Text = "取込"
        Me.Btn_Taking.UseVisualStyleBackColor = True
        '
        'Btn_Reference
        '
        Me.Btn_Reference.Location = New System.Drawing.Point(661, 66)
        Me.Btn_Reference.Name = "Btn_Reference"
        Me.Btn_Reference.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Reference.TabIndex = 4
        Me.Btn_Reference.Text = "参照"
        Me.Btn_Reference.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Lbx_ErrBox)
        Me.GroupBox3.Controls.Add(Me.Lbl_Input_Value)
        Me.GroupBox3.Controls.Add(Me.Lbl_ErrCount_Value)
        Me.GroupBox3.Controls.Add(Me.Lbl_OkCount_Value)
        Me.GroupBox3.Controls.Add(Me.Lbl_Input)
        Me.GroupBox3.Controls.Add(Me.Lbl_ErrCount)
        Me.GroupBox3.Controls.Add(Me.Lbl_OkCount)
        Me.GroupBox3.Location = New System.Drawing.Point(90, 291)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(823, 290)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "■取込状況"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 12)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "■エラー内容"
        '
        'Lbx_ErrBox
        '
        Me.Lbx_ErrBox.FormattingEnabled = True
        Me.Lbx_ErrBox.ItemHeight = 12
        Me.Lbx_ErrBox.Location = New System.Drawing.Point(22, 63)
        Me.Lbx_ErrBox.Name = "Lbx_ErrBox"
        Me.Lbx_ErrBox.Size = New System.Drawing.Size(772, 184)
        Me.Lbx_ErrBox.TabIndex = 7
        '
        'Lbl_Input_Value
        '
        Me.Lbl_Input_Value.AutoSize = True
        Me.Lbl_Input_Value.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Input_Value.Location = New System.Drawing.Point(492, 25)
        Me.Lbl_Input_Value.Name = "Lbl_Input_Value"
        Me.Lbl_Input_Value.Size = New System.Drawing.Size(38, 12)
        Me.Lbl_Input_Value.TabIndex = 5
        Me.Lbl_Input_Value.Text = "Label9"
        '
        'Lbl_ErrCount_Value
        '
        Me.Lbl_ErrCount_Value.AutoSize = True
        Me.Lbl_ErrCount_Value.ForeColor = System.Drawing.Color.Red
        Me.Lbl_ErrCount_Value.Location = New System.Drawing.Point(320, 25)
        Me.Lbl_ErrCount_Value.Name = "Lbl_ErrCount_Value"
        Me.Lbl_ErrCount_Value.Size = New System.Drawing.Size(38, 12)
        Me.Lbl_ErrCount_Value.TabIndex = 4
        Me.Lbl_ErrCount_Value.Text = "Label8"
        '
        'Lbl_OkCount_Value
        '
        Me.Lbl_OkCount_Value.AutoSize = True
        Me.Lbl_OkCount_Value.Location = New System.Drawing.Point(142, 25)
        Me.Lbl_OkCount_Value.Name = "Lbl_OkCount_Value"
        Me.Lbl_OkCount_Value.Size = New System.Drawing.Size(38, 12)
        Me.Lbl_OkCount_Value.TabIndex = 3
        Me.Lbl_OkCount_Value.Text = "Label7"
        '
        'Lbl_Input
        '
        Me.Lbl_Input.AutoSize = True
        Me.Lbl_Input.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Input.Location = New System.Drawing.Point(408, 25)
        Me.Lbl_Input.Name = "Lbl_Input"
        Me.Lbl_Input.Size = New System.Drawing.Size(75, 12)
        Me.Lbl_Input.TabIndex = 2
        Me.Lbl_Input.Text = "■取込成功 ："
        '
        'Lbl_ErrCount
        '
        Me.Lbl_ErrCount.AutoSize = True
        Me.Lbl_ErrCount.ForeColor = System.Drawing.Color.Red
        Me.Lbl_ErrCount.Location = New System.Drawing.Point(229, 25)
        Me.Lbl_ErrCount.Name = "Lbl_ErrCount"
        Me.Lbl_ErrCount.Size = New System.Drawing.Size(85, 12)
        Me.Lbl_ErrCount.TabIndex = 1
        Me.Lbl_ErrCount.Text = "■チェックエラー ："
        '
        'Lbl_OkCount
        '
        Me.Lbl_OkCount.AutoSize = True
        Me.Lbl_OkCount.Location = New System.Drawing.Point(63, 25)
        Me.Lbl_OkCount.Name = "Lbl_OkCount"
        Me.Lbl_OkCount.Size = New System.Drawing.Size(73, 12)
        Me.Lbl_OkCount.TabIndex = 0
        Me.Lbl_OkCount.Text = "■チェックOK ："
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 705)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.RmstGroup)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.RmstGroup, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.RmstGroup.ResumeLayout(False)
        Me.RmstGroup.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
