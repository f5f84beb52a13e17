Namespace dsDaoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 商品選択TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "商品選択"
            tableMapping.ColumnMappings.Add("取引先型番", "取引先型番")
            tableMapping.ColumnMappings.Add("商品コード_ＧＴＩＮ", "商品コード_ＧＴＩＮ")
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店店舗ＧＬＮ", "百貨店店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("MX_有効日", "MX_有効日")
            tableMapping.ColumnMappings.Add("百貨店商品コード", "百貨店商品コード")
            tableMapping.ColumnMappings.Add("百貨店補助コード", "百貨店補助コード")
            tableMapping.ColumnMappings.Add("取引条件コード", "取引条件コード")
            tableMapping.ColumnMappings.Add("仕入区分", "仕入区分")
            tableMapping.ColumnMappings.Add("メーカーカラーコード", "メーカーカラーコード")
            tableMapping.ColumnMappings.Add("メーカーサイズコード", "メーカーサイズコード")
            tableMapping.ColumnMappings.Add("取引先型番補助", "取引先型番補助")
            tableMapping.ColumnMappings.Add("原単価", "原単価")
            tableMapping.ColumnMappings.Add("売単価", "売単価")
            tableMapping.ColumnMappings.Add("原価入力区分", "原価入力区分")
            tableMapping.ColumnMappings.Add("原価率", "原価率")
            tableMapping.ColumnMappings.Add("型番コード", "型番コード")
            tableMapping.ColumnMappings.Add("標準カラーコード", "標準カラーコード")
            tableMapping.ColumnMappings.Add("カラー名称", "カラー名称")
            tableMapping.ColumnMappings.Add("カラー名称半角カナ", "カラー名称半角カナ")
            tableMapping.ColumnMappings.Add("共通サイズコード", "共通サイズコード")
            tableMapping.ColumnMappings.Add("サイズ名称", "サイズ名称")
            tableMapping.ColumnMappings.Add("サイズ名称半角カナ", "サイズ名称半角カナ")
            tableMapping.ColumnMappings.Add("カラー_サイズ", "カラー_サイズ")
            tableMapping.ColumnMappings.Add("発注単位数", "発注単位数")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("納入形態", "納入形態")
            tableMapping.ColumnMappings.Add("原価算出区分", "原価算出区分")
            tableMapping.ColumnMappings.Add("商品名称", "商品名称")
            tableMapping.ColumnMappings.Add("商品名称半角カナ", "商品名称半角カナ")
            tableMapping.ColumnMappings.Add("発注単位入数", "発注単位入数")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          MX_MHJ.取引先型番, MTJ.取引先型番補助, MTJ.発注単位入数, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MTJ.発注単位数, MTJ.税区分, MTJ.納入形態, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.取引先型番 & MTJ.取引先型番補助 AS 型番コード, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.[商品コード_ＧＴＩＮ], MX_MHJ.百貨店企業ＧＬＮ, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.百貨店店舗ＧＬＮ, MX_MHJ.品別番号, MX_MHJ.MX_有効日, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MHJ2.百貨店商品コード, MHJ2.百貨店補助コード, MHJ2.取引条件コード, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MHJ2.仕入区分, MHJ2.原価率, MJ.レシート商品名 AS 商品名称, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MJ.レシート商品名半角カナ AS 商品名称半角カナ, MJ.標準カラーコード, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MJ.メーカーカラーコード, MJ.カラー名称, MJ.カラー名称半角カナ, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MJ.共通サイズコード, MJ.メーカーサイズコード, MJ.サイズ名称, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MJ.サイズ名称半角カナ, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MJ.メーカーカラーコード & '/' & MJ.メーカーサイズコード AS カラー_サイズ," & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                       MHJ2.店別原単価税抜 AS 原単価, MJ.小売指示売単価税抜 AS 売単価, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MTRJK.原価算出区分, MTRJK.原価入力区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (((((SELECT          取引先型番, [商品コード_ＧＴＩＮ], 百貨店企業ＧＬＮ, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   百貨店店舗ＧＬＮ, 品別番号, MAX(有効日) " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   AS MX_有効日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             [商品マスタ_プロファイル]" & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                             GROUP BY     取引先型番, [商品コード_ＧＴＩＮ], 百貨店企業ＧＬＮ, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   百貨店店舗ＧＬＮ, 品別番号) MX_MHJ LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          取引先型番, [商品コード_ＧＴＩＮ], 百貨店企業ＧＬＮ, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    百貨店店舗ＧＬＮ, 品別番号, 有効日, 百貨店商品コード, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    百貨店補助コード, 取引条件コード, 仕入区分, 原価率, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    店別原単価税抜, 店別原単価税込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             [商品マスタ_プロファイル] [商品マスタ_プロファイル_1]) " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MHJ2 ON MX_MHJ.取引先型番 = MHJ2.取引先型番 AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.[商品コード_ＧＴＩＮ] = MHJ2.[商品コード_ＧＴＩＮ] AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.百貨店企業ＧＬＮ = MHJ2.百貨店企業ＧＬＮ AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.百貨店店舗ＧＬＮ = MHJ2.百貨店店舗ＧＬＮ AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.品別番号 = MHJ2.品別番号 AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.MX_有効日 = MHJ2.有効日) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          取引先型番, [商品コード_ＧＴＩＮ], レシート商品名, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    レシート商品名半角カナ, 標準カラーコード, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    メーカーカラーコード, カラー名称, カラー名称半角カナ, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    共通サイズコード, メーカーサイズコード, サイズ名称, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    サイズ名称半角カナ, 小売指示売単価税抜, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    小売指示売単価税込" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             [商品マスタ_カタログ_単品]" & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                             WHERE            (1 = 1) AND (取引先型番 = '"" & psKata & ""') AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ([商品コード_ＧＴＩＮ] BETWEEN '"" & psJanFrom & ""' AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    '"" & psJanTo & ""')) MJ ON " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.取引先型番 = MJ.取引先型番 AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.[商品コード_ＧＴＩＮ] = MJ.[商品コード_ＧＴＩＮ]) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          取引先型番, 取引先型番補助, 商品名称, 商品名称半角カナ, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    税区分, 発注単位数, 発注単位入数, 納入形態, グループ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             [商品マスタ_カタログ_型番]) MTJ ON " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MX_MHJ.取引先型番 = MTJ.取引先型番) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    原価算出区分, 原価入力区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             取引条件マスタ) MTRJK ON " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MHJ2.百貨店企業ＧＬＮ = MTRJK.百貨店企業ＧＬＮ AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MHJ2.百貨店店舗ＧＬＮ = MTRJK.百貨店店舗ＧＬＮ AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MHJ2.品別番号 = MTRJK.品別番号 AND " & Global.Microsoft.VisualBasic.ChrW(13) _
                        & Global.Microsoft.VisualBasic.ChrW(10) & "                      MHJ2.取引条件コード = MTRJK.取引条件)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.商品選択DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        '''<summary>
        '''【ACCESS用】検索
        '''</summary>
        Public Overloads Function Fill(ByVal poTbl As dsDao.商品選択DataTable, ByVal psKata As String, ByVal psJanFrom As String, ByVal psJanTo As String, ByVal psMkColorCd As String, ByVal psMkSizeCd As String, ByVal psSaibunruiCd As String, ByVal psNounyuuKiboubi As String, ByVal psDeptGln As String, ByVal pdtSQLArg As dsDao.SQLArgumentDataTable, ByVal psSirKbn As String, ByVal psZeiKbn As String, ByVal psZeiritu As String) As Integer
            ' ---------------------------------------------
            ' Create WHERE for tenpo and hinbetsu for SQL
            ' ---------------------------------------------
            Dim sbWhere As New System.Text.StringBuilder
            Dim sWhere As String = String.Empty
            Dim bFirstFlag As Boolean = False

            sbWhere.Append(" AND (")
            For Each row As dsDao.SQLArgumentRow In pdtSQLArg
                If bFirstFlag Then
                    sbWhere.Append(" OR ")
                End If
                sbWhere.Append("     ( ")
                sbWhere.Append("      百貨店店舗ＧＬＮ = '" & EscapeSql(row.百貨店店舗ＧＬＮ) & "'")
                sbWhere.Append("      AND 品別番号 = '" & EscapeSql(row.品番コード) & "'")
                sbWhere.Append("     ) ")
                bFirstFlag = True
            Next
            If Not bFirstFlag Then
                sbWhere.Append(" 1 = 0 ")
            End If
            sbWhere.Append(" ) ")

            ' ---------------------------------------------
            ' Get the result of SQL
            ' ---------------------------------------------
            sWhere = GetSQL(sbWhere.ToString, psKata, psJanFrom, psJanTo, psMkColorCd, psMkSizeCd, psSaibunruiCd, psNounyuuKiboubi, psDeptGln, psSirKbn, psZeiKbn, psZeiritu)

            ' ---------------------------------------------
            ' Get the result for view
            ' ---------------------------------------------
            Me.Adapter.SelectCommand = MyBase.GetCommand()
            Me.Adapter.SelectCommand.CommandText = sWhere
            Me.Adapter.SelectCommand.Connection = Me.Connection

            If (Me.ClearBeforeFill = True) Then
                poTbl.Clear()
            End If

            Dim iRecCnt As Integer = Me.Adapter.Fill(poTbl)

            Return iRecCnt
        End Function

        Public Overloads Function Fill(ByVal poTbl As dsDao.商品選択DataTable, ByVal psKata As String, ByVal psJanFrom As String, ByVal psJanTo As String, ByVal psMkColorCd As String, ByVal psMkSizeCd As String, ByVal psSaibunruiCd As String, ByVal psNounyuuKiboubi As String, ByVal psDeptGln As String, ByVal psTenpoGln As String, ByVal psHinbetsu As String, ByVal psSirKbn As String, ByVal psZeiKbn As String, ByVal psZeiritu As String) As Integer
            Dim sTenpoHinbetsu As String = String.Empty
            Dim sSQL As String = String.Empty

            ' ---------------------------------------------
            'デフォルトは「店舗、品別対応」の検索である
            '（最優先の検索)
            ' ---------------------------------------------
            sTenpoHinbetsu = " AND 百貨店店舗ＧＬＮ = '" & EscapeSql(psTenpoGln) & "' AND 品別番号 = '" & EscapeSql(psHinbetsu) & "'"
            sSQL = GetSQL(sTenpoHinbetsu, psKata, psJanFrom, psJanTo, psMkColorCd, psMkSizeCd, psSaibunruiCd, psNounyuuKiboubi, psDeptGln, psSirKbn, psZeiKbn, psZeiritu)

            Me.Adapter.SelectCommand = MyBase.GetCommand()
            Me.Adapter.SelectCommand.CommandText = sSQL
            Me.Adapter.SelectCommand.Connection = Me.Connection

            If (Me.ClearBeforeFill = True) Then
                poTbl.Clear()
            End If

            Dim iReturnCount As Integer
            iReturnCount = Me.Adapter.Fill(poTbl)

            Return iReturnCount
        End Function

        '' 2012.12.21 ↑機能追加 過剰レター選択－Ｊ商品マスタの検索内容を変更する（品別番号、店別単価）
        '' ---------------------------------------------------------------------
        ''  Function    : GetSQL
        ''  Description : Define the SQL depend on the parameter
        ''  Return      : String. SQL for return
        '' ---------------------------------------------------------------------
        Private Function GetSQL(ByVal psTenpoHinbetsuSQL As String, _
                                ByVal psKata As String, _
                                ByVal psJanFrom As String, _
                                ByVal psJanTo As String, _
                                ByVal psMkColorCd As String, _
                                ByVal psMkSizeCd As String, _
                                ByVal psSaibunruiCd As String, _
                                ByVal psNounyuuKiboubi As String, _
                                ByVal psDeptGln As String, _
                                ByVal psSirKbn As String, _
                                ByVal psZeiKbn As String, _
                                ByVal psZeiritu As String) As String

            Dim sbSQL As System.Text.StringBuilder = New System.Text.StringBuilder

            ' 型番にはLIKE文があるので、特殊文字を対応しなければなない
            psKata = psKata.Replace("%", "[%]")

            psKata = EscapeSql(psKata)
            psJanFrom = EscapeSql(psJanFrom)
            psJanTo = EscapeSql(psJanTo)
            psMkColorCd = EscapeSql(psMkColorCd)
            psMkSizeCd = EscapeSql(psMkSizeCd)
            psSaibunruiCd = EscapeSql(psSaibunruiCd)
            psDeptGln = EscapeSql(psDeptGln)
            psSirKbn = EscapeSql(psSirKbn)
            psZeiKbn = EscapeSql(psZeiKbn)
            If psNounyuuKiboubi IsNot Nothing Then
                psNounyuuKiboubi = psNounyuuKiboubi.Replace("#", "")
            End If

            Dim blnIsUseTaxRate As Boolean = False
            FW.SystemInfo.clsAppConfig.GetDBTaxCheckFlag(blnIsUseTaxRate)

            sbSQL.Append(" SELECT          MHJ2.取引先型番, ")
            sbSQL.Append("                 MTJ.取引先型番補助, ")
            sbSQL.Append("                 MTJ.発注単位入数, ")
            sbSQL.Append("                 MTJ.発注単位数, ")
            sbSQL.Append("                 MTJ.税区分, ")
            If blnIsUseTaxRate Then
                sbSQL.Append("                 MTJ.税率, ")
            End If
            sbSQL.Append("                 MTJ.納入形態, ")
            sbSQL.Append("                 MHJ2.取引先型番 AS 型番コード,")
            sbSQL.Append("                 MX_MHJ.商品コード_ＧＴＩＮ, ")
            sbSQL.Append("                 MX_MHJ.百貨店企業ＧＬＮ, ")
            sbSQL.Append("                 MX_MHJ.百貨店店舗ＧＬＮ, ")
            sbSQL.Append("                 MX_MHJ.品別番号, ")
            sbSQL.Append("                 MX_MHJ.MX_有効日, ")
            sbSQL.Append("                 MHJ2.百貨店商品コード, ")
            sbSQL.Append("                 MHJ2.百貨店補助コード, ")
            sbSQL.Append("                 MHJ2.取引条件コード, ")
            sbSQL.Append("                 MHJ2.仕入区分, ")
            sbSQL.Append("                 MHJ2.原価率, ")
            sbSQL.Append("                 MJ.レシート商品名 AS 商品名称,")
            sbSQL.Append("                 MJ.レシート商品名半角カナ AS 商品名称半角カナ,")
            sbSQL.Append("                 MJ.標準カラーコード, ")
            sbSQL.Append("                 MJ.メーカーカラーコード, ")
            sbSQL.Append("                 MJ.カラー名称, ")
            sbSQL.Append("                 MJ.カラー名称半角カナ, ")
            sbSQL.Append("                 MJ.共通サイズコード, ")
            sbSQL.Append("                 MJ.メーカーサイズコード, ")
            sbSQL.Append("                 MJ.サイズ名称, ")
            sbSQL.Append("                 MJ.サイズ名称半角カナ, ")
            sbSQL.Append("                 MJ.メーカーカラーコード & '/' & MJ.メーカーサイズコード as カラー_サイズ, ")

            If psZeiKbn = "2" Then

                '面倒対応 20120209  税込の場合
                sbSQL.Append("             MHJ2.店別原単価税込 AS 原単価, ")
                sbSQL.Append("             MJ.小売指示売単価税込 AS 売単価, ")
            Else
                '面倒対応 20120209  税込ではない（税抜の場合）
                sbSQL.Append("             MHJ2.店別原単価税抜 AS 原単価, ")
                sbSQL.Append("             MJ.小売指示売単価税抜 AS 売単価, ")
            End If

            sbSQL.Append("                 MTRJK.原価算出区分, ")
            sbSQL.Append("                 MTRJK.原価入力区分 ")
            sbSQL.Append(" FROM ")
            sbSQL.Append(" ( ")
            sbSQL.Append("         ( ")
            sbSQL.Append("                 ( ")
            sbSQL.Append("                         ( ")
            sbSQL.Append("                                 SELECT          商品コード_ＧＴＩＮ, ")
            sbSQL.Append("                                                 百貨店企業ＧＬＮ, ")
            sbSQL.Append("                                                 百貨店店舗ＧＬＮ, ")
            sbSQL.Append("                                                 品別番号, ")
            sbSQL.Append("                                                 MAX(有効日) AS MX_有効日 ")
            sbSQL.Append("                                 FROM            商品マスタ_プロファイル ")
            sbSQL.Append("                                 WHERE           1 = 1")
            If Not (String.IsNullOrEmpty(psKata)) Then
                sbSQL.AppendFormat("                                       AND 取引先型番 Like '{0}%'  ", psKata)
            End If
            If Not (String.IsNullOrEmpty(psJanFrom)) Then
                sbSQL.Append("                                             AND " & _
                                "商品コード_ＧＴＩＮ BETWEEN '" & psJanFrom & "' AND '" & psJanTo & "'  ")
            End If
            sbSQL.Append("                                                 AND " & _
                                "百貨店企業ＧＬＮ = '" & psDeptGln & "'   ")
            sbSQL.Append( _
                            psTenpoHinbetsuSQL)
            ' 仕入区分の検索を追加
            sbSQL.Append("                                                 AND " & _
                                "仕入区分 = '" & psSirKbn & "'   ")
            sbSQL.Append("                                                 AND " & _
                                "有効日 <= #" & psNounyuuKiboubi & "# ")
            sbSQL.Append("                                 GROUP BY        商品コード_ＧＴＩＮ, ")
            sbSQL.Append("                                                 百貨店企業ＧＬＮ, ")
            sbSQL.Append("                                                 百貨店店舗ＧＬＮ, ")
            sbSQL.Append("                                                 品別番号 ")
            sbSQL.Append("                         ) AS MX_MHJ ")
            sbSQL.Append("                         LEFT OUTER JOIN ")
            sbSQL.Append("                         ( ")
            sbSQL.Append("                                 SELECT          取引先型番, ")
            sbSQL.Append("                                                 商品コード_ＧＴＩＮ, ")
            sbSQL.Append("                                                 百貨店企業ＧＬＮ, ")
            sbSQL.Append("                                                 百貨店店舗ＧＬＮ, ")
            sbSQL.Append("                                                 品別番号, ")
            sbSQL.Append("                                                 有効日, ")
            sbSQL.Append("                                                 百貨店商品コード, ")
            sbSQL.Append("                                                 百貨店補助コード, ")
            sbSQL.Append("                                                 取引条件コード, ")
            sbSQL.Append("                                                 仕入区分, ")
            sbSQL.Append("                                                 原価率, ")
            sbSQL.Append("                                                 店別原単価税抜, ")
            sbSQL.Append("                                                 店別原単価税込 ")
            sbSQL.Append("                                 FROM            商品マスタ_プロファイル ")
            sbSQL.Append("                                 WHERE           1 = 1")
            If Not (String.IsNullOrEmpty(psKata)) Then
                sbSQL.AppendFormat("                                       AND 取引先型番 Like '{0}%'  ", psKata)
            End If
            If Not (String.IsNullOrEmpty(psJanFrom)) Then
                sbSQL.Append("                                             AND " & _
                                "商品コード_ＧＴＩＮ BETWEEN '" & psJanFrom & "' AND '" & psJanTo & "'  ")
            End If
            sbSQL.Append("                                                 AND " & _
                                "百貨店企業ＧＬＮ = '" & psDeptGln & "'   ")
            sbSQL.Append( _
                            psTenpoHinbetsuSQL)
            ' 仕入区分の検索を追加
            sbSQL.Append("                                                 AND " & _
                                "仕入区分 = '" & psSirKbn & "'  ")
            sbSQL.Append("                                                 AND " & _
                                "有効日 <= #" & psNounyuuKiboubi & "# ")
            sbSQL.Append("                         ) AS MHJ2 ")
            sbSQL.Append("                         ON      MX_MHJ.商品コード_ＧＴＩＮ = MHJ2.商品コード_ＧＴＩＮ AND ")
            sbSQL.Append("                                 MX_MHJ.百貨店企業ＧＬＮ    = MHJ2.百貨店企業ＧＬＮ AND ")
            sbSQL.Append("                                 MX_MHJ.百貨店店舗ＧＬＮ    = MHJ2.百貨店店舗ＧＬＮ AND ")
            sbSQL.Append("                                 MX_MHJ.品別番号            = MHJ2.品別番号 AND ")
            sbSQL.Append("                                 MX_MHJ.MX_有効日           = MHJ2.有効日 ")
            sbSQL.Append("                 ) ")
            sbSQL.Append("                 LEFT OUTER JOIN ")
            sbSQL.Append("                 ( ")
            sbSQL.Append("                         SELECT          取引先型番, ")
            sbSQL.Append("                                         商品コード_ＧＴＩＮ, ")
            sbSQL.Append("                                         レシート商品名,")
            sbSQL.Append("                                         レシート商品名半角カナ,")
            sbSQL.Append("                                         標準カラーコード, ")
            sbSQL.Append("                                         メーカーカラーコード, ")
            sbSQL.Append("                                         カラー名称,")
            sbSQL.Append("                                         カラー名称半角カナ,")
            sbSQL.Append("                                         共通サイズコード,")
            sbSQL.Append("                                         メーカーサイズコード, ")
            sbSQL.Append("                                         サイズ名称,")
            sbSQL.Append("                                         サイズ名称半角カナ,")
            sbSQL.Append("                                         小売指示売単価税抜, ")
            sbSQL.Append("                                         小売指示売単価税込 ")
            sbSQL.Append("                         FROM            商品マスタ_カタログ_単品 ")
            sbSQL.Append("                         WHERE           1 = 1        ")
            If Not (String.IsNullOrEmpty(psKata)) Then
                sbSQL.AppendFormat("                               AND 取引先型番 Like '{0}%'   ", psKata)
            End If
            If Not (String.IsNullOrEmpty(psJanFrom)) Then
                sbSQL.Append("                                     AND " & _
                                "商品コード_ＧＴＩＮ BETWEEN '" & psJanFrom & "' AND '" & psJanTo & "' ")
            End If
            sbSQL.Append("                 ) AS MJ ")
            sbSQL.Append("                 ON      MX_MHJ.商品コード_ＧＴＩＮ = MJ.商品コード_ＧＴＩＮ ")
            sbSQL.Append("         ) ")
            sbSQL.Append("         LEFT OUTER JOIN ")
            sbSQL.Append("         ( ")
            sbSQL.Append("                 SELECT          取引先型番, ")
            sbSQL.Append("                                 取引先型番補助, ")
            sbSQL.Append("                                 商品名称,")
            sbSQL.Append("                                 商品名称半角カナ,")
            sbSQL.Append("                                 税区分, ")
            If blnIsUseTaxRate Then
                sbSQL.Append("                                 税率, ")
            End If
            sbSQL.Append("                                 発注単位入数,")
            sbSQL.Append("                                 発注単位数, ")
            sbSQL.Append("                                 納入形態, ")
            sbSQL.Append("                                 グループ ")
            sbSQL.Append("                 FROM            商品マスタ_カタログ_型番 ")
            sbSQL.Append("                 WHERE           1 = 1 ")
            If Not (String.IsNullOrEmpty(psKata)) Then
                sbSQL.AppendFormat("                             AND 取引先型番 Like '{0}%'  ", psKata)
            End If

            sbSQL.AppendFormat(" " & vbTab & vbTab & vbTab & vbTab & "                   AND 税区分 = '{0}'  ", psZeiKbn)
            If blnIsUseTaxRate Then
                sbSQL.AppendFormat(" " & vbTab & vbTab & vbTab & vbTab & "                   AND 税率 = {0}  ", Decimal.Parse(psZeiritu))
            End If

            sbSQL.Append("         ) AS    MTJ ")
            sbSQL.Append("         ON      MHJ2.取引先型番           = MTJ.取引先型番 ")
            sbSQL.Append(" ) ")
            sbSQL.Append(" LEFT OUTER JOIN ")
            sbSQL.Append(" ( ")
            sbSQL.Append("         SELECT          百貨店企業ＧＬＮ, ")
            sbSQL.Append("                         百貨店店舗ＧＬＮ, ")
            sbSQL.Append("                         品別番号, ")
            sbSQL.Append("                         取引条件, ")
            sbSQL.Append("                         原価算出区分, ")
            sbSQL.Append("                         原価入力区分 ")
            sbSQL.Append("         FROM            取引条件マスタ ")
            sbSQL.Append(" ) AS MTRJK ")
            '' ---------------------------------------------
            '' ADD 面倒対応前に、L_取引情報・S_取引情報の取引条件コードは告示コードでした
            '' 面倒対応 20120108
            '' 取引条件マスタ・取引条件コードの項目はＪコードしか入っていない。
            '' 告示コードは新しく作った項目なので
            '' Ｊコードを連結キーにする（面倒121112）
            '' ---------------------------------------------
            sbSQL.Append(" ON      MHJ2.百貨店企業ＧＬＮ = MTRJK.百貨店企業ＧＬＮ AND ")
            sbSQL.Append("         MHJ2.百貨店店舗ＧＬＮ = MTRJK.百貨店店舗ＧＬＮ AND ")
            sbSQL.Append("         MHJ2.品別番号 = MTRJK.品別番号  AND ")
            sbSQL.Append("         MHJ2.取引条件コード = MTRJK.取引条件 ")
            sbSQL.Append(" WHERE   1 = 1 ")

            If ( Not (String.IsNullOrEmpty(psMkColorCd)) AndAlso Not (String.IsNullOrEmpty(psMkSizeCd)) AndAlso Not (String.IsNullOrEmpty(psSaibunruiCd)) ) Then
                sbSQL.Append("     AND MJ.メーカーカラーコード = '" & psMkColorCd & "'  ")
            End If

            If ( Not (String.IsNullOrEmpty(psMkSizeCd)) AndAlso Not (String.IsNullOrEmpty(psSaibunruiCd)) ) Then
                sbSQL.Append("     AND MJ.メーカーサイズコード =  '" & psMkSizeCd & "'  ")
            End If

            If ( Not (String.IsNullOrEmpty(psSaibunruiCd)) ) Then
                sbSQL.Append("     AND MJ.共通サイズコード Like '" & psSaibunruiCd & "%' ")
            End If

            sbSQL.AppendFormat("         AND MTJ.税区分 =  '{0}'  ", psZeiKbn)
            If blnIsUseTaxRate Then
                sbSQL.AppendFormat("         AND MTJ.税率 =  {0}  ", Decimal.Parse(psZeiritu))
            End If

            sbSQL.Append(" ORDER BY MHJ2.取引先型番, ")
            sbSQL.Append("          MJ.メーカーカラーコード, ")
            sbSQL.Append("          MJ.メーカーサイズコード, ")
            sbSQL.Append("          MJ.商品コード_ＧＴＩＮ")

            GetSQL = sbSQL.ToString()
        End Function
        ' 2012.12.21 ↑機能追加 過剰レター選択－Ｊ商品マスタの検索内容を変更する（品別番号、店別単価）

        Private Shared Function EscapeSql(ByVal psValue As String) As String
            If psValue Is Nothing Then
                Return psValue
            End If
            Return psValue.Replace("'", "''")
        End Function

    End Class
    
End Namespace
