Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 商品選択 選択確定
''' </summary>
''' <remarks>一覧で選択された行をこれまでの選択に加え、呼出元に渡す選択商品とする</remarks>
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
        moModel.CollectSelectedRows()
        moModel.SelectedTbl = moModel.ItemSelectTbl
    End Sub

End Class
