Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 店舗情報登録 検索
''' </summary>
''' <remarks>選択した小売の店舗を読み、全行を登録済で変更なし（-1）にする</remarks>
Public Class clsSearchBus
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
        Dim loTable As New dsDao.百貨店情報マスタDataTable
        Dim loTa As New dsDaoTableAdapters.百貨店情報マスタTableAdapter

        loTa.FillByDept(loTable, moModel.DeptGLN)
        For Each loRow As dsDao.百貨店情報マスタRow In loTable
            ' Every loaded row starts as 更新前, which clsUpdateBus never writes and the close check
            ' ignores.
            loRow.入力状態区分 = E_DC入力状態.更新前
        Next
        ' Accepting after setting the state keeps the rows Unchanged rather than Modified.
        loTable.AcceptChanges()

        ' Replaces the whole list, discarding any edits held in the previous table.
        moModel.TenpoList = loTable
    End Sub

End Class
