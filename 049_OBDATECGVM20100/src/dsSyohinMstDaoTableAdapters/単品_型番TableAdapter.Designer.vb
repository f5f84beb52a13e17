Option Strict Off
Option Explicit On

Imports OBDATEC.FW.DataAccess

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
        Inherits BaseTableAdapter

#Region "TableAdapter Constructor"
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
            Set(value As Global.System.Data.OleDb.OleDbConnection)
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
            Set(value As Global.System.Data.OleDb.OleDbTransaction)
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
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.M20100.My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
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
        End Sub

#End Region

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsSyohinMstDao.単品_型番DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overridable Overloads Function GetData() As dsSyohinMstDao.単品_型番DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSyohinMstDao.単品_型番DataTable = New dsSyohinMstDao.単品_型番DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        '''  「単品テーブルとカタログデータテーブルを商品コード，型番のＫｅｙで結合して取得」ＳＱＬ
        ''' </summary>
        Public Overloads Sub Fill(ByRef poTable As dsSyohinMstDao.単品_型番DataTable, ByVal pstrGroupCd As String, ByVal pstrFKatabanCd As String, ByVal pstrTKatabanCd As String, ByVal pstrMBrand As String, ByVal pstrMColorCd As String, ByVal pstrMSizeCd As String, ByVal pstrMBaika As String, ByVal pSaibunruiCd As String)
            Dim strSql As String = String.Empty
            poTable = New dsSyohinMstDao.単品_型番DataTable

            Dim OracleCmd As OleDb.OleDbCommand = Nothing
            Dim lstParams As New List(Of OleDb.OleDbParameter)
            strSql = PfCreateGetTblSql(pstrGroupCd, pstrFKatabanCd, pstrTKatabanCd, pstrMBrand, pstrMColorCd, pstrMSizeCd, pstrMBaika, pSaibunruiCd, lstParams)
            OracleCmd = GetCommand(strSql)
            OracleCmd.Parameters.AddRange(lstParams.ToArray())
            OracleCmd.Connection = Me.Connection

            Me.Adapter.SelectCommand = OracleCmd

            Me.Adapter.Fill(poTable)
        End Sub



        Public Overloads Function GetData(ByVal pstrGroupCd As String, ByVal pstrFKatabanCd As String, ByVal pstrTKatabanCd As String, ByVal pstrMBrand As String, ByVal pstrMColorCd As String, ByVal pstrMSizeCd As String, ByVal pstrMBaika As String, ByVal pSaibunruiCd As String) As dsSyohinMstDao.単品_型番DataTable
            Dim dataTable As dsSyohinMstDao.単品_型番DataTable = New dsSyohinMstDao.単品_型番DataTable()

            Call Me.Fill(dataTable, pstrGroupCd, pstrFKatabanCd, pstrTKatabanCd, pstrMBrand, pstrMColorCd, pstrMSizeCd, pstrMBaika, pSaibunruiCd)
            Return dataTable

        End Function


        ''' <summary>
        ''' 「単品テーブルとカタログデータテーブルを商品コード，型番のＫｅｙで結合して取得」処理ＳＱＬ文
        ''' </summary>
        Private Function PfCreateGetTblSql(ByVal pstrGroupCd As String, ByVal pstrFKatabanCd As String, ByVal pstrTKatabanCd As String, ByVal pstrMBrand As String, ByVal pstrMColorCd As String, ByVal pstrMSizeCd As String, ByVal pstrMBaika As String, ByVal pstrMSaibunruiCd As String, ByVal poParams As List(Of OleDb.OleDbParameter)) As String


            Dim strSql As New System.Text.StringBuilder

            strSql.AppendLine(" SELECT                T.取引先型番,  ")
            strSql.AppendLine("                       T.商品コード_ＧＴＩＮ,  ")
            strSql.AppendLine("                       T.レシート商品名,  ")
            strSql.AppendLine("                       T.メーカーカラーコード,  ")
            strSql.AppendLine("                       T.カラー名称,  ")
            strSql.AppendLine("                       T.メーカーサイズコード,  ")
            strSql.AppendLine("                       T.サイズ名称,  ")
            strSql.Append("T.メーカーカラーコード & '/' & T.メーカーサイズコード AS カラーサイズ表示用, ")
            strSql.AppendLine("                       T.小売指示売単価税抜,  ")
            strSql.AppendLine("                       T.小売指示売単価税込,  ")
            strSql.AppendLine("IIF(K.税区分 = '2',T.小売指示売単価税込,T.小売指示売単価税抜) AS JAN売価,  ")
            strSql.AppendLine("IIF(K.税区分 = '2',K.メーカー希望小売価格税込_スタイル,K.メーカー希望小売価格税抜_スタイル) AS 型番売価,   ")
            strSql.AppendLine("                       K.メーカー希望小売価格税抜_スタイル,  ")
            strSql.AppendLine("                       K.メーカー希望小売価格税込_スタイル,  ")
            strSql.AppendLine("                       K.展開予定開始日,  ")
            strSql.AppendLine("                       K.展開予定終了日,  ")
            strSql.AppendLine("                       K.有効日, K.商品名称,  ")
            strSql.AppendLine("                       K.製造元企業ＧＬＮ,  ")
            strSql.AppendLine("                       K.シーズンコード,  ")
            strSql.AppendLine("                       K.メーカーブランド,  ")
            strSql.AppendLine("                       K.発注単位入数,  ")
            strSql.AppendLine("                       K.税区分,  ")
            strSql.AppendLine("                       K.商品標準分類コード,  ")
            strSql.AppendLine("                       K.商品管理区分 ")
            strSql.AppendLine(" FROM                  (商品マスタ_カタログ_単品 AS T INNER JOIN ")
            strSql.AppendLine("                       商品マスタ_カタログ_型番 AS K ON  ")
            strSql.AppendLine("                       K.取引先型番 = T.取引先型番) ")
            strSql.AppendLine(" WHERE           K.グループ = ? ")
            poParams.Add(New OleDb.OleDbParameter("pGroupCd", If(pstrGroupCd, String.Empty)))

            ' 取引先型番From～Toまで入力されている場合
            If Not String.IsNullOrEmpty(pstrFKatabanCd) Then
                If Not String.IsNullOrEmpty(pstrTKatabanCd) Then
                    strSql.AppendLine(" AND                T.取引先型番 BETWEEN ? AND ? ")
                    poParams.Add(New OleDb.OleDbParameter("pFKatabanCd", pstrFKatabanCd))
                    poParams.Add(New OleDb.OleDbParameter("pTKatabanCd", pstrTKatabanCd))
                Else
                    ' 取引先型番Fromのみ入力されている場合
                    strSql.AppendLine(" AND                T.取引先型番 >= ? ")
                    poParams.Add(New OleDb.OleDbParameter("pFKatabanCd", pstrFKatabanCd))
                End If
            End If

            ' メーカーブランドがNothingではない場合
            If Not String.IsNullOrEmpty(pstrMBrand) Then
                strSql.AppendLine(" AND                K.メーカーブランド = ? ")
                poParams.Add(New OleDb.OleDbParameter("pMBrand", pstrMBrand))
            End If

            ' メーカーカラーコードがNothingではない場合
            If Not String.IsNullOrEmpty(pstrMColorCd) Then
                strSql.AppendLine(" AND                T.メーカーカラーコード = ? ")
                poParams.Add(New OleDb.OleDbParameter("pMColorCd", pstrMColorCd))
            End If

            ' メーカーサイズコードがNothingではない場合
            If Not String.IsNullOrEmpty(pstrMSizeCd) Then
                strSql.AppendLine(" AND                T.メーカーサイズコード = ? ")
                poParams.Add(New OleDb.OleDbParameter("pMSizeCd", pstrMSizeCd))
            End If

            If Not String.IsNullOrEmpty(pstrMSaibunruiCd) Then
                strSql.Append(" AND T.共通サイズコード LIKE ? ")
                poParams.Add(New OleDb.OleDbParameter("pMSaibunruiCd", pstrMSaibunruiCd & "%"))
            End If

            ' 売価がNothingではない場合
            If Not String.IsNullOrEmpty(pstrMBaika) Then
                strSql.AppendLine(" AND (IIF(K.税区分 = '2',T.小売指示売単価税込= ?,T.小売指示売単価税抜= ?))")
                Dim decBaika As Decimal
                If Decimal.TryParse(pstrMBaika, decBaika) Then
                    poParams.Add(New OleDb.OleDbParameter("pMBaikaZeikomi", decBaika))
                    poParams.Add(New OleDb.OleDbParameter("pMBaikaZeinuki", decBaika))
                Else
                    poParams.Add(New OleDb.OleDbParameter("pMBaikaZeikomi", pstrMBaika))
                    poParams.Add(New OleDb.OleDbParameter("pMBaikaZeinuki", pstrMBaika))
                End If
            End If

            strSql.AppendLine("order by T.取引先型番,T.メーカーカラーコード,T.メーカーサイズコード ASC")

            Return strSql.ToString()


        End Function
    End Class
End Namespace
