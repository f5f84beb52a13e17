Imports Xunit
Imports M20100 = OBDATEC.GV.M20100
Imports M20110 = OBDATEC.GV.M20110

''' <summary>
''' 小売別商品 (M20100 登録, M20110 修正) on a fresh database: profiles registered for chosen stores, a second
''' registration of the same keys reported by row, the profiles listed for the chosen style (only the stores
''' ticked in C10110's list), edited, moved to another 有効日, deleted, and a move onto an existing key reported.
''' </summary>
<Collection("WinForms")>
Public Class ProfileBusTest

    Friend Const DEPT As String = "4900000000001"
    Friend Const TEN1 As String = "4900000000101"
    Friend Const TEN2 As String = "4900000000102"
    Friend Const KATA As String = "K-100"
    Private Const JAN As String = "4912345678904"

    Friend Shared Sub PsSeed()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗名) VALUES (?, ?, '101', '本店'), (?, ?, '102', '支店')", DEPT, TEN1, DEPT, TEN2)
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, ?, '11', '婦人服'), (?, ?, '11', '婦人服')", DEPT, TEN1, DEPT, TEN2)
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, グループ, 税区分, メーカーブランド) VALUES (?, '000001', '1', 'BR')", KATA)
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ, 小売指示売単価税抜) VALUES (?, ?, 1000)", KATA, JAN)
    End Sub

    ''' <summary>049: the chosen style × one row per store, as the form hands them to the update bus</summary>
    Friend Shared Function PfRegister() As M20100.clsUpdateProfileBus
        Dim oModel As New M20100.clsMainModel With {.DepartCd = DEPT, .HinN = "品別番号", .GroupCd = "000001"}
        Dim oSearch As New M20100.clsSearchBus(oModel)
        oSearch.CsActionBus()
        oModel.Catalog(0).選択 = True
        oModel.Profile = New M20100.dsSyohinMstDao.プロファイル情報DataTable
        For Each oTen In {New String() {TEN1, "101"}, New String() {TEN2, "102"}}
            Dim oRow = oModel.Profile.Newプロファイル情報Row()
            oRow.店舗GLN = oTen(0)
            oRow.店舗コード = oTen(1)
            oRow.品別番号 = "11"
            oRow.有効日 = "2026/04/01"
            oRow.百貨店商品コード = "H1"
            oRow.取引条件コード = "T1"
            oRow.仕入区分 = "1"
            oRow.原価算出区分 = "1"
            oRow.原価入力区分 = "01"
            oRow.原価 = 600
            oModel.Profile.Addプロファイル情報Row(oRow)
        Next
        Dim oBus As New M20100.clsUpdateProfileBus(oModel)
        oBus.CsActionBus()
        Return oBus
    End Function

    <Fact>
    Public Sub RegisteredProfilesAreWrittenOnceAndADuplicateNamesItsRow()
        PsSeed()
        Assert.Equal(String.Empty, PfRegister().ErrKizonData)
        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店店舗ＧＬＮ, 店別原単価税抜, 送信ステータス, 仕入企業事業所ＧＬＮ FROM 商品マスタ_プロファイル WHERE 取引先型番 = ? ORDER BY 百貨店店舗ＧＬＮ", KATA)
        Assert.Equal(2, oRows.Rows.Count)
        Assert.Equal(600D, CDec(oRows.Rows(0)("店別原単価税抜")))
        Assert.Equal(1, CInt(oRows.Rows(1)("送信ステータス")))
        Assert.Equal("4900000009992", oRows.Rows(1)("仕入企業事業所ＧＬＮ"))

        Dim sErr As String = PfRegister().ErrKizonData
        Assert.Contains("【型番】" & KATA, sErr)
        Assert.Contains("【店舗】101", sErr)
        Assert.Equal(2, TestDb.Query("SELECT 取引先型番 FROM 商品マスタ_プロファイル").Rows.Count)
    End Sub

    <Fact>
    Public Sub ProfilesAreListedForTheTickedStoresEditedMovedAndDeleted()
        PsSeed()
        PfRegister()

        Dim oModel As New M20110.clsMainModel With {.DepartCd = DEPT, .GroupCd = "000001"}
        Dim oSearch As New M20110.clsSearchCatalogBus(oModel)
        oSearch.CsActionBus()
        Assert.Equal(1, oModel.Catalog.Count)

        ' Only the store ticked in the C10110 list is shown.
        oModel.TenpoLst = New OBDATEC.GV.C10110.dsDao.店舗選択テーブルDataTable
        oModel.TenpoLst.Add店舗選択テーブルRow(True, TEN2, "102", "支店", 1)
        oModel.TenpoLst.Add店舗選択テーブルRow(False, TEN1, "101", "本店", 1)
        Dim oList As New M20110.clsGetProfileLstBus(oModel, 0)
        oList.CsActionBus()
        Assert.Equal(1, oModel.Profile.Count)
        Assert.Equal("102", oModel.Profile(0).百貨店店舗コード)
        Assert.True(oModel.Catalog(0).選択)

        oModel.TenpoLst = Nothing
        oList.CsActionBus()
        Assert.Equal(2, oModel.Profile.Count)
        Assert.Equal("2026/04/01", oModel.Profile(0).有効日)
        Assert.Equal("婦人服", oModel.Profile(0).品別番号名称)

        ' Store 101 moves to a new 有効日 with a new cost; store 102 is deleted; the style option is written.
        oModel.Profile(0).有効日 = "2026/05/01"
        oModel.Profile(0).原価 = 550
        oModel.Profile(0).入力状態区分 = 0
        oModel.Profile(1).入力状態区分 = 2
        Dim oOption = oModel.CatalogKigyo.New商品マスタ_カタログ_企業別Row()
        oOption.取引先型番 = KATA
        oOption.百貨店企業ＧＬＮ = DEPT
        oOption.バイヤーコード = "77"
        oModel.CatalogKigyo.Add商品マスタ_カタログ_企業別Row(oOption)
        Dim oUpdate As New M20110.clsUpdateProfileBus(oModel)
        oUpdate.CsActionBus()
        Assert.Equal(String.Empty, oUpdate.ErrKizonData)

        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店店舗ＧＬＮ, 有効日, 店別原単価税抜 FROM 商品マスタ_プロファイル")
        Assert.Equal(1, oRows.Rows.Count)
        Assert.Equal(TEN1, oRows.Rows(0)("百貨店店舗ＧＬＮ"))
        Assert.Equal(New Date(2026, 5, 1), CDate(oRows.Rows(0)("有効日")))
        Assert.Equal(550D, CDec(oRows.Rows(0)("店別原単価税抜")))
        Assert.Equal("77", TestDb.Query("SELECT バイヤーコード FROM 商品マスタ_カタログ_企業別 WHERE 取引先型番 = ?", KATA).Rows(0)(0))

        ' A second 有効日 for store 101, then the first moved onto it: the database refuses and the row is named.
        PfRegister()
        oSearch.CsActionBus()
        oModel.TenpoLst = Nothing
        oList = New M20110.clsGetProfileLstBus(oModel, 0)
        oList.CsActionBus()
        Dim oMay = oModel.Profile.First(Function(r) r.百貨店店舗ＧＬＮ = TEN1 AndAlso r.有効日 = "2026/05/01")
        oMay.有効日 = "2026/04/01"
        oMay.原価 = 550
        oMay.入力状態区分 = 0
        oUpdate = New M20110.clsUpdateProfileBus(oModel)
        oUpdate.CsActionBus()
        Assert.Contains("【店舗】101", oUpdate.ErrKizonData)
        Assert.Equal(1, TestDb.Query("SELECT 取引先型番 FROM 商品マスタ_プロファイル WHERE 百貨店店舗ＧＬＮ = ? AND 有効日 = ?", TEN1, New Date(2026, 5, 1)).Rows.Count)
    End Sub

    ''' <summary>A store row whose 原価 is cleared is saved without cost, not with the cost of the row before it.</summary>
    <Fact>
    Public Sub AStoreRowWithoutCostDoesNotTakeTheCostOfTheRowBefore()
        PsSeed()
        PfRegister()
        Dim oModel As New M20110.clsMainModel With {.DepartCd = DEPT, .GroupCd = "000001"}
        Dim oSearch As New M20110.clsSearchCatalogBus(oModel)
        oSearch.CsActionBus()
        Dim oList As New M20110.clsGetProfileLstBus(oModel, 0)
        oList.CsActionBus()
        oModel.Profile(0).原価 = 550
        oModel.Profile(0).入力状態区分 = 0
        oModel.Profile(1).Set原価Null()
        oModel.Profile(1).入力状態区分 = 0
        Dim oUpdate As New M20110.clsUpdateProfileBus(oModel)
        oUpdate.CsActionBus()

        Assert.Equal({550D, 0D}, TestDb.Query("SELECT 店別原単価税抜 FROM 商品マスタ_プロファイル ORDER BY 百貨店店舗ＧＬＮ").Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0))).ToArray())
    End Sub

End Class
