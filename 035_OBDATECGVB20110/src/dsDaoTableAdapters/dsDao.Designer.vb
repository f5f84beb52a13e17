Option Strict Off
Option Explicit On

'******************************************************************************
'*  伝票明細（実績ヘダー・実績明細）のテーブルアダプタ
'*  読込は伝票のキーで1伝票分を取得する。更新 SQL は clsMultiTblUpdater が行ごとに呼ぶ
'*  （GetCommand で渡したコマンドに、その行の値をパラメータとして設定する）。
'******************************************************************************
Namespace dsDaoTableAdapters

    '''<summary>
    '''テーブルアダプタ共通部分（接続、トランザクション、行ごとの更新コマンド）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public MustInherit Class 実績TableAdapterBase
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        '''<summary>最後に渡した更新コマンド（CreateUpdateSQL がパラメータを設定する）</summary>
        Protected mCommand As Global.System.Data.OleDb.OleDbCommand

        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection()
                    Me._connection.ConnectionString = Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列()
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

        '''<summary>SQL（? に値を順に渡す）の結果を表に読み込む</summary>
        Protected Function PfFill(ByVal poTable As Global.System.Data.DataTable, ByVal psSql As String, ByVal ParamArray poValues() As Object) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(psSql, Me.Connection)
            For liIdx As Integer = 0 To poValues.Length - 1
                loAdapter.SelectCommand.Parameters.AddWithValue("p" & liIdx.ToString(), If(poValues(liIdx), Global.System.DBNull.Value))
            Next
            If Me.Connection.State = Global.System.Data.ConnectionState.Open Then
                loAdapter.SelectCommand.Transaction = Me._transaction
            End If
            Return loAdapter.Fill(poTable)
        End Function

        '''<summary>更新コマンドにパラメータを順に設定する</summary>
        Protected Sub PsSetParameters(ByVal ParamArray poValues() As Object)
            mCommand.Parameters.Clear()
            For liIdx As Integer = 0 To poValues.Length - 1
                mCommand.Parameters.AddWithValue("p" & liIdx.ToString(), If(poValues(liIdx), Global.System.DBNull.Value))
            Next
        End Sub

        '''<summary>値（DBNull は Nothing）</summary>
        Protected Shared Function PfVal(ByVal poRow As Global.System.Data.DataRow, ByVal psCol As String) As Object
            If poRow.IsNull(psCol) Then Return Nothing
            Return poRow(psCol)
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
            mCommand = MyBase.GetCommand()
            mCommand.Connection = Me.Connection
            Return mCommand
        End Function

        '''<summary>更新対象の行数</summary>
        Public MustOverride Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows

        '''<summary>DB 上の件数（主キー）</summary>
        Public MustOverride Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk

    End Class

    '''<summary>
    '''「実績ヘダー」テーブルアダプタ
    '''</summary>
    Partial Public Class 実績ヘダーTableAdapter
        Inherits 実績TableAdapterBase

        '''<summary>更新対象テーブル</summary>
        Private mUpdateTbl As dsDao.実績ヘダーDataTable

        '''<summary>
        '''1伝票のヘダーを取得する
        '''</summary>
        Public Overloads Function Fill(ByVal dataTable As dsDao.実績ヘダーDataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 伝票番号 As String) As Integer
            dataTable.Clear()
            Return PfFill(dataTable, "SELECT * FROM 実績ヘダー WHERE 百貨店企業ＧＬＮ = ? AND 伝票番号 = ?", 百貨店企業ＧＬＮ, 伝票番号)
        End Function

        '''<summary>更新対象テーブルを設定する</summary>
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsDao.実績ヘダーDataTable)
            mUpdateTbl = poUpdateTbl
        End Sub

        Public Overrides Function GetCountTargetRows() As Integer
            Return mUpdateTbl.Rows.Count
        End Function

        Public Overrides Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer
            Dim loRow As dsDao.実績ヘダーRow = mUpdateTbl(pintRowIndex)
            Dim loTbl As New Global.System.Data.DataTable
            Return PfFill(loTbl, "SELECT 伝票番号 FROM 実績ヘダー WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?", loRow.百貨店企業ＧＬＮ, loRow.仕入企業ＧＬＮ, loRow.伝票番号)
        End Function

        '''<summary>UPDATE 文（出荷伝票の合計と発注メモ）</summary>
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String
            Dim loRow As dsDao.実績ヘダーRow = mUpdateTbl(pintRowNum)
            PsSetParameters(PfVal(loRow, "出荷伝票売価金額合計"), PfVal(loRow, "出荷伝票原価金額合計"), PfVal(loRow, "出荷伝票発注数量合計"), _
                            PfVal(loRow, "出荷伝票原価消費税金額合計"), PfVal(loRow, "発注メモ"), _
                            loRow.百貨店企業ＧＬＮ, loRow.仕入企業ＧＬＮ, loRow.伝票番号)
            Return "UPDATE 実績ヘダー SET 出荷伝票売価金額合計 = ?, 出荷伝票原価金額合計 = ?, 出荷伝票発注数量合計 = ?," & _
                   " 出荷伝票原価消費税金額合計 = ?, 発注メモ = ?, 最終更新日 = Now()" & _
                   " WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?"
        End Function

    End Class

    '''<summary>
    '''「実績明細」テーブルアダプタ
    '''</summary>
    Partial Public Class 実績明細TableAdapter
        Inherits 実績TableAdapterBase

        '''<summary>更新対象テーブル</summary>
        Private mUpdateTbl As dsDao.実績明細DataTable

        '''<summary>
        '''1伝票の明細を行番号順に取得する（表示用_カラーサイズ はカラー名称/サイズ名称）
        '''</summary>
        Public Overloads Function Fill(ByVal dataTable As dsDao.実績明細DataTable, ByVal 百貨店企業ＧＬＮ As String, ByVal 仕入企業ＧＬＮ As String, ByVal 伝票番号 As String) As Integer
            dataTable.Clear()
            Return PfFill(dataTable, "SELECT *, カラー名称 & '/' & サイズ名称 AS 表示用_カラーサイズ FROM 実績明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? ORDER BY 伝票行番号", 百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号)
        End Function

        '''<summary>更新対象テーブルを設定する</summary>
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsDao.実績明細DataTable)
            mUpdateTbl = poUpdateTbl
        End Sub

        Public Overrides Function GetCountTargetRows() As Integer
            Return mUpdateTbl.Rows.Count
        End Function

        Public Overrides Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer
            Dim loRow As dsDao.実績明細Row = mUpdateTbl(pintRowIndex)
            Dim loTbl As New Global.System.Data.DataTable
            Return PfFill(loTbl, "SELECT 伝票番号 FROM 実績明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? AND 伝票行番号 = ?", loRow.百貨店企業ＧＬＮ, loRow.仕入企業ＧＬＮ, loRow.伝票番号, loRow.伝票行番号)
        End Function

        '''<summary>UPDATE 文（訂正した出荷数量と欠品数量）</summary>
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String
            Dim loRow As dsDao.実績明細Row = mUpdateTbl(pintRowNum)
            PsSetParameters(PfVal(loRow, "出荷数量"), PfVal(loRow, "欠品数量"), _
                            loRow.百貨店企業ＧＬＮ, loRow.仕入企業ＧＬＮ, loRow.伝票番号, loRow.伝票行番号)
            Return "UPDATE 実績明細 SET 出荷数量 = ?, 欠品数量 = ?, 最終更新日 = Now()" & _
                   " WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? AND 伝票行番号 = ?"
        End Function

    End Class

End Namespace
