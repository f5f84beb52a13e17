Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.MVCCommon.clsBaseModel

''' <summary>
''' 品別番号登録 検索
''' </summary>
''' <remarks>
''' 小売の選択店舗（選択なしは全店舗）ごとの品別番号を読む。品別番号の無い店舗は１行（デフォルト行）になる。
''' 全行を登録済で変更なし（-1）にする
''' </remarks>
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
        Dim loTa As New dsDaoTableAdapters.品別番号マスタ全店TableAdapter
        Dim loTable As dsDao.品別番号マスタ全店DataTable = loTa.CfGetDataByDeptTenpoAll(moModel.DeptGLN, moModel.TenpoGLN)

        For Each loRow As dsDao.品別番号マスタ全店Row In loTable
            ' Every loaded row is marked 新規入力済, and a row with no 品別番号 is flagged as a default
            ' row.
            loRow.入力状態区分 = InputType.新規入力済
            loRow.デフォルト行 = loRow.Is品別番号Null
        Next
        ' AcceptChanges runs after the marking, so these edits do not count as changes. Every row
        ' starts Unchanged.
        loTable.AcceptChanges()

        ' The old list is replaced, so any unsaved edits in it are dropped.
        moModel.HinbetsuList = loTable
    End Sub

End Class
