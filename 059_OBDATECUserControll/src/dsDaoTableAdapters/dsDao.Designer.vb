Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters

    '''<summary>
    '''コードリスト の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class コードリストTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "コードリスト"

            tableMapping.ColumnMappings.Add("区分", "区分")
            tableMapping.ColumnMappings.Add("番号", "番号")
            tableMapping.ColumnMappings.Add("コード", "コード")
            tableMapping.ColumnMappings.Add("内容", "内容")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT A.区分, A.番号, A.コード, A.内容, A.コード & ' ' & A.内容 AS リスト表示用 FROM コードリスト A INNER JOIN コードリスト B ON A.番号 = B.コード WHERE (A.区分 = 0) AND (B.区分 = 0) AND (B.番号 = 0) AND (A.番号 <> 0) AND (B.内容 = ?) ORDER BY A.コード"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("項目名", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function FillByKoumokuNm(ByVal dataTable As dsDao.コードリストDataTable, ByVal 項目名 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (項目名 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(項目名,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetDataByKoumokuNm(ByVal 項目名 As String) As dsDao.コードリストDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (項目名 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(項目名,String)
            End If
            Dim dataTable As dsDao.コードリストDataTable = New dsDao.コードリストDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''百貨店商品コードマスタ の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class 百貨店商品コードマスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "百貨店商品コードマスタ"

            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店店舗ＧＬＮ", "百貨店店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("百貨店商品コード", "百貨店商品コード")
            tableMapping.ColumnMappings.Add("百貨店商品コード名称", "百貨店商品コード名称")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 百貨店商品コード名称, 税区分, 百貨店商品コード & ' ' & 百貨店商品コード名称 AS リスト表示用 FROM 百貨店商品コードマスタ WHERE (百貨店企業ＧＬＮ = ?) AND (百貨店店舗ＧＬＮ = ?) AND (品別番号 = ?) ORDER BY 百貨店商品コード"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店店舗ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "品別番号", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 百貨店商品コード名称, 税区分, 百貨店商品コード & ' ' & 百貨店商品コード名称 AS リスト表示用 FROM 百貨店商品コードマスタ WHERE (百貨店企業ＧＬＮ = ?) AND (百貨店店舗ＧＬＮ = ?) AND (品別番号 = ?) AND (税区分 = ?) ORDER BY 百貨店商品コード"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店店舗ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "品別番号", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("税区分", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "税区分", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function FillByDeptTenHin(ByVal dataTable As dsDao.百貨店商品コードマスタDataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetDataByDeptTenHin(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String) As dsDao.百貨店商品コードマスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
            Dim dataTable As dsDao.百貨店商品コードマスタDataTable = New dsDao.百貨店商品コードマスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function FillByDeptTenHinTax(ByVal dataTable As dsDao.百貨店商品コードマスタDataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String, ByVal 税区分 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
            If (税区分 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(税区分,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetDataByDeptTenHinTax(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String, ByVal 税区分 As String) As dsDao.百貨店商品コードマスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
            If (税区分 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(税区分,String)
            End If
            Dim dataTable As dsDao.百貨店商品コードマスタDataTable = New dsDao.百貨店商品コードマスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''カラーマスタ の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class カラーマスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "カラーマスタ"

            tableMapping.ColumnMappings.Add("メーカーカラーコード", "メーカーカラーコード")
            tableMapping.ColumnMappings.Add("標準カラーコード", "標準カラーコード")
            tableMapping.ColumnMappings.Add("カラー名称", "カラー名称")
            tableMapping.ColumnMappings.Add("カラー名称半角カナ", "カラー名称半角カナ")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT メーカーカラーコード, 標準カラーコード, カラー名称, カラー名称半角カナ, メーカーカラーコード & ' ' & カラー名称 AS リスト表示用 FROM カラーマスタ ORDER BY メーカーカラーコード"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsDao.カラーマスタDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetData() As dsDao.カラーマスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsDao.カラーマスタDataTable = New dsDao.カラーマスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''百貨店情報マスタ の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class 百貨店情報マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "百貨店情報マスタ"

            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店店舗ＧＬＮ", "百貨店店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店店舗名", "百貨店店舗名")
            tableMapping.ColumnMappings.Add("百貨店店舗コード", "百貨店店舗コード")
            tableMapping.ColumnMappings.Add("百貨店店舗略称名", "百貨店店舗略称名")
            tableMapping.ColumnMappings.Add("納品場所ＧＬＮ", "納品場所ＧＬＮ")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗名, 百貨店店舗コード, 百貨店店舗略称名, 納品場所ＧＬＮ, 百貨店店舗コード & ' ' & 百貨店店舗名 AS リスト表示用 FROM 百貨店情報マスタ WHERE (百貨店企業ＧＬＮ = ?) ORDER BY 百貨店店舗コード"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗名, 百貨店店舗コード, 百貨店店舗略称名, 納品場所ＧＬＮ, 百貨店店舗コード & ' ' & 百貨店店舗名 AS リスト表示用 FROM 百貨店情報マスタ WHERE (百貨店企業ＧＬＮ = ?) AND (百貨店店舗ＧＬＮ = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店店舗ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsDao.百貨店情報マスタDataTable, ByVal 百貨店企業ＧＬＮ As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetData(ByVal 百貨店企業ＧＬＮ As String) As dsDao.百貨店情報マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            Dim dataTable As dsDao.百貨店情報マスタDataTable = New dsDao.百貨店情報マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function FillByDeptTen(ByVal dataTable As dsDao.百貨店情報マスタDataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetDataByDeptTen(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String) As dsDao.百貨店情報マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
            Dim dataTable As dsDao.百貨店情報マスタDataTable = New dsDao.百貨店情報マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''納品場所マスタ の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class 納品場所マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "納品場所マスタ"

            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("納品場所ＧＬＮ", "納品場所ＧＬＮ")
            tableMapping.ColumnMappings.Add("納品場所名称", "納品場所名称")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 百貨店企業ＧＬＮ, 納品場所ＧＬＮ, 納品場所名称, SWITCH(IsNull(納品場所名称) OR Trim(納品場所名称) = '', 納品場所ＧＬＮ, True, 納品場所名称) AS リスト表示用 FROM 納品場所マスタ WHERE (百貨店企業ＧＬＮ = ?) ORDER BY 納品場所ＧＬＮ"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function FillByNmOrGln(ByVal dataTable As dsDao.納品場所マスタDataTable, ByVal 百貨店企業ＧＬＮ As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetDataByNmOrGln(ByVal 百貨店企業ＧＬＮ As String) As dsDao.納品場所マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            Dim dataTable As dsDao.納品場所マスタDataTable = New dsDao.納品場所マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''店出場所マスタ の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class 店出場所マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "店出場所マスタ"

            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店店舗ＧＬＮ", "百貨店店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("店出場所コード", "店出場所コード")
            tableMapping.ColumnMappings.Add("店出場所名称", "店出場所名称")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 店出場所コード, 店出場所名称, SWITCH(IsNull(店出場所名称) OR Trim(店出場所名称) = '', 店出場所コード, True, 店出場所コード & ' ' & 店出場所名称) AS リスト表示用 FROM 店出場所マスタ WHERE (百貨店企業ＧＬＮ = ?) ORDER BY 百貨店店舗ＧＬＮ, 店出場所コード"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function FillByNmOrGln(ByVal dataTable As dsDao.店出場所マスタDataTable, ByVal 百貨店企業ＧＬＮ As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetDataByNmOrGln(ByVal 百貨店企業ＧＬＮ As String) As dsDao.店出場所マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            Dim dataTable As dsDao.店出場所マスタDataTable = New dsDao.店出場所マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''百貨店企業マスタ の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class 百貨店企業マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "百貨店企業マスタ"

            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店企業コード", "百貨店企業コード")
            tableMapping.ColumnMappings.Add("百貨店企業名", "百貨店企業名")
            tableMapping.ColumnMappings.Add("品別番号桁数", "品別番号桁数")
            tableMapping.ColumnMappings.Add("品別番号百貨店名", "品別番号百貨店名")
            tableMapping.ColumnMappings.Add("販売場所コード桁数", "販売場所コード桁数")
            tableMapping.ColumnMappings.Add("店出場所コード桁数", "店出場所コード桁数")
            tableMapping.ColumnMappings.Add("百貨店商品コード桁数", "百貨店商品コード桁数")
            tableMapping.ColumnMappings.Add("百貨店商品コード百貨店名", "百貨店商品コード百貨店名")
            tableMapping.ColumnMappings.Add("百貨店商品補助コード桁数", "百貨店商品補助コード桁数")
            tableMapping.ColumnMappings.Add("百貨店商品補助コード百貨店名", "百貨店商品補助コード百貨店名")
            tableMapping.ColumnMappings.Add("取引条件コード桁数", "取引条件コード桁数")
            tableMapping.ColumnMappings.Add("取引条件コード百貨店名", "取引条件コード百貨店名")
            tableMapping.ColumnMappings.Add("伝票形式", "伝票形式")
            tableMapping.ColumnMappings.Add("伝票最大行数", "伝票最大行数")
            tableMapping.ColumnMappings.Add("伝票行集約方法", "伝票行集約方法")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 品別番号桁数, 品別番号百貨店名, 販売場所コード桁数, 店出場所コード桁数, 百貨店商品コード桁数, 百貨店商品コード百貨店名, 百貨店商品補助コード桁数, 百貨店商品補助コード百貨店名, 取引条件コード桁数, 取引条件コード百貨店名, 伝票形式, 伝票最大行数, 伝票行集約方法, 百貨店企業コード & ' ' & 百貨店企業名 AS リスト表示用 FROM 百貨店企業マスタ ORDER BY 百貨店企業コード"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsDao.百貨店企業マスタDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetData() As dsDao.百貨店企業マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsDao.百貨店企業マスタDataTable = New dsDao.百貨店企業マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''販売場所マスタ の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class 販売場所マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "販売場所マスタ"

            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("販売場所コード", "販売場所コード")
            tableMapping.ColumnMappings.Add("販売場所名称", "販売場所名称")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称, 販売場所コード & ' ' & 販売場所名称 AS リスト表示用 FROM 販売場所マスタ WHERE (百貨店企業ＧＬＮ = ?) ORDER BY 販売場所コード"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function FillByDept(ByVal dataTable As dsDao.販売場所マスタDataTable, ByVal 百貨店企業ＧＬＮ As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetDataByDept(ByVal 百貨店企業ＧＬＮ As String) As dsDao.販売場所マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (百貨店企業ＧＬＮ Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(百貨店企業ＧＬＮ,String)
            End If
            Dim dataTable As dsDao.販売場所マスタDataTable = New dsDao.販売場所マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''取引条件マスタ の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class 取引条件マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "取引条件マスタ"

            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("百貨店店舗ＧＬＮ", "百貨店店舗ＧＬＮ")
            tableMapping.ColumnMappings.Add("品別番号", "品別番号")
            tableMapping.ColumnMappings.Add("取引条件", "取引条件")
            tableMapping.ColumnMappings.Add("取引条件名称", "取引条件名称")
            tableMapping.ColumnMappings.Add("仕入区分", "仕入区分")
            tableMapping.ColumnMappings.Add("原価入力区分", "原価入力区分")
            tableMapping.ColumnMappings.Add("原価算出区分", "原価算出区分")
            tableMapping.ColumnMappings.Add("原価率", "原価率")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価算出区分, 原価率, 取引条件 & ' ' & 取引条件名称 AS リスト表示用 FROM 取引条件マスタ WHERE (百貨店企業ＧＬＮ = ?) AND (百貨店店舗ＧＬＮ = ?) AND (品別番号 = ?) ORDER BY 取引条件"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店店舗ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "品別番号", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価算出区分, 原価率, 取引条件 & ' ' & 取引条件名称 AS リスト表示用 FROM 取引条件マスタ WHERE (百貨店企業ＧＬＮ = ?) AND (百貨店店舗ＧＬＮ = ?) AND (品別番号 = ?) AND (仕入区分 = ?) ORDER BY 取引条件"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", Global.System.Data.OleDb.OleDbType.WChar, 13, Global.System.Data.ParameterDirection.Input, 0, 0, "百貨店店舗ＧＬＮ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "品別番号", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仕入区分", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "仕入区分", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function FillByDeptTenHin(ByVal dataTable As dsDao.取引条件マスタDataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetDataByDeptTenHin(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String) As dsDao.取引条件マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
            Dim dataTable As dsDao.取引条件マスタDataTable = New dsDao.取引条件マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function FillByDeptTenHinSirKbn(ByVal dataTable As dsDao.取引条件マスタDataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String, ByVal 仕入区分 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
            If (仕入区分 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(仕入区分,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetDataByDeptTenHinSirKbn(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String, ByVal 仕入区分 As String) As dsDao.取引条件マスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
            If (仕入区分 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(仕入区分,String)
            End If
            Dim dataTable As dsDao.取引条件マスタDataTable = New dsDao.取引条件マスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''サイズマスタ の一覧を取得するテーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class サイズマスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "サイズマスタ"

            tableMapping.ColumnMappings.Add("細分類コード", "細分類コード")
            tableMapping.ColumnMappings.Add("メーカーサイズコード", "メーカーサイズコード")
            tableMapping.ColumnMappings.Add("細分類メーカーサイズコード", "細分類メーカーサイズコード")
            tableMapping.ColumnMappings.Add("サイズ名称", "サイズ名称")
            tableMapping.ColumnMappings.Add("サイズ名称半角カナ", "サイズ名称半角カナ")
            tableMapping.ColumnMappings.Add("共通サイズコード", "共通サイズコード")
            tableMapping.ColumnMappings.Add("リスト表示用", "リスト表示用")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 細分類コード, メーカーサイズコード, 細分類コード & メーカーサイズコード AS 細分類メーカーサイズコード, サイズ名称, サイズ名称半角カナ, 共通サイズコード, 細分類コード & ' ' & メーカーサイズコード & ' ' & サイズ名称 AS リスト表示用 FROM サイズマスタ ORDER BY 細分類コード, メーカーサイズコード"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsDao.サイズマスタDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Overloads Function GetData() As dsDao.サイズマスタDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsDao.サイズマスタDataTable = New dsDao.サイズマスタDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

End Namespace
