Imports OBDATEC.FW.MVCCommon

''' <summary>
''' カラーマスタ登録（確定）
''' </summary>
''' <remarks>
''' 一つのトランザクションで、削除行（入力状態区分 2）を削除した後、変更行（0）と新規行（1）を
''' 更新し、該当行が無ければ追加する（削除したコードを入力し直した行は追加になる）
''' </remarks>
Public Class clsInputBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()

        Dim loTaColor As New dsDaoTableAdapters.カラーマスタTableAdapter
        Dim loTran As System.Data.OleDb.OleDbTransaction = Nothing
        ' The kept rows are collected once, so the delete pass and the update pass below walk the
        ' same set of rows.
        Dim loRows As New List(Of dsDao.カラーマスタRow)

        If moModel.ColorList Is Nothing Then
            Exit Sub
        End If

        For Each loRow As dsDao.カラーマスタRow In moModel.ColorList
            ' Deleted and detached DataRows are left out because their column values cannot be
            ' read.
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.RowState <> DataRowState.Detached Then
                loRows.Add(loRow)
            End If
        Next

        ' The connection is opened here so that every Delete, Update and Insert runs on it inside
        ' the one transaction. The Finally block detaches the transaction and closes the
        ' connection whatever happens.
        loTaColor.Connection.Open()
        Try
            loTran = loTaColor.Connection.BeginTransaction()
            loTaColor.Transaction = loTran

            '削除
            For Each loRow As dsDao.カラーマスタRow In loRows
                If loRow.入力状態区分 = 2 Then
                    loTaColor.Delete(loRow.メーカーカラーコード)
                End If
            Next

            '更新・追加
            For Each loRow As dsDao.カラーマスタRow In loRows
                If loRow.入力状態区分 = 0 OrElse loRow.入力状態区分 = 1 Then
                    ' Update matches on the maker colour code and returns the number of rows it
                    ' changed. For example, a row with state 1 whose code is not stored yet
                    ' updates 0 rows and is then inserted.
                    If loTaColor.Update(PfGetValue(loRow, moModel.ColorList.標準カラーコードColumn), _
                                        PfGetValue(loRow, moModel.ColorList.カラー名称Column), _
                                        PfGetValue(loRow, moModel.ColorList.カラー名称半角カナColumn), _
                                        loRow.メーカーカラーコード) = 0 Then
                        loTaColor.Insert(loRow.メーカーカラーコード, _
                                         PfGetValue(loRow, moModel.ColorList.標準カラーコードColumn), _
                                         PfGetValue(loRow, moModel.ColorList.カラー名称Column), _
                                         PfGetValue(loRow, moModel.ColorList.カラー名称半角カナColumn))
                    End If
                End If
            Next

            loTran.Commit()
        Catch
            ' loTran is Nothing when BeginTransaction itself failed, so there is nothing to roll
            ' back. Throw then passes the original exception on to the caller.
            If loTran IsNot Nothing Then
                loTran.Rollback()
            End If
            Throw
        Finally
            loTaColor.Transaction = Nothing
            loTaColor.Connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' 列の値を取得する（NULLの場合 Nothing）
    ''' </summary>
    Private Function PfGetValue(ByVal poRow As DataRow, ByVal poCol As DataColumn) As String
        ' A null column is passed on as Nothing rather than as an empty string, so a null stays
        ' distinct from a blank value.
        If poRow.IsNull(poCol) Then
            Return Nothing
        End If
        Return poRow(poCol).ToString()
    End Function

End Class
