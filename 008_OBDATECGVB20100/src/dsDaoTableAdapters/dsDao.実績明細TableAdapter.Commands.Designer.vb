Option Strict Off
Option Explicit On

Imports OBDATEC.FW.DBUtil

'******************************************************************************
'*  実績明細テーブルアダプタの生成部分（接続、InitAdapter、GetDataByGln）と、
'*  一覧から削除する実績ヘダーのテーブルアダプタ
'******************************************************************************
Namespace dsDaoTableAdapters

    Partial Public Class 実績明細TableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        '''<summary>最後に渡したコマンド（CreateUpdateSQL・CreateInsertSQL がその行の値をパラメータに設定する）</summary>
        Private mCommand As Global.System.Data.OleDb.OleDbCommand

        '''<summary>列（Insert・Update のパラメータ順）</summary>
        Private Shared ReadOnly C_列 As String() = {"百貨店企業ＧＬＮ", "仕入企業ＧＬＮ", "伝票番号", "梱包番号", "仕入伝票番号", "伝票行番号", "納品提案行番号", "発注伝票行番号", "仕入伝票行番号", "出荷伝票行番号", "百貨店商品コード", "百貨店商品補助コード", "取引条件コード", "商品コード_ＧＴＩＮ", "取引先型番", "取引先型番補助", "商品名称", "商品名称半角カナ", "標準カラーコード", "メーカーカラーコード", "カラー名称半角カナ", "カラー名称", "共通サイズコード", "メーカーサイズコード", "サイズ名称半角カナ", "サイズ名称", "値札種別", "小売指示売単価税抜", "小売指示売単価税込", "マークダウン後売単価税抜", "マークダウン後売単価税込", "原単価税抜", "原単価税込", "納品提案数量", "取引先在庫数量", "発注数量", "出荷数量", "発注単位数", "発注単位入数", "納品実検品数量", "納品受入確定数量", "スキャン指定区分", "欠品区分", "欠品数量", "仕入区分", "初回作成日", "最終更新日"}

        '''<summary>主キー</summary>
        Private Shared ReadOnly C_キー As String() = {"百貨店企業ＧＬＮ", "仕入企業ＧＬＮ", "伝票番号", "伝票行番号"}

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Transaction = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Transaction = value
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "実績明細"
            For Each strCol As String In C_列
                tableMapping.ColumnMappings.Add(strCol, strCol)
            Next
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 梱包番号, 仕入伝票番号, 伝票行番号, 納品提案行番号, 発注伝票行番号, 仕入伝票行番号, 出荷伝票行番号, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, [商品コード_ＧＴＩＮ], 取引先型番, 取引先型番補助, 商品名称, 商品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称半角カナ, カラー名称, 共通サイズコード, メーカーサイズコード, サイズ名称半角カナ, サイズ名称, 値札種別, 小売指示売単価税抜, 小売指示売単価税込, マークダウン後売単価税抜, マークダウン後売単価税込, 原単価税抜, 原単価税込, 納品提案数量, 取引先在庫数量, 発注数量, 出荷数量, 発注単位数, 発注単位入数, 納品実検品数量, 納品受入確定数量, スキャン指定区分, 欠品区分, 欠品数量, 仕入区分, 初回作成日, 最終更新日) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text

            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "百貨店企業ＧＬＮ"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "仕入企業ＧＬＮ"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("伝票番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "伝票番号"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("梱包番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "梱包番号"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入伝票番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "仕入伝票番号"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("伝票行番号", Global.System.Data.OleDb.OleDbType.SmallInt, 0, "伝票行番号"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("納品提案行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "納品提案行番号"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("発注伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注伝票行番号"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "仕入伝票行番号"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("出荷伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "出荷伝票行番号"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店商品コード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "百貨店商品コード"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店商品補助コード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "百貨店商品補助コード"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引条件コード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "取引条件コード"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品コード_ＧＴＩＮ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "商品コード_ＧＴＩＮ"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先型番", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "取引先型番"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先型番補助", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "取引先型番補助"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品名称", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "商品名称"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品名称半角カナ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "商品名称半角カナ"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("標準カラーコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "標準カラーコード"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メーカーカラーコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "メーカーカラーコード"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("カラー名称半角カナ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "カラー名称半角カナ"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("カラー名称", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "カラー名称"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("共通サイズコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "共通サイズコード"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メーカーサイズコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "メーカーサイズコード"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("サイズ名称半角カナ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "サイズ名称半角カナ"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("サイズ名称", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "サイズ名称"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("値札種別", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "値札種別"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("小売指示売単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, "小売指示売単価税抜"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("小売指示売単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, "小売指示売単価税込"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("マークダウン後売単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, "マークダウン後売単価税抜"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("マークダウン後売単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, "マークダウン後売単価税込"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("原単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, "原単価税抜"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("原単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, "原単価税込"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("納品提案数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "納品提案数量"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先在庫数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "取引先在庫数量"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("発注数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "発注数量"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("出荷数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "出荷数量"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("発注単位数", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注単位数"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("発注単位入数", Global.System.Data.OleDb.OleDbType.SmallInt, 0, "発注単位入数"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("納品実検品数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "納品実検品数量"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("納品受入確定数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "納品受入確定数量"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("スキャン指定区分", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "スキャン指定区分"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("欠品区分", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "欠品区分"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("欠品数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "欠品数量"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入区分", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "仕入区分"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("初回作成日", Global.System.Data.OleDb.OleDbType.Date, 0, "初回作成日"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("最終更新日", Global.System.Data.OleDb.OleDbType.Date, 0, "最終更新日"))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE 実績明細 SET 百貨店企業ＧＬＮ = ?, 仕入企業ＧＬＮ = ?, 伝票番号 = ?, 梱包番号 = ?, 仕入伝票番号 = ?, 伝票行番号 = ?, 納品提案行番号 = ?, 発注伝票行番号 = ?, 仕入伝票行番号 = ?, 出荷伝票行番号 = ?, 百貨店商品コード = ?, 百貨店商品補助コード = ?, 取引条件コード = ?, [商品コード_ＧＴＩＮ] = ?, 取引先型番 = ?, 取引先型番補助 = ?, 商品名称 = ?, 商品名称半角カナ = ?, 標準カラーコード = ?, メーカーカラーコード = ?, カラー名称半角カナ = ?, カラー名称 = ?, 共通サイズコード = ?, メーカーサイズコード = ?, サイズ名称半角カナ = ?, サイズ名称 = ?, 値札種別 = ?, 小売指示売単価税抜 = ?, 小売指示売単価税込 = ?, マークダウン後売単価税抜 = ?, マークダウン後売単価税込 = ?, 原単価税抜 = ?, 原単価税込 = ?, 納品提案数量 = ?, 取引先在庫数量 = ?, 発注数量 = ?, 出荷数量 = ?, 発注単位数 = ?, 発注単位入数 = ?, 納品実検品数量 = ?, 納品受入確定数量 = ?, スキャン指定区分 = ?, 欠品区分 = ?, 欠品数量 = ?, 仕入区分 = ?, 初回作成日 = ?, 最終更新日 = ? WHERE ((百貨店企業ＧＬＮ = ?) AND (仕入企業ＧＬＮ = ?) AND (伝票番号 = ?) AND ((? = 1 AND 梱包番号 IS NULL) OR (梱包番号 = ?)) AND ((? = 1 AND 仕入伝票番号 IS NULL) OR (仕入伝票番号 = ?)) AND (伝票行番号 = ?) AND ((? = 1 AND 納品提案行番号 IS NULL) OR (納品提案行番号 = ?)) AND ((? = 1 AND 発注伝票行番号 IS NULL) OR (発注伝票行番号 = ?)) AND ((? = 1 AND 仕入伝票行番号 IS NULL) OR (仕入伝票行番号 = ?)) AND ((? = 1 AND 出荷伝票行番号 IS NULL) OR (出荷伝票行番号 = ?)) AND ((? = 1 AND 百貨店商品コード IS NULL) OR (百貨店商品コード = ?)) AND ((? = 1 AND 百貨店商品補助コード IS NULL) OR (百貨店商品補助コード = ?)) AND ((? = 1 AND 取引条件コード IS NULL) OR (取引条件コード = ?)) AND ((? = 1 AND [商品コード_ＧＴＩＮ] IS NULL) OR ([商品コード_ＧＴＩＮ] = ?)) AND ((? = 1 AND 取引先型番 IS NULL) OR (取引先型番 = ?)) AND ((? = 1 AND 取引先型番補助 IS NULL) OR (取引先型番補助 = ?)) AND ((? = 1 AND 商品名称 IS NULL) OR (商品名称 = ?)) AND ((? = 1 AND 商品名称半角カナ IS NULL) OR (商品名称半角カナ = ?)) AND ((? = 1 AND 標準カラーコード IS NULL) OR (標準カラーコード = ?)) AND ((? = 1 AND メーカーカラーコード IS NULL) OR (メーカーカラーコード = ?)) AND ((? = 1 AND カラー名称半角カナ IS NULL) OR (カラー名称半角カナ = ?)) AND ((? = 1 AND カラー名称 IS NULL) OR (カラー名称 = ?)) AND ((? = 1 AND 共通サイズコード IS NULL) OR (共通サイズコード = ?)) AND ((? = 1 AND メーカーサイズコード IS NULL) OR (メーカーサイズコード = ?)) AND ((? = 1 AND サイズ名称半角カナ IS NULL) OR (サイズ名称半角カナ = ?)) AND ((? = 1 AND サイズ名称 IS NULL) OR (サイズ名称 = ?)) AND ((? = 1 AND 値札種別 IS NULL) OR (値札種別 = ?)) AND ((? = 1 AND 小売指示売単価税抜 IS NULL) OR (小売指示売単価税抜 = ?)) AND ((? = 1 AND 小売指示売単価税込 IS NULL) OR (小売指示売単価税込 = ?)) AND ((? = 1 AND マークダウン後売単価税抜 IS NULL) OR (マークダウン後売単価税抜 = ?)) AND ((? = 1 AND マークダウン後売単価税込 IS NULL) OR (マークダウン後売単価税込 = ?)) AND ((? = 1 AND 原単価税抜 IS NULL) OR (原単価税抜 = ?)) AND ((? = 1 AND 原単価税込 IS NULL) OR (原単価税込 = ?)) AND ((? = 1 AND 納品提案数量 IS NULL) OR (納品提案数量 = ?)) AND ((? = 1 AND 取引先在庫数量 IS NULL) OR (取引先在庫数量 = ?)) AND ((? = 1 AND 発注数量 IS NULL) OR (発注数量 = ?)) AND ((? = 1 AND 出荷数量 IS NULL) OR (出荷数量 = ?)) AND ((? = 1 AND 発注単位数 IS NULL) OR (発注単位数 = ?)) AND ((? = 1 AND 発注単位入数 IS NULL) OR (発注単位入数 = ?)) AND ((? = 1 AND 納品実検品数量 IS NULL) OR (納品実検品数量 = ?)) AND ((? = 1 AND 納品受入確定数量 IS NULL) OR (納品受入確定数量 = ?)) AND ((? = 1 AND スキャン指定区分 IS NULL) OR (スキャン指定区分 = ?)) AND ((? = 1 AND 欠品区分 IS NULL) OR (欠品区分 = ?)) AND ((? = 1 AND 欠品数量 IS NULL) OR (欠品数量 = ?)) AND ((? = 1 AND 仕入区分 IS NULL) OR (仕入区分 = ?)) AND ((? = 1 AND 初回作成日 IS NULL) OR (初回作成日 = ?)) AND ((? = 1 AND 最終更新日 IS NULL) OR (最終更新日 = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "百貨店企業ＧＬＮ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "仕入企業ＧＬＮ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("伝票番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "伝票番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("梱包番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "梱包番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入伝票番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "仕入伝票番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("伝票行番号", Global.System.Data.OleDb.OleDbType.SmallInt, 0, "伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("納品提案行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "納品提案行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("発注伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "仕入伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("出荷伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "出荷伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店商品コード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "百貨店商品コード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店商品補助コード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "百貨店商品補助コード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引条件コード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "取引条件コード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品コード_ＧＴＩＮ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "商品コード_ＧＴＩＮ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先型番", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "取引先型番"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先型番補助", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "取引先型番補助"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品名称", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "商品名称"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("商品名称半角カナ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "商品名称半角カナ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("標準カラーコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "標準カラーコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メーカーカラーコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "メーカーカラーコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("カラー名称半角カナ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "カラー名称半角カナ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("カラー名称", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "カラー名称"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("共通サイズコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "共通サイズコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("メーカーサイズコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "メーカーサイズコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("サイズ名称半角カナ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "サイズ名称半角カナ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("サイズ名称", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "サイズ名称"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("値札種別", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "値札種別"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("小売指示売単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, "小売指示売単価税抜"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("小売指示売単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, "小売指示売単価税込"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("マークダウン後売単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, "マークダウン後売単価税抜"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("マークダウン後売単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, "マークダウン後売単価税込"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("原単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, "原単価税抜"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("原単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, "原単価税込"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("納品提案数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "納品提案数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("取引先在庫数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "取引先在庫数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("発注数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "発注数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("出荷数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "出荷数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("発注単位数", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注単位数"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("発注単位入数", Global.System.Data.OleDb.OleDbType.SmallInt, 0, "発注単位入数"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("納品実検品数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "納品実検品数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("納品受入確定数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "納品受入確定数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("スキャン指定区分", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "スキャン指定区分"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("欠品区分", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "欠品区分"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("欠品数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "欠品数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入区分", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "仕入区分"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("初回作成日", Global.System.Data.OleDb.OleDbType.Date, 0, "初回作成日"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("最終更新日", Global.System.Data.OleDb.OleDbType.Date, 0, "最終更新日"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "百貨店企業ＧＬＮ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_仕入企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "仕入企業ＧＬＮ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_伝票番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "伝票番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_梱包番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "梱包番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_梱包番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "梱包番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_仕入伝票番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "仕入伝票番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_仕入伝票番号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "仕入伝票番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_伝票行番号", Global.System.Data.OleDb.OleDbType.SmallInt, 0, "伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_納品提案行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "納品提案行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_納品提案行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "納品提案行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_発注伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_発注伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_仕入伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "仕入伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_仕入伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "仕入伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_出荷伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "出荷伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_出荷伝票行番号", Global.System.Data.OleDb.OleDbType.Integer, 0, "出荷伝票行番号"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_百貨店商品コード", Global.System.Data.OleDb.OleDbType.Integer, 0, "百貨店商品コード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_百貨店商品コード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "百貨店商品コード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_百貨店商品補助コード", Global.System.Data.OleDb.OleDbType.Integer, 0, "百貨店商品補助コード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_百貨店商品補助コード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "百貨店商品補助コード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_取引条件コード", Global.System.Data.OleDb.OleDbType.Integer, 0, "取引条件コード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_取引条件コード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "取引条件コード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_商品コード_ＧＴＩＮ", Global.System.Data.OleDb.OleDbType.Integer, 0, "商品コード_ＧＴＩＮ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_商品コード_ＧＴＩＮ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "商品コード_ＧＴＩＮ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_取引先型番", Global.System.Data.OleDb.OleDbType.Integer, 0, "取引先型番"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_取引先型番", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "取引先型番"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_取引先型番補助", Global.System.Data.OleDb.OleDbType.Integer, 0, "取引先型番補助"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_取引先型番補助", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "取引先型番補助"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_商品名称", Global.System.Data.OleDb.OleDbType.Integer, 0, "商品名称"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_商品名称", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "商品名称"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_商品名称半角カナ", Global.System.Data.OleDb.OleDbType.Integer, 0, "商品名称半角カナ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_商品名称半角カナ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "商品名称半角カナ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_標準カラーコード", Global.System.Data.OleDb.OleDbType.Integer, 0, "標準カラーコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_標準カラーコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "標準カラーコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_メーカーカラーコード", Global.System.Data.OleDb.OleDbType.Integer, 0, "メーカーカラーコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_メーカーカラーコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "メーカーカラーコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_カラー名称半角カナ", Global.System.Data.OleDb.OleDbType.Integer, 0, "カラー名称半角カナ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_カラー名称半角カナ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "カラー名称半角カナ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_カラー名称", Global.System.Data.OleDb.OleDbType.Integer, 0, "カラー名称"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_カラー名称", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "カラー名称"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_共通サイズコード", Global.System.Data.OleDb.OleDbType.Integer, 0, "共通サイズコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_共通サイズコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "共通サイズコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_メーカーサイズコード", Global.System.Data.OleDb.OleDbType.Integer, 0, "メーカーサイズコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_メーカーサイズコード", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "メーカーサイズコード"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_サイズ名称半角カナ", Global.System.Data.OleDb.OleDbType.Integer, 0, "サイズ名称半角カナ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_サイズ名称半角カナ", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "サイズ名称半角カナ"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_サイズ名称", Global.System.Data.OleDb.OleDbType.Integer, 0, "サイズ名称"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_サイズ名称", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "サイズ名称"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_値札種別", Global.System.Data.OleDb.OleDbType.Integer, 0, "値札種別"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_値札種別", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "値札種別"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_小売指示売単価税抜", Global.System.Data.OleDb.OleDbType.Integer, 0, "小売指示売単価税抜"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_小売指示売単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, "小売指示売単価税抜"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_小売指示売単価税込", Global.System.Data.OleDb.OleDbType.Integer, 0, "小売指示売単価税込"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_小売指示売単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, "小売指示売単価税込"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_マークダウン後売単価税抜", Global.System.Data.OleDb.OleDbType.Integer, 0, "マークダウン後売単価税抜"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_マークダウン後売単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, "マークダウン後売単価税抜"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_マークダウン後売単価税込", Global.System.Data.OleDb.OleDbType.Integer, 0, "マークダウン後売単価税込"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_マークダウン後売単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, "マークダウン後売単価税込"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_原単価税抜", Global.System.Data.OleDb.OleDbType.Integer, 0, "原単価税抜"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_原単価税抜", Global.System.Data.OleDb.OleDbType.Currency, 0, "原単価税抜"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_原単価税込", Global.System.Data.OleDb.OleDbType.Integer, 0, "原単価税込"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_原単価税込", Global.System.Data.OleDb.OleDbType.Currency, 0, "原単価税込"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_納品提案数量", Global.System.Data.OleDb.OleDbType.Integer, 0, "納品提案数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_納品提案数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "納品提案数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_取引先在庫数量", Global.System.Data.OleDb.OleDbType.Integer, 0, "取引先在庫数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_取引先在庫数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "取引先在庫数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_発注数量", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_発注数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "発注数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_出荷数量", Global.System.Data.OleDb.OleDbType.Integer, 0, "出荷数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_出荷数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "出荷数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_発注単位数", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注単位数"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_発注単位数", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注単位数"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_発注単位入数", Global.System.Data.OleDb.OleDbType.Integer, 0, "発注単位入数"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_発注単位入数", Global.System.Data.OleDb.OleDbType.SmallInt, 0, "発注単位入数"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_納品実検品数量", Global.System.Data.OleDb.OleDbType.Integer, 0, "納品実検品数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_納品実検品数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "納品実検品数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_納品受入確定数量", Global.System.Data.OleDb.OleDbType.Integer, 0, "納品受入確定数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_納品受入確定数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "納品受入確定数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_スキャン指定区分", Global.System.Data.OleDb.OleDbType.Integer, 0, "スキャン指定区分"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_スキャン指定区分", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "スキャン指定区分"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_欠品区分", Global.System.Data.OleDb.OleDbType.Integer, 0, "欠品区分"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_欠品区分", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "欠品区分"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_欠品数量", Global.System.Data.OleDb.OleDbType.Integer, 0, "欠品数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_欠品数量", Global.System.Data.OleDb.OleDbType.Currency, 0, "欠品数量"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_仕入区分", Global.System.Data.OleDb.OleDbType.Integer, 0, "仕入区分"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_仕入区分", Global.System.Data.OleDb.OleDbType.VarWChar, 0, "仕入区分"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_初回作成日", Global.System.Data.OleDb.OleDbType.Integer, 0, "初回作成日"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_初回作成日", Global.System.Data.OleDb.OleDbType.Date, 0, "初回作成日"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_最終更新日", Global.System.Data.OleDb.OleDbType.Integer, 0, "最終更新日"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_最終更新日", Global.System.Data.OleDb.OleDbType.Date, 0, "最終更新日"))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.B20100.My.MySettings.Default.BMSConnectionString
        End Sub

        '''<summary>1伝票の明細を取得する</summary>
        Public Overloads Overridable Function GetDataByGln(ByVal 百貨店企業ＧＬＮ As String, ByVal 仕入企業ＧＬＮ As String, ByVal 伝票番号 As String) As dsDao.実績明細DataTable
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM 実績明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? ORDER BY 伝票行番号", Me.Connection)
            loCmd.Transaction = Me._transaction
            loCmd.Parameters.AddWithValue("百貨店企業ＧＬＮ", 百貨店企業ＧＬＮ)
            loCmd.Parameters.AddWithValue("仕入企業ＧＬＮ", 仕入企業ＧＬＮ)
            loCmd.Parameters.AddWithValue("伝票番号", 伝票番号)
            Me.Adapter.SelectCommand = loCmd
            Dim dataTable As dsDao.実績明細DataTable = New dsDao.実績明細DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        '''<summary>指定行の UPDATE 文（主キーの行の列を更新する。値は GetCommand で渡したコマンドのパラメータ）</summary>
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String Implements IUpDelInsertable.CreateUpdateSQL
            Dim lstSet As New Global.System.Collections.Generic.List(Of String)
            Dim lstVal As New Global.System.Collections.Generic.List(Of Object)
            For Each strCol As String In C_列
                If Array.IndexOf(C_キー, strCol) < 0 Then
                    lstSet.Add("[" & strCol & "] = ?")
                    lstVal.Add(moTbl(pintRowNum)(strCol))
                End If
            Next
            For Each strCol As String In C_キー
                lstVal.Add(moTbl(pintRowNum)(strCol))
            Next
            PsSetParameters(lstVal)
            Return "UPDATE 実績明細 SET " & String.Join(", ", lstSet) & " WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? AND 伝票行番号 = ?"
        End Function

        '''<summary>指定行の INSERT 文（値は GetCommand で渡したコマンドのパラメータ）</summary>
        Public Function CreateInsertSQL(ByVal pintRowNum As Integer) As String Implements IUpDelInsertable.CreateInsertSQL
            Dim lstVal As New Global.System.Collections.Generic.List(Of Object)
            For Each strCol As String In C_列
                lstVal.Add(moTbl(pintRowNum)(strCol))
            Next
            PsSetParameters(lstVal)
            Return Me.Adapter.InsertCommand.CommandText
        End Function

        '''<summary>コマンドにパラメータを順に設定する</summary>
        Private Sub PsSetParameters(ByVal plstVal As Global.System.Collections.Generic.List(Of Object))
            mCommand.Parameters.Clear()
            For intIdx As Integer = 0 To plstVal.Count - 1
                mCommand.Parameters.AddWithValue("p" & intIdx.ToString, plstVal(intIdx))
            Next
        End Sub

    End Class

End Namespace
