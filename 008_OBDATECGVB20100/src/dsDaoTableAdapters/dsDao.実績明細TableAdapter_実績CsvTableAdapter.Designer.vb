Option Strict Off
Option Explicit On

Imports OBDATEC.FW.DBUtil

Namespace dsDaoTableAdapters
    
    Partial Public Class 実績明細TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.IUpDelInsertable


        Private moTbl As OBDATEC.GV.B20100.dsDao.実績明細DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update( _
                      ByVal 梱包番号 As String, _
                      ByVal 仕入伝票番号 As String, _
                      ByVal 納品提案行番号 As String, _
                      ByVal 発注伝票行番号 As String, _
                      ByVal 仕入伝票行番号 As String, _
                      ByVal 出荷伝票行番号 As String, _
                      ByVal 百貨店商品コード As String, _
                      ByVal 百貨店商品補助コード As String, _
                      ByVal 取引条件コード As String, _
                      ByVal 商品コード_ＧＴＩＮ As String, _
                      ByVal 取引先型番 As String, _
                      ByVal 取引先型番補助 As String, _
                      ByVal 商品名称 As String, _
                      ByVal 商品名称半角カナ As String, _
                      ByVal 標準カラーコード As String, _
                      ByVal メーカーカラーコード As String, _
                      ByVal カラー名称半角カナ As String, _
                      ByVal カラー名称 As String, _
                      ByVal 共通サイズコード As String, _
                      ByVal メーカーサイズコード As String, _
                      ByVal サイズ名称半角カナ As String, _
                      ByVal サイズ名称 As String, _
                      ByVal 値札種別 As String, _
                      ByVal 小売指示売単価税抜 As System.Nullable(Of Decimal), _
                      ByVal 小売指示売単価税込 As System.Nullable(Of Decimal), _
                      ByVal マークダウン後売単価税抜 As System.Nullable(Of Decimal), _
                      ByVal マークダウン後売単価税込 As System.Nullable(Of Decimal), _
                      ByVal 原単価税抜 As System.Nullable(Of Decimal), _
                      ByVal 原単価税込 As System.Nullable(Of Decimal), _
                      ByVal 納品提案数量 As System.Nullable(Of Decimal), _
                      ByVal 取引先在庫数量 As System.Nullable(Of Decimal), _
                      ByVal 発注数量 As System.Nullable(Of Decimal), _
                      ByVal 出荷数量 As System.Nullable(Of Decimal), _
                      ByVal 発注単位数 As System.Nullable(Of Integer), _
                      ByVal 発注単位入数 As System.Nullable(Of Short), _
                      ByVal 納品実検品数量 As System.Nullable(Of Decimal), _
                      ByVal 納品受入確定数量 As System.Nullable(Of Decimal), _
                      ByVal スキャン指定区分 As String, _
                      ByVal 欠品区分 As String, _
                      ByVal 欠品数量 As System.Nullable(Of Decimal), _
                      ByVal 仕入区分 As String, _
                      ByVal 初回作成日 As System.Nullable(Of Date), _
                      ByVal 最終更新日 As System.Nullable(Of Date), _
                      ByVal Original_百貨店企業ＧＬＮ As String, _
                      ByVal Original_仕入企業ＧＬＮ As String, _
                      ByVal Original_伝票番号 As String, _
                      ByVal Original_梱包番号 As String, _
                      ByVal Original_仕入伝票番号 As String, _
                      ByVal Original_伝票行番号 As String, _
                      ByVal Original_納品提案行番号 As String, _
                      ByVal Original_発注伝票行番号 As String, _
                      ByVal Original_仕入伝票行番号 As String, _
                      ByVal Original_出荷伝票行番号 As String, _
                      ByVal Original_百貨店商品コード As String, _
                      ByVal Original_百貨店商品補助コード As String, _
                      ByVal Original_取引条件コード As String, _
                      ByVal Original_商品コード_ＧＴＩＮ As String, _
                      ByVal Original_取引先型番 As String, _
                      ByVal Original_取引先型番補助 As String, _
                      ByVal Original_商品名称 As String, _
                      ByVal Original_商品名称半角カナ As String, _
                      ByVal Original_標準カラーコード As String, _
                      ByVal Original_メーカーカラーコード As String, _
                      ByVal Original_カラー名称半角カナ As String, _
                      ByVal Original_カラー名称 As String, _
                      ByVal Original_共通サイズコード As String, _
                      ByVal Original_メーカーサイズコード As String, _
                      ByVal Original_サイズ名称半角カナ As String, _
                      ByVal Original_サイズ名称 As String, _
                      ByVal Original_値札種別 As String, _
                      ByVal Original_小売指示売単価税抜 As System.Nullable(Of Decimal), _
                      ByVal Original_小売指示売単価税込 As System.Nullable(Of Decimal), _
                      ByVal Original_マークダウン後売単価税抜 As System.Nullable(Of Decimal), _
                      ByVal Original_マークダウン後売単価税込 As System.Nullable(Of Decimal), _
                      ByVal Original_原単価税抜 As System.Nullable(Of Decimal), _
                      ByVal Original_原単価税込 As System.Nullable(Of Decimal), _
                      ByVal Original_納品提案数量 As System.Nullable(Of Decimal), _
                      ByVal Original_取引先在庫数量 As System.Nullable(Of Decimal), _
                      ByVal Original_発注数量 As System.Nullable(Of Decimal), _
                      ByVal Original_出荷数量 As System.Nullable(Of Decimal), _
                      ByVal Original_発注単位数 As System.Nullable(Of Integer), _
                      ByVal Original_発注単位入数 As System.Nullable(Of Short), _
                      ByVal Original_納品実検品数量 As System.Nullable(Of Decimal), _
                      ByVal Original_納品受入確定数量 As System.Nullable(Of Decimal), _
                      ByVal Original_スキャン指定区分 As String, _
                      ByVal Original_欠品区分 As String, _
                      ByVal Original_欠品数量 As System.Nullable(Of Decimal), _
                      ByVal Original_仕入区分 As String, _
                      ByVal Original_初回作成日 As System.Nullable(Of Date), _
                      ByVal Original_最終更新日 As System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_百貨店企業ＧＬＮ, Original_仕入企業ＧＬＮ, Original_伝票番号, 梱包番号, 仕入伝票番号, Original_伝票行番号, 納品提案行番号, 発注伝票行番号, 仕入伝票行番号, 出荷伝票行番号, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, 商品コード_ＧＴＩＮ, 取引先型番, 取引先型番補助, 商品名称, 商品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称半角カナ, カラー名称, 共通サイズコード, メーカーサイズコード, サイズ名称半角カナ, サイズ名称, 値札種別, 小売指示売単価税抜, 小売指示売単価税込, マークダウン後売単価税抜, マークダウン後売単価税込, 原単価税抜, 原単価税込, 納品提案数量, 取引先在庫数量, 発注数量, 出荷数量, 発注単位数, 発注単位入数, 納品実検品数量, 納品受入確定数量, スキャン指定区分, 欠品区分, 欠品数量, 仕入区分, 初回作成日, 最終更新日, Original_百貨店企業ＧＬＮ, Original_仕入企業ＧＬＮ, Original_伝票番号, Original_梱包番号, Original_仕入伝票番号, Original_伝票行番号, Original_納品提案行番号, Original_発注伝票行番号, Original_仕入伝票行番号, Original_出荷伝票行番号, Original_百貨店商品コード, Original_百貨店商品補助コード, Original_取引条件コード, Original_商品コード_ＧＴＩＮ, Original_取引先型番, Original_取引先型番補助, Original_商品名称, Original_商品名称半角カナ, Original_標準カラーコード, Original_メーカーカラーコード, Original_カラー名称半角カナ, Original_カラー名称, Original_共通サイズコード, Original_メーカーサイズコード, Original_サイズ名称半角カナ, Original_サイズ名称, Original_値札種別, Original_小売指示売単価税抜, Original_小売指示売単価税込, Original_マークダウン後売単価税抜, Original_マークダウン後売単価税込, Original_原単価税抜, Original_原単価税込, Original_納品提案数量, Original_取引先在庫数量, Original_発注数量, Original_出荷数量, Original_発注単位数, Original_発注単位入数, Original_納品実検品数量, Original_納品受入確定数量, Original_スキャン指定区分, Original_欠品区分, Original_欠品数量, Original_仕入区分, Original_初回作成日, Original_最終更新日)
        End Function


        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsDao.実績明細DataTable)
            moTbl = poUpdateTbl
        End Sub

        Public Overloads Function CreateDeleteSQL(ByVal pintRowNum As Integer) As String Implements IUpDelInsertable.CreateDeleteSQL

            Dim mrow As dsDao.実績明細Row
            mrow = moTbl(pintRowNum)

            Dim sbSQL As New System.Text.StringBuilder

            sbSQL.AppendLine(" DELETE FROM 実績明細 ")
            sbSQL.AppendLine(" WHERE   百貨店企業ＧＬＮ = '" & Replace(mrow.百貨店企業ＧＬＮ, "'", "''") & "'   AND ")
            sbSQL.AppendLine("         仕入企業ＧＬＮ   = '" & Replace(mrow.仕入企業ＧＬＮ, "'", "''") & "'     AND ")
            sbSQL.AppendLine("         伝票番号         = '" & Replace(mrow.伝票番号, "'", "''") & "'           ")

            Return sbSQL.ToString

        End Function

        Public Function BeginTransaction() As System.Data.Common.DbTransaction Implements ILoopControllable.BeginTransaction
            Me.Transaction = Me.Connection.BeginTransaction
            Return Me.Transaction
        End Function

        Public Sub CloseConnection() Implements ILoopControllable.CloseConnection
            Me.Connection.Close()
        End Sub

        Public Function GetCommand() As System.Data.Common.DbCommand Implements ILoopControllable.GetCommand
            Dim myCommand As System.Data.OleDb.OleDbCommand = MyBase.GetCommand()
            myCommand.Connection = Me.Connection
            mCommand = myCommand
            Return myCommand

        End Function

        Public Sub OpenConnection() Implements ILoopControllable.OpenConnection
            Me.Connection.Open()
        End Sub

        Public Overloads Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements ILoopControllable.GetCountByPk

            Dim mrow As dsDao.実績明細Row
            mrow = moTbl(pintRowIndex)

            Dim mitr As Integer = Me.GetDataByGln(mrow.百貨店企業ＧＬＮ, mrow.仕入企業ＧＬＮ, mrow.伝票番号).Rows.Count

            Return mitr

        End Function

        Public Function GetCountTargetRows() As Integer Implements ILoopControllable.GetCountTargetRows

            Return moTbl.Rows.Count

        End Function

        Public Overloads Function GetInputJotaiKbn(ByVal pintRowNum As Integer) As Integer Implements IUpDelInsertable.GetInputJotaiKbn

            Dim mrow As dsDao.実績明細Row
            mrow = moTbl(pintRowNum)

            Return mrow.入力状態区分

        End Function


    End Class

    '2011/10/20 標準設定に合わせて修正 STA
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Partial Public Class 実績CsvTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If

                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If

                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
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
                        CType(Me.CommandCollection(i), Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If

                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbTransaction)
                Me._transaction = value

                Dim i As Integer = 0

                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop

                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If

                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If

                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If

                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "実績Csv"
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店企業コード", "百貨店企業コード")
            tableMapping.ColumnMappings.Add("百貨店企業名", "百貨店企業名")
            tableMapping.ColumnMappings.Add("仕入企業ＧＬＮ", "仕入企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業コード", "仕入企業コード")
            tableMapping.ColumnMappings.Add("仕入企業事業所ＧＬＮ", "仕入企業事業所ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業事業所コード", "仕入企業事業所コード")
            tableMapping.ColumnMappings.Add("納入形態", "納入形態")
            tableMapping.ColumnMappings.Add("値札発行区分", "値札発行区分")
            tableMapping.ColumnMappings.Add("値札方法", "値札方法")
            tableMapping.ColumnMappings.Add("直接納品先ＧＬＮ", "直接納品先ＧＬＮ")
            tableMapping.ColumnMappings.Add("直接納品場所名", "直接納品場所名")
            tableMapping.ColumnMappings.Add("納入先ＧＬＮ", "納入先ＧＬＮ")
            tableMapping.ColumnMappings.Add("納入先名称", "納入先名称")
            tableMapping.ColumnMappings.Add("商品出荷元ＧＬＮ", "商品出荷元ＧＬＮ")
            tableMapping.ColumnMappings.Add("発注担当者コード", "発注担当者コード")
            tableMapping.ColumnMappings.Add("発注担当電話番号", "発注担当電話番号")
            tableMapping.ColumnMappings.Add("発注承認者コード", "発注承認者コード")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("税率", "税率")
            tableMapping.ColumnMappings.Add("発注伝票行番号", "発注伝票行番号")
            tableMapping.ColumnMappings.Add("仕入伝票行番号", "仕入伝票行番号")
            tableMapping.ColumnMappings.Add("出荷伝票行番号", "出荷伝票行番号")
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
            tableMapping.ColumnMappings.Add("小売指示売単価税抜", "小売指示売単価税抜")
            tableMapping.ColumnMappings.Add("小売指示売単価税込", "小売指示売単価税込")
            tableMapping.ColumnMappings.Add("原単価税抜", "原単価税抜")
            tableMapping.ColumnMappings.Add("原単価税込", "原単価税込")
            tableMapping.ColumnMappings.Add("発注単位数", "発注単位数")
            tableMapping.ColumnMappings.Add("発注単位入数", "発注単位入数")
            tableMapping.ColumnMappings.Add("納品提案数量", "納品提案数量")
            tableMapping.ColumnMappings.Add("発注数量", "発注数量")
            tableMapping.ColumnMappings.Add("出荷数量", "出荷数量")
            tableMapping.ColumnMappings.Add("欠品区分", "欠品区分")
            tableMapping.ColumnMappings.Add("欠品数量", "欠品数量")
            tableMapping.ColumnMappings.Add("納品実検品数量", "納品実検品数量")
            tableMapping.ColumnMappings.Add("納品受入確定数量", "納品受入確定数量")
            tableMapping.ColumnMappings.Add("送受信ステータス", "ステータス")
            tableMapping.ColumnMappings.Add("仕入企業名", "仕入企業名")
            tableMapping.ColumnMappings.Add("納品提案番号", "納品提案番号")
            tableMapping.ColumnMappings.Add("発注伝票番号", "発注伝票番号")
            tableMapping.ColumnMappings.Add("発注集約管理番号", "発注集約管理番号")
            tableMapping.ColumnMappings.Add("仕入伝票番号", "仕入伝票番号")
            tableMapping.ColumnMappings.Add("出荷伝票番号", "出荷伝票番号")
            tableMapping.ColumnMappings.Add("販売場所コード", "販売場所コード")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号") '2013/1/23 日付またがり対応 品番　=＞　品別番号へ変更
            tableMapping.ColumnMappings.Add("仕入区分", "仕入区分")
            tableMapping.ColumnMappings.Add("仕入区分名称", "仕入区分名称")
            tableMapping.ColumnMappings.Add("納入提案日", "納入提案日")
            tableMapping.ColumnMappings.Add("発注希望日", "発注希望日")
            tableMapping.ColumnMappings.Add("発注日", "発注日")
            tableMapping.ColumnMappings.Add("納入指定日", "納入指定日")
            tableMapping.ColumnMappings.Add("店出予定日", "店出予定日")
            tableMapping.ColumnMappings.Add("納品予定日", "納品予定日")
            tableMapping.ColumnMappings.Add("出荷予定日", "出荷予定日")
            tableMapping.ColumnMappings.Add("納品検品日", "納品検品日")
            tableMapping.ColumnMappings.Add("発注形態", "発注形態")
            tableMapping.ColumnMappings.Add("発注メモ", "発注メモ")
            tableMapping.ColumnMappings.Add("販売場所区分", "販売場所区分")
            tableMapping.ColumnMappings.Add("店出場所コード", "店出場所コード")
            tableMapping.ColumnMappings.Add("店出場所名", "店出場所名")
            tableMapping.ColumnMappings.Add("百貨店商品コード", "百貨店商品コード")
            tableMapping.ColumnMappings.Add("百貨店商品補助コード", "百貨店商品補助コード")
            tableMapping.ColumnMappings.Add("取引条件コード", "取引条件コード")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.B20100.My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          H.送受信ステータス, H.百貨店企業ＧＬＮ, H.百貨店企業コード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.百貨店企業名, H.仕入企業ＧＬＮ, H.仕入企業コード, H.仕入企業名, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.納品提案番号, H.発注伝票番号, H.発注集約管理番号, D.仕入伝票番号, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.出荷伝票番号, H.販売場所コード, H.品別番号, H.仕入区分, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.仕入区分名称, H.納入提案日, H.発注希望日, H.発注日, H.納入指定日, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.店出予定日, H.納品予定日, H.出荷予定日, H.納品検品日, H.発注形態, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.発注メモ, H.仕入企業事業所ＧＬＮ, H.仕入企業事業所コード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.販売場所区分, H.店出場所コード, H.店出場所名, H.納入形態, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.値札発行区分, H.値札方法, H.直接納品先ＧＬＮ, H.直接納品場所名, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.納入先ＧＬＮ, H.納入先名称, H.商品出荷元ＧＬＮ, H.発注担当者コード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.発注担当電話番号, H.発注承認者コード, H.税区分, H.税率, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.データ処理番号, D.発注伝票行番号, D.仕入伝票行番号, D.出荷伝票行番号, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.百貨店商品コード, D.百貨店商品補助コード, D.取引条件コード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.[商品コード_ＧＴＩＮ], D.取引先型番, D.取引先型番補助, D.商品名称, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.商品名称半角カナ, D.標準カラーコード, D.メーカーカラーコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.カラー名称半角カナ, D.カラー名称, D.共通サイズコード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.メーカーサイズコード, D.サイズ名称半角カナ, D.サイズ名称, D.値札種別, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.小売指示売単価税抜, D.小売指示売単価税込, D.原単価税抜, D.原単価税込, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.発注単位数, D.発注単位入数, D.納品提案数量, D.発注数量, D.出荷数量, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      D.欠品区分, D.欠品数量, D.納品実検品数量, D.納品受入確定数量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (実績ヘダー H INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      実績明細 D ON H.百貨店企業ＧＬＮ = D.百貨店企業ＧＬＮ AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      H.仕入企業ＧＬＮ = D.仕入企業ＧＬＮ AND H.伝票番号 = D.伝票番号)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.実績CsvDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        '''   検索結果と一致するデータの数を返します
        ''' </summary>
        ''' <param name="pshtStatus"></param>
        ''' <param name="pstrDeptGln"></param>
        ''' <param name="pstrShiireGln"></param>
        ''' <param name="pstrDenpyouNo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overloads Function Fill( _
            ByVal pDataTable As dsDao.実績CsvDataTable, _
            ByVal pshtStatus As Short, _
            ByVal pstrDeptGln As String, _
            ByVal pstrShiireGln As String, _
            ByVal pstrDenpyouNo As String) As Integer

            Dim sbSQL As New System.Text.StringBuilder

            ' SQL文の設定
            sbSQL.Append("SELECT   H.送受信ステータス AS ステータス, H.百貨店企業ＧＬＮ, H.百貨店企業コード,  ")
            sbSQL.Append("         H.百貨店企業名, H.仕入企業ＧＬＮ, H.仕入企業コード, H.仕入企業名,  ")
            sbSQL.Append("         H.納品提案番号, H.発注伝票番号, H.発注集約管理番号, D.仕入伝票番号,  ")
            sbSQL.Append("         H.出荷伝票番号, H.販売場所コード, H.品別番号, H.仕入区分,  ") '2013/1/23 日付またがり対応 品番　=＞　品別番号へ変更(入力なしに変更)
            sbSQL.Append("         H.仕入区分名称, H.納入提案日, H.発注希望日, H.発注日, H.納入指定日,  ")
            sbSQL.Append("         H.店出予定日, H.納品予定日, H.出荷予定日, H.納品検品日, H.発注形態,  ")
            sbSQL.Append("         H.発注メモ, H.仕入企業事業所ＧＬＮ, H.仕入企業事業所コード,  ")
            sbSQL.Append("         H.販売場所区分, H.店出場所コード, H.店出場所名, H.売場名, H.納入形態,  ")
            sbSQL.Append("         H.値札発行区分, H.値札方法, H.直接納品先ＧＬＮ, H.直接納品場所名,  ")
            sbSQL.Append("         H.納入先ＧＬＮ, H.納入先名称, H.商品出荷元ＧＬＮ, H.発注担当者コード,  ")
            sbSQL.Append("         H.発注担当電話番号, H.発注承認者コード, H.税区分, H.税率,  ")
            If pshtStatus = 1 Then
                sbSQL.Append("     D.伝票行番号 AS 発注伝票行番号, ")
            ElseIf pshtStatus = 2 Then
                sbSQL.Append("     D.納品提案行番号 AS 発注伝票行番号, ")
            Else
                sbSQL.Append("     D.発注伝票行番号, ")
            End If
            sbSQL.Append("         D.仕入伝票行番号, D.出荷伝票行番号, ")
            sbSQL.Append("         D.百貨店商品コード, D.百貨店商品補助コード, D.取引条件コード,  ")
            sbSQL.Append("         D.[商品コード_ＧＴＩＮ], D.取引先型番, D.取引先型番補助, D.商品名称,  ")
            sbSQL.Append("         D.商品名称半角カナ, D.標準カラーコード, D.メーカーカラーコード,  ")
            sbSQL.Append("         D.カラー名称半角カナ, D.カラー名称, D.共通サイズコード,  ")
            sbSQL.Append("         D.メーカーサイズコード, D.サイズ名称半角カナ, D.サイズ名称, D.値札種別,  ")
            sbSQL.Append("         D.小売指示売単価税抜, D.小売指示売単価税込, D.原単価税抜, D.原単価税込,  ")
            sbSQL.Append("         D.発注単位数, ")
            sbSQL.Append("         D.発注単位入数, ")
            sbSQL.Append("         D.納品提案数量, ")
            sbSQL.Append("         D.発注数量, ")
            sbSQL.Append("         D.出荷数量, ")
            sbSQL.Append("         D.欠品区分, D.欠品数量, ")
            sbSQL.Append("         D.納品実検品数量, ")
            sbSQL.Append("         D.納品受入確定数量 ")

            sbSQL.Append("FROM     (実績ヘダー H INNER JOIN ")
            sbSQL.Append("          実績明細 D ON H.百貨店企業ＧＬＮ = D.百貨店企業ＧＬＮ AND  ")
            sbSQL.Append("          H.仕入企業ＧＬＮ = D.仕入企業ＧＬＮ AND H.伝票番号 = D.伝票番号) ")

            ' WHERE条件
            sbSQL.Append("WHERE     ")
            sbSQL.Append("          (H.百貨店企業ＧＬＮ = ?)")
            sbSQL.Append("AND       (H.仕入企業ＧＬＮ = ?) ")
            Dim mlstDenpyouNo As Global.System.Collections.Generic.List(Of String) = SplitInList(pstrDenpyouNo)
            sbSQL.Append("AND       (H.伝票番号 IN (")
            For mintIdx As Integer = 0 To mlstDenpyouNo.Count - 1
                If mintIdx > 0 Then
                    sbSQL.Append(",")
                End If
                sbSQL.Append("?")
            Next
            sbSQL.Append(")) ")

            sbSQL.Append(" ORDER BY ")

            Select Case pshtStatus
                ' 納入提案時
                Case 1
                    sbSQL.Append(" H.発注希望日 DESC, H.納入提案日 DESC, ")

                    ' 発注時
                Case 2
                    sbSQL.Append(" H.発注希望日 DESC, H.納入提案日 DESC, ")

                    ' 出荷検品時
                Case 3
                    sbSQL.Append(" H.発注日 DESC, H.納入指定日 DESC, ")

                    ' 納品検品時
                Case 4
                    sbSQL.Append(" H.出荷予定日 DESC, H.納品予定日 DESC, ")

                    ' 店出確定時
                Case 5
                    sbSQL.Append(" H.納品検品日 DESC, ")
            End Select

            sbSQL.Append(" H.伝票番号 DESC, ")
            sbSQL.Append(" D.伝票行番号 ASC, ")
            sbSQL.Append(" H.納品提案番号 ASC, ")
            sbSQL.Append(" D.納品提案行番号 ASC, ")
            sbSQL.Append(" H.発注伝票番号 ASC, ")
            sbSQL.Append(" D.発注伝票行番号 ASC, ")
            sbSQL.Append(" D.仕入伝票番号 ASC, ")
            sbSQL.Append(" D.仕入伝票行番号  ASC")

            Dim msSql As String = sbSQL.ToString

            ' コマンドの作成
            Dim myDBCommand As OleDb.OleDbCommand = _
                New OleDb.OleDbCommand(sbSQL.ToString, Me.Connection)
            myDBCommand.Parameters.AddWithValue("百貨店企業ＧＬＮ", If(pstrDeptGln, String.Empty))
            myDBCommand.Parameters.AddWithValue("仕入企業ＧＬＮ", If(pstrShiireGln, String.Empty))
            For mintIdx As Integer = 0 To mlstDenpyouNo.Count - 1
                myDBCommand.Parameters.AddWithValue("伝票番号" & mintIdx.ToString, mlstDenpyouNo(mintIdx))
            Next
            Me.Adapter.SelectCommand = myDBCommand

            If (Me.ClearBeforeFill = True) Then
                pDataTable.Clear()
            End If

            ' 返値：データ数
            Return Me.Adapter.Fill(pDataTable)

        End Function

        ''' <summary>
        '''   カンマ区切りの値リスト（'で囲まれた値を含む）を値ごとに分割します
        ''' </summary>
        Private Shared Function SplitInList(ByVal pstrList As String) As Global.System.Collections.Generic.List(Of String)
            Dim items As New Global.System.Collections.Generic.List(Of String)
            Dim sb As New System.Text.StringBuilder
            Dim s As String = If(pstrList, String.Empty)
            Dim quoted As Boolean = False
            Dim inQuote As Boolean = False
            Dim i As Integer = 0
            Do While i < s.Length
                Dim c As Char = s(i)
                If inQuote Then
                    If c = "'"c Then
                        If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                            sb.Append(c)
                            i += 1
                        Else
                            inQuote = False
                        End If
                    Else
                        sb.Append(c)
                    End If
                ElseIf c = "'"c Then
                    If Not quoted Then
                        sb.Length = 0
                    End If
                    inQuote = True
                    quoted = True
                ElseIf c = ","c Then
                    items.Add(If(quoted, sb.ToString, sb.ToString.Trim))
                    sb.Length = 0
                    quoted = False
                ElseIf quoted AndAlso Char.IsWhiteSpace(c) Then
                    ' 囲み文字の後の空白は無視
                Else
                    sb.Append(c)
                End If
                i += 1
            Loop
            items.Add(If(quoted, sb.ToString, sb.ToString.Trim))
            Return items
        End Function


    End Class
    '2011/10/20 標準設定に合わせて修正 END

End Namespace
