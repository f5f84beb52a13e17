Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters

    '''<summary>
    '''「実績ヘダー」テーブルアダプタ（接続・トランザクション・Insert/Update コマンド・主キー検索）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 実績ヘダーTableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        '''<summary>主キー</summary>
        Private Shared ReadOnly C_キー As String() = {"百貨店企業ＧＬＮ", "仕入企業ＧＬＮ", "伝票番号"}

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.GV.B10110.My.MySettings.Default.BMSConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property

        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
            End Set
        End Property

        '''<summary>Insert・Update のコマンド（パラメータは 実績ヘダー の列順）</summary>
        Private Sub InitAdapter()
            Dim loCols As Global.System.Data.DataColumnCollection = New dsDao.実績ヘダーDataTable().Columns
            Dim lstCol As New Global.System.Collections.Generic.List(Of String)
            Dim lstSet As New Global.System.Collections.Generic.List(Of String)
            For Each loCol As Global.System.Data.DataColumn In loCols
                lstCol.Add(loCol.ColumnName)
                lstSet.Add(loCol.ColumnName & " = ?")
            Next
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO 実績ヘダー (" & String.Join(", ", lstCol) & ") VALUES (" & String.Join(", ", lstCol.ConvertAll(Function(s) "?")) & ")", Me.Connection)
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand("UPDATE 実績ヘダー SET " & String.Join(", ", lstSet) & " WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?", Me.Connection)
            For Each lsCol As String In lstCol
                Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(lsCol, Global.System.DBNull.Value))
                Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(lsCol, Global.System.DBNull.Value))
            Next
            For Each lsCol As String In C_キー
                Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_" & lsCol, Global.System.DBNull.Value))
            Next
        End Sub

        '''<summary>
        '''全列の新しい値と元の値（列順に新しい値、続けて元の値）で1行を更新する。元の値は主キーだけを条件に使う
        '''</summary>
        Public Overloads Overridable Function Update(ByVal ParamArray 値() As Object) As Integer
            Dim loCmd As Global.System.Data.OleDb.OleDbCommand = Me.Adapter.UpdateCommand
            Dim liColCount As Integer = loCmd.Parameters.Count - C_キー.Length
            Dim loCols As Global.System.Data.DataColumnCollection = New dsDao.実績ヘダーDataTable().Columns
            For liIdx As Integer = 0 To liColCount - 1
                loCmd.Parameters(liIdx).Value = If(値(liIdx), Global.System.DBNull.Value)
            Next
            For liIdx As Integer = 0 To C_キー.Length - 1
                loCmd.Parameters(liColCount + liIdx).Value = If(値(liColCount + loCols.IndexOf(C_キー(liIdx))), Global.System.DBNull.Value)
            Next
            Dim previousConnectionState As Global.System.Data.ConnectionState = loCmd.Connection.State
            If (previousConnectionState <> Global.System.Data.ConnectionState.Open) Then
                loCmd.Connection.Open
            End If
            Try
                Return loCmd.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    loCmd.Connection.Close
                End If
            End Try
        End Function

        '''<summary>主キーで1伝票のヘッダを取得する</summary>
        Public Overloads Overridable Function GetDataByGln(ByVal 百貨店企業ＧＬＮ As String, ByVal 仕入企業ＧＬＮ As String, ByVal 伝票番号 As String) As dsDao.実績ヘダーDataTable
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM 実績ヘダー WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?", Me.Connection, Me._transaction)
            loCmd.Parameters.AddWithValue("百貨店企業ＧＬＮ", 百貨店企業ＧＬＮ)
            loCmd.Parameters.AddWithValue("仕入企業ＧＬＮ", 仕入企業ＧＬＮ)
            loCmd.Parameters.AddWithValue("伝票番号", 伝票番号)
            Dim dataTable As New dsDao.実績ヘダーDataTable()
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(loCmd)
            loAdapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

    '''<summary>
    '''「実績明細」テーブルアダプタ
    '''</summary>
    '''<remarks>
    '''INSERT 文は clsMultiTblUpdater が行ごとに呼ぶ。値は直前に GetCommand で渡したコマンドに ? の順でパラメータとして設定する。
    '''</remarks>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 実績明細TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable

        '''<summary>登録する列</summary>
        Private Shared ReadOnly C_列 As String() = {"百貨店企業ＧＬＮ", "仕入企業ＧＬＮ", "伝票番号", "伝票行番号", "百貨店商品コード", "取引条件コード", "商品コード_ＧＴＩＮ", "取引先型番", "商品名称", "小売指示売単価税抜", "小売指示売単価税込", "原単価税抜", "原単価税込", "納品提案数量", "発注単位数", "発注単位入数", "仕入区分"}

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        '''<summary>更新対象テーブル</summary>
        Private moTbl As dsDao.実績明細DataTable

        '''<summary>最後に GetCommand で渡したコマンド</summary>
        Private moCommand As Global.System.Data.OleDb.OleDbCommand

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.GV.B10110.My.MySettings.Default.BMSConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property

        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
            End Set
        End Property

        '''<summary>更新対象テーブルを設定する</summary>
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsDao.実績明細DataTable)
            Me.moTbl = poUpdateTbl
        End Sub

        '''<summary>INSERT 文</summary>
        Public Function GetInsertSQL(ByVal pintRowIndex As Integer) As String
            moCommand.Parameters.Clear()
            For Each lsCol As String In C_列
                moCommand.Parameters.AddWithValue(lsCol, moTbl(pintRowIndex)(lsCol))
            Next
            moCommand.Parameters.AddWithValue("初回作成日", Now)
            moCommand.Parameters.AddWithValue("最終更新日", Now)
            Return "INSERT INTO 実績明細 (" & String.Join(", ", C_列) & ", 初回作成日, 最終更新日) VALUES (" & String.Join(", ", Global.System.Linq.Enumerable.Repeat("?", C_列.Length + 2)) & ")"
        End Function

        Private Sub PsOpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            MyBase.OpenConnection()
        End Sub

        Private Sub PsCloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            MyBase.CloseConnection()
        End Sub

        Private Function PfBeginTransaction() As Global.System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Return MyBase.BeginTransaction()
        End Function

        Private Function PfGetCommand() As Global.System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            moCommand = MyBase.GetCommand()
            moCommand.Connection = Me.Connection
            Return moCommand
        End Function

        '''<summary>更新対象の行数</summary>
        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return moTbl.Rows.Count
        End Function

        '''<summary>指定行と同じ主キーの DB 上の件数</summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand("SELECT COUNT(*) FROM 実績明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? AND 伝票行番号 = ?", Me.Connection, Me._transaction)
            For Each lsCol As String In New String() {"百貨店企業ＧＬＮ", "仕入企業ＧＬＮ", "伝票番号", "伝票行番号"}
                loCmd.Parameters.AddWithValue(lsCol, moTbl(pintRowIndex)(lsCol))
            Next
            Return CInt(loCmd.ExecuteScalar)
        End Function

    End Class

End Namespace
