Option Strict Off
Option Explicit On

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
    Public Class 支払案内ヘダー_法人TableAdapter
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
            tableMapping.DataSetTable = "支払案内ヘダー_法人"
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("支払法人ＧＬＮ", "支払法人ＧＬＮ")
            tableMapping.ColumnMappings.Add("買掛締日", "買掛締日")
            tableMapping.ColumnMappings.Add("買掛金支払対象期間開始日", "買掛金支払対象期間開始日")
            tableMapping.ColumnMappings.Add("買掛金支払対象期間終了日", "買掛金支払対象期間終了日")
            tableMapping.ColumnMappings.Add("買掛金支払日", "買掛金支払日")
            tableMapping.ColumnMappings.Add("今回支払高", "今回支払高")
            tableMapping.ColumnMappings.Add("対象期間", "対象期間")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.I20100.My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          百貨店企業ＧＬＮ, 支払法人ＧＬＮ, 買掛締日, 買掛金支払対象期間開始日, " & vbCrLf & _
                "                      買掛金支払対象期間終了日, 買掛金支払日, 今回支払高, " & vbCrLf & _
                "                      買掛金支払対象期間開始日 & '～' & 買掛金支払対象期間終了日 AS 対象期間" & vbCrLf & _
                "FROM            [支払案内ヘダー_法人]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.支払案内ヘダー_法人DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        '''<summary>
        '''支払案内ヘダー_法人データを指定した条件で取得する
        '''</summary>
        '''<param name="pDataTable">取得するデータ</param>
        '''<param name="pstrDeptGLN">取得対象の百貨店企業GLN</param>
        '''<param name="pstrCorpGLN">取得対象の支払法人GLN</param>
        '''<param name="pstrCutoffDate">取得対象の買掛締日</param>
        '''<returns>取得件数</returns>
        Public Overloads Function Fill _
        ( _
         ByVal pDataTable As dsDao.支払案内ヘダー_法人DataTable, _
         ByVal pstrDeptGLN As String, _
         ByVal pstrCorpGLN As String, _
         ByVal pstrCutoffDate As String) As Integer
            Dim objSql As New System.Text.StringBuilder
            With objSql
                .Append("SELECT")
                .Append(" 百貨店企業ＧＬＮ")
                .Append(",支払法人ＧＬＮ")
                .Append(",買掛締日")
                .Append(",買掛金支払対象期間開始日")
                .Append(",買掛金支払対象期間終了日")
                .Append(",買掛金支払日")
                .Append(",今回支払高")
                .Append(",買掛金支払対象期間開始日&'～'&買掛金支払対象期間終了日 AS 対象期間")
                .Append(" FROM [支払案内ヘダー_法人]")
                .Append(" WHERE 百貨店企業ＧＬＮ=?")
                .Append(" AND 支払法人ＧＬＮ=?")
                .Append(" AND 買掛締日=?")
            End With

            Me.Adapter.SelectCommand = New OleDb.OleDbCommand(objSql.ToString(), Me.Connection)
            With Me.Adapter.SelectCommand.Parameters
                .Add("百貨店企業ＧＬＮ", OleDb.OleDbType.VarChar).Value = If(pstrDeptGLN, String.Empty)
                .Add("支払法人ＧＬＮ", OleDb.OleDbType.VarChar).Value = If(pstrCorpGLN, String.Empty)
                .Add("買掛締日", OleDb.OleDbType.Date).Value = pstrCutoffDate
            End With
            If (Me.ClearBeforeFill = true) Then
                pDataTable.Clear
            End If
            Return Adapter.Fill(pDataTable)
        End Function

        ''' <summary>
        ''' 登録番号情報（仕入先登録番号１、仕入先登録番号２）を取得します
        ''' </summary>
        ''' <param name="pstrDeptGLN">百貨店GLN</param>
        ''' <param name="pstrCorpGLN">支払法人GLN</param>
        ''' <param name="pstrCutoffDate">買掛締日</param>
        ''' <param name="pstrTenpoGLN">店舗GLN</param>
        ''' <param name="strResistNum1">登録番号１</param>
        ''' <param name="strResistNum2">登録番号２</param>
        ''' <returns>0</returns>
        Public Function Get_事業者登録番号情報( _
                        ByVal pstrDeptGLN As String, _
                        ByVal pstrCorpGLN As String, _
                        ByVal pstrCutoffDate As String, _
                        ByVal pstrTenpoGLN As String, _
                        ByRef strResistNum1 As String, _
                        ByRef strResistNum2 As String) As Integer

            Dim sbSql As New System.Text.StringBuilder
            Dim daSub As New OleDb.OleDbDataAdapter
            Dim dtSub As New DataTable

            '事業者登録番号数
            Dim intRgstNumCount As Integer = 0
            Dim arrRgstNum As New ArrayList

            'データ処理番号の順に読む
            With sbSql
                .Append("SELECT")
                .Append(" 百貨店企業ＧＬＮ")
                .Append(",仕入企業ＧＬＮ")
                .Append(",支払法人ＧＬＮ")
                .Append(",買掛締日")
                .Append(",データ処理番号")
                .Append(",仕入取引区分")
                .Append(",支払案内摘要１")
                .Append(",支払案内摘要２")
                .Append(",支払案内摘要３")
                .Append(" FROM 支払案内明細 ")
                .Append(" WHERE 百貨店企業ＧＬＮ=?")
                .Append(" AND 支払法人ＧＬＮ=?")
                .Append(" AND 買掛締日=?")
                .AppendFormat(" AND 仕入取引区分 = '9'")
                .Append(" ORDER BY データ処理番号")
            End With

            'データ取得
            daSub.SelectCommand = New OleDb.OleDbCommand(sbSql.ToString(), Me.Connection)
            With daSub.SelectCommand.Parameters
                .Add("百貨店企業ＧＬＮ", OleDb.OleDbType.VarChar).Value = If(pstrDeptGLN, String.Empty)
                .Add("支払法人ＧＬＮ", OleDb.OleDbType.VarChar).Value = If(pstrCorpGLN, String.Empty)
                .Add("買掛締日", OleDb.OleDbType.Date).Value = pstrCutoffDate
            End With
            dtSub.Clear()
            daSub.Fill(dtSub)

            '明細行Loop
            For Each r As DataRow In dtSub.Rows
                '登録番号１
                If intRgstNumCount.Equals(0) Then
                    If Not r.Item("支払案内摘要１").ToString.Trim.Equals(String.Empty) Then
                        strResistNum1 = r.Item("支払案内摘要１").ToString & ":" & r.Item("支払案内摘要２").ToString
                        arrRgstNum.Add(r.Item("支払案内摘要１").ToString)
                        intRgstNumCount += 1
                        Continue For
                    End If
                End If

                If intRgstNumCount.Equals(1) Then
                    '登録番号２
                    If Not arrRgstNum.Contains(r.Item("支払案内摘要１").ToString) Then
                        If Not r.Item("支払案内摘要１").ToString.Trim.Equals(String.Empty) Then
                            strResistNum2 = r.Item("支払案内摘要１").ToString & ":" & r.Item("支払案内摘要２").ToString
                            intRgstNumCount += 1
                            Exit For
                        End If
                    End If
                End If
            Next

            Return 0

        End Function

    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 支払案内明細TableAdapter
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
            tableMapping.DataSetTable = "支払案内明細"
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業ＧＬＮ", "仕入企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("支払法人ＧＬＮ", "支払法人ＧＬＮ")
            tableMapping.ColumnMappings.Add("買掛締日", "買掛締日")
            tableMapping.ColumnMappings.Add("計上店舗ＧＬＮ", "計上店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("データ処理番号", "データ処理番号")
            tableMapping.ColumnMappings.Add("仕入取引区分_コード", "仕入取引区分_コード")
            tableMapping.ColumnMappings.Add("買掛計上日", "買掛計上日")
            tableMapping.ColumnMappings.Add("店舗", "店舗")
            tableMapping.ColumnMappings.Add("伝票番号", "伝票番号")
            tableMapping.ColumnMappings.Add("仕入取引区分", "仕入取引区分")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("支払案内補助コード", "支払案内補助コード")
            tableMapping.ColumnMappings.Add("支払金額", "支払金額")
            tableMapping.ColumnMappings.Add("確認", "確認")
            tableMapping.ColumnMappings.Add("旧確認", "旧確認")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.I20100.My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          A.百貨店企業ＧＬＮ, A.仕入企業ＧＬＮ, A.支払法人ＧＬＮ, A.買掛締日, " & vbCrLf & _
                "                      A.計上店舗ＧＬＮ, A.データ処理番号, " & vbCrLf & _
                "                      A.仕入取引区分 AS [仕入取引区分_コード], A.買掛計上日, " & vbCrLf & _
                "                      B.計上店舗名 AS 店舗, A.[伝票番号_仕入_返品] AS 伝票番号, " & vbCrLf & _
                "                      C1.内容 AS 仕入取引区分, A.品別番号, " & vbCrLf & _
                "                      A.支払案内補助コード & ' ' & A.支払案内補助名 AS 支払案内補助コード, " & vbCrLf & _
                "                      A.支払金額, A.確認, A.確認 AS 旧確認" & vbCrLf & _
                "FROM            ((支払案内明細 A LEFT OUTER JOIN" & vbCrLf & _
                "                      [支払案内ヘダー_計上店舗] B ON A.計上店舗ＧＬＮ = B.計上店舗ＧＬＮ AND " & vbCrLf & _
                "                      A.買掛締日 = B.買掛締日 AND A.支払法人ＧＬＮ = B.支払法人ＧＬＮ AND " & vbCrLf & _
                "                      A.仕入企業ＧＬＮ = B.仕入企業ＧＬＮ AND " & vbCrLf & _
                "                      A.百貨店企業ＧＬＮ = B.百貨店企業ＧＬＮ) LEFT OUTER JOIN" & vbCrLf & _
                "                          (SELECT          コード, 内容" & vbCrLf & _
                "                             FROM             コードリスト" & vbCrLf & _
                "                             WHERE            (区分 = 0) AND (番号 = 39)) C1 ON " & vbCrLf & _
                "                      C1.コード = A.仕入取引区分)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.支払案内明細DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Function Fill _
        ( _
         ByVal pDatatable As dsDao.支払案内明細DataTable, _
         ByVal pstrDeptGLN As String, _
         ByVal pstrCorpGLN As String, _
         ByVal pstrCutoffDate As String, _
         ByVal pstrTenpoGLN As String) As Integer
            Dim objSql As New System.Text.StringBuilder
            With objSql
                .Append("SELECT")
                .Append(" A.百貨店企業ＧＬＮ")
                .Append(",A.仕入企業ＧＬＮ")
                .Append(",A.支払法人ＧＬＮ")
                .Append(",A.買掛締日")
                .Append(",A.計上店舗ＧＬＮ")
                .Append(",A.データ処理番号")
                .Append(",A.仕入取引区分 AS [仕入取引区分_コード]")
                .Append(",A.買掛計上日")
                .Append(",B.計上店舗名 AS 店舗")
                .Append(",C1.内容 AS 仕入取引区分")
                .Append(",A.品別番号")
                .Append(",A.[伝票番号_仕入_返品] AS 伝票番号")
                .Append(",A.支払案内補助コード & ' ' & A.支払案内補助名 AS 支払案内補助コード")
                .Append(",A.支払金額")
                .Append(",A.確認")
                .Append(",A.確認 AS 旧確認")
                .Append(" FROM ((支払案内明細 A ")
                .Append(" LEFT OUTER JOIN [支払案内ヘダー_計上店舗] B")
                .Append(" ON A.計上店舗ＧＬＮ = B.計上店舗ＧＬＮ ")
                .Append(" AND A.買掛締日 = B.買掛締日 ")
                .Append(" AND A.支払法人ＧＬＮ = B.支払法人ＧＬＮ ")
                .Append(" AND A.仕入企業ＧＬＮ = B.仕入企業ＧＬＮ ")
                .Append(" AND A.百貨店企業ＧＬＮ = B.百貨店企業ＧＬＮ) ")
                .Append(" LEFT OUTER JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分=0 AND 番号=39) C1 ON C1.コード = A.仕入取引区分)")
                .Append(" WHERE A.百貨店企業ＧＬＮ=?")
                .Append(" AND A.支払法人ＧＬＮ=?")
                .Append(" AND A.買掛締日=?")
                If Not String.IsNullOrEmpty(pstrTenpoGLN) Then
                    .Append(" AND A.計上店舗GLN=?")
                End If
                .AppendFormat(" ORDER BY A.計上店舗ＧＬＮ, A.買掛計上日, A.データ処理番号")
            End With

            Me.Adapter.SelectCommand = New OleDb.OleDbCommand(objSql.ToString, Me.Connection)
            With Me.Adapter.SelectCommand.Parameters
                .Add("百貨店企業ＧＬＮ", OleDb.OleDbType.VarChar).Value = If(pstrDeptGLN, String.Empty)
                .Add("支払法人ＧＬＮ", OleDb.OleDbType.VarChar).Value = If(pstrCorpGLN, String.Empty)
                .Add("買掛締日", OleDb.OleDbType.Date).Value = pstrCutoffDate
                If Not String.IsNullOrEmpty(pstrTenpoGLN) Then
                    .Add("計上店舗ＧＬＮ", OleDb.OleDbType.VarChar).Value = pstrTenpoGLN
                End If
            End With
            If (Me.ClearBeforeFill = true) Then
                pDatatable.Clear
            End If
            Return Adapter.Fill(pDatatable)
        End Function

        ''' <summary>
        ''' 支払案内明細（確認フラグ）を更新します
        ''' </summary>
        ''' <param name="pData">支払案内明細</param>
        ''' <returns>更新件数</returns>
        Public Function Update( _
                        ByVal pData As dsDao.支払案内明細DataTable) As Integer

            Dim objSql As New System.Text.StringBuilder
            Dim objTran As System.Data.OleDb.OleDbTransaction
            Dim objCmd As System.Data.OleDb.OleDbCommand
            Dim intCnt As Integer = 0

            Me.Connection.Open()
            Try
                objTran = Me.Connection.BeginTransaction()

                Try
                    'Update 支払案内明細
                    With objSql
                        .Append("UPDATE 支払案内明細")
                        .Append(" SET 確認=?")
                        .Append("     ,最終更新日=Now()")
                        .Append(" WHERE 百貨店企業ＧＬＮ=?")
                        .Append(" AND 仕入企業ＧＬＮ=?")
                        .Append(" AND 支払法人ＧＬＮ=?")
                        .Append(" AND 買掛締日=?")
                        .Append(" AND 計上店舗ＧＬＮ=?")
                        .Append(" AND データ処理番号=?")
                    End With

                    objCmd = New OleDb.OleDbCommand(objSql.ToString, Me.Connection, objTran)

                    objCmd.Parameters.Add("確認", OleDb.OleDbType.Boolean)
                    objCmd.Parameters.Add("百貨店企業ＧＬＮ", OleDb.OleDbType.VarChar)
                    objCmd.Parameters.Add("仕入企業ＧＬＮ", OleDb.OleDbType.VarChar)
                    objCmd.Parameters.Add("支払法人ＧＬＮ", OleDb.OleDbType.VarChar)
                    objCmd.Parameters.Add("買掛締日", OleDb.OleDbType.Date)
                    objCmd.Parameters.Add("計上店舗ＧＬＮ", OleDb.OleDbType.VarChar)

                    'データ処理番号は文字型のため
                    objCmd.Parameters.Add("データ処理番号", OleDb.OleDbType.VarChar)

                    For Each _Row As dsDao.支払案内明細Row In pData
                        '引数設定
                        objCmd.Parameters(0).Value = _Row.確認
                        objCmd.Parameters(1).Value = _Row.百貨店企業ＧＬＮ
                        objCmd.Parameters(2).Value = _Row.仕入企業ＧＬＮ
                        objCmd.Parameters(3).Value = _Row.支払法人ＧＬＮ
                        objCmd.Parameters(4).Value = _Row.買掛締日
                        objCmd.Parameters(5).Value = _Row.計上店舗ＧＬＮ
                        objCmd.Parameters(6).Value = _Row.データ処理番号

                        '更新処理
                        intCnt += objCmd.ExecuteNonQuery()
                    Next
                    objTran.Commit()
                Catch ex As Exception
                    objTran.Rollback()
                    Throw ex
                End Try
            Finally
                Me.Connection.Close()
            End Try
            Return intCnt
        End Function
    End Class
    
End Namespace
