Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters

    '''<summary>
    '''「売上商品別集計」テーブルアダプタ（検索と品番の一覧）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 売上商品別集計TableAdapter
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

        '''<summary>トランザクション</summary>
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
            End Set
        End Property

        '''<summary>
        '''売上商品別集計を取得する（百貨店企業ＧＬＮ・売上日の範囲、選択があれば計上店舗ＧＬＮ・品別番号）。店舗コード・略称名は百貨店情報マスタから
        '''</summary>
        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal poModel As clsMainModel) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(String.Empty, Me.Connection, Me._transaction)
            loCmd.CommandText = "SELECT R.計上店舗ＧＬＮ, T.百貨店店舗コード, T.百貨店店舗略称名, R.売上日, R.品別番号, R.百貨店商品コード, R.百貨店商品補助コード, R.取引条件コード, R.商品コード_ＧＴＩＮ, R.取引先型番, R.商品名称, R.カラー名称, R.サイズ名称, " & _
                "R.実売単価税抜, R.実売単価税込, R.売上数量, R.実売金額税抜, R.実売金額税込, R.値引額 " & _
                "FROM 売上商品別集計 AS R LEFT JOIN 百貨店情報マスタ AS T ON (R.百貨店企業ＧＬＮ = T.百貨店企業ＧＬＮ AND R.計上店舗ＧＬＮ = T.百貨店店舗ＧＬＮ)" & _
                PfWhere(loCmd, poModel, True) & " ORDER BY R.計上店舗ＧＬＮ, R.売上日, R.品別番号, R.取引先型番, R.商品コード_ＧＴＩＮ"
            Return PfFill(loCmd, dataTable)
        End Function

        '''<summary>選択した小売・店舗の売上商品別集計にある品別番号を取得する</summary>
        Public Overridable Function FillHinban(ByVal dataTable As Global.System.Data.DataTable, ByVal poModel As clsMainModel) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(String.Empty, Me.Connection, Me._transaction)
            loCmd.CommandText = "SELECT DISTINCT R.品別番号 FROM 売上商品別集計 AS R" & PfWhere(loCmd, poModel, False) & " ORDER BY R.品別番号"
            Return PfFill(loCmd, dataTable)
        End Function

        '''<summary>検索条件をコマンドに加え、WHERE 句を返す（品番の一覧は売上日・品別番号を使わない）</summary>
        Private Shared Function PfWhere(ByVal poCmd As Global.System.Data.OleDb.OleDbCommand, ByVal poModel As clsMainModel, ByVal pbDate As Boolean) As String
            Dim lsWhere As String = " WHERE R.百貨店企業ＧＬＮ = ?"
            poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(poModel.DeptGLN), Global.System.DBNull.Value)))
            If pbDate Then
                lsWhere &= " AND R.売上日 >= ? AND R.売上日 <= ?"
                poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("売上日1", CDate(poModel.TermDate1)))
                poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("売上日2", CDate(poModel.TermDate2)))
            End If
            If poModel.TenpoList IsNot Nothing AndAlso poModel.TenpoList.Count > 0 Then
                Dim loMarks As New Global.System.Collections.Generic.List(Of String)
                For Each lsTenpo As String In poModel.TenpoList
                    loMarks.Add("?")
                    poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("計上店舗ＧＬＮ" & loMarks.Count, lsTenpo))
                Next
                lsWhere &= " AND R.計上店舗ＧＬＮ IN (" & String.Join(", ", loMarks) & ")"
            End If
            If pbDate AndAlso Not String.IsNullOrEmpty(poModel.HinbetsuNo) Then
                lsWhere &= " AND R.品別番号 = ?"
                poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", poModel.HinbetsuNo))
            End If
            Return lsWhere
        End Function

        '''<summary>コマンドの結果を表に読み込む</summary>
        Private Function PfFill(ByVal poCmd As Global.System.Data.OleDb.OleDbCommand, ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(poCmd)
            dataTable.Clear()
            Return loAdapter.Fill(dataTable)
        End Function

    End Class

End Namespace
