Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters
    
    '''<summary>
    '''「取引条件マスタ」テーブルアダプタ（品別番号の使用の確認と、品別番号の削除に伴う削除）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 取引条件マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.GV.S20110.My.MySettings.Default.BMSConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>トランザクション（設定中は各コマンドをこのトランザクションで実行する）</summary>
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
            End Set
        End Property
        
        '''<summary>接続・トランザクションを設定したコマンド</summary>
        Private Function PfCommand(ByVal psSql As String, ByVal ParamArray poParams() As Global.System.Data.OleDb.OleDbParameter) As Global.System.Data.OleDb.OleDbCommand
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(psSql, Me.Connection, Me._transaction)
            For Each loParam As Global.System.Data.OleDb.OleDbParameter In poParams
                loCmd.Parameters.Add(loParam)
            Next
            Return loCmd
        End Function
        
        '''<summary>更新系 SQL を実行し、件数を返す</summary>
        Private Function PfExecute(ByVal psSql As String, ByVal ParamArray poParams() As Global.System.Data.OleDb.OleDbParameter) As Integer
            Dim lbOpen As Boolean = (Me.Connection.State <> Global.System.Data.ConnectionState.Open)
            If lbOpen Then Me.Connection.Open()
            Try
                Return PfCommand(psSql, poParams).ExecuteNonQuery()
            Finally
                If lbOpen Then Me.Connection.Close()
            End Try
        End Function
        
        '''<summary>
        '''取引条件マスタを取得する（百貨店企業ＧＬＮ・百貨店店舗ＧＬＮ・品別番号）
        '''</summary>
        Public Overloads Overridable Function FillByDeptTenHin(ByVal dataTable As dsDao.取引条件マスタDataTable, ByVal p百貨店企業ＧＬＮ As String, ByVal p百貨店店舗ＧＬＮ As String, ByVal p品別番号 As String) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(PfCommand("SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件 FROM 取引条件マスタ WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ? AND 品別番号 = ? ORDER BY 取引条件", New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(CObj(p百貨店店舗ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("品別番号", If(CObj(p品別番号), Global.System.DBNull.Value))))
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function
        
        '''<summary>
        '''品別番号の行を削除する（品別番号マスタから消した品別番号の行を消す）
        '''</summary>
        Public Overridable Function DeleteByDeptTenHin(ByVal p百貨店企業ＧＬＮ As Object, ByVal p百貨店店舗ＧＬＮ As Object, ByVal p品別番号 As Object) As Integer
            Return PfExecute("DELETE FROM 取引条件マスタ WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ? AND 品別番号 = ?", _
                New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(p百貨店企業ＧＬＮ, Global.System.DBNull.Value)), _
                New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(p百貨店店舗ＧＬＮ, Global.System.DBNull.Value)), _
                New Global.System.Data.OleDb.OleDbParameter("品別番号", If(p品別番号, Global.System.DBNull.Value)))
        End Function
        
    End Class
    
    '''<summary>
    '''「百貨店商品コードマスタ」テーブルアダプタ（品別番号の使用の確認と、品別番号の削除に伴う削除）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 百貨店商品コードマスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.GV.S20110.My.MySettings.Default.BMSConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>トランザクション（設定中は各コマンドをこのトランザクションで実行する）</summary>
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
            End Set
        End Property
        
        '''<summary>接続・トランザクションを設定したコマンド</summary>
        Private Function PfCommand(ByVal psSql As String, ByVal ParamArray poParams() As Global.System.Data.OleDb.OleDbParameter) As Global.System.Data.OleDb.OleDbCommand
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(psSql, Me.Connection, Me._transaction)
            For Each loParam As Global.System.Data.OleDb.OleDbParameter In poParams
                loCmd.Parameters.Add(loParam)
            Next
            Return loCmd
        End Function
        
        '''<summary>更新系 SQL を実行し、件数を返す</summary>
        Private Function PfExecute(ByVal psSql As String, ByVal ParamArray poParams() As Global.System.Data.OleDb.OleDbParameter) As Integer
            Dim lbOpen As Boolean = (Me.Connection.State <> Global.System.Data.ConnectionState.Open)
            If lbOpen Then Me.Connection.Open()
            Try
                Return PfCommand(psSql, poParams).ExecuteNonQuery()
            Finally
                If lbOpen Then Me.Connection.Close()
            End Try
        End Function
        
        '''<summary>
        '''百貨店商品コードマスタを取得する（百貨店企業ＧＬＮ・百貨店店舗ＧＬＮ・品別番号）
        '''</summary>
        Public Overloads Overridable Function FillByDeptTenHin(ByVal dataTable As dsDao.百貨店商品コードマスタDataTable, ByVal p百貨店企業ＧＬＮ As String, ByVal p百貨店店舗ＧＬＮ As String, ByVal p品別番号 As String) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(PfCommand("SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード FROM 百貨店商品コードマスタ WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ? AND 品別番号 = ? ORDER BY 百貨店商品コード", New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(CObj(p百貨店店舗ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("品別番号", If(CObj(p品別番号), Global.System.DBNull.Value))))
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function
        
        '''<summary>
        '''品別番号の行を削除する（品別番号マスタから消した品別番号の行を消す）
        '''</summary>
        Public Overridable Function DeleteByDeptTenHin(ByVal p百貨店企業ＧＬＮ As Object, ByVal p百貨店店舗ＧＬＮ As Object, ByVal p品別番号 As Object) As Integer
            Return PfExecute("DELETE FROM 百貨店商品コードマスタ WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ? AND 品別番号 = ?", _
                New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(p百貨店企業ＧＬＮ, Global.System.DBNull.Value)), _
                New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(p百貨店店舗ＧＬＮ, Global.System.DBNull.Value)), _
                New Global.System.Data.OleDb.OleDbParameter("品別番号", If(p品別番号, Global.System.DBNull.Value)))
        End Function
        
    End Class
    
    '''<summary>
    '''「商品マスタ_プロファイル」テーブルアダプタ（品別番号の使用の確認と、品別番号の削除に伴う削除）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 商品マスタ_プロファイルTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.GV.S20110.My.MySettings.Default.BMSConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>トランザクション（設定中は各コマンドをこのトランザクションで実行する）</summary>
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
            End Set
        End Property
        
        '''<summary>接続・トランザクションを設定したコマンド</summary>
        Private Function PfCommand(ByVal psSql As String, ByVal ParamArray poParams() As Global.System.Data.OleDb.OleDbParameter) As Global.System.Data.OleDb.OleDbCommand
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(psSql, Me.Connection, Me._transaction)
            For Each loParam As Global.System.Data.OleDb.OleDbParameter In poParams
                loCmd.Parameters.Add(loParam)
            Next
            Return loCmd
        End Function
        
        '''<summary>更新系 SQL を実行し、件数を返す</summary>
        Private Function PfExecute(ByVal psSql As String, ByVal ParamArray poParams() As Global.System.Data.OleDb.OleDbParameter) As Integer
            Dim lbOpen As Boolean = (Me.Connection.State <> Global.System.Data.ConnectionState.Open)
            If lbOpen Then Me.Connection.Open()
            Try
                Return PfCommand(psSql, poParams).ExecuteNonQuery()
            Finally
                If lbOpen Then Me.Connection.Close()
            End Try
        End Function
        
        '''<summary>
        '''商品マスタ_プロファイルを取得する（百貨店企業ＧＬＮ・百貨店店舗ＧＬＮ・品別番号）
        '''</summary>
        Public Overloads Overridable Function FillByDeptTenHin(ByVal dataTable As dsDao.商品マスタ_プロファイルDataTable, ByVal p百貨店企業ＧＬＮ As String, ByVal p百貨店店舗ＧＬＮ As String, ByVal p品別番号 As String) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(PfCommand("SELECT 取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号 FROM 商品マスタ_プロファイル WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ? AND 品別番号 = ? ORDER BY 取引先型番", New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(CObj(p百貨店店舗ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("品別番号", If(CObj(p品別番号), Global.System.DBNull.Value))))
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function
        
        '''<summary>
        '''品別番号の行を削除する（品別番号マスタから消した品別番号の行を消す）
        '''</summary>
        Public Overridable Function DeleteByDeptTenHin(ByVal p百貨店企業ＧＬＮ As Object, ByVal p百貨店店舗ＧＬＮ As Object, ByVal p品別番号 As Object) As Integer
            Return PfExecute("DELETE FROM 商品マスタ_プロファイル WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ? AND 品別番号 = ?", _
                New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(p百貨店企業ＧＬＮ, Global.System.DBNull.Value)), _
                New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(p百貨店店舗ＧＬＮ, Global.System.DBNull.Value)), _
                New Global.System.Data.OleDb.OleDbParameter("品別番号", If(p品別番号, Global.System.DBNull.Value)))
        End Function
        
    End Class
    
End Namespace
