Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.DataAccess.Dao.ｍ販売場所

''' <summary>
''' 販売場所登録 検索
''' </summary>
''' <remarks>選択した小売の販売場所を読み、全行を読み込んだまま（-1）にする</remarks>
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
        Dim loTa As New Dao.販売場所マスタTableAdapter
        ' GetData returns a new table for the company GLN held in the model.
        Dim loTable As dsDao.販売場所マスタDataTable = loTa.GetData(moModel.DeptGLN)

        For Each loRow As dsDao.販売場所マスタRow In loTable
            ' The value -1 marks each loaded row as read and unchanged. The check and update
            ' classes exclude rows in this state.
            loRow.入力状態区分 = -1
        Next
        ' AcceptChanges makes RowState Unchanged, so stamping -1 is not itself seen as an edit.
        loTable.AcceptChanges()

        moModel.NouhinbasyoList = loTable
    End Sub

End Class
