Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 小売別商品修正 登録商品検索
''' </summary>
''' <remarks>検索条件で単品・型番を読み、小売の型番オプション（商品マスタ_カタログ_企業別）を読む</remarks>
Public Class clsSearchCatalogBus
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
        ' The selection flag is reset on every row read, because a catalogue row is marked only
        ' when its type number is chosen on screen.
        Dim loCatalog As dsSyohinMstDao.単品_型番DataTable = Nothing
        Dim loCatalogTa As New dsSyohinMstDaoTableAdapters.単品_型番TableAdapter
        Dim loKigyo As New dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable
        Dim loKigyoTa As New dsSyohinMstDaoTableAdapters.商品マスタ_カタログ_企業別TableAdapter

        loCatalogTa.Fill(loCatalog, moModel.GroupCd, moModel.FKatabanCd, moModel.TKatabanCd, moModel.Mbrand, _
                         moModel.ColorCd, moModel.SizeCd, moModel.SaibunruiCd, String.Empty)
        '選択は型番を選んだときに付ける
        For Each loRow As dsSyohinMstDao.単品_型番Row In loCatalog
            loRow.選択 = False
        Next
        ' Accepting changes returns every row to Unchanged, so the reset selection flags are not
        ' treated as user edits.
        loCatalog.AcceptChanges()

        ' Type options are read only for the department company GLN held in the model.
        loKigyoTa.FillByDept(loKigyo, moModel.DepartCd)

        ' The model's tables are replaced only after both reads succeed, so a failed read leaves
        ' the previous results in place.
        moModel.Catalog = loCatalog
        moModel.CatalogKigyo = loKigyo
    End Sub

End Class
