Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters
    
    '''<summary>
    '''「百貨店情報マスタ」テーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 百貨店情報マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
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
        '''百貨店情報マスタを取得する（百貨店企業ＧＬＮ）
        '''</summary>
        Public Overloads Overridable Function FillByDept(ByVal dataTable As dsDao.百貨店情報マスタDataTable, ByVal p百貨店企業ＧＬＮ As String) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(PfCommand("SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗名, 百貨店店舗略称名, 納品場所ＧＬＮ FROM 百貨店情報マスタ WHERE 百貨店企業ＧＬＮ = ? ORDER BY 百貨店店舗コード, 百貨店店舗ＧＬＮ", New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value))))
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function
        
        '''<summary>行を削除する</summary>
        Public Overridable Function Delete(ByVal p百貨店企業ＧＬＮ As Object, ByVal p百貨店店舗ＧＬＮ As Object) As Integer
            Return PfExecute("DELETE FROM 百貨店情報マスタ WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ?", New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(CObj(p百貨店店舗ＧＬＮ), Global.System.DBNull.Value)))
        End Function
        
        '''<summary>行を更新する（件数を返す）</summary>
        Public Overridable Function Update(ByVal p百貨店店舗コード As Object, ByVal p百貨店店舗名 As Object, ByVal p百貨店店舗略称名 As Object, ByVal p納品場所ＧＬＮ As Object, ByVal p百貨店企業ＧＬＮ As Object, ByVal p百貨店店舗ＧＬＮ As Object) As Integer
            Return PfExecute("UPDATE 百貨店情報マスタ SET 百貨店店舗コード = ?, 百貨店店舗名 = ?, 百貨店店舗略称名 = ?, 納品場所ＧＬＮ = ? WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ?", New Global.System.Data.OleDb.OleDbParameter("百貨店店舗コード", If(CObj(p百貨店店舗コード), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗名", If(CObj(p百貨店店舗名), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗略称名", If(CObj(p百貨店店舗略称名), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("納品場所ＧＬＮ", If(CObj(p納品場所ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(CObj(p百貨店店舗ＧＬＮ), Global.System.DBNull.Value)))
        End Function
        
        '''<summary>行を追加する</summary>
        Public Overridable Function Insert(ByVal p百貨店企業ＧＬＮ As Object, ByVal p百貨店店舗ＧＬＮ As Object, ByVal p百貨店店舗コード As Object, ByVal p百貨店店舗名 As Object, ByVal p百貨店店舗略称名 As Object, ByVal p納品場所ＧＬＮ As Object) As Integer
            Return PfExecute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗名, 百貨店店舗略称名, 納品場所ＧＬＮ) VALUES (?, ?, ?, ?, ?, ?)", New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(p百貨店企業ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗ＧＬＮ", If(CObj(p百貨店店舗ＧＬＮ), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗コード", If(CObj(p百貨店店舗コード), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗名", If(CObj(p百貨店店舗名), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("百貨店店舗略称名", If(CObj(p百貨店店舗略称名), Global.System.DBNull.Value)), New Global.System.Data.OleDb.OleDbParameter("納品場所ＧＬＮ", If(CObj(p納品場所ＧＬＮ), Global.System.DBNull.Value)))
        End Function
        
    End Class
    
End Namespace
