Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 小売別商品登録 登録商品検索
''' </summary>
''' <remarks>グループ・型番範囲・メーカーブランド・カラー・サイズ・売価で単品・型番を読み、選択なしにする</remarks>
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
        Dim loCatalog As dsSyohinMstDao.単品_型番DataTable = Nothing
        Dim loTa As New dsSyohinMstDaoTableAdapters.単品_型番TableAdapter

        ' All eight screen criteria are passed to the one Fill call.
        loTa.Fill(loCatalog, moModel.GroupCd, moModel.FKatabanCd, moModel.TKatabanCd, moModel.Mbrand, moModel.ColorCd, moModel.SizeCd, moModel.Baika, moModel.SaibunruiCd)
        For Each loRow As dsSyohinMstDao.単品_型番Row In loCatalog
            ' Every result row starts unselected.
            loRow.選択 = False
        Next
        ' AcceptChanges makes the selection edits the baseline, so rows reach the screen as
        ' Unchanged.
        loCatalog.AcceptChanges()

        ' The result replaces any previous catalog; frmMain binds it to Tbl_Catalog.
        moModel.Catalog = loCatalog
    End Sub

End Class
