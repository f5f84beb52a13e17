Option Explicit On

Imports OBDATEC.FW.DBUtil
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV.M10110.dsSyohinMstDaoTableAdapters

''' <summary>
''' クラス名:clsDeleteBus
''' 説明    ：選択した型番を、1トランザクションで単品・企業別・小売別商品マスタ（プロファイル）とともに削除する
''' </summary>
Public Class clsDeleteBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim oTa As New 商品マスタ_カタログ_型番_削除TableAdapter
        Dim oTbl As New dsSyohinMstDao.商品マスタ_カタログ_型番_削除DataTable
        Dim oUpdater As New clsMultiTblUpdater

        '選択した型番
        oTa.ClearBeforeFill = False
        ' ClearBeforeFill is off, so each Fill below appends rows. The table accumulates the rows
        ' of every checked model number.
        For Each oRow As dsSyohinMstDao.商品マスタ_カタログ_型番_表示Row In moModel.KatabanList
            ' Fields of deleted rows cannot be read, so those rows are skipped.
            If oRow.RowState = DataRowState.Deleted Then Continue For
            ' A NULL 選択 counts as not selected.
            If Not oRow.Is選択Null AndAlso oRow.選択 Then
                oTa.Fill(oTbl, oRow.取引先型番)
            End If
        Next

        ' The four delete SQL builders are queued from the dependent tables (profile, per-company,
        ' single item) to the model-number table itself. All of them work from the rows collected
        ' above.
        oTa.SetUpdateTarget(oTbl)
        oUpdater.CsAddDeleteList(oTa, AddressOf oTa.GetDeleteProfileSQL)
        oUpdater.CsAddDeleteList(oTa, AddressOf oTa.GetDeleteKigyoSQL)
        oUpdater.CsAddDeleteList(oTa, AddressOf oTa.GetDeleteTanpinSQL)
        oUpdater.CsAddDeleteList(oTa, AddressOf oTa.GetDeleteKatabanSQL)
        oUpdater.CsExecuteUpdate()
    End Sub

End Class
