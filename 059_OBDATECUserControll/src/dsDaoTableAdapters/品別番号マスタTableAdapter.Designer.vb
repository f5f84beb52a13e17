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
    Public Class 品別番号マスタTableAdapter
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
            tableMapping.DataSetTable = "品別番号マスタ"
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("売場名称", "売場名称")
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店店舗ＧＬＮ", "百貨店店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      品別番号 & ' ' & 売場名称 AS リスト表示用"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            品別番号マス"& _ 
                "タ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY 品別番号"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT          '0' as 百貨店企業ＧＬＮ, '0' as 百貨店店舗ＧＬＮ, 品別番号, MIN(売場名称) AS 売場名称, 品"& _ 
                "別番号 & ' ' & MIN(売場名称)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AS リスト表示用"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "                  FROM            品別番号マスタ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      GROUP BY     品別"& _ 
                "番号"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ORDER BY     品別番号"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT          百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      品別番号 & ' ' & 売場名称 AS リスト表示用"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            品別番号マス"& _ 
                "タ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE           (百貨店企業ＧＬＮ = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY        品別番号"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              "& _ 
                "      "
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT 品別番号, 売場名称, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ,品別番号 & ' ' & 売"& _ 
                "場名称 as リスト表示用  FROM 品別番号マスタ WHERE (百貨店企業ＧＬＮ = ?) AND (百貨店店舗ＧＬＮ ="& _ 
                " ?) ORDER BY 品別番号"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店店舗ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT 品別番号 & ' ' & 売場名称 AS リスト表示用, 品別番号, 売場名称, 百貨店企業"& _ 
                "ＧＬＮ, 百貨店店舗ＧＬＮ FROM 品別番号マスタ WHERE (百貨店企業ＧＬＮ = ?) AND (百貨店店舗ＧＬ"& _ 
                "Ｎ = ?) AND (品別番号 = ?) ORDER BY 品別番号"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店店舗ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "品別番号", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsDao.品別番号マスタDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As dsDao.品別番号マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsDao.品別番号マスタDataTable = New dsDao.品別番号マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillBy(ByVal dataTable As dsDao.品別番号マスタDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
        Public Overridable Overloads Function GetDataBy() As dsDao.品別番号マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As dsDao.品別番号マスタDataTable = New dsDao.品別番号マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByDept(ByVal dataTable As dsDao.品別番号マスタDataTable, ByVal 百貨店企業ＧＬＮ As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
        Public Overridable Overloads Function GetDataByDept(ByVal 百貨店企業ＧＬＮ As String) As dsDao.品別番号マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            Dim dataTable As dsDao.品別番号マスタDataTable = New dsDao.品別番号マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByDeptTen(ByVal dataTable As dsDao.品別番号マスタDataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (百貨店店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(百貨店店舗ＧＬＮ,String)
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
        Public Overridable Overloads Function GetDataByDeptTen(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String) As dsDao.品別番号マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (百貨店店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(百貨店店舗ＧＬＮ,String)
            End If
            Dim dataTable As dsDao.品別番号マスタDataTable = New dsDao.品別番号マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByDeptTenHin(ByVal dataTable As dsDao.品別番号マスタDataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (百貨店店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(百貨店店舗ＧＬＮ,String)
            End If
            If (品別番号 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(品別番号,String)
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
        Public Overridable Overloads Function GetDataByDeptTenHin(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String) As dsDao.品別番号マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            If (百貨店店舗ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(百貨店店舗ＧＬＮ,String)
            End If
            If (品別番号 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(品別番号,String)
            End If
            Dim dataTable As dsDao.品別番号マスタDataTable = New dsDao.品別番号マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        '☆追加
        Public Sub CsFillByDeptTenpo(ByRef pdsDataSet As dsDao, ByVal psDeptCd As String, ByVal psTenpoList As String)
            Dim strSQL As New System.Text.StringBuilder
            Dim op万能TableAdapter As New dsDao


            Dim tenpoCodes() As String = psTenpoList.Split(","c)
            Dim tenpoMarks As String = String.Join(", ", Enumerable.Repeat("?", tenpoCodes.Length))
            With strSQL
                .AppendLine(" SELECT   百貨店企業ＧＬＮ, ")
                .AppendLine("          百貨店店舗ＧＬＮ, ")
                .AppendLine("          品別番号, ")
                .AppendLine("          売場名称, ")
                .AppendLine("          品別番号 & ' ' & 売場名称 as リスト表示用 ")
                .AppendLine(" FROM     品別番号マスタ ")
                .AppendLine(" WHERE    百貨店企業ＧＬＮ = ? AND ")
                .AppendLine("          百貨店店舗ＧＬＮ in (" & tenpoMarks & ")")
                .AppendLine(" ORDER BY 品別番号 ")

                Dim daAdapter As New OleDb.OleDbDataAdapter(.ToString, Connection)
                daAdapter.SelectCommand.Parameters.AddWithValue("百貨店企業ＧＬＮ", If(psDeptCd, String.Empty))
                For Each tenpoCode As String In tenpoCodes
                    daAdapter.SelectCommand.Parameters.AddWithValue("百貨店店舗ＧＬＮ", tenpoCode)
                Next
                daAdapter.Fill(op万能TableAdapter, "品別番号マスタ")

                pdsDataSet = op万能TableAdapter
            End With
        End Sub

        ' 概    要：売場マスタデータを取得する
        Public Function CfGetDataByDeptTenpo(ByVal psDeptCd As String _
                                            , ByVal psTenpoList As String _
                                            ) As dsDao.品別番号マスタDataTable
            Dim dsData As New dsDao

            '★追加
            CsFillByDeptTenpo(dsData, psDeptCd, psTenpoList)
            Return dsData.品別番号マスタ
        End Function
        '概要：指定企業GLN,指定企業GLN内の複数店舗GLNLISTから
        '　　：一番最小のコード(店舗GLNコードが設定された状態で返す処理)が
        '　　：設定された売場マスタデータを１行取得する(基本的に同一部内なら同じになる処理)
        '概要：サマリデータ検索専用ファンクション
        Public Sub CsFillByDeptComplexTenpo(ByRef pdtTbl As dsDao.品別番号マスタDataTable _
                                    , ByVal psDeptCd As String, ByVal psTenpoList As String)

            Dim p_strSQL As New System.Text.StringBuilder
            Dim tenpoCodes() As String = psTenpoList.Split(","c)
            Dim tenpoMarks As String = String.Join(", ", Enumerable.Repeat("?", tenpoCodes.Length))
            p_strSQL.Append(" SELECT          百貨店企業ＧＬＮ, ")
            p_strSQL.Append("                 '' as 百貨店店舗ＧＬＮ, ")
            p_strSQL.Append("                 品別番号, ")
            p_strSQL.Append("                 品別番号 & ' ' & MAX( ")
            p_strSQL.Append("                         SWITCH( ")
            p_strSQL.Append("                                 百貨店店舗ＧＬＮ = (  ")
            p_strSQL.Append("                                                 SELECT  MIN(百貨店店舗ＧＬＮ)  ")
            p_strSQL.Append("                                                 FROM    百貨店情報マスタ  ")
            p_strSQL.Append("                                                 WHERE   百貨店企業ＧＬＮ = ? AND ")
            p_strSQL.Append("                                                         百貨店店舗ＧＬＮ IN (" & tenpoMarks & ") ")
            p_strSQL.Append("                                         ) ,売場名称 , ")
            p_strSQL.Append("                                 TRUE, ''  ")
            p_strSQL.Append("                         ) ")
            p_strSQL.Append("                 ) AS リスト表示用 ")
            p_strSQL.Append(" FROM            品別番号マスタ ")
            p_strSQL.Append(" WHERE           百貨店企業ＧＬＮ = ? AND ")
            p_strSQL.Append("                 百貨店店舗ＧＬＮ IN (" & tenpoMarks & ") ")
            p_strSQL.Append(" GROUP BY        百貨店企業ＧＬＮ, ")
            p_strSQL.Append("                 品別番号 ")
            p_strSQL.Append(" ORDER BY        品別番号 ")

            '実行
            Dim p_oleDBDa As New OleDb.OleDbDataAdapter(p_strSQL.ToString, Connection)
            For pass As Integer = 1 To 2
                p_oleDBDa.SelectCommand.Parameters.AddWithValue("百貨店企業ＧＬＮ", If(psDeptCd, String.Empty))
                For Each tenpoCode As String In tenpoCodes
                    p_oleDBDa.SelectCommand.Parameters.AddWithValue("百貨店店舗ＧＬＮ", tenpoCode)
                Next
            Next
            p_oleDBDa.Fill(pdtTbl)
        End Sub


        Public Sub CsFillByDeptComTenpoAll(ByRef pdtTbl As dsDao.品別番号マスタDataTable _
                                    , ByVal psDeptCd As String, ByVal psTenpoList As String)

            Dim lngCnt As Integer

            Dim p_strSQL As New System.Text.StringBuilder

            'SQL文作成
            lngCnt = psTenpoList.Split(",").Length
            Dim tenpoCodes() As String = psTenpoList.Split(","c)
            Dim tenpoMarks As String = String.Join(", ", Enumerable.Repeat("?", tenpoCodes.Length))
            p_strSQL.Append(" SELECT          百貨店企業ＧＬＮ, ")
            p_strSQL.Append("                 '' as 百貨店店舗ＧＬＮ, ")
            p_strSQL.Append("                 品別番号, ")
            p_strSQL.Append("                 品別番号 & ' ' & MAX( ")
            p_strSQL.Append("                         SWITCH( ")
            p_strSQL.Append("                                 百貨店店舗ＧＬＮ = (  ")
            p_strSQL.Append("                                                 SELECT  MIN(百貨店店舗ＧＬＮ)  ")
            p_strSQL.Append("                                                 FROM    百貨店情報マスタ  ")
            p_strSQL.Append("                                                 WHERE   百貨店企業ＧＬＮ = ? AND ")
            p_strSQL.Append("                                                         百貨店店舗ＧＬＮ IN (" & tenpoMarks & ") ")
            p_strSQL.Append("                                         ) ,売場名称 , ")
            p_strSQL.Append("                                 TRUE, ''  ")
            p_strSQL.Append("                         ) ")
            p_strSQL.Append("                 ) AS リスト表示用 ")
            p_strSQL.Append(" FROM            品別番号マスタ ")
            p_strSQL.Append(" WHERE           百貨店企業ＧＬＮ = ? AND ")
            p_strSQL.Append("                 百貨店店舗ＧＬＮ IN (" & tenpoMarks & ") ")
            p_strSQL.Append(" GROUP BY        百貨店企業ＧＬＮ, ")
            p_strSQL.Append("                 品別番号 ")
            p_strSQL.Append(" HAVING          COUNT(百貨店企業ＧＬＮ) = " & lngCnt.ToString )
            p_strSQL.Append(" ORDER BY        品別番号 ")

            '実行
            Dim p_oleDBDa As New OleDb.OleDbDataAdapter(p_strSQL.ToString, Connection)
            For pass As Integer = 1 To 2
                p_oleDBDa.SelectCommand.Parameters.AddWithValue("百貨店企業ＧＬＮ", If(psDeptCd, String.Empty))
                For Each tenpoCode As String In tenpoCodes
                    p_oleDBDa.SelectCommand.Parameters.AddWithValue("百貨店店舗ＧＬＮ", tenpoCode)
                Next
            Next
            p_oleDBDa.Fill(pdtTbl)
        End Sub

    End Class
    
End Namespace
