Namespace dsDaoTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 仕入計上照会_伝票一覧TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        Private WithEvents _adapter As System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As System.Data.OleDb.OleDbConnection
        
        Private _transaction As System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As System.Data.OleDb.OleDbConnection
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
                        CType(Me.CommandCollection(i),System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As System.Data.OleDb.OleDbTransaction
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "仕入計上照会_伝票一覧"
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業ＧＬＮ", "仕入企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("計上店舗ＧＬＮ", "計上店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("伝票番号_仕入_返品", "伝票番号_仕入_返品")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("買掛計上日", "買掛計上日")
            tableMapping.ColumnMappings.Add("発注伝票番号", "発注伝票番号")
            tableMapping.ColumnMappings.Add("店舗名", "店舗名")
            tableMapping.ColumnMappings.Add("販売場所", "販売場所")
            tableMapping.ColumnMappings.Add("原価金額合計", "原価金額合計")
            tableMapping.ColumnMappings.Add("売価金額合計", "売価金額合計")
            tableMapping.ColumnMappings.Add("元伝票番号_仕入_返品", "元伝票番号_仕入_返品")
            tableMapping.ColumnMappings.Add("仕入取引区分", "仕入取引区分")
            tableMapping.ColumnMappings.Add("仕入区分", "仕入区分")
            tableMapping.ColumnMappings.Add("仕入取引区分C", "仕入取引区分C")
            tableMapping.ColumnMappings.Add("選択", "選択1")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.OBDATEC.GV.I10100.My.MySettings.Default.BMSConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT                  A.百貨店企業ＧＬＮ, A.仕入企業ＧＬＮ, A.計上店舗ＧＬＮ, A.[伝票番号_仕入_返品], A.品別番号, A.買掛計上日, A.発注伝票番号, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                  A.計上店舗名 AS 店舗名, A.販売場所コード AS 販売場所, A.仕入返品伝票原価金額合計 AS 原価金額合計, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                  A.仕入返品伝票売価金額合計 AS 売価金額合計, A.[元伝票番号_仕入_返品], C1.内容 AS 仕入取引区分, C2.内容 AS 仕入区分, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                  A.仕入取引区分 AS 仕入取引区分C, FALSE AS 選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM                     ((仕入計上伝票ヘダー A LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                      (SELECT                  コード, 内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            FROM                     コードリスト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            WHERE                   (区分 = 0) AND (番号 = 39)) C1 ON C1.コード = A.仕入取引区分) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                      (SELECT                  コード, 内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            FROM                     コードリスト [コードリスト_1]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                                            WHERE                   (区分 = 0) AND (番号 = 16)) C2 ON C2.コード = A.仕入区分)"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.仕入計上照会_伝票一覧DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Function Fill(ByVal pDataTable As dsDao.仕入計上照会_伝票一覧DataTable, ByVal pstrDeptGLN As String, ByVal pstrTenpoGLN As String, ByVal pstrKeijobi1 As String, ByVal pstrKeijobi2 As String, ByVal pstrDenpyoNo As String, ByVal pstrHattyuNo As String, ByVal pstrSirToriKbn As String) As Integer
            Dim sbSql As New System.Text.StringBuilder()
            Dim selectCommand As New System.Data.OleDb.OleDbCommand()
            sbSql.Append("SELECT")
            sbSql.Append(" A.百貨店企業GLN")
            sbSql.Append(",A.仕入企業GLN")
            sbSql.Append(",A.計上店舗GLN")
            sbSql.Append(",A.[伝票番号_仕入_返品]")
            sbSql.Append(",A.品別番号")
            sbSql.Append(",A.買掛計上日")
            sbSql.Append(",A.発注伝票番号")
            sbSql.Append(",SWITCH(IsNull(A.[計上店舗名]) OR TRIM(A.[計上店舗名]) = '', C3.[百貨店店舗略称名], True, A.[計上店舗名]) AS 店舗名")
            sbSql.Append(",A.販売場所コード AS 販売場所")
            sbSql.Append(",A.仕入返品伝票原価金額合計 AS 原価金額合計")
            sbSql.Append(",A.仕入返品伝票売価金額合計 AS 売価金額合計")
            sbSql.Append(",A.元伝票番号_仕入_返品")
            sbSql.Append(",C1.内容 AS 仕入取引区分")
            sbSql.Append(",C2.内容 AS 仕入区分")
            sbSql.Append(",A.仕入取引区分 AS 仕入取引区分C")
            sbSql.Append(" FROM (((仕入計上伝票ヘダー A")
            sbSql.Append(" LEFT JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分=0 AND 番号=39) C1 ON C1.コード=A.仕入取引区分)")
            sbSql.Append(" LEFT JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分=0 AND 番号=16) C2 ON C2.コード=A.仕入区分)")
            sbSql.Append(" LEFT JOIN (SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗略称名 FROM 百貨店情報マスタ) C3 ON C3.百貨店企業ＧＬＮ=A.百貨店企業GLN AND C3.百貨店店舗ＧＬＮ=A.計上店舗GLN)")
            sbSql.Append(" WHERE A.百貨店企業GLN=?")
            selectCommand.Parameters.Add("pDeptGLN", System.Data.OleDb.OleDbType.VarWChar).Value = If(pstrDeptGLN, "")
            If Not String.IsNullOrEmpty(pstrTenpoGLN) Then
                sbSql.Append(" AND A.計上店舗GLN=?")
                selectCommand.Parameters.Add("pTenpoGLN", System.Data.OleDb.OleDbType.VarWChar).Value = pstrTenpoGLN
            End If
            If String.IsNullOrEmpty(pstrKeijobi2) Then
                sbSql.Append(" AND A.買掛計上日=?")
                selectCommand.Parameters.Add("pKeijobi1", System.Data.OleDb.OleDbType.Date).Value = CDate(pstrKeijobi1)
            Else
                sbSql.Append(" AND A.買掛計上日>=?")
                selectCommand.Parameters.Add("pKeijobi1", System.Data.OleDb.OleDbType.Date).Value = CDate(pstrKeijobi1)
                sbSql.Append(" AND A.買掛計上日<=?")
                selectCommand.Parameters.Add("pKeijobi2", System.Data.OleDb.OleDbType.Date).Value = CDate(pstrKeijobi2)
            End If
            If Not String.IsNullOrEmpty(pstrDenpyoNo) Then
                sbSql.Append(" AND A.伝票番号_仕入_返品=?")
                selectCommand.Parameters.Add("pDenpyoNo", System.Data.OleDb.OleDbType.VarWChar).Value = pstrDenpyoNo
            End If
            If Not String.IsNullOrEmpty(pstrHattyuNo) Then
                sbSql.Append(" AND A.発注伝票番号=?")
                selectCommand.Parameters.Add("pHattyuNo", System.Data.OleDb.OleDbType.VarWChar).Value = pstrHattyuNo
            End If
            If Not String.IsNullOrEmpty(pstrSirToriKbn) Then
                sbSql.Append(" AND A.仕入取引区分=?")
                selectCommand.Parameters.Add("pSirToriKbn", System.Data.OleDb.OleDbType.VarWChar).Value = pstrSirToriKbn
            End If
            sbSql.Append(" ORDER BY A.買掛計上日, A.[伝票番号_仕入_返品]")
            selectCommand.CommandText = sbSql.ToString()
            selectCommand.Connection = Me.Connection
            Me.Adapter.SelectCommand = selectCommand
            If Me.ClearBeforeFill Then
                pDataTable.Clear()
            End If
            Return Me.Adapter.Fill(pDataTable)
        End Function
    End Class
End Namespace
