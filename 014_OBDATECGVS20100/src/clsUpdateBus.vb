Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 店舗情報登録 確定
''' </summary>
''' <remarks>
''' 一つのトランザクションで、削除行（入力状態区分 2）を削除した後、変更行（0）と新規行（1）を
''' 更新し、該当行が無ければ追加する（削除した店舗を入力し直した行は追加になる）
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
        Dim loTa As New dsDaoTableAdapters.百貨店情報マスタTableAdapter
        ' Nothing until BeginTransaction succeeds, so the Catch only rolls back a transaction that
        ' exists.
        Dim loTran As System.Data.OleDb.OleDbTransaction = Nothing
        Dim loRows As New List(Of dsDao.百貨店情報マスタRow)

        If moModel.TenpoList Is Nothing Then
            Exit Sub
        End If
        For Each loRow As dsDao.百貨店情報マスタRow In moModel.TenpoList
            ' Reading 入力状態区分 on a Deleted row would throw, so Deleted and Detached rows are left
            ' out before the loops.
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.RowState <> DataRowState.Detached Then
                loRows.Add(loRow)
            End If
        Next

        ' Opened before the Try; if Open throws, neither Rollback nor the Close in Finally runs.
        loTa.Connection.Open()
        Try
            loTran = loTa.Connection.BeginTransaction()
            loTa.Transaction = loTran

            '削除
            For Each loRow As dsDao.百貨店情報マスタRow In loRows
                If loRow.入力状態区分 = E_DC入力状態.削除済み Then
                    ' The key is the model's DeptGLN plus the row's store GLN. Rows at 更新前 reach
                    ' neither loop and are never written.
                    loTa.Delete(moModel.DeptGLN, loRow.百貨店店舗ＧＬＮ)
                End If
            Next

            '更新・追加
            For Each loRow As dsDao.百貨店情報マスタRow In loRows
                If loRow.入力状態区分 = E_DC入力状態.通常 OrElse loRow.入力状態区分 = E_DC入力状態.新規 Then
                    ' Values are read as Object, so a DBNull reaches the adapter as it is instead
                    ' of being turned into a string.
                    Dim loCode As Object = loRow(moModel.TenpoList.百貨店店舗コードColumn)
                    Dim loName As Object = loRow(moModel.TenpoList.百貨店店舗名Column)
                    Dim loSName As Object = loRow(moModel.TenpoList.百貨店店舗略称名Column)
                    Dim loNouhin As Object = loRow(moModel.TenpoList.納品場所ＧＬＮColumn)
                    ' Update returns the affected row count. A count of 0 means no stored record
                    ' has this key, so the row is inserted; a 通常 row whose record is gone is
                    ' re-created the same way.
                    If loTa.Update(loCode, loName, loSName, loNouhin, moModel.DeptGLN, loRow.百貨店店舗ＧＬＮ) = 0 Then
                        loTa.Insert(moModel.DeptGLN, loRow.百貨店店舗ＧＬＮ, loCode, loName, loSName, loNouhin)
                    End If
                End If
            Next

            ' Commit happens only after both loops; a failure anywhere rolls back every delete and
            ' write of this run.
            loTran.Commit()
        Catch
            If loTran IsNot Nothing Then
                loTran.Rollback()
            End If
            ' Rethrows the original exception after the rollback.
            Throw
        Finally
            ' Runs on both paths, detaching the transaction and closing the connection opened
            ' above.
            loTa.Transaction = Nothing
            loTa.Connection.Close()
        End Try
    End Sub

End Class
