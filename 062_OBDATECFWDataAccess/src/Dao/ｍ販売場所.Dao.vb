Imports System.Data.OleDb
Imports OBDATEC.FW.SystemInfo

Namespace Dao.ｍ販売場所.Dao

    ''' <summary>
    ''' 販売場所マスタのテーブルアダプタ（販売場所登録 S20160）
    ''' </summary>
    ''' <remarks>接続はメニューの構成ファイルの BMSConnectionString</remarks>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class 販売場所マスタTableAdapter
        Inherits BaseTableAdapter

        ''' <summary>小売の販売場所の一覧（画面用の列：選択 False、入力状態区分 -1、主キー補助 1）</summary>
        Private Const SQL_SELECT As String = _
            "SELECT False AS 選択, 百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称, -1 AS 入力状態区分, 1 AS 主キー補助 " & _
            "FROM 販売場所マスタ WHERE 百貨店企業ＧＬＮ = ? ORDER BY 販売場所コード"
        ''' <summary>
        ''' Each statement's "?" order must match the argument order passed to PfExecute: name first
        ''' for UPDATE, then keys.
        ''' </summary>
        Private Const SQL_DELETE As String = "DELETE FROM 販売場所マスタ WHERE 百貨店企業ＧＬＮ = ? AND 販売場所コード = ?"
        Private Const SQL_UPDATE As String = "UPDATE 販売場所マスタ SET 販売場所名称 = ? WHERE 百貨店企業ＧＬＮ = ? AND 販売場所コード = ?"
        Private Const SQL_INSERT As String = "INSERT INTO 販売場所マスタ (百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称) VALUES (?, ?, ?)"

        ''' <summary>入力状態区分：削除</summary>
        Private Const INPUT_DELETE As Integer = 2

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction

        ''' <summary>接続</summary>
        Friend Property Connection() As OleDbConnection
            Get
                ' The connection is created lazily on first access from the configured connection
                ' string; the setter can replace it.
                If _connection Is Nothing Then
                    _connection = New OleDbConnection(clsAppConfig.GetDB接続文字列())
                End If
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        ''' <summary>実行中のトランザクション</summary>
        Friend Property Transaction() As OleDbTransaction
            Get
                ' Set only inside DelUpsert so that PfExecute attaches its commands; it is Nothing
                ' at other times.
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        ''' <summary>
        ''' 小売の販売場所をテーブルに読み込む
        ''' </summary>
        ''' <param name="dataTable">読み込み先（先に空にする）</param>
        ''' <param name="百貨店企業ＧＬＮ">小売</param>
        ''' <returns>読み込んだ行数</returns>
        Public Function Fill(ByVal dataTable As ｍ販売場所.dsDao.販売場所マスタDataTable, ByVal 百貨店企業ＧＬＮ As String) As Integer
            ' The single parameter fills the one "?" in SQL_SELECT.
            Dim oCmd As New OleDbCommand(SQL_SELECT, Me.Connection)
            oCmd.Parameters.AddWithValue("?", 百貨店企業ＧＬＮ)
            ' The table is always cleared first, so repeated calls never accumulate rows.
            dataTable.Clear()
            ' Fill opens and closes the connection itself when it is closed.
            Return New OleDbDataAdapter(oCmd).Fill(dataTable)
        End Function

        ''' <summary>
        ''' 小売の販売場所を返す
        ''' </summary>
        ''' <param name="百貨店企業ＧＬＮ">小売</param>
        Public Function GetData(ByVal 百貨店企業ＧＬＮ As String) As ｍ販売場所.dsDao.販売場所マスタDataTable
            Dim dataTable As New ｍ販売場所.dsDao.販売場所マスタDataTable
            Me.Fill(dataTable, 百貨店企業ＧＬＮ)
            Return dataTable
        End Function

        ''' <summary>
        ''' 画面のテーブルを DB に書く（1トランザクション）
        ''' </summary>
        ''' <param name="百貨店企業ＧＬＮ">小売</param>
        ''' <param name="poUpdateTbl">画面のテーブル</param>
        ''' <remarks>
        ''' 先に入力状態区分が削除の行を消し、次にそれ以外の行を、DB にあれば名称を更新・なければ追加する
        ''' （削除した行と同じコードを加え直したときも正しく残る）。
        ''' </remarks>
        Public Sub DelUpsert(ByVal 百貨店企業ＧＬＮ As String, ByVal poUpdateTbl As ｍ販売場所.dsDao.販売場所マスタDataTable)
            ' Opened explicitly because the transaction and ExecuteNonQuery both need an open
            ' connection. If Open fails, the Finally block below is not reached.
            Me.Connection.Open()
            Try
                ' Kept in the property so every PfExecute command joins this transaction.
                Me.Transaction = Me.Connection.BeginTransaction()
                Try
                    ' Deletes run in a separate first pass. If code 10 is marked deleted and
                    ' another row re-adds code 10, the delete runs first, then the second pass
                    ' inserts it, and code 10 remains.
                    For Each oRow As ｍ販売場所.dsDao.販売場所マスタRow In poUpdateTbl
                        If oRow.入力状態区分 = INPUT_DELETE Then
                            PfExecute(SQL_DELETE, 百貨店企業ＧＬＮ, oRow.販売場所コード)
                        End If
                    Next
                    For Each oRow As ｍ販売場所.dsDao.販売場所マスタRow In poUpdateTbl
                        ' Every other state, including unchanged rows (-1), goes through
                        ' update-or-insert.
                        If oRow.入力状態区分 <> INPUT_DELETE Then
                            ' ExecuteNonQuery returns the number of rows affected. A result of 0
                            ' means no row has this company and code, so the row is inserted
                            ' instead.
                            If PfExecute(SQL_UPDATE, oRow.販売場所名称, 百貨店企業ＧＬＮ, oRow.販売場所コード) = 0 Then
                                PfExecute(SQL_INSERT, 百貨店企業ＧＬＮ, oRow.販売場所コード, oRow.販売場所名称)
                            End If
                        End If
                    Next
                    Me.Transaction.Commit()
                Catch
                    ' Any failure undoes all deletes, updates and inserts; Throw rethrows the
                    ' original exception to the caller.
                    Me.Transaction.Rollback()
                    Throw
                End Try
            Finally
                ' Cleared before closing so that later commands are not tied to a finished
                ' transaction.
                Me.Transaction = Nothing
                Me.Connection.Close()
            End Try
        End Sub

        ''' <summary>パラメータ（? の順）を付けて実行する</summary>
        Private Function PfExecute(ByVal psSql As String, ByVal ParamArray poValues() As Object) As Integer
            ' The OLE DB provider rejects a command without the connection's pending transaction,
            ' so the transaction is passed here.
            Dim oCmd As New OleDbCommand(psSql, Me.Connection, Me.Transaction)
            For Each oValue As Object In poValues
                ' Names are ignored by OLE DB; values bind in the order given.
                oCmd.Parameters.AddWithValue("?", oValue)
            Next
            Return oCmd.ExecuteNonQuery()
        End Function

    End Class

End Namespace
