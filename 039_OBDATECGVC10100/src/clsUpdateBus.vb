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
        ' The rows ticked in the current list are collected first, so they are part of what is
        ' handed back.
        moModel.CollectSelectedRows()
        ' Without store pairs, the collected table itself is handed back.
        moModel.SelectedTbl = moModel.ItemSelectTbl
        '店舗・品別の組（SQLArg）の場合、選択した商品の店舗ごとの行を渡す
        If moModel.SQLArg IsNot Nothing Then
            ' ClearBeforeFill False makes each Fill append, so the rows of every product
            ' accumulate in one table.
            Dim loAdapter As New dsDaoTableAdapters.商品選択TableAdapter With {.ClearBeforeFill = False}
            moModel.SelectedTbl = New dsDao.商品選択DataTable
            For Each loRow As dsDao.商品選択Row In moModel.ItemSelectTbl
                ' The start and end JAN are the same, so each Fill fetches one product's row for
                ' each store pair.
                loAdapter.Fill(moModel.SelectedTbl, String.Empty, loRow.商品コード_ＧＴＩＮ, loRow.商品コード_ＧＴＩＮ, String.Empty, String.Empty, String.Empty, _
                               Date.Today.ToString("yyyy/MM/dd"), moModel.DeptGln, moModel.SQLArg, moModel.SirKbn, moModel.ZekKbn, moModel.Zeiritu)
            Next
        End If
    End Sub

End Class
