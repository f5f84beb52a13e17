' Loads rows of 仕入計上伝票ヘダー into the typed 仕入計上照会_伝票明細ヘダー DataTable and replaces the 税区分, 仕入区分 and
' 仕入取引区分 codes with their 内容 text from コードリスト. The one-argument Fill runs a fixed, unfiltered
' query through the lazily built Adapter and CommandCollection. The eight-argument Fill builds its
' own SQL, command and adapter, filters on seven key columns, and fills a blank company or store
' name from the master tables. Both overloads share the Connection that InitConnection creates
' from the BMSConnectionString setting, and both obey ClearBeforeFill. The Connection and
' Transaction setters copy their value onto the commands the class already holds.
Imports OBDATEC.FW.DataAccess
Imports System.Text

Namespace dsDaoTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 仕入計上照会_伝票明細ヘダーTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        ''' <summary>
        ''' Built on first read of Adapter and holds only the table mapping until the one-argument
        ''' Fill assigns its SelectCommand.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Created lazily by InitConnection and used by the fixed command and by each command the
        ''' filtered Fill creates.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Only stored here and pushed onto commands by the Transaction setter; reading it creates
        ''' nothing.
        ''' </summary>
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        ''' <summary>
        ''' A one-slot array built on demand; slot 0 holds the unfiltered header query.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Set to True by the constructor, so each Fill empties the target table first; set it to
        ''' False to keep earlier rows and append new ones.
        ''' </summary>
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
                ' Because creation is lazy, the Connection and Transaction setters build the
                ' adapter and its mapping as a side effect of reading this property.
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
                ' InitAdapter creates no insert, delete or update command, so these checks find
                ' Nothing unless other code assigned one.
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
                ' _connection is set first, so a collection built here through
                ' InitCommandCollection already reads the new connection; the loop then assigns it
                ' again.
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
                    ' There is no Nothing check here; slot 0 is the only slot and
                    ' InitCommandCollection always fills it. Assigning Nothing removes the
                    ' transaction from the commands.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The Adapter getter never returns Nothing, so only the command checks can skip
                ' these assignments.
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
            ' Maps the default source name "Table" onto 仕入計上照会_伝票明細ヘダー, with all fifteen columns
            ' under unchanged names; only the one-argument Fill uses it.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "仕入計上照会_伝票明細ヘダー"
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店企業名", "百貨店企業名")
            tableMapping.ColumnMappings.Add("仕入企業ＧＬＮ", "仕入企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("計上店舗ＧＬＮ", "計上店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("計上店舗名", "計上店舗名")
            tableMapping.ColumnMappings.Add("伝票番号_仕入_返品", "伝票番号_仕入_返品")
            tableMapping.ColumnMappings.Add("元伝票番号_仕入_返品", "元伝票番号_仕入_返品")
            tableMapping.ColumnMappings.Add("発注伝票番号", "発注伝票番号")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("買掛計上日", "買掛計上日")
            tableMapping.ColumnMappings.Add("販売場所コード", "販売場所コード")
            tableMapping.ColumnMappings.Add("返品メモ", "返品メモ")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("仕入区分", "仕入区分")
            tableMapping.ColumnMappings.Add("仕入取引区分", "仕入取引区分")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' Only the connection string is set here. DbDataAdapter.Fill opens the connection when
            ' it is closed and closes it again afterward.
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 0 makes a one-element array.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' This reads every header row with no filter. Each LEFT OUTER JOIN takes the code list
            ' for 区分 0 and one 番号, so an unknown code gives Null text instead of dropping the row.
            ' The company and store names come straight from A here, without the master-table
            ' fallback the filtered Fill uses.
            Me._commandCollection(0).CommandText = "SELECT          A.百貨店企業ＧＬＮ, A.百貨店企業名, A.仕入企業ＧＬＮ, A.計上店舗ＧＬＮ, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      A.計上店舗名, A.[伝票番号_仕入_返品], A.[元伝票番号_仕入_返品], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      A.発注伝票番号, A.品別番号, A.買掛計上日, A.販売場所コード, A.返品メモ, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      C1.内容 AS 税区分, C2.内容 AS 仕入区分, C3.内容 AS 仕入取引区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (((仕入計上伝票ヘダー A LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          コード, 内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             コードリスト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             WHERE            (区分 = 0) AND (番号 = 19)) C1 ON C1.コード = A.税区分) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          コード, 内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             コードリスト [コードリスト_1]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             WHERE            (区分 = 0) AND (番号 = 16)) C2 ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      C2.コード = A.仕入区分) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          コード, 内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             コードリスト [コードリスト_2]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             WHERE            (区分 = 0) AND (番号 = 39)) C3 ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      C3.コード = A.仕入取引区分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.仕入計上照会_伝票明細ヘダーDataTable) As Integer
            ' This is set on each call; the filtered overload uses its own adapter and never
            ' changes this SelectCommand.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the row count from Fill, which is 0 when the header table has no rows.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        '''<summary>
        '''仕入計上照会_伝票明細ヘダーを取得します
        '''</summary>
        Public Overloads Function Fill(ByVal pDataTable As dsDao.仕入計上照会_伝票明細ヘダーDataTable, _
                             ByVal pstrDeptGLN As String, _
                             ByVal pstrShiireGLN As String, _
                             ByVal pstrTenpoGLN As String, _
                             ByVal pstrDenpyoNo As String, _
                             ByVal pstrHinban As String, _
                             ByVal pdtKeijobi As Date?, _
                             ByVal pstrSirToriKbn As String) As Integer

            Dim strSQL As New StringBuilder
            ' This overload builds its own adapter instead of using Adapter, so the table mapping
            ' does not apply here. Result columns reach pDataTable by their AS names, and
            ' ClearBeforeFill decides whether rows already in pDataTable are kept.
            Dim adpDaoShiireHeaderHan As New OleDb.OleDbDataAdapter

            strSQL.Append("SELECT")
            strSQL.Append(" A.百貨店企業ＧＬＮ")
            ' SWITCH returns the value paired with the first true condition. If A.[百貨店企業名] is Null
            ' or '  ', TRIM gives '' and C4's name is used. If it is 'X', the True pair returns
            ' 'X'. When C4 has no matching row, the fallback is Null.
            strSQL.Append(",SWITCH(IsNull(A.[百貨店企業名]) OR TRIM(A.[百貨店企業名]) = '', C4.[百貨店企業名], True, A.[百貨店企業名]) AS 百貨店企業名")
            strSQL.Append(", A.仕入企業ＧＬＮ")
            strSQL.Append(", A.計上店舗ＧＬＮ")
            ' This works the same way as the company name, but the fallback is 百貨店店舗略称名 from C5,
            ' which is matched on both the company GLN and the store GLN.
            strSQL.Append(",SWITCH(IsNull(A.[計上店舗名]) OR TRIM(A.[計上店舗名]) = '', C5.[百貨店店舗略称名], True, A.[計上店舗名]) AS 計上店舗名")
            strSQL.Append(", A.[伝票番号_仕入_返品]")
            strSQL.Append(", A.[元伝票番号_仕入_返品]")
            strSQL.Append(", A.発注伝票番号")
            strSQL.Append(", A.品別番号")
            strSQL.Append(", A.買掛計上日")
            strSQL.Append(", A.販売場所コード")
            strSQL.Append(", A.返品メモ")
            strSQL.Append(", C1.内容 AS 税区分")
            strSQL.Append(", C2.内容 AS 仕入区分")
            strSQL.Append(", C3.内容 AS 仕入取引区分")
            ' The five opening parentheses match the five joins below, and each join closes with
            ' ')' in Access SQL's nested form. Adding or removing a join means changing this count
            ' too.
            strSQL.Append(" FROM (((((仕入計上伝票ヘダー A")
            ' Each code subquery narrows コードリスト to 区分 0 and one 番号 before joining on コード, so codes
            ' from different lists cannot collide.
            strSQL.Append(" LEFT OUTER JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分=0 AND 番号=19) C1 ON C1.コード = A.税区分) ")
            strSQL.Append(" LEFT OUTER JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分=0 AND 番号=16) C2 ON C2.コード = A.仕入区分)")
            strSQL.Append(" LEFT OUTER JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分=0 AND 番号=39) C3 ON C3.コード = A.仕入取引区分)")
            ' This join exists only to supply the fallback for 百貨店企業名 and is matched on the
            ' company GLN alone.
            strSQL.Append(" LEFT OUTER JOIN (SELECT 百貨店企業ＧＬＮ, 百貨店企業名 FROM 百貨店企業マスタ) C4 ON C4.百貨店企業ＧＬＮ = A.百貨店企業ＧＬＮ)")
            strSQL.Append(" LEFT OUTER JOIN (SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗略称名 FROM 百貨店情報マスタ) C5 ON C5.百貨店企業ＧＬＮ=A.百貨店企業ＧＬＮ AND C5.百貨店店舗ＧＬＮ=A.計上店舗ＧＬＮ)")

            ' The seven positional '?' markers are bound in the order the parameters are added
            ' below. OleDb ignores the parameter names, so reordering either side shifts values
            ' into the wrong condition.
            strSQL.Append(" WHERE A.百貨店企業ＧＬＮ=?")
            strSQL.Append(" AND A.仕入企業ＧＬＮ=?")
            strSQL.Append(" AND A.計上店舗ＧＬＮ=?")
            strSQL.Append(" AND A.[伝票番号_仕入_返品]=?")
            strSQL.Append(" AND A.品別番号=?")
            strSQL.Append(" AND A.買掛計上日=?")
            ' Unlike the detail query, this one has no ORDER BY, so the row order is whatever the
            ' provider returns.
            strSQL.Append(" AND A.仕入取引区分=?")

            ' OleDb.OleDbDataAdapterオブジェクトにSELECTコマンドを設定する
            adpDaoShiireHeaderHan.SelectCommand = _
                        New OleDb.OleDbCommand(strSQL.ToString(), Me.Connection)
            ' A Nothing string becomes '', so the condition still applies and matches only rows
            ' whose column is an empty string.
            adpDaoShiireHeaderHan.SelectCommand.Parameters.AddWithValue("@pstrDeptGLN", If(pstrDeptGLN, String.Empty))
            adpDaoShiireHeaderHan.SelectCommand.Parameters.AddWithValue("@pstrShiireGLN", If(pstrShiireGLN, String.Empty))
            adpDaoShiireHeaderHan.SelectCommand.Parameters.AddWithValue("@pstrTenpoGLN", If(pstrTenpoGLN, String.Empty))
            adpDaoShiireHeaderHan.SelectCommand.Parameters.AddWithValue("@pstrDenpyoNo", If(pstrDenpyoNo, String.Empty))
            adpDaoShiireHeaderHan.SelectCommand.Parameters.AddWithValue("@pstrHinban", If(pstrHinban, String.Empty))
            ' A missing date is sent as DBNull. Comparing A.買掛計上日 with Null is never true in SQL,
            ' so no rows are returned in that case.
            adpDaoShiireHeaderHan.SelectCommand.Parameters.Add("@pdtKeijobi", OleDb.OleDbType.Date).Value = If(pdtKeijobi.HasValue, CObj(pdtKeijobi.Value), DBNull.Value)
            adpDaoShiireHeaderHan.SelectCommand.Parameters.AddWithValue("@pstrSirToriKbn", If(pstrSirToriKbn, String.Empty))

            ' Clearing happens before Fill, so when ClearBeforeFill is True and the query fails,
            ' the table has already been emptied.
            If (Me.ClearBeforeFill = true) Then
                pDataTable.Clear
            End If
            ' Fill opens and closes Me.Connection around the query when it starts closed, and it
            ' returns the number of header rows added.
            Return adpDaoShiireHeaderHan.Fill(pDataTable)

        End Function

    End Class
    
End Namespace
