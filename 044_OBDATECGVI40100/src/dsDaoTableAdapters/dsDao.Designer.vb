Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters

    '''<summary>
    '''「実績明細」テーブルアダプタ（ギフト出荷：商品・出荷予定日ごとの出荷済数量と予定数量、最新の店頭在庫）
    '''</summary>
    '''<remarks>受注確定済・検品受領済の伝票は出荷数量を済、受注未確定の伝票は発注数量を予定として数える</remarks>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 実績明細TableAdapter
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
        '''百貨店企業・出荷予定日の範囲の、商品（ＪＡＮ）・出荷予定日ごとの済数量・予定数量を取得する
        '''</summary>
        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal poModel As clsMainModel) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(String.Empty, Me.Connection, Me._transaction)
            loCmd.CommandText = "SELECT D.商品コード_ＧＴＩＮ, MAX(D.取引先型番) AS 取引先型番, MAX(D.商品名称) AS 商品名称, MAX(D.小売指示売単価税込) AS 売単価, H.出荷予定日, " & _
                "SUM(IIf(H.送受信ステータス >= ?, D.出荷数量, 0)) AS 済数量, SUM(IIf(H.送受信ステータス = ?, D.発注数量, 0)) AS 予定数量 " & _
                "FROM 実績ヘダー AS H INNER JOIN 実績明細 AS D ON (H.百貨店企業ＧＬＮ = D.百貨店企業ＧＬＮ AND H.仕入企業ＧＬＮ = D.仕入企業ＧＬＮ AND H.伝票番号 = D.伝票番号) " & _
                "WHERE H.百貨店企業ＧＬＮ = ? AND H.出荷予定日 >= ? AND H.出荷予定日 <= ? AND H.送受信ステータス >= ? " & _
                "GROUP BY D.商品コード_ＧＴＩＮ, H.出荷予定日 ORDER BY MAX(D.取引先型番), D.商品コード_ＧＴＩＮ, H.出荷予定日"
            With loCmd.Parameters
                .Add(New Global.System.Data.OleDb.OleDbParameter("済", OBDATEC.FW.SystemInfo.clsSystemConst.C_送受信ステータス.受注確定済))
                .Add(New Global.System.Data.OleDb.OleDbParameter("予定", OBDATEC.FW.SystemInfo.clsSystemConst.C_送受信ステータス.受注未確定))
                .Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(poModel.DeptGLN), Global.System.DBNull.Value)))
                .Add(New Global.System.Data.OleDb.OleDbParameter("出荷予定日1", CDate(poModel.TermDate1)))
                .Add(New Global.System.Data.OleDb.OleDbParameter("出荷予定日2", CDate(poModel.TermDate2)))
                .Add(New Global.System.Data.OleDb.OleDbParameter("受注", OBDATEC.FW.SystemInfo.clsSystemConst.C_送受信ステータス.受注未確定))
            End With
            Return PfFill(loCmd, dataTable)
        End Function

        '''<summary>
        '''百貨店企業の最新の在庫日付の、商品（ＪＡＮ）ごとの帳簿在庫数量（全店舗の合計）を取得する
        '''</summary>
        Public Overridable Function FillStock(ByVal dataTable As Global.System.Data.DataTable, ByVal poModel As clsMainModel) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(String.Empty, Me.Connection, Me._transaction)
            loCmd.CommandText = "SELECT 商品コード_ＧＴＩＮ, 在庫日付, SUM(帳簿在庫数量) AS 帳簿在庫数量 FROM 店頭在庫履歴 " & _
                "WHERE 百貨店企業ＧＬＮ = ? AND 在庫日付 = (SELECT MAX(在庫日付) FROM 店頭在庫履歴 WHERE 百貨店企業ＧＬＮ = ?) GROUP BY 商品コード_ＧＴＩＮ, 在庫日付"
            loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ1", If(CObj(poModel.DeptGLN), Global.System.DBNull.Value)))
            loCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ2", If(CObj(poModel.DeptGLN), Global.System.DBNull.Value)))
            Return PfFill(loCmd, dataTable)
        End Function

        '''<summary>コマンドの結果を表に読み込む</summary>
        Private Function PfFill(ByVal poCmd As Global.System.Data.OleDb.OleDbCommand, ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(poCmd)
            dataTable.Clear()
            Return loAdapter.Fill(dataTable)
        End Function

    End Class

End Namespace
