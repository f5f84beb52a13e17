Option Strict Off
Option Explicit On

Imports OBDATEC.FW.DBUtil

'******************************************************************************
'*  「実績ヘダー」テーブルアダプタ：伝票一覧の検索と、一覧から削除する伝票のヘダーの削除
'******************************************************************************
Namespace dsDaoTableAdapters

    '''<summary>
    '''「実績ヘダー」テーブルアダプタ
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 実績ヘダーTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable

        ''' <summary>日付区分に指定できる列</summary>
        Private Shared ReadOnly C_日付列 As String() = {"納入提案日", "発注希望日", "発注日", "納入指定日", "出荷予定日", "納品予定日", "納品検品日"}

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        '''<summary>最後に渡したコマンド（CreateDeleteSQL がその行のキーをパラメータに設定する）</summary>
        Private mCommand As Global.System.Data.OleDb.OleDbCommand

        '''<summary>更新対象テーブル</summary>
        Private moTbl As dsDao.実績ヘダーDataTable

        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection()
                    Me._connection.ConnectionString = Global.OBDATEC.GV.B20100.My.MySettings.Default.BMSConnectionString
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
        '''伝票一覧を検索する（ステータス・百貨店・仕入企業、日付区分の列が From～To、伝票番号は各番号のどれかと一致）
        '''</summary>
        Public Overloads Function Fill(ByVal dataTable As dsDao.実績ヘダーDataTable, ByVal pshtStatus As Short, ByVal pstrDeptGln As String, ByVal pstrShiireGln As String, _
                                       ByVal pstrDateType As String, ByVal pstrFromDate As String, ByVal pstrEndDate As String, ByVal pstrDenpyouNo As String) As Integer
            Dim sbSQL As New System.Text.StringBuilder
            Dim lstVal As New Global.System.Collections.Generic.List(Of Object)
            sbSQL.Append("SELECT H.*, H.納品提案発注数量合計 AS 提案数量, H.発注伝票発注数量合計 AS 発注数量, H.出荷伝票発注数量合計 AS 出荷数量 ")
            sbSQL.Append("FROM 実績ヘダー H WHERE H.送受信ステータス = ? AND H.百貨店企業ＧＬＮ = ? AND H.仕入企業ＧＬＮ = ? ")
            lstVal.Add(pshtStatus)
            lstVal.Add(If(pstrDeptGln, String.Empty))
            lstVal.Add(If(pstrShiireGln, String.Empty))
            If Array.IndexOf(C_日付列, pstrDateType) >= 0 Then
                If IsDate(pstrFromDate) Then
                    sbSQL.Append(" AND H.").Append(pstrDateType).Append(" >= ? ")
                    lstVal.Add(CDate(pstrFromDate).Date)
                End If
                If IsDate(pstrEndDate) Then
                    sbSQL.Append(" AND H.").Append(pstrDateType).Append(" < ? ")
                    lstVal.Add(CDate(pstrEndDate).Date.AddDays(1))
                End If
            End If
            If Not String.IsNullOrEmpty(pstrDenpyouNo) Then
                sbSQL.Append(" AND (H.伝票番号 = ? OR H.納品提案番号 = ? OR H.発注伝票番号 = ? OR H.出荷伝票番号 = ?) ")
                For intIdx As Integer = 1 To 4
                    lstVal.Add(pstrDenpyouNo)
                Next
            End If
            sbSQL.Append(" ORDER BY ")
            Select Case pshtStatus
                Case 1, 2
                    sbSQL.Append(" H.発注希望日 DESC, H.納入提案日 DESC, ")
                Case 3
                    sbSQL.Append(" H.発注日 DESC, H.納入指定日 DESC, ")
                Case 4
                    sbSQL.Append(" H.出荷予定日 DESC, H.納品予定日 DESC, ")
                Case 5
                    sbSQL.Append(" H.納品検品日 DESC, ")
            End Select
            sbSQL.Append(" H.伝票番号 DESC")

            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(sbSQL.ToString, Me.Connection)
            For intIdx As Integer = 0 To lstVal.Count - 1
                loAdapter.SelectCommand.Parameters.AddWithValue("p" & intIdx.ToString, lstVal(intIdx))
            Next
            dataTable.Clear()
            Return loAdapter.Fill(dataTable)
        End Function

        '''<summary>更新対象テーブルを設定する</summary>
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsDao.実績ヘダーDataTable)
            moTbl = poUpdateTbl
        End Sub

        '''<summary>指定行の伝票のヘダーを削除する DELETE 文（キーは GetCommand で渡したコマンドのパラメータ）</summary>
        Public Function CreateDeleteSQL(ByVal pintRowNum As Integer) As String
            Dim mrow As dsDao.実績ヘダーRow = moTbl(pintRowNum)
            mCommand.Parameters.Clear()
            mCommand.Parameters.AddWithValue("百貨店企業ＧＬＮ", mrow.百貨店企業ＧＬＮ)
            mCommand.Parameters.AddWithValue("仕入企業ＧＬＮ", mrow.仕入企業ＧＬＮ)
            mCommand.Parameters.AddWithValue("伝票番号", mrow.伝票番号)
            Return "DELETE FROM 実績ヘダー WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?"
        End Function

        Public Sub OpenConnection() Implements ILoopControllable.OpenConnection
            MyBase.OpenConnection()
        End Sub

        Public Sub CloseConnection() Implements ILoopControllable.CloseConnection
            MyBase.CloseConnection()
        End Sub

        Public Function BeginTransaction() As Global.System.Data.Common.DbTransaction Implements ILoopControllable.BeginTransaction
            Return MyBase.BeginTransaction()
        End Function

        Public Function GetCommand() As Global.System.Data.Common.DbCommand Implements ILoopControllable.GetCommand
            mCommand = MyBase.GetCommand()
            mCommand.Connection = Me.Connection
            Return mCommand
        End Function

        Public Function GetCountTargetRows() As Integer Implements ILoopControllable.GetCountTargetRows
            Return moTbl.Rows.Count
        End Function

        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements ILoopControllable.GetCountByPk
            Dim mrow As dsDao.実績ヘダーRow = moTbl(pintRowIndex)
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT 伝票番号 FROM 実績ヘダー WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?", Me.Connection)
            loAdapter.SelectCommand.Transaction = Me._transaction
            loAdapter.SelectCommand.Parameters.AddWithValue("p0", mrow.百貨店企業ＧＬＮ)
            loAdapter.SelectCommand.Parameters.AddWithValue("p1", mrow.仕入企業ＧＬＮ)
            loAdapter.SelectCommand.Parameters.AddWithValue("p2", mrow.伝票番号)
            Dim loTbl As New Global.System.Data.DataTable
            Return loAdapter.Fill(loTbl)
        End Function

    End Class

End Namespace
