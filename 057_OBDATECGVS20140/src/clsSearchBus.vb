Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 百貨店商品コード登録 検索
''' </summary>
''' <remarks>選択した小売・店舗・品別番号の百貨店商品コードマスタを読み、全行を読み込んだまま（-1）にする</remarks>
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
        Dim loTable As New dsDao.百貨店商品コードマスタDataTable
        Dim loTa As New dsDaoTableAdapters.百貨店商品コードマスタTableAdapter

        ' A new table is filled with the rows for the selected company, store and number; the form
        ' runs this after the mode-1 check or after a save.
        loTa.FillByDeptTenHin(loTable, moModel.DeptGLN, moModel.TenpoGLN, moModel.HinbetsuNo)
        For Each loRow As dsDao.百貨店商品コードマスタRow In loTable
            ' Every row is marked as loaded (-1); the form locks the code cell of such rows, and
            ' the first edit turns them into 0.
            loRow.入力状態区分 = -1
        Next
        ' Changes are accepted after the state is set, so the rows start as Unchanged rather than
        ' Modified.
        loTable.AcceptChanges()

        ' The list is replaced by a new table object, so the grid shows it only after the form
        ' rebinds through PsViewModel.
        moModel.HSyohinList = loTable
    End Sub

End Class
