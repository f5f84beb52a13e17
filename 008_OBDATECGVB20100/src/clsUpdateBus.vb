'******************************************************************************
'*  処理名        : 伝票一覧
'*
'*  ソース名      : clsUpdateBus.vb
'*　説明          : 一覧で削除にした伝票（入力状態区分 2）のヘダーと明細を1トランザクションで削除する
'******************************************************************************
''' <summary>更新ビジネスクラス</summary>
Public Class clsUpdateBus
    Inherits OBDATEC.FW.MVCCommon.clsBaseBus(Of clsMainModel)

    ''' <summary>入力状態区分：削除</summary>
    Private Const C_削除 As Short = 2

    ''' <summary>コンストラクタ</summary>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>削除する伝票の明細とヘダーを削除する</summary>
    Protected Overrides Sub CsSeveralAction()
        Dim udtHeader As New dsDao.実績ヘダーDataTable
        Dim udtMeisai As New dsDao.実績明細DataTable
        For Each udrRow As dsDao.実績ヘダーRow In moModel.DenpyouList
            ' Only rows whose input state is 2 are processed. Deleted rows and rows with a null
            ' state are skipped.
            If udrRow.RowState = DataRowState.Deleted OrElse udrRow.Is入力状態区分Null OrElse udrRow.入力状態区分 <> C_削除 Then Continue For
            ' ImportRow copies the header row, so the screen list itself is not changed.
            udtHeader.ImportRow(udrRow)
            ' For each header marked for deletion, one detail row is built that holds only the key
            ' fields of that slip.
            Dim udrMeisai As dsDao.実績明細Row = udtMeisai.New実績明細Row
            udrMeisai.百貨店企業ＧＬＮ = udrRow.百貨店企業ＧＬＮ
            udrMeisai.仕入企業ＧＬＮ = udrRow.仕入企業ＧＬＮ
            udrMeisai.伝票番号 = udrRow.伝票番号
            ' The detail row is given line number 0 and state 2, the same deletion state as the
            ' header.
            udrMeisai.伝票行番号 = 0
            udrMeisai.入力状態区分 = C_削除
            udtMeisai.Add実績明細Row(udrMeisai)
        Next
        ' With nothing marked for deletion, the method returns without touching the database.
        If udtHeader.Count = 0 Then Exit Sub

        Dim tadMeisai As New dsDaoTableAdapters.実績明細TableAdapter
        Dim tadHeader As New dsDaoTableAdapters.実績ヘダーTableAdapter
        ' Each adapter is given the table holding the rows it should delete.
        tadMeisai.SetUpdateTarget(udtMeisai)
        tadHeader.SetUpdateTarget(udtHeader)

        Dim lclsMultiTblUpdater As New OBDATEC.FW.DBUtil.clsMultiTblUpdater
        ' The detail delete is registered before the header delete.
        lclsMultiTblUpdater.CsAddDeleteList(Of OBDATEC.FW.DBUtil.ILoopControllable)(tadMeisai, New OBDATEC.FW.DBUtil.clsDBUtil.CreateSQLAction(AddressOf tadMeisai.CreateDeleteSQL))
        lclsMultiTblUpdater.CsAddDeleteList(Of OBDATEC.FW.DBUtil.ILoopControllable)(tadHeader, New OBDATEC.FW.DBUtil.clsDBUtil.CreateSQLAction(AddressOf tadHeader.CreateDeleteSQL))
        ' The registered deletes run together in one call.
        lclsMultiTblUpdater.CsExecuteUpdate()
    End Sub

End Class
