Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 取引条件登録 確定
''' </summary>
''' <remarks>
''' 一つのトランザクションで、削除行（入力状態区分 2）を削除した後、変更行（0）と新規行（1）を
''' 更新し、該当行が無ければ追加する。その後、一覧を読み直す
''' </remarks>
Public Class clsUpdateBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim loTa As New dsDaoTableAdapters.取引条件マスタTableAdapter
        Dim loTran As System.Data.OleDb.OleDbTransaction = Nothing
        Dim loRows As New List(Of dsDao.取引条件マスタRow)

        ' The rows are copied into a list, leaving out Deleted and Detached rows; rows still at -1
        ' match neither loop below and are not written.
        For Each loRow As dsDao.取引条件マスタRow In moModel.TorihikiList
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.RowState <> DataRowState.Detached Then
                loRows.Add(loRow)
            End If
        Next

        ' One connection and one transaction cover every delete, update and insert, so a failure
        ' part-way leaves the database as it was before the save.
        loTa.Connection.Open()
        Try
            loTran = loTa.Connection.BeginTransaction()
            loTa.Transaction = loTran

            '削除
            For Each loRow As dsDao.取引条件マスタRow In loRows
                ' Deletes run before the update loop, so a new row reusing the 取引条件 of a row
                ' marked 2 can be inserted in the same save without clashing with the stored row.
                If loRow.入力状態区分 = 2 Then
                    loTa.Delete(moModel.DeptGLN, moModel.TenpoGLN, moModel.HinbetsuNo, loRow.取引条件)
                End If
            Next

            '更新・追加
            For Each loRow As dsDao.取引条件マスタRow In loRows
                If loRow.入力状態区分 = 0 OrElse loRow.入力状態区分 = 1 Then
                    ' Update returns the affected row count; 0 means no stored row has this key,
                    ' so the row is inserted instead. The five editable columns are passed as raw
                    ' column values, which lets DBNull through where the typed getters would
                    ' throw; Update and Insert take them in different positions relative to the
                    ' key.
                    If loTa.Update(loRow(moModel.TorihikiList.取引条件名称Column), loRow(moModel.TorihikiList.仕入区分Column), loRow(moModel.TorihikiList.原価算出区分Column), loRow(moModel.TorihikiList.原価入力区分Column), loRow(moModel.TorihikiList.原価率Column), moModel.DeptGLN, moModel.TenpoGLN, moModel.HinbetsuNo, loRow.取引条件) = 0 Then
                        loTa.Insert(moModel.DeptGLN, moModel.TenpoGLN, moModel.HinbetsuNo, loRow.取引条件, loRow(moModel.TorihikiList.取引条件名称Column), loRow(moModel.TorihikiList.仕入区分Column), loRow(moModel.TorihikiList.原価算出区分Column), loRow(moModel.TorihikiList.原価入力区分Column), loRow(moModel.TorihikiList.原価率Column))
                    End If
                End If
            Next

            loTran.Commit()
        Catch
            If loTran IsNot Nothing Then
                ' Rollback is attempted only when BeginTransaction succeeded; the exception is
                ' rethrown to the form, which shows it.
                loTran.Rollback()
            End If
            Throw
        Finally
            ' The transaction is detached and the connection closed whether the save committed or
            ' failed.
            loTa.Transaction = Nothing
            loTa.Connection.Close()
        End Try

        '読み直し
        Dim loSearch As New clsSearchBus(moModel)
        ' The reload replaces TorihikiList with a fresh table in which every row is -1, clearing
        ' all pending states; an exception above skips it.
        loSearch.CsActionBus()
    End Sub

End Class
