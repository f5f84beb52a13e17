Namespace dsDaoTableAdapters
    
    '''<summary>
    '''値札CsvTableAdapter を表します
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 値札CsvTableAdapter
        Inherits Global.OBDATEC.FW.DataAccess.BaseTableAdapter
        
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
            tableMapping.DataSetTable = "値札Csv"
            tableMapping.ColumnMappings.Add("ヘッダーバージョン", "ヘッダーバージョン")
            tableMapping.ColumnMappings.Add("百貨店企業名", "百貨店企業名")
            tableMapping.ColumnMappings.Add("仕入企業ＧＬＮ", "仕入企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業コード", "仕入企業コード")
            tableMapping.ColumnMappings.Add("仕入企業事業所ＧＬＮ", "仕入企業事業所ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業事業所コード", "仕入企業事業所コード")
            tableMapping.ColumnMappings.Add("百貨店商品コード", "百貨店商品コード")
            tableMapping.ColumnMappings.Add("百貨店商品補助コード", "百貨店商品補助コード")
            tableMapping.ColumnMappings.Add("取引条件コード", "取引条件コード")
            tableMapping.ColumnMappings.Add("発注伝票番号", "発注伝票番号")
            tableMapping.ColumnMappings.Add("仕入伝票番号", "仕入伝票番号")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("仕入区分", "仕入区分")
            tableMapping.ColumnMappings.Add("仕入区分名称", "仕入区分名称")
            tableMapping.ColumnMappings.Add("発注日", "発注日")
            tableMapping.ColumnMappings.Add("直接納品先ＧＬＮ", "直接納品先ＧＬＮ")
            tableMapping.ColumnMappings.Add("直接納品場所名", "直接納品場所名")
            tableMapping.ColumnMappings.Add("納入先ＧＬＮ", "納入先ＧＬＮ")
            tableMapping.ColumnMappings.Add("納入先名称", "納入先名称")
            tableMapping.ColumnMappings.Add("商品出荷元ＧＬＮ", "商品出荷元ＧＬＮ")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("税率", "税率")
            tableMapping.ColumnMappings.Add("発注伝票行番号", "発注伝票行番号")
            tableMapping.ColumnMappings.Add("商品コード_ＧＴＩＮ", "商品コード_ＧＴＩＮ")
            tableMapping.ColumnMappings.Add("取引先型番", "取引先型番")
            tableMapping.ColumnMappings.Add("取引先型番補助", "取引先型番補助")
            tableMapping.ColumnMappings.Add("商品名称", "商品名称")
            tableMapping.ColumnMappings.Add("商品名称半角カナ", "商品名称半角カナ")
            tableMapping.ColumnMappings.Add("標準カラーコード", "標準カラーコード")
            tableMapping.ColumnMappings.Add("メーカーカラーコード", "メーカーカラーコード")
            tableMapping.ColumnMappings.Add("カラー名称半角カナ", "カラー名称半角カナ")
            tableMapping.ColumnMappings.Add("カラー名称", "カラー名称")
            tableMapping.ColumnMappings.Add("共通サイズコード", "共通サイズコード")
            tableMapping.ColumnMappings.Add("メーカーサイズコード", "メーカーサイズコード")
            tableMapping.ColumnMappings.Add("サイズ名称半角カナ", "サイズ名称半角カナ")
            tableMapping.ColumnMappings.Add("サイズ名称", "サイズ名称")
            tableMapping.ColumnMappings.Add("値札種別", "値札種別")
            tableMapping.ColumnMappings.Add("値札方法", "値札方法")
            tableMapping.ColumnMappings.Add("送信者ＩＤ", "送信者ＩＤ")
            tableMapping.ColumnMappings.Add("送信者ＩＤ発行元", "送信者ＩＤ発行元")
            tableMapping.ColumnMappings.Add("受信者ＩＤ", "受信者ＩＤ")
            tableMapping.ColumnMappings.Add("受信者ＩＤ発行元", "受信者ＩＤ発行元")
            tableMapping.ColumnMappings.Add("標準名", "標準名")
            tableMapping.ColumnMappings.Add("バージョン", "バージョン")
            tableMapping.ColumnMappings.Add("インスタンスＩＤ", "インスタンスＩＤ")
            tableMapping.ColumnMappings.Add("メッセージ種", "メッセージ種")
            tableMapping.ColumnMappings.Add("複数タイプ", "複数タイプ")
            tableMapping.ColumnMappings.Add("作成日時", "作成日時")
            tableMapping.ColumnMappings.Add("マニフェスト", "マニフェスト")
            tableMapping.ColumnMappings.Add("テスト区分ＩＤ", "テスト区分ＩＤ")
            tableMapping.ColumnMappings.Add("最終送信先ＩＤ", "最終送信先ＩＤ")
            tableMapping.ColumnMappings.Add("メッセージ識別ＩＤ", "メッセージ識別ＩＤ")
            tableMapping.ColumnMappings.Add("送信者ステーションアドレス", "送信者ステーションアドレス")
            tableMapping.ColumnMappings.Add("最終受信者ステーションアドレス", "最終受信者ステーションアドレス")
            tableMapping.ColumnMappings.Add("直接受信者ステーションアドレス", "直接受信者ステーションアドレス")
            tableMapping.ColumnMappings.Add("取引数", "取引数")
            tableMapping.ColumnMappings.Add("ＸＭＬ内容バージョン", "ＸＭＬ内容バージョン")
            tableMapping.ColumnMappings.Add("ＸＭＬ構造バージョン", "ＸＭＬ構造バージョン")
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店企業コード", "百貨店企業コード")
            tableMapping.ColumnMappings.Add("仕入企業名", "仕入企業名")
            tableMapping.ColumnMappings.Add("発注有無", "発注有無")
            tableMapping.ColumnMappings.Add("納入指定日", "納入指定日")
            tableMapping.ColumnMappings.Add("代行ＡＳＮ", "代行ＡＳＮ")
            tableMapping.ColumnMappings.Add("ＡＳＮ作成者指示", "ＡＳＮ作成者指示")
            tableMapping.ColumnMappings.Add("税区分名", "税区分名")
            tableMapping.ColumnMappings.Add("プロパー_セール区分", "プロパー_セール区分")
            tableMapping.ColumnMappings.Add("バーコード１", "バーコード１")
            tableMapping.ColumnMappings.Add("バーコード２", "バーコード２")
            tableMapping.ColumnMappings.Add("バーコード３", "バーコード３")
            tableMapping.ColumnMappings.Add("販促情報", "販促情報")
            tableMapping.ColumnMappings.Add("小売指示売単価税抜", "小売指示売単価税抜")
            tableMapping.ColumnMappings.Add("小売指示売単価税込", "小売指示売単価税込")
            tableMapping.ColumnMappings.Add("発注数量", "発注数量")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.B20100.My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          H.送受信ステータス, H.百貨店企業ＧＬＮ, H.百貨店企業コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".百貨店企業名, H.仕入企業ＧＬＮ, H.仕入企業コード, H.仕入企業名, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".納品提案番号, H.発注伝票番号, H.発注集約管理番号, D.仕入伝票番号, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".出荷伝票番号, H.販売場所コード, H.品別番号, H.仕入区分, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".仕入区分名称, H.納入提案日, H.発注希望日, H.発注日, H.納入指定日, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".店出予定日, H.納品予定日, H.出荷予定日, H.納品検品日, H.発注形態, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".発注メモ, H.仕入企業事業所ＧＬＮ, H.仕入企業事業所コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".販売場所区分, H.店出場所コード, H.店出場所名, H.納入形態, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".値札発行区分, H.値札方法, H.直接納品先ＧＬＮ, H.直接納品場所名, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".納入先ＧＬＮ, H.納入先名称, H.商品出荷元ＧＬＮ, H.発注担当者コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H" & _ 
                ".発注担当電話番号, H.発注承認者コード, H.税区分, H.税率, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      D.デー" & _ 
                "タ処理番号, D.発注伝票行番号, D.仕入伝票行番号, D.出荷伝票行番号, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      D" & _ 
                ".百貨店商品コード, D.百貨店商品補助コード, D.取引条件コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      D" & _ 
                ".[商品コード_ＧＴＩＮ], D.取引先型番, D.取引先型番補助, D.商品名称, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      D" & _ 
                ".商品名称半角カナ, D.標準カラーコード, D.メーカーカラーコード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      D" & _ 
                ".カラー名称半角カナ, D.カラー名称, D.共通サイズコード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      D" & _ 
                ".メーカーサイズコード, D.サイズ名称半角カナ, D.サイズ名称, D.値札種別, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      D" & _ 
                ".小売指示売単価税抜, D.小売指示売単価税込, D.原単価税抜, D.原単価税込, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      D" & _ 
                ".発注単位数, D.発注単位入数, D.納品提案数量, D.発注数量, D.出荷数量, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      D" & _ 
                ".欠品区分, D.欠品数量, D.納品実検品数量, D.納品受入確定数量"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     " & _ 
                "       (実績ヘダー H INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      実績明細 D ON H.百貨店" & _ 
                "企業ＧＬＮ = D.百貨店企業ＧＬＮ AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      H.仕入企業ＧＬＮ = D.仕入" & _ 
                "企業ＧＬＮ AND H.伝票番号 = D.伝票番号)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.値札CsvDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Function Fill(ByVal pDataTable As dsDao.値札CsvDataTable, _
                ByVal pshtStatus As Short, _
                ByVal pstrDeptGln As String, _
                ByVal pstrShiireGln As String, _
                ByVal pstrDenpyouNo As String) As Integer
            Dim strQuery As New System.Text.StringBuilder
            strQuery.Append("SELECT   '' AS ヘッダーバージョン, ")
            strQuery.Append("         '' AS 送信者ＩＤ,  ")
            strQuery.Append("         '' AS 受信者ＩＤ, ")
            strQuery.Append("         '' AS 受信者ＩＤ発行元,  ")
            strQuery.Append("         '' AS 標準名, ")
            strQuery.Append("         '' AS バージョン, ")
            strQuery.Append("         '' AS インスタンスＩＤ,  ")
            strQuery.Append("         '' AS メッセージ種, ")
            strQuery.Append("         '' AS 複数タイプ,  ")
            strQuery.Append("         FORMAT(NOW(), 'yyyy-MM-ddTHH:mm:ss') AS 作成日時, ")
            strQuery.Append("         '' AS マニフェスト, ")
            strQuery.Append("         '' AS 最終送信先ＩＤ,  ")
            strQuery.Append("         '' AS メッセージ識別ＩＤ, ")
            strQuery.Append("         '' AS 送信者ステーションアドレス,  ")
            strQuery.Append("         '' AS 最終受信者ステーションアドレス,  ")
            strQuery.Append("         '' AS 直接受信者ステーションアドレス,  ")
            strQuery.Append("         '' AS 取引数, ")
            strQuery.Append("         '' AS ＸＭＬ内容バージョン,   ")
            strQuery.Append("         H.百貨店企業ＧＬＮ, ")
            strQuery.Append("         H.百貨店企業コード, ")
            strQuery.Append("         H.百貨店企業名, ")
            strQuery.Append("         H.仕入企業ＧＬＮ, ")
            strQuery.Append("         H.仕入企業コード, ")
            strQuery.Append("         H.仕入企業名, ")
            strQuery.Append("         1 AS 発注有無, ")

            ''20140615 条件項追加 ADD START
            If pshtStatus = 2 Then
                '発注済データの場合
                strQuery.Append("         H.納品提案番号 AS 発注伝票番号, ")
            Else
                strQuery.Append("         H.発注伝票番号 AS 発注伝票番号, ")
            End If
            ''20140615 条件項追加 ADD END

            strQuery.Append("         D.仕入伝票番号, ")
            strQuery.Append("         H.品別番号, ")
            strQuery.Append("         H.仕入区分, ")
            strQuery.Append("         H.仕入区分名称, ")
            strQuery.Append("         H.発注日, ")
            strQuery.Append("         H.納入指定日, ")
            strQuery.Append("         H.発注メモ, ")
            strQuery.Append("         H.仕入企業事業所ＧＬＮ, ")
            strQuery.Append("         H.仕入企業事業所コード, ")
            strQuery.Append("         H.代行ＡＳＮ, ")
            strQuery.Append("         H.ＡＳＮ作成者指示, ")
            strQuery.Append("         H.直接納品先ＧＬＮ, ")
            strQuery.Append("         H.直接納品場所名, ")
            strQuery.Append("         H.納入先ＧＬＮ, ")
            strQuery.Append("         H.納入先名称, ")
            strQuery.Append("         H.商品出荷元ＧＬＮ,  ")
            strQuery.Append("         H.税区分, C.税区分名, H.税率,  ")

            ''20140615 条件項追加 ADD START
            If pshtStatus = 2 Then
                '発注済データの場合
                strQuery.Append("         D.納品提案行番号 AS 発注伝票行番号, ")
            Else
                strQuery.Append("         D.発注伝票行番号 AS 発注伝票行番号, ")
            End If
            ''20140615 条件項追加 ADD END

            strQuery.Append("         D.百貨店商品コード, D.百貨店商品補助コード, D.取引条件コード,  ")
            strQuery.Append("         M.プロパー_セール区分, D.[商品コード_ＧＴＩＮ], D.取引先型番,  ")
            strQuery.Append("         D.取引先型番補助, D.商品名称,   ")
            strQuery.Append("         D.商品名称半角カナ, D.標準カラーコード, D.メーカーカラーコード,  ")
            strQuery.Append("         D.カラー名称半角カナ, D.カラー名称, D.共通サイズコード,  ")
            strQuery.Append("         D.メーカーサイズコード, D.サイズ名称半角カナ, D.サイズ名称,   ")
            strQuery.Append("         D.値札種別, H.値札方法, '' AS バーコード１, '' AS バーコード２, '' AS バーコード３,  ")
            strQuery.Append("         '' AS 販促情報, D.小売指示売単価税抜, D.小売指示売単価税込,  ")
            ''20140615 条件項追加 ADD START
            If pshtStatus = 2 Then
                strQuery.Append("         D.納品提案数量  AS 発注数量 ")
                '発注済データの場合
            Else
                strQuery.Append("         D.発注数量  ")
            End If
            ''20140615 条件項追加 ADD END

            strQuery.Append("FROM     (((実績ヘダー H LEFT JOIN  ")
            strQuery.Append("          実績明細 D ON H.百貨店企業ＧＬＮ = D.百貨店企業ＧＬＮ AND  ")
            strQuery.Append("          H.仕入企業ＧＬＮ = D.仕入企業ＧＬＮ AND H.伝票番号 = D.伝票番号) LEFT JOIN  ")
            strQuery.Append("         ( SELECT 番号, コード, 内容 AS 税区分名 FROM コードリスト WHERE 区分 = 0 AND 番号 = 19) AS C   ")
            strQuery.Append("         ON H.税区分 = C.コード) LEFT JOIN 商品マスタ_カタログ_型番 AS M ON D.取引先型番 = M.取引先型番 )  ")
            strQuery.Append("WHERE  ")
            strQuery.Append("          (H.百貨店企業ＧＬＮ = ?)")
            strQuery.Append(" AND      (H.仕入企業ＧＬＮ = ?) ")

            Dim denpyouNoValues As System.Collections.Generic.List(Of Object) = SplitDenpyouNoList(pstrDenpyouNo)
            Dim denpyouNoMarkers As New System.Collections.Generic.List(Of String)
            For Each denpyouNoValue As Object In denpyouNoValues
                denpyouNoMarkers.Add("?")
            Next
            strQuery.Append("AND       (H.伝票番号 IN (").Append(String.Join(", ", denpyouNoMarkers)).Append(")) ")

            strQuery.Append(" ORDER BY ")
            Select Case pshtStatus
                Case 1
                    strQuery.Append(" H.発注希望日 DESC, H.納入提案日 DESC, ")
                Case 2
                    strQuery.Append(" H.発注希望日 DESC, H.納入提案日 DESC, ")
                Case 3
                    strQuery.Append(" H.発注日 DESC, H.納入指定日 DESC, ")
                Case 4
                    strQuery.Append(" H.出荷予定日 DESC, H.納品予定日 DESC, ")
                Case 5
                    strQuery.Append(" H.納品検品日 DESC, ")
            End Select
            strQuery.Append(" H.伝票番号 DESC, ")
            '20120706 表示順にするためASC順に変更
            strQuery.Append(" D.伝票行番号 ASC")

            Dim bufstr As String = strQuery.ToString

            Me.Adapter.SelectCommand = New System.Data.OleDb.OleDbCommand(strQuery.ToString, Me.Connection)
            Me.Adapter.SelectCommand.Parameters.AddWithValue("@DeptGln", If(pstrDeptGln, String.Empty))
            Me.Adapter.SelectCommand.Parameters.AddWithValue("@ShiireGln", If(pstrShiireGln, String.Empty))
            For idx As Integer = 0 To denpyouNoValues.Count - 1
                Me.Adapter.SelectCommand.Parameters.AddWithValue("@DenpyouNo" & idx.ToString(), denpyouNoValues(idx))
            Next

            If Me.ClearBeforeFill Then
                pDataTable.Clear()
            End If
            Fill = Adapter.Fill(pDataTable)

        End Function

        Private Shared Function SplitDenpyouNoList(ByVal pstrList As String) As System.Collections.Generic.List(Of Object)
            Dim values As New System.Collections.Generic.List(Of Object)
            If pstrList Is Nothing Then
                Return values
            End If
            Dim n As Integer = pstrList.Length
            Dim i As Integer = 0
            Do While i < n
                Do While i < n AndAlso Char.IsWhiteSpace(pstrList(i))
                    i += 1
                Loop
                If i >= n Then
                    Exit Do
                End If
                Dim q As Char = pstrList(i)
                If q = "'"c OrElse q = """"c Then
                    Dim sb As New System.Text.StringBuilder
                    Dim closed As Boolean = False
                    i += 1
                    Do While i < n
                        If pstrList(i) = q Then
                            If i + 1 < n AndAlso pstrList(i + 1) = q Then
                                sb.Append(q)
                                i += 2
                            Else
                                i += 1
                                closed = True
                                Exit Do
                            End If
                        Else
                            sb.Append(pstrList(i))
                            i += 1
                        End If
                    Loop
                    If Not closed Then
                        Throw New ArgumentException("Invalid slip number list.", "pstrDenpyouNo")
                    End If
                    values.Add(sb.ToString())
                Else
                    Dim start As Integer = i
                    Do While i < n AndAlso pstrList(i) <> ","c
                        i += 1
                    Loop
                    Dim token As String = pstrList.Substring(start, i - start).Trim()
                    Dim longValue As Long
                    Dim doubleValue As Double
                    If Long.TryParse(token, Global.System.Globalization.NumberStyles.Integer, Global.System.Globalization.CultureInfo.InvariantCulture, longValue) Then
                        values.Add(longValue)
                    ElseIf Double.TryParse(token, Global.System.Globalization.NumberStyles.Float, Global.System.Globalization.CultureInfo.InvariantCulture, doubleValue) Then
                        values.Add(doubleValue)
                    Else
                        Throw New ArgumentException("Invalid slip number list.", "pstrDenpyouNo")
                    End If
                End If
                Do While i < n AndAlso Char.IsWhiteSpace(pstrList(i))
                    i += 1
                Loop
                If i < n Then
                    If pstrList(i) <> ","c Then
                        Throw New ArgumentException("Invalid slip number list.", "pstrDenpyouNo")
                    End If
                    i += 1
                End If
            Loop
            Return values
        End Function

    End Class
    
End Namespace
