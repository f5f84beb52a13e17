' Loads rows of 仕入計上伝票明細 into the typed 仕入計上照会_伝票明細 DataTable and replaces three code columns with
' their 内容 text from コードリスト through left joins. The one-argument Fill runs a fixed, unfiltered
' query through the lazily built Adapter and CommandCollection. The eight-argument Fill builds its
' own adapter, command and filtered SQL, and it takes 譲渡年月１ and ２ from 仕入計上商品明細. Both overloads
' use the shared Connection, which is created on first use from the BMSConnectionString setting,
' and both obey ClearBeforeFill. The Connection and Transaction setters copy their value onto the
' commands the class already holds.
Imports System.Text

Namespace dsDaoTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 仕入計上照会_伝票明細TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        ''' <summary>
        ''' Built on first read of Adapter and holds only the table mapping until the one-argument
        ''' Fill assigns its SelectCommand.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Created lazily by InitConnection and shared by the fixed command and by every command
        ''' the filtered Fill creates.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Only stored here and copied onto commands by the Transaction setter; reading it never
        ''' creates anything.
        ''' </summary>
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        ''' <summary>
        ''' A one-slot array built on demand; slot 0 holds the unfiltered query used by the
        ''' one-argument Fill.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Set to True by the constructor, so each Fill empties the target table first; set it to
        ''' False to append results to rows already loaded.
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
                ' Because creation is lazy, both the Connection and Transaction setters build the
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
                ' InitAdapter never creates insert, delete or update commands, so these three
                ' checks find Nothing unless other code assigned those commands.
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
                ' _connection is assigned before this loop, so if InitCommandCollection runs here,
                ' it reads Connection and already gets the new value; the loop then sets that
                ' value again.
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
                    ' There is no Nothing check here; InitCommandCollection fills slot 0, which is
                    ' the only slot. Assigning Nothing removes the transaction from the commands.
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
            ' Maps the default source name "Table" onto 仕入計上照会_伝票明細, with every column under an
            ' unchanged name; only the one-argument Fill uses this adapter.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "仕入計上照会_伝票明細"
            tableMapping.ColumnMappings.Add("百貨店商品コード", "百貨店商品コード")
            tableMapping.ColumnMappings.Add("取引条件コード", "取引条件コード")
            tableMapping.ColumnMappings.Add("百貨店商品補助コード", "百貨店商品補助コード")
            tableMapping.ColumnMappings.Add("伝票行番号_仕入_返品", "伝票行番号_仕入_返品")
            tableMapping.ColumnMappings.Add("仕入返品伝票行原価金額", "仕入返品伝票行原価金額")
            tableMapping.ColumnMappings.Add("仕入返品伝票行売価金額", "仕入返品伝票行売価金額")
            tableMapping.ColumnMappings.Add("販売場所区分", "販売場所区分")
            tableMapping.ColumnMappings.Add("返品理由", "返品理由")
            tableMapping.ColumnMappings.Add("プロパー_セール区分", "プロパー_セール区分")
            tableMapping.ColumnMappings.Add("譲渡年月１", "譲渡年月１")
            tableMapping.ColumnMappings.Add("譲渡年月２", "譲渡年月２")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection is not opened here. DbDataAdapter.Fill opens a closed connection
            ' itself and closes it again afterward.
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 0 gives an array with exactly one element.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' This query has no WHERE clause, so it reads every row of 仕入計上伝票明細. Each LEFT OUTER
            ' JOIN picks one code list by 区分 0 and a 番号, so a code with no entry leaves its text
            ' Null and the row is still returned. The aliases reuse the code column names, so the
            ' text lands in those DataTable columns.
            Me._commandCollection(0).CommandText = "SELECT          A.百貨店商品コード, A.取引条件コード, A.百貨店商品補助コード, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      A.[伝票行番号_仕入_返品], A.仕入返品伝票行原価金額, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      A.仕入返品伝票行売価金額, C1.内容 AS 販売場所区分, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      C2.内容 AS [プロパー_セール区分], C3.内容 AS 返品理由," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     A.譲渡年月１,A.譲渡年月２ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            (((仕入計上伝票明細 A LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          コード, 内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             コードリスト [コードリスト_1]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             WHERE            (区分 = 0) AND (番号 = 30)) C1 ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      C1.コード = A.販売場所区分) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          コード, 内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             コードリスト [コードリスト_2]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             WHERE            (区分 = 0) AND (番号 = 7)) C2 ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      C2.コード = A.[プロパー_セール区分]) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          コード, 内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             コードリスト [コードリスト_2]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             WHERE            (区分 = 0) AND (番号 = 33)) C3 ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      C3.コード = A.返品理由)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.仕入計上照会_伝票明細DataTable) As Integer
            ' This is assigned on every call because the filtered overload never sets Adapter's
            ' SelectCommand, so this Fill always runs the fixed query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows Fill added or refreshed, which is 0 when the source table
            ' is empty.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        '''<summary>
        '''仕入計上照会_伝票明細を取得します
        '''</summary>
        Public Overloads Function Fill(ByVal pDataTable As dsDao.仕入計上照会_伝票明細DataTable, _
                             ByVal pstrDeptGLN As String, _
                             ByVal pstrShiireGLN As String, _
                             ByVal pstrTenpoGLN As String, _
                             ByVal pstrDenpyoNo As String, _
                             ByVal pstrHinban As String, _
                             ByVal pdtKeijobi As Date?, _
                             ByVal pstrSirToriKbn As String) As Integer

            Dim strSQL As New StringBuilder
            ' A fresh adapter is made on every call, which bypasses the designer table mapping.
            ' Columns land by their AS names, and ClearBeforeFill decides whether rows already in
            ' pDataTable are kept.
            Dim adpDaoShiireLine As New OleDb.OleDbDataAdapter

            strSQL.Append("SELECT")
            strSQL.Append(" A.百貨店商品コード")
            strSQL.Append(", A.取引条件コード")
            strSQL.Append(", A.百貨店商品補助コード")
            strSQL.Append(", A.[伝票行番号_仕入_返品]")
            strSQL.Append(", A.仕入返品伝票行原価金額")
            strSQL.Append(", A.仕入返品伝票行売価金額")
            strSQL.Append(", C1.内容 AS 販売場所区分")
            strSQL.Append(", C2.内容 AS [プロパー_セール区分]")
            strSQL.Append(", C3.内容 AS 返品理由")
            ' Both 譲渡年月 columns come from P, so they are Null when no 仕入計上商品明細 row matches; the
            ' detail row itself is still returned.
            strSQL.Append(", P.譲渡年月１")
            strSQL.Append(", P.譲渡年月２")
            ' The four opening parentheses match the four joins below, and each join ends with its
            ' own ')' in Access SQL's nested join form. Adding a join needs one more '(' here.
            strSQL.Append(" FROM ((((仕入計上伝票明細 A")

            ' P must agree on the seven columns the WHERE clause filters and also on the line
            ' number, so each detail line pairs only with P rows for that same line.
            strSQL.Append(" LEFT OUTER JOIN 仕入計上商品明細 P")
            strSQL.Append(" ON A.百貨店企業ＧＬＮ=P.百貨店企業ＧＬＮ")
            strSQL.Append(" AND A.仕入企業ＧＬＮ=P.仕入企業ＧＬＮ")
            strSQL.Append(" AND A.計上店舗ＧＬＮ=P.計上店舗ＧＬＮ")
            strSQL.Append(" AND A.[伝票番号_仕入_返品]=P.[伝票番号_仕入_返品]")
            strSQL.Append(" AND A.品別番号=P.品別番号")
            strSQL.Append(" AND A.買掛計上日=P.買掛計上日")
            strSQL.Append(" AND A.[伝票行番号_仕入_返品]=P.[伝票行番号_仕入_返品]")
            strSQL.Append(" AND A.仕入取引区分=P.仕入取引区分)")

            ' These are the same three code lookups as the fixed query. Each subquery narrows
            ' コードリスト to 区分 0 and one 番号 before the join on コード.
            strSQL.Append(" LEFT OUTER JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分=0 AND 番号=30) C1 ON C1.コード=A.販売場所区分)")
            strSQL.Append(" LEFT OUTER JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分=0 AND 番号=7) C2 ON C2.コード=A.[プロパー_セール区分])")
            strSQL.Append(" LEFT OUTER JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分=0 AND 番号=33) C3 ON  C3.コード=A.返品理由) ")

            ' The seven '?' markers are positional. OleDb binds parameters by order, not by name,
            ' so the Add calls below must stay in this exact sequence.
            strSQL.Append(" WHERE A.百貨店企業ＧＬＮ=?")
            strSQL.Append(" AND A.仕入企業ＧＬＮ=?")
            strSQL.Append(" AND A.計上店舗ＧＬＮ=?")
            strSQL.Append(" AND A.[伝票番号_仕入_返品]=?")
            strSQL.Append(" AND A.品別番号=?")
            strSQL.Append(" AND A.買掛計上日=?")
            strSQL.Append(" AND A.仕入取引区分=?")
            ' Rows come back in line-number order; the fixed query has no ORDER BY.
            strSQL.Append(" ORDER BY A.[伝票行番号_仕入_返品]")

            ' OleDb.OleDbDataAdapterオブジェクトにSELECTコマンドを設定する
            adpDaoShiireLine.SelectCommand = _
                        New OleDb.OleDbCommand(strSQL.ToString(), Me.Connection)
            ' A Nothing argument becomes an empty string, so the condition then matches only rows
            ' whose column equals '' and is not dropped. For example, pstrHinban = Nothing still
            ' filters on 品別番号 = ''.
            adpDaoShiireLine.SelectCommand.Parameters.AddWithValue("@pstrDeptGLN", If(pstrDeptGLN, String.Empty))
            adpDaoShiireLine.SelectCommand.Parameters.AddWithValue("@pstrShiireGLN", If(pstrShiireGLN, String.Empty))
            adpDaoShiireLine.SelectCommand.Parameters.AddWithValue("@pstrTenpoGLN", If(pstrTenpoGLN, String.Empty))
            adpDaoShiireLine.SelectCommand.Parameters.AddWithValue("@pstrDenpyoNo", If(pstrDenpyoNo, String.Empty))
            adpDaoShiireLine.SelectCommand.Parameters.AddWithValue("@pstrHinban", If(pstrHinban, String.Empty))
            ' A date without a value is sent as DBNull. Because A.買掛計上日 = Null is never true in
            ' SQL, the query then returns no rows.
            adpDaoShiireLine.SelectCommand.Parameters.Add("@pdtKeijobi", OleDb.OleDbType.Date).Value = If(pdtKeijobi.HasValue, CObj(pdtKeijobi.Value), DBNull.Value)
            ' This is the seventh parameter and fills the last '?', the one for 仕入取引区分.
            adpDaoShiireLine.SelectCommand.Parameters.AddWithValue("@pstrSirToriKbn", If(pstrSirToriKbn, String.Empty))

            If (Me.ClearBeforeFill = true) Then
                pDataTable.Clear
            End If
            ' Fill opens Me.Connection if it is closed and closes it afterward; it returns the
            ' number of rows it added.
            Return adpDaoShiireLine.Fill(pDataTable)

        End Function

    End Class
    
End Namespace
