Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.DataAccess.Dao.ｍ販売場所

''' <summary>
''' 販売場所登録 確定
''' </summary>
''' <remarks>削除行（2）を消し、変更行（0）・新規行（1）を書いて（1トランザクション）、一覧を読み直す</remarks>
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
        ' Only the rows to be written are copied into this table; the screen list is left as it
        ' is.
        Dim loTarget As New dsDao.販売場所マスタDataTable

        '書き込む行（読み込んだままの行は除く）
        For Each loRow As dsDao.販売場所マスタRow In moModel.NouhinbasyoList
            ' Deleted rows and unchanged rows (-1) are left out. Rows marked 2 are kept, so
            ' DelUpsert receives them together with new and changed rows.
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.入力状態区分 <> -1 Then
                loTarget.ImportRow(loRow)
            End If
        Next

        Dim loTa As New Dao.販売場所マスタTableAdapter
        ' The selected rows go to DelUpsert with the company GLN.
        loTa.DelUpsert(moModel.DeptGLN, loTarget)

        '読み直し
        Dim loSearch As New clsSearchBus(moModel)
        ' Reloading replaces NouhinbasyoList, so all input states and selections return to their
        ' loaded values after the update.
        loSearch.CsActionBus()
    End Sub

End Class
