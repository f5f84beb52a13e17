Option Strict Off
Option Explicit On

Namespace dsSyohinMstDaoTableAdapters

    '''<summary>
    '''商品マスタ_カタログ_単品 テーブルアダプタ（接続・コマンド・取得）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class 商品マスタ_カタログ_単品TableAdapter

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
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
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
            tableMapping.DataSetTable = "商品マスタ_カタログ_単品"
            tableMapping.ColumnMappings.Add("取引先型番", "取引先型番")
            tableMapping.ColumnMappings.Add("商品コード_ＧＴＩＮ", "商品コード_ＧＴＩＮ")
            tableMapping.ColumnMappings.Add("レシート商品名", "レシート商品名")
            tableMapping.ColumnMappings.Add("レシート商品名半角カナ", "レシート商品名半角カナ")
            tableMapping.ColumnMappings.Add("商品単品名称", "商品単品名称")
            tableMapping.ColumnMappings.Add("商品単品名称半角カナ", "商品単品名称半角カナ")
            tableMapping.ColumnMappings.Add("標準カラーコード", "標準カラーコード")
            tableMapping.ColumnMappings.Add("メーカーカラーコード", "メーカーカラーコード")
            tableMapping.ColumnMappings.Add("カラー名称", "カラー名称")
            tableMapping.ColumnMappings.Add("カラー名称半角カナ", "カラー名称半角カナ")
            tableMapping.ColumnMappings.Add("共通サイズコード", "共通サイズコード")
            tableMapping.ColumnMappings.Add("メーカーサイズコード", "メーカーサイズコード")
            tableMapping.ColumnMappings.Add("サイズ名称", "サイズ名称")
            tableMapping.ColumnMappings.Add("サイズ名称半角カナ", "サイズ名称半角カナ")
            tableMapping.ColumnMappings.Add("小売指示売単価税抜", "小売指示売単価税抜")
            tableMapping.ColumnMappings.Add("小売指示売単価税込", "小売指示売単価税込")
            tableMapping.ColumnMappings.Add("メーカー希望小売価格税抜_GTIN", "メーカー希望小売価格税抜_GTIN")
            tableMapping.ColumnMappings.Add("メーカー希望小売価格税込_GTIN", "メーカー希望小売価格税込_GTIN")
            tableMapping.ColumnMappings.Add("ＧＴＩＮ原価税抜", "ＧＴＩＮ原価税抜")
            tableMapping.ColumnMappings.Add("ＧＴＩＮ原価税込", "ＧＴＩＮ原価税込")
            tableMapping.ColumnMappings.Add("商品属性_単品_００", "商品属性_単品_００")
            tableMapping.ColumnMappings.Add("商品属性_単品_０１", "商品属性_単品_０１")
            tableMapping.ColumnMappings.Add("商品属性_単品_０２", "商品属性_単品_０２")
            tableMapping.ColumnMappings.Add("商品属性_単品_０３", "商品属性_単品_０３")
            tableMapping.ColumnMappings.Add("商品属性_単品_０４", "商品属性_単品_０４")
            tableMapping.ColumnMappings.Add("商品属性_単品_０５", "商品属性_単品_０５")
            tableMapping.ColumnMappings.Add("商品属性_単品_０６", "商品属性_単品_０６")
            tableMapping.ColumnMappings.Add("商品属性_単品_０７", "商品属性_単品_０７")
            tableMapping.ColumnMappings.Add("商品属性_単品_０８", "商品属性_単品_０８")
            tableMapping.ColumnMappings.Add("商品属性_単品_０９", "商品属性_単品_０９")
            tableMapping.ColumnMappings.Add("商品属性_単品_１０", "商品属性_単品_１０")
            tableMapping.ColumnMappings.Add("商品属性_単品_１１", "商品属性_単品_１１")
            tableMapping.ColumnMappings.Add("商品属性_単品_１２", "商品属性_単品_１２")
            tableMapping.ColumnMappings.Add("商品属性_単品_１３", "商品属性_単品_１３")
            tableMapping.ColumnMappings.Add("商品属性_単品_１４", "商品属性_単品_１４")
            tableMapping.ColumnMappings.Add("商品属性_単品_１５", "商品属性_単品_１５")
            tableMapping.ColumnMappings.Add("商品属性_単品_１６", "商品属性_単品_１６")
            tableMapping.ColumnMappings.Add("商品属性_単品_１７", "商品属性_単品_１７")
            tableMapping.ColumnMappings.Add("商品属性_単品_１８", "商品属性_単品_１８")
            tableMapping.ColumnMappings.Add("商品属性_単品_１９", "商品属性_単品_１９")
            tableMapping.ColumnMappings.Add("初回作成日", "初回作成日")
            tableMapping.ColumnMappings.Add("最終更新日", "最終更新日")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, レシート商品名, 商品コード_ＧＴＩＮ, レシート商品名半角カナ, 商品単品名称, 商品単品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称, カラー名称半角カナ, 共通サイズコード, メーカーサイズコード, サイズ名称, サイズ名称半角カナ, 小売指示売単価税抜, 小売指示売単価税込, メーカー希望小売価格税抜_GTIN, メーカー希望小売価格税込_GTIN, ＧＴＩＮ原価税抜, ＧＴＩＮ原価税込, 商品属性_単品_００, 商品属性_単品_０１, 商品属性_単品_０２, 商品属性_単品_０３, 商品属性_単品_０４, 商品属性_単品_０５, 商品属性_単品_０６, 商品属性_単品_０７, 商品属性_単品_０８, 商品属性_単品_０９, 商品属性_単品_１０, 商品属性_単品_１１, 商品属性_単品_１２, 商品属性_単品_１３, 商品属性_単品_１４, 商品属性_単品_１５, 商品属性_単品_１６, 商品属性_単品_１７, 商品属性_単品_１８, 商品属性_単品_１９, 初回作成日, 最終更新日) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先型番", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "取引先型番", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("レシート商品名", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "レシート商品名", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品コード_ＧＴＩＮ", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品コード_ＧＴＩＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("レシート商品名半角カナ", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "レシート商品名半角カナ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品単品名称", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品単品名称", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品単品名称半角カナ", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品単品名称半角カナ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("標準カラーコード", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "標準カラーコード", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メーカーカラーコード", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "メーカーカラーコード", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("カラー名称", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "カラー名称", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("カラー名称半角カナ", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "カラー名称半角カナ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("共通サイズコード", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "共通サイズコード", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メーカーサイズコード", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "メーカーサイズコード", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("サイズ名称", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "サイズ名称", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("サイズ名称半角カナ", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "サイズ名称半角カナ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("小売指示売単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "小売指示売単価税抜", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("小売指示売単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "小売指示売単価税込", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メーカー希望小売価格税抜_GTIN", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "メーカー希望小売価格税抜_GTIN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メーカー希望小売価格税込_GTIN", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "メーカー希望小売価格税込_GTIN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ＧＴＩＮ原価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ＧＴＩＮ原価税抜", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ＧＴＩＮ原価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ＧＴＩＮ原価税込", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_００", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_００", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_０１", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_０１", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_０２", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_０２", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_０３", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_０３", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_０４", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_０４", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_０５", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_０５", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_０６", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_０６", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_０７", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_０７", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_０８", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_０８", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_０９", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_０９", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１０", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１０", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１１", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１１", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１２", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１２", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１３", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１３", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１４", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１４", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１５", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１５", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１６", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１６", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１７", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１７", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１８", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１８", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品属性_単品_１９", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品属性_単品_１９", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("初回作成日", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "初回作成日", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("最終更新日", Global.System.Data.OleDb.OleDbType.Date, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "最終更新日", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 取引先型番, 商品コード_ＧＴＩＮ, レシート商品名, レシート商品名半角カナ, 商品単品名称, 商品単品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称, カラー名称半角カナ, 共通サイズコード, メーカーサイズコード, サイズ名称, サイズ名称半角カナ, 小売指示売単価税抜, 小売指示売単価税込, メーカー希望小売価格税抜_GTIN, メーカー希望小売価格税込_GTIN, ＧＴＩＮ原価税抜, ＧＴＩＮ原価税込, 商品属性_単品_００, 商品属性_単品_０１, 商品属性_単品_０２, 商品属性_単品_０３, 商品属性_単品_０４, 商品属性_単品_０５, 商品属性_単品_０６, 商品属性_単品_０７, 商品属性_単品_０８, 商品属性_単品_０９, 商品属性_単品_１０, 商品属性_単品_１１, 商品属性_単品_１２, 商品属性_単品_１３, 商品属性_単品_１４, 商品属性_単品_１５, 商品属性_単品_１６, 商品属性_単品_１７, 商品属性_単品_１８, 商品属性_単品_１９, 初回作成日, 最終更新日 FROM 商品マスタ_カタログ_単品 WHERE 取引先型番 = ? AND 商品コード_ＧＴＩＮ = ?"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先型番", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "取引先型番", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品コード_ＧＴＩＮ", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "商品コード_ＧＴＩＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        '''<summary>型番とJANを指定して取得する</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetDataBy(ByVal 取引先型番 As String, ByVal 商品コード_ＧＴＩＮ As String) As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (取引先型番 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(取引先型番,String)
            End If
            If (商品コード_ＧＴＩＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(商品コード_ＧＴＩＮ,String)
            End If
            Dim dataTable As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable = New dsSyohinMstDao.商品マスタ_カタログ_単品DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''商品マスタ_カタログ_型番 テーブルアダプタ（接続・コマンド・取得）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class 商品マスタ_カタログ_型番TableAdapter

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
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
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
            tableMapping.DataSetTable = "商品マスタ_カタログ_型番"
            tableMapping.ColumnMappings.Add("取引先型番", "取引先型番")
            tableMapping.ColumnMappings.Add("取引先型番補助", "取引先型番補助")
            tableMapping.ColumnMappings.Add("グループ", "グループ")
            tableMapping.ColumnMappings.Add("商品名称", "商品名称")
            tableMapping.ColumnMappings.Add("商品名称半角カナ", "商品名称半角カナ")
            tableMapping.ColumnMappings.Add("取引先型番名称", "取引先型番名称")
            tableMapping.ColumnMappings.Add("製造元企業ＧＬＮ", "製造元企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("商品管理区分", "商品管理区分")
            tableMapping.ColumnMappings.Add("プロパー_セール区分", "プロパー_セール区分")
            tableMapping.ColumnMappings.Add("展開予定開始日", "展開予定開始日")
            tableMapping.ColumnMappings.Add("展開予定終了日", "展開予定終了日")
            tableMapping.ColumnMappings.Add("展開年度", "展開年度")
            tableMapping.ColumnMappings.Add("メーカー希望小売価格税抜_スタイル", "メーカー希望小売価格税抜_スタイル")
            tableMapping.ColumnMappings.Add("メーカー希望小売価格税込_スタイル", "メーカー希望小売価格税込_スタイル")
            tableMapping.ColumnMappings.Add("シーズンコード", "シーズンコード")
            tableMapping.ColumnMappings.Add("メーカーブランド", "メーカーブランド")
            tableMapping.ColumnMappings.Add("商品カテゴリー", "商品カテゴリー")
            tableMapping.ColumnMappings.Add("商品標準分類コード", "商品標準分類コード")
            tableMapping.ColumnMappings.Add("素材１", "素材１")
            tableMapping.ColumnMappings.Add("素材２", "素材２")
            tableMapping.ColumnMappings.Add("原産国", "原産国")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_００", "商品属性_スタイル_００")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_０１", "商品属性_スタイル_０１")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_０２", "商品属性_スタイル_０２")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_０３", "商品属性_スタイル_０３")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_０４", "商品属性_スタイル_０４")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_０５", "商品属性_スタイル_０５")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_０６", "商品属性_スタイル_０６")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_０７", "商品属性_スタイル_０７")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_０８", "商品属性_スタイル_０８")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_０９", "商品属性_スタイル_０９")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１０", "商品属性_スタイル_１０")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１１", "商品属性_スタイル_１１")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１２", "商品属性_スタイル_１２")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１３", "商品属性_スタイル_１３")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１４", "商品属性_スタイル_１４")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１５", "商品属性_スタイル_１５")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１６", "商品属性_スタイル_１６")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１７", "商品属性_スタイル_１７")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１８", "商品属性_スタイル_１８")
            tableMapping.ColumnMappings.Add("商品属性_スタイル_１９", "商品属性_スタイル_１９")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("税率", "税率")
            tableMapping.ColumnMappings.Add("有効日", "有効日")
            tableMapping.ColumnMappings.Add("削除予定日", "削除予定日")
            tableMapping.ColumnMappings.Add("発注単位入数", "発注単位入数")
            tableMapping.ColumnMappings.Add("発注単位数", "発注単位数")
            tableMapping.ColumnMappings.Add("最小発注単位", "最小発注単位")
            tableMapping.ColumnMappings.Add("納入形態", "納入形態")
            tableMapping.ColumnMappings.Add("初回作成日", "初回作成日")
            tableMapping.ColumnMappings.Add("最終更新日", "最終更新日")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 取引先型番, 取引先型番補助, グループ, 商品名称, 商品名称半角カナ, 取引先型番名称, 製造元企業ＧＬＮ, 商品管理区分, プロパー_セール区分, 展開予定開始日, 展開予定終了日, 展開年度, メーカー希望小売価格税抜_スタイル, メーカー希望小売価格税込_スタイル, シーズンコード, メーカーブランド, 商品カテゴリー, 商品標準分類コード, 素材１, 素材２, 原産国, 商品属性_スタイル_００, 商品属性_スタイル_０１, 商品属性_スタイル_０２, 商品属性_スタイル_０３, 商品属性_スタイル_０４, 商品属性_スタイル_０５, 商品属性_スタイル_０６, 商品属性_スタイル_０７, 商品属性_スタイル_０８, 商品属性_スタイル_０９, 商品属性_スタイル_１０, 商品属性_スタイル_１１, 商品属性_スタイル_１２, 商品属性_スタイル_１３, 商品属性_スタイル_１４, 商品属性_スタイル_１５, 商品属性_スタイル_１６, 商品属性_スタイル_１７, 商品属性_スタイル_１８, 商品属性_スタイル_１９, 税区分, 税率, 有効日, 削除予定日, 発注単位入数, 発注単位数, 最小発注単位, 納入形態, 初回作成日, 最終更新日 FROM 商品マスタ_カタログ_型番 WHERE 取引先型番 = ?"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先型番", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "取引先型番", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        '''<summary>型番を指定して取得する</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetDataBy(ByVal 取引先型番 As String) As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (取引先型番 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(取引先型番,String)
            End If
            Dim dataTable As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable = New dsSyohinMstDao.商品マスタ_カタログ_型番DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

End Namespace
