Imports System.Data.Common
Imports OBDATEC.FW.CustomException

''' <summary>
''' 複数テーブル一括更新
''' 説明      ：登録した順に、各アダプタの更新対象テーブルを行ごとに SQL で更新する。全体を1トランザクションで行い、
'''             1行でも失敗したら全て取り消して clsDBOperateException（失敗した行とアダプタ）を投げる
''' </summary>
''' <remarks>
''' 最初に登録したアダプタの接続でトランザクションを開始し、全アダプタのコマンドをその接続とトランザクションで実行する。
''' </remarks>
Public Class clsMultiTblUpdater

    ''' <summary>入力状態区分：削除</summary>
    Private Const INPUT_DELETE As Integer = 2

    ''' <summary>更新の種類</summary>
    Private Enum menUpdateKind
        ''' <summary>
        ''' Insert, Update and Delete each run one fixed SQL builder; Upsert has no case in
        ''' PsExecuteRow and is decided per row through GetCountByPk, and DelUpsert checks the row's
        ''' input status first.
        ''' </summary>
        Insert
        Update
        Delete
        Upsert
        DelUpsert
    End Enum

    ''' <summary>登録した更新1件</summary>
    Private Class clsEntry
        ''' <summary>
        ''' Supplies the row count, command object and key lookup; the first entry's adapter also
        ''' owns the connection and transaction.
        ''' </summary>
        Public Adapter As ILoopControllable
        Public Kind As menUpdateKind
        Public UpdateSql As clsDBUtil.CreateSQLAction
        Public InsertSql As clsDBUtil.CreateSQLAction
        Public DeleteSql As clsDBUtil.CreateSQLAction
    End Class

    ''' <summary>登録した更新（登録順に実行）</summary>
    Private ReadOnly mEntries As New List(Of clsEntry)

    ''' <summary>全行を追加する</summary>
    Public Sub CsAddInsertList(Of T As ILoopControllable)(ByVal poAdapter As T, ByVal poInsert As clsDBUtil.CreateSQLAction)
        mEntries.Add(New clsEntry With {.Adapter = poAdapter, .Kind = menUpdateKind.Insert, .InsertSql = poInsert})
    End Sub

    ''' <summary>全行を更新する</summary>
    Public Sub CsAddUpdateList(Of T As ILoopControllable)(ByVal poAdapter As T, ByVal poUpdate As clsDBUtil.CreateSQLAction)
        mEntries.Add(New clsEntry With {.Adapter = poAdapter, .Kind = menUpdateKind.Update, .UpdateSql = poUpdate})
    End Sub

    ''' <summary>全行を削除する</summary>
    Public Sub CsAddDeleteList(Of T As ILoopControllable)(ByVal poAdapter As T, ByVal poDelete As clsDBUtil.CreateSQLAction)
        mEntries.Add(New clsEntry With {.Adapter = poAdapter, .Kind = menUpdateKind.Delete, .DeleteSql = poDelete})
    End Sub

    ''' <summary>各行を、DB にあれば更新・なければ追加する</summary>
    Public Sub CsAddUpsertList(Of T As ILoopControllable)(ByVal poAdapter As T, ByVal poUpdate As clsDBUtil.CreateSQLAction, ByVal poInsert As clsDBUtil.CreateSQLAction)
        mEntries.Add(New clsEntry With {.Adapter = poAdapter, .Kind = menUpdateKind.Upsert, .UpdateSql = poUpdate, .InsertSql = poInsert})
    End Sub

    ''' <summary>入力状態区分が削除の行は削除し、それ以外の行は DB にあれば更新・なければ追加する</summary>
    Public Sub CsAddDelUpsertList(Of T As IUpDelInsertable)(ByVal poAdapter As T, ByVal poUpdate As clsDBUtil.CreateSQLAction, ByVal poInsert As clsDBUtil.CreateSQLAction, ByVal poDelete As clsDBUtil.CreateSQLAction)
        ' Only DelUpsert needs IUpDelInsertable, because PsExecuteRow casts its adapter to read
        ' the input status.
        mEntries.Add(New clsEntry With {.Adapter = poAdapter, .Kind = menUpdateKind.DelUpsert, .UpdateSql = poUpdate, .InsertSql = poInsert, .DeleteSql = poDelete})
    End Sub

    ''' <summary>
    ''' 登録した更新を1トランザクションで実行する
    ''' </summary>
    ''' <exception cref="clsDBOperateException">行の SQL 実行に失敗した（全て取り消し済）</exception>
    Public Sub CsExecuteUpdate()
        ' With nothing registered, no connection is opened.
        If mEntries.Count = 0 Then Exit Sub

        ' Only this first adapter opens and closes a connection; every later adapter's command is
        ' bound to its transaction in PsExecuteRow.
        Dim oMain As ILoopControllable = mEntries(0).Adapter
        oMain.OpenConnection()
        Try
            Dim oTran As DbTransaction = oMain.BeginTransaction()
            Try
                For Each oEntry As clsEntry In mEntries
                    ' The bound is read once when each entry's loop starts; an entry with zero
                    ' target rows runs nothing.
                    For intRow As Integer = 0 To oEntry.Adapter.GetCountTargetRows() - 1
                        PsExecuteRow(oEntry, intRow, oTran)
                    Next
                Next
                ' Commit runs only after every row of every entry succeeded.
                oTran.Commit()
            Catch
                ' Rollback undoes the rows of all entries, Throw passes the same exception on, and
                ' Finally still closes the connection.
                oTran.Rollback()
                Throw
            End Try
        Finally
            oMain.CloseConnection()
        End Try
    End Sub

    ''' <summary>1行分の SQL を選んで実行する</summary>
    Private Sub PsExecuteRow(ByVal poEntry As clsEntry, ByVal pintRow As Integer, ByVal poTran As DbTransaction)
        Dim oSql As clsDBUtil.CreateSQLAction = Nothing
        Select Case poEntry.Kind
            Case menUpdateKind.Insert
                oSql = poEntry.InsertSql
            Case menUpdateKind.Update
                oSql = poEntry.UpdateSql
            Case menUpdateKind.Delete
                oSql = poEntry.DeleteSql
            Case menUpdateKind.DelUpsert
                ' The cast holds because CsAddDelUpsertList only accepts IUpDelInsertable
                ' adapters; a status of 2 picks DeleteSql, and any other value falls to the key
                ' check below.
                If DirectCast(poEntry.Adapter, IUpDelInsertable).GetInputJotaiKbn(pintRow) = INPUT_DELETE Then
                    oSql = poEntry.DeleteSql
                End If
        End Select
        If oSql Is Nothing Then
            ' Example: a row whose key count is 1 gets UpdateSql, and a count of 0 gets InsertSql.
            oSql = If(poEntry.Adapter.GetCountByPk(pintRow) > 0, poEntry.UpdateSql, poEntry.InsertSql)
        End If

        Dim oCmd As DbCommand = poEntry.Adapter.GetCommand()
        ' Taking the connection from the transaction puts every adapter's command on the first
        ' adapter's connection, so all rows share one transaction.
        oCmd.Connection = poTran.Connection
        oCmd.Transaction = poTran
        oCmd.CommandText = oSql(pintRow)
        Try
            oCmd.ExecuteNonQuery()
        Catch ex As Exception
            ' Only execution failures are wrapped with row index and adapter; failures while
            ' choosing or building the SQL propagate unwrapped but still roll back.
            Throw New clsDBOperateException(ex.Message, pintRow, poEntry.Adapter, ex)
        End Try
    End Sub

End Class
