Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters
    
    '''<summary>
    '''表す TableAdapter 
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 仕入計上照会CsvTableAdapter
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
            tableMapping.DataSetTable = "仕入計上照会Csv"
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店企業コード", "百貨店企業コード")
            tableMapping.ColumnMappings.Add("百貨店企業名", "百貨店企業名")
            tableMapping.ColumnMappings.Add("仕入企業ＧＬＮ", "仕入企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業コード", "仕入企業コード")
            tableMapping.ColumnMappings.Add("仕入企業名", "仕入企業名")
            tableMapping.ColumnMappings.Add("支払法人ＧＬＮ", "支払法人ＧＬＮ")
            tableMapping.ColumnMappings.Add("支払法人名", "支払法人名")
            tableMapping.ColumnMappings.Add("計上店舗ＧＬＮ", "計上店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("計上店舗名", "計上店舗名")
            tableMapping.ColumnMappings.Add("仕入企業事業所ＧＬＮ", "仕入企業事業所ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業事業所コード", "仕入企業事業所コード")
            tableMapping.ColumnMappings.Add("仕入取引区分", "仕入取引区分")
            tableMapping.ColumnMappings.Add("仕入区分", "仕入区分")
            tableMapping.ColumnMappings.Add("伝票番号_仕入_返品", "伝票番号_仕入_返品")
            tableMapping.ColumnMappings.Add("元伝票番号_仕入_返品", "元伝票番号_仕入_返品")
            tableMapping.ColumnMappings.Add("発注伝票番号", "発注伝票番号")
            tableMapping.ColumnMappings.Add("販売場所コード", "販売場所コード")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("買掛計上日", "買掛計上日")
            tableMapping.ColumnMappings.Add("返品メモ", "返品メモ")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("税率", "税率")
            tableMapping.ColumnMappings.Add("仕入返品伝票売価金額合計", "仕入返品伝票売価金額合計")
            tableMapping.ColumnMappings.Add("仕入返品伝票原価金額合計", "仕入返品伝票原価金額合計")
            tableMapping.ColumnMappings.Add("仕入返品伝票消費税金額合計", "仕入返品伝票消費税金額合計")
            tableMapping.ColumnMappings.Add("伝票行番号_仕入_返品", "伝票行番号_仕入_返品")
            tableMapping.ColumnMappings.Add("返品理由", "返品理由")
            tableMapping.ColumnMappings.Add("百貨店商品コード", "百貨店商品コード")
            tableMapping.ColumnMappings.Add("百貨店商品補助コード", "百貨店商品補助コード")
            tableMapping.ColumnMappings.Add("取引条件コード", "取引条件コード")
            tableMapping.ColumnMappings.Add("仕入返品伝票行売価金額", "仕入返品伝票行売価金額")
            tableMapping.ColumnMappings.Add("仕入返品伝票行原価金額", "仕入返品伝票行原価金額")
            tableMapping.ColumnMappings.Add("仕入返品伝票行消費税金額", "仕入返品伝票行消費税金額")
            tableMapping.ColumnMappings.Add("原価率", "原価率")
            tableMapping.ColumnMappings.Add("販売場所区分", "販売場所区分")
            tableMapping.ColumnMappings.Add("プロパー_セール区分", "プロパー_セール区分")
            tableMapping.ColumnMappings.Add("データ処理番号", "データ処理番号")
            tableMapping.ColumnMappings.Add("POS番号", "POS番号")
            tableMapping.ColumnMappings.Add("POSレシート番号", "POSレシート番号")
            tableMapping.ColumnMappings.Add("商品コード_GTIN", "商品コード_GTIN")
            tableMapping.ColumnMappings.Add("百貨店商品補助コード_単品", "百貨店商品補助コード_単品")
            tableMapping.ColumnMappings.Add("取引先型番", "取引先型番")
            tableMapping.ColumnMappings.Add("商品名称", "商品名称")
            tableMapping.ColumnMappings.Add("商品名称半角カナ", "商品名称半角カナ")
            tableMapping.ColumnMappings.Add("メーカーカラーコード", "メーカーカラーコード")
            tableMapping.ColumnMappings.Add("カラー名称半角カナ", "カラー名称半角カナ")
            tableMapping.ColumnMappings.Add("カラー名称", "カラー名称")
            tableMapping.ColumnMappings.Add("メーカーサイズコード", "メーカーサイズコード")
            tableMapping.ColumnMappings.Add("サイズ名称半角カナ", "サイズ名称半角カナ")
            tableMapping.ColumnMappings.Add("サイズ名称", "サイズ名称")
            tableMapping.ColumnMappings.Add("小売指示売単価税抜", "小売指示売単価税抜")
            tableMapping.ColumnMappings.Add("小売指示売単価税込", "小売指示売単価税込")
            tableMapping.ColumnMappings.Add("実売単価税抜", "実売単価税抜")
            tableMapping.ColumnMappings.Add("実売単価税込", "実売単価税込")
            tableMapping.ColumnMappings.Add("原単価税抜", "原単価税抜")
            tableMapping.ColumnMappings.Add("原単価税込", "原単価税込")
            tableMapping.ColumnMappings.Add("数量_仕入_返品", "数量_仕入_返品")
            tableMapping.ColumnMappings.Add("譲渡年月１", "譲渡年月１")
            tableMapping.ColumnMappings.Add("譲渡年月２", "譲渡年月２")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.I10100.My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          H.百貨店企業ＧＬＮ, H.百貨店企業コード, H.百貨店企業名, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.仕入企業ＧＬＮ, H.仕入企業コード, H.仕入企業名, H.支払法人ＧＬＮ, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.支払法人名, H.計上店舗ＧＬＮ, H.計上店舗名, H.仕入企業事業所ＧＬＮ, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.仕入企業事業所コード, H.仕入取引区分, H.仕入区分, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.[伝票番号_仕入_返品], H.[元伝票番号_仕入_返品], H.発注伝票番号, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.販売場所コード, H.品別番号, H.買掛計上日, H.返品メモ, H.税区分, H.税率, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.仕入返品伝票売価金額合計, H.仕入返品伝票原価金額合計, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.仕入返品伝票消費税金額合計, D.[伝票行番号_仕入_返品], D.返品理由, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.百貨店商品コード, D.百貨店商品補助コード, D.取引条件コード, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.仕入返品伝票行売価金額, D.仕入返品伝票行原価金額, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.仕入返品伝票行消費税金額, D.原価率, D.販売場所区分, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.[プロパー_セール区分], P.データ処理番号, P.POS番号, P.POSレシート番号, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      P.[商品コード_GTIN], P.[百貨店商品補助コード_単品], "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      P.取引先型番 & P.取引先型番補助 AS 取引先型番, P.商品名称, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      P.商品名称半角カナ, P.メーカーカラーコード, P.カラー名称半角カナ, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      P.カラー名称, P.メーカーサイズコード, P.サイズ名称半角カナ, P.サイズ名称, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      P.小売指示売単価税抜, P.小売指示売単価税込, P.実売単価税抜, "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      P.実売単価税込, P.原単価税抜, P.原単価税込, P.[数量_仕入_返品],P.譲渡年月１,P.譲" & _ 
                "渡年月２ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            ((仕入計上伝票ヘダー H INNER JOIN"& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      仕入計上伝票明細 D ON H.百貨店企業ＧＬＮ = D.百貨店企業ＧＬＮ AND "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.仕入企業ＧＬＮ = D.仕入企業ＧＬＮ AND "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.計上店舗ＧＬＮ = D.計上店舗ＧＬＮ AND "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.[伝票番号_仕入_返品] = D.[伝票番号_仕入_返品] AND "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.品別番号 = D.品別番号 AND H.買掛計上日 = D.買掛計上日) "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      LEFT OUTER JOIN"& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      仕入計上商品明細 P ON D.百貨店企業ＧＬＮ = P.百貨店企業ＧＬＮ AND "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.仕入企業ＧＬＮ = P.仕入企業ＧＬＮ AND "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.計上店舗ＧＬＮ = P.計上店舗ＧＬＮ AND "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.[伝票番号_仕入_返品] = P.[伝票番号_仕入_返品] AND "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.品別番号 = P.品別番号 AND D.買掛計上日 = P.買掛計上日 AND "& _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.[伝票行番号_仕入_返品] = P.[伝票行番号_仕入_返品])"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.仕入計上照会CsvDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        '<summary>
        'データ取得(WHERE IN(伝票一覧)した場合)
        '</summary>
        Public Overloads Function Fill(ByVal pDataTable As dsDao.仕入計上照会CsvDataTable, ByVal pTargetData As dsDao.仕入計上照会_伝票一覧DataTable) As Integer
            Dim val As New System.Text.StringBuilder
            Dim daoAdapter As New Global.System.Data.OleDb.OleDbDataAdapter
            Dim daoDataTable As New dsDao.仕入計上照会CsvDataTable

            'SQL文作成
            val.Append("SELECT")
            val.Append(" H.百貨店企業ＧＬＮ")
            val.Append(",H.百貨店企業コード")
            val.Append(",H.百貨店企業名")
            val.Append(",H.仕入企業ＧＬＮ")
            val.Append(",H.仕入企業コード")
            val.Append(",H.仕入企業名")
            val.Append(",H.支払法人ＧＬＮ")
            val.Append(",H.支払法人名")
            val.Append(",H.計上店舗ＧＬＮ")
            val.Append(",H.計上店舗名")
            val.Append(",H.仕入企業事業所ＧＬＮ")
            val.Append(",H.仕入企業事業所コード")
            val.Append(",H.仕入取引区分")
            val.Append(",H.仕入区分")
            val.Append(",H.[伝票番号_仕入_返品]")
            val.Append(",H.[元伝票番号_仕入_返品]")
            val.Append(",H.発注伝票番号")
            val.Append(",H.販売場所コード")
            val.Append(",H.品別番号")
            val.Append(",H.買掛計上日")
            val.Append(",H.返品メモ")
            val.Append(",H.税区分")
            val.Append(",H.税率")
            val.Append(",H.仕入返品伝票売価金額合計")
            val.Append(",H.仕入返品伝票原価金額合計")
            val.Append(",H.仕入返品伝票消費税金額合計")
            val.Append(",D.[伝票行番号_仕入_返品]")
            val.Append(",D.返品理由")
            val.Append(",D.百貨店商品コード")
            val.Append(",D.百貨店商品補助コード")
            val.Append(",D.取引条件コード")
            val.Append(",D.仕入返品伝票行売価金額")
            val.Append(",D.仕入返品伝票行原価金額")
            val.Append(",D.仕入返品伝票行消費税金額")
            val.Append(",D.原価率")
            val.Append(",D.販売場所区分")
            val.Append(",D.[プロパー_セール区分]")
            val.Append(",P.データ処理番号")
            val.Append(",P.POS番号")
            val.Append(",P.POSレシート番号")
            val.Append(",P.[商品コード_GTIN]")
            val.Append(",P.[百貨店商品補助コード_単品]")
            val.Append(",P.取引先型番 & P.取引先型番補助 AS [取引先型番]")
            val.Append(",P.商品名称")
            val.Append(",P.商品名称半角カナ")
            val.Append(",P.メーカーカラーコード")
            val.Append(",P.カラー名称半角カナ")
            val.Append(",P.カラー名称")
            val.Append(",P.メーカーサイズコード")
            val.Append(",P.サイズ名称半角カナ")
            val.Append(",P.サイズ名称")
            val.Append(",P.小売指示売単価税抜")
            val.Append(",P.小売指示売単価税込")
            val.Append(",P.実売単価税抜")
            val.Append(",P.実売単価税込")
            val.Append(",P.原単価税抜")
            val.Append(",P.原単価税込")
            val.Append(",P.[数量_仕入_返品]")
            val.Append(",P.[譲渡年月１]")
            val.Append(",P.[譲渡年月２]")
            val.Append("FROM ((仕入計上伝票ヘダー H")
            val.Append(" INNER JOIN 仕入計上伝票明細 D")
            val.Append(" ON H.百貨店企業ＧＬＮ=D.百貨店企業ＧＬＮ")
            val.Append(" AND H.仕入企業ＧＬＮ=D.仕入企業ＧＬＮ")
            val.Append(" AND H.計上店舗ＧＬＮ=D.計上店舗ＧＬＮ")
            val.Append(" AND H.[伝票番号_仕入_返品]=D.[伝票番号_仕入_返品]")
            val.Append(" AND H.品別番号=D.品別番号")
            val.Append(" AND H.買掛計上日=D.買掛計上日")
            val.Append(" AND H.仕入取引区分=D.仕入取引区分)")
            val.Append(" LEFT OUTER JOIN 仕入計上商品明細 P")
            val.Append(" ON D.百貨店企業ＧＬＮ=P.百貨店企業ＧＬＮ")
            val.Append(" AND D.仕入企業ＧＬＮ=P.仕入企業ＧＬＮ")
            val.Append(" AND D.計上店舗ＧＬＮ=P.計上店舗ＧＬＮ")
            val.Append(" AND D.[伝票番号_仕入_返品]=P.[伝票番号_仕入_返品]")
            val.Append(" AND D.品別番号=P.品別番号")
            val.Append(" AND D.買掛計上日=P.買掛計上日")
            val.Append(" AND D.[伝票行番号_仕入_返品]=P.[伝票行番号_仕入_返品]")
            val.Append(" AND D.仕入取引区分=P.仕入取引区分)")
            val.Append(" WHERE H.百貨店企業ＧＬＮ=?")
            val.Append(" AND H.仕入企業ＧＬＮ=?")
            val.Append(" AND H.計上店舗ＧＬＮ=?")
            val.Append(" AND H.[伝票番号_仕入_返品]=?")
            val.Append(" AND H.品別番号=?")
            val.Append(" AND H.買掛計上日=?")
            val.Append(" AND H.仕入取引区分=?")
            val.Append(" ORDER BY")
            val.Append(" D.[伝票行番号_仕入_返品]")
            val.Append(" ,P.データ処理番号")
            daoAdapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand(val.ToString, Me.Connection)

            daoAdapter.SelectCommand.Parameters.Add("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.VarChar)
            daoAdapter.SelectCommand.Parameters.Add("仕入企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.VarChar)
            daoAdapter.SelectCommand.Parameters.Add("計上店舗ＧＬＮ", Global.System.Data.OleDb.OleDbType.VarChar)
            daoAdapter.SelectCommand.Parameters.Add("伝票番号_仕入_返品", Global.System.Data.OleDb.OleDbType.VarChar)
            daoAdapter.SelectCommand.Parameters.Add("品別番号", Global.System.Data.OleDb.OleDbType.VarChar)
            daoAdapter.SelectCommand.Parameters.Add("買掛計上日", Global.System.Data.OleDb.OleDbType.Date)
            daoAdapter.SelectCommand.Parameters.Add("仕入取引区分", Global.System.Data.OleDb.OleDbType.VarChar)

            'データ取得
            For Each targetRow As dsDao.仕入計上照会_伝票一覧Row In pTargetData.Rows
                daoDataTable.Clear()

                daoAdapter.SelectCommand.Parameters(0).Value = targetRow.百貨店企業ＧＬＮ
                daoAdapter.SelectCommand.Parameters(1).Value = targetRow.仕入企業ＧＬＮ
                daoAdapter.SelectCommand.Parameters(2).Value = targetRow.計上店舗ＧＬＮ
                daoAdapter.SelectCommand.Parameters(3).Value = targetRow.伝票番号_仕入_返品
                daoAdapter.SelectCommand.Parameters(4).Value = targetRow.品別番号
                daoAdapter.SelectCommand.Parameters(5).Value = targetRow.買掛計上日
                daoAdapter.SelectCommand.Parameters(6).Value = targetRow.仕入取引区分C

                'SQL実行
                daoAdapter.Fill(daoDataTable)

                'データテーブルマージ
                For Each daoRow As Global.System.Data.DataRow In daoDataTable.Rows
                    pDataTable.ImportRow(daoRow)
                Next
            Next

            Return pDataTable.Rows.Count
        End Function
    End Class
    
End Namespace
