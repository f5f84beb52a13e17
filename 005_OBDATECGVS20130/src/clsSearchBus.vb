Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc

''' <summary>
''' 店出場所登録 検索
''' </summary>
''' <remarks>選択した小売・店舗の店出場所を読み、全行を読み込んだまま（-1）にする</remarks>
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
        Dim loTable As New dsDao.店出場所マスタDataTable
        Dim loTa As New dsDaoTableAdapters.店出場所マスタTableAdapter

        ' The fill is filtered by both the company GLN and the store GLN.
        loTa.FillByDeptTenpo(loTable, moModel.DeptGLN, moModel.TenpoGLN)
        For Each loRow As dsDao.店出場所マスタRow In loTable
            ' Every loaded row is set to 未入力, the state that the check and update classes treat as
            ' unchanged.
            loRow.入力状態区分 = clsMultirowUtil.enumRowStatus.未入力
        Next
        ' AcceptChanges makes the rows report Unchanged, so setting 未入力 is not itself a pending
        ' change.
        loTable.AcceptChanges()

        ' The previous list and its input states are discarded.
        moModel.MisedashiList = loTable
    End Sub

End Class
