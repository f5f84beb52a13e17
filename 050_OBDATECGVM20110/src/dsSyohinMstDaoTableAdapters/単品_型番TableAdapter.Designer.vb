Option Strict Off
Option Explicit On

Namespace dsSyohinMstDaoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 単品_型番TableAdapter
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
        Private Property Connection() As Global.System.Data.OleDb.OleDbConnection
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
            tableMapping.DataSetTable = "単品_型番"
            tableMapping.ColumnMappings.Add("取引先型番", "取引先型番")
            tableMapping.ColumnMappings.Add("レシート商品名", "レシート商品名")
            tableMapping.ColumnMappings.Add("メーカーカラーコード", "メーカーカラーコード")
            tableMapping.ColumnMappings.Add("カラー名称", "カラー名称")
            tableMapping.ColumnMappings.Add("Expr1", "カラー表示用")
            tableMapping.ColumnMappings.Add("メーカーサイズコード", "メーカーサイズコード")
            tableMapping.ColumnMappings.Add("サイズ名称", "サイズ名称")
            tableMapping.ColumnMappings.Add("Expr2", "サイズ表示用")
            tableMapping.ColumnMappings.Add("小売指示売単価税抜", "小売指示売単価税抜")
            tableMapping.ColumnMappings.Add("展開予定開始日", "展開予定開始日")
            tableMapping.ColumnMappings.Add("展開予定終了日", "展開予定終了日")
            tableMapping.ColumnMappings.Add("有効日", "有効日")
            tableMapping.ColumnMappings.Add("商品名称", "商品名称")
            tableMapping.ColumnMappings.Add("シーズンコード", "シーズンコード")
            tableMapping.ColumnMappings.Add("メーカーブランド", "メーカーブランド")
            tableMapping.ColumnMappings.Add("取引先型番補助", "取引先型番補助")
            tableMapping.ColumnMappings.Add("グループ", "グループ")
            tableMapping.ColumnMappings.Add("商品コード_ＧＴＩＮ", "商品コード_ＧＴＩＮ")
            tableMapping.ColumnMappings.Add("製造元企業ＧＬＮ", "製造元企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("発注単位入数", "発注単位入数")
            tableMapping.ColumnMappings.Add("メーカー希望小売価格税抜_スタイル", "メーカー希望小売価格税抜_スタイル")
            tableMapping.ColumnMappings.Add("メーカー希望小売価格税込_スタイル", "メーカー希望小売価格税込_スタイル")
            tableMapping.ColumnMappings.Add("小売指示売単価税込", "小売指示売単価税込")
            tableMapping.ColumnMappings.Add("商品標準分類コード", "商品標準分類コード")
            tableMapping.ColumnMappings.Add("Expr3", "JAN売価")
            tableMapping.ColumnMappings.Add("Expr4", "型番売価")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.M20110.My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          [商品マスタ_カタログ_単品].取引先型番, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].レシート商品名, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーカラーコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].カラー名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーカラーコード & ' ' & [商品マスタ_カタログ_単品].カラー名称" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                       AS Expr1, [商品マスタ_カタログ_単品].メーカーサイズコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].サイズ名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーサイズコード & ' ' & [商品マスタ_カタログ_単品].サイズ名称" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                       AS Expr2, [商品マスタ_カタログ_型番].展開予定開始日, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].展開予定終了日, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].有効日, [商品マスタ_カタログ_型番].商品名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].シーズンコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].メーカーブランド, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].[商品コード_ＧＴＩＮ], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].製造元企業ＧＬＮ, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].グループ, [商品マスタ_カタログ_型番].税区分, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].発注単位入数, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].商品標準分類コード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税抜, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税込, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      IIF(IsNULL([商品マスタ_カタログ_単品].小売指示売単価税抜), " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税込, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税抜) AS Expr3, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      IIF(IsNULL([商品マスタ_カタログ_型番].[メーカー希望小売価格税抜_スタイル])," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                       [商品マスタ_カタログ_型番].[メーカー希望小売価格税込_スタイル], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税抜_スタイル]) AS Expr4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税抜_スタイル], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税込_スタイル]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ([商品マスタ_カタログ_型番] RIGHT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品] ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].取引先型番 = [商品マスタ_カタログ_単品].取引先型番)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT          [商品マスタ_カタログ_単品].取引先型番, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].レシート商品名, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーカラーコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].カラー名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーカラーコード & ' ' & [商品マスタ_カタログ_単品].カラー名称" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                       AS Expr1, [商品マスタ_カタログ_単品].メーカーサイズコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].サイズ名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーサイズコード & ' ' & [商品マスタ_カタログ_単品].サイズ名称" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                       AS Expr2, [商品マスタ_カタログ_型番].展開予定開始日, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].展開予定終了日, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].有効日, [商品マスタ_カタログ_型番].商品名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].シーズンコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].メーカーブランド, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].[商品コード_ＧＴＩＮ], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].製造元企業ＧＬＮ, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].グループ, [商品マスタ_カタログ_型番].税区分, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].発注単位入数, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].商品標準分類コード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税抜, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税込, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      IIF(IsNULL([商品マスタ_カタログ_単品].小売指示売単価税抜), " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税込, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税抜) AS Expr3, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      IIF(IsNULL([商品マスタ_カタログ_型番].[メーカー希望小売価格税抜_スタイル])," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                       [商品マスタ_カタログ_型番].[メーカー希望小売価格税込_スタイル], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税抜_スタイル]) AS Expr4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税抜_スタイル], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税込_スタイル]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            (([商品マスタ_カタログ_単品] LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番] ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].取引先型番 = [商品マスタ_カタログ_単品].取引先型番)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                       INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_プロファイル] ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_プロファイル].取引先型番 = [商品マスタ_カタログ_単品].取引先型番)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE           ([商品マスタ_プロファイル].百貨店企業ＧＬＮ = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "GROUP BY     [商品マスタ_カタログ_単品].取引先型番, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].レシート商品名, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーカラーコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].カラー名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーサイズコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].サイズ名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].展開予定開始日, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].展開予定終了日, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].有効日, [商品マスタ_カタログ_型番].商品名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].シーズンコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].メーカーブランド, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].[商品コード_ＧＴＩＮ], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].製造元企業ＧＬＮ, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].グループ, [商品マスタ_カタログ_型番].税区分, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].発注単位入数, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].商品標準分類コード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税抜, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税込, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税抜_スタイル], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税込_スタイル]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY     [商品マスタ_カタログ_単品].取引先型番, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].レシート商品名, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーカラーコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].カラー名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].メーカーサイズコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].サイズ名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].展開予定開始日, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].展開予定終了日, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].有効日, [商品マスタ_カタログ_型番].商品名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].シーズンコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].メーカーブランド, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].[商品コード_ＧＴＩＮ], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].製造元企業ＧＬＮ, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].グループ, [商品マスタ_カタログ_型番].税区分, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].発注単位入数, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].商品標準分類コード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税抜, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_単品].小売指示売単価税込, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税抜_スタイル], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                      [商品マスタ_カタログ_型番].[メーカー希望小売価格税込_スタイル]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsSyohinMstDao.単品_型番DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsSyohinMstDao.単品_型番DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSyohinMstDao.単品_型番DataTable = New dsSyohinMstDao.単品_型番DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDept(ByVal dataTable As dsSyohinMstDao.単品_型番DataTable, ByVal 百貨店企業ＧＬＮ As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDept(ByVal 百貨店企業ＧＬＮ As String) As dsSyohinMstDao.単品_型番DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            Dim dataTable As dsSyohinMstDao.単品_型番DataTable = New dsSyohinMstDao.単品_型番DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' 取得処理
        ''' </summary>
        ''' <param name="poTable"></param>
        ''' <param name="pstrGroupCd">グループ</param>
        ''' <param name="pstrFKatabanCd">取引先型番（自）</param>
        ''' <param name="pstrTKatabanCd">取引先型番（至）</param>
        ''' <param name="pstrMBrand">メーカーブランド</param>
        ''' <param name="pstrMColorCd">メーカーカラーコード</param>
        ''' <param name="pstrMSizeCd">メーカーサイズコード</param>
        ''' <param name="pstrMSaibunruiCd">メーカ標準分類コード</param>
        ''' <param name="pstrMBaika">メーカー希望小売価格</param>
        ''' <remarks></remarks>
        Public Overloads Sub Fill(ByRef poTable As dsSyohinMstDao.単品_型番DataTable, _
                                 ByVal pstrGroupCd As String, _
                                 ByVal pstrFKatabanCd As String, _
                                 ByVal pstrTKatabanCd As String, _
                                 ByVal pstrMBrand As String, _
                                 ByVal pstrMColorCd As String, _
                                 ByVal pstrMSizeCd As String, _
                                 ByVal pstrMSaibunruiCd As String, _
                                 ByVal pstrMBaika As String)

            Dim lstrSql As String = String.Empty
            poTable = New dsSyohinMstDao.単品_型番DataTable

            Dim loCmd As System.Data.OleDb.OleDbCommand = Nothing
            Dim loParams As New List(Of System.Data.OleDb.OleDbParameter)
            lstrSql = PfCreateGetTblSql(pstrGroupCd, pstrFKatabanCd, pstrTKatabanCd, pstrMBrand, pstrMColorCd, pstrMSizeCd, pstrMSaibunruiCd, pstrMBaika, loParams)
            loCmd = Me.GetCommand(lstrSql)
            loCmd.Parameters.AddRange(loParams.ToArray())
            loCmd.Connection = Connection
            Adapter.SelectCommand = loCmd

            Adapter.Fill(poTable)
        End Sub

        Public Overloads Function GetData(ByVal pstrGroupCd As String, _
                                ByVal pstrFKatabanCd As String, _
                                ByVal pstrTKatabanCd As String, _
                                ByVal pstrMBrand As String, _
                                ByVal pstrMColorCd As String, _
                                ByVal pstrMSizeCd As String, _
                                ByVal pstrMSaibunruiCd As String, _
                                ByVal pstrMBaika As String) As dsSyohinMstDao.単品_型番DataTable
            Dim loTbl As New dsSyohinMstDao.単品_型番DataTable
            Call Fill(loTbl, pstrGroupCd, pstrFKatabanCd, pstrTKatabanCd, pstrMBrand, pstrMColorCd, pstrMSizeCd, pstrMSaibunruiCd, pstrMBaika)
            Return loTbl
        End Function

        Private Function PfCreateGetTblSql(ByVal pstrGroupCd As String, _
                                           ByVal pstrFKatabanCd As String, _
                                           ByVal pstrTKatabanCd As String, _
                                           ByVal pstrMBrand As String, _
                                           ByVal pstrMColorCd As String, _
                                           ByVal pstrMSizeCd As String, _
                                           ByVal pstrMSaibunruiCd As String, _
                                           ByVal pstrMBaika As String, _
                                           ByVal poParams As List(Of System.Data.OleDb.OleDbParameter)) As String

            Dim lstrSql As New System.Text.StringBuilder

            lstrSql.Append(" SELECT ")
            lstrSql.Append("   T.取引先型番")
            lstrSql.Append("   ,T.商品コード_ＧＴＩＮ ")
            lstrSql.Append("   ,T.レシート商品名 ")
            lstrSql.Append("   ,T.メーカーカラーコード & '/' & T.メーカーサイズコード AS カラーサイズ表示用 ")
            lstrSql.Append("   ,T.小売指示売単価税込 ")
            lstrSql.Append("   ,T.小売指示売単価税抜 ")
            lstrSql.Append("   ,IIF(K.税区分 = '2',T.小売指示売単価税込,T.小売指示売単価税抜) AS JAN売価 ")
            lstrSql.Append("   ,IIF(K.税区分 = '2',K.メーカー希望小売価格税込_スタイル,K.メーカー希望小売価格税抜_スタイル) AS 型番売価 ")
            lstrSql.Append("   ,K.メーカー希望小売価格税抜_スタイル ")
            lstrSql.Append("   ,K.メーカー希望小売価格税込_スタイル ")
            lstrSql.Append("   ,K.展開予定開始日 ")
            lstrSql.Append("   ,K.展開予定終了日 ")
            lstrSql.Append("   ,K.有効日, K.商品名称 ")
            lstrSql.Append("   ,K.製造元企業ＧＬＮ ")
            lstrSql.Append("   ,K.シーズンコード ")
            lstrSql.Append("   ,K.メーカーブランド ")
            lstrSql.Append("   ,K.発注単位入数 ")
            lstrSql.Append("   ,K.税区分 ")
            lstrSql.Append("   ,K.商品標準分類コード ")
            lstrSql.Append("   ,K.商品管理区分 ")
            lstrSql.Append(" FROM   (商品マスタ_カタログ_単品 AS T  ")
            lstrSql.Append(" INNER JOIN 商品マスタ_カタログ_型番 AS K ")
            lstrSql.Append("   ON   K.取引先型番 = T.取引先型番) ")
            lstrSql.Append(" WHERE K.グループ = ? ")
            poParams.Add(New System.Data.OleDb.OleDbParameter("グループ", If(pstrGroupCd, String.Empty)))

            If String.IsNullOrEmpty(pstrFKatabanCd) = False Then
                If String.IsNullOrEmpty(pstrTKatabanCd) Then
                    lstrSql.Append(" AND T.取引先型番 >= ? ")
                    poParams.Add(New System.Data.OleDb.OleDbParameter("取引先型番自", pstrFKatabanCd))
                Else
                    lstrSql.Append(" AND T.取引先型番 BETWEEN ? AND ? ")
                    poParams.Add(New System.Data.OleDb.OleDbParameter("取引先型番自", pstrFKatabanCd))
                    poParams.Add(New System.Data.OleDb.OleDbParameter("取引先型番至", pstrTKatabanCd))
                End If
            End If

            If String.IsNullOrEmpty(pstrMBrand) = False Then
                lstrSql.Append(" AND K.メーカーブランド = ? ")
                poParams.Add(New System.Data.OleDb.OleDbParameter("メーカーブランド", pstrMBrand))
            End If

            If String.IsNullOrEmpty(pstrMColorCd) = False Then
                lstrSql.Append(" AND T.メーカーカラーコード = ? ")
                poParams.Add(New System.Data.OleDb.OleDbParameter("メーカーカラーコード", pstrMColorCd))
            End If

            If String.IsNullOrEmpty(pstrMSizeCd) = False Then
                lstrSql.Append(" AND T.メーカーサイズコード = ? ")
                poParams.Add(New System.Data.OleDb.OleDbParameter("メーカーサイズコード", pstrMSizeCd))
            End If

            If String.IsNullOrEmpty(pstrMSaibunruiCd) = False Then
                lstrSql.Append(" AND T.共通サイズコード LIKE ? ")
                poParams.Add(New System.Data.OleDb.OleDbParameter("共通サイズコード", pstrMSaibunruiCd & "%"))
            End If

            lstrSql.Append("order by T.取引先型番,T.商品コード_ＧＴＩＮ ASC")

            Return lstrSql.ToString
        End Function

    End Class
    
End Namespace
