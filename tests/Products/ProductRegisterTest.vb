Imports Xunit
Imports M10100 = OBDATEC.GV.M10100
Imports M10110 = OBDATEC.GV.M10110
Imports M10120 = OBDATEC.GV.M10120

''' <summary>
''' 商品登録 (M10100) on a fresh database: the check bus (JAN code with its check digit, duplicate JAN in the
''' rows and in the database, style already registered), then a product registered, listed (M10110),
''' edited (M10120) and deleted, each read back.
''' </summary>
<Collection("WinForms")>
Public Class ProductRegisterTest

    Private Shared Function NewModel(ByVal psKataban As String, ByVal ParamArray psItems() As String) As M10100.clsMainModel
        Dim oModel As New M10100.clsMainModel
        oModel.GroupCd = "000001"
        oModel.KatabanCd = psKataban
        oModel.SyohinN = "シャツ"
        oModel.ZeiKbn = "1"
        oModel.Baika = "1000"
        oModel.Irisu = "1"
        oModel.JanMBrand = "4912345"
        oModel.SyohinList = New M10100.dsSyohinMstDao.JAN情報DataTable
        For Each strItem As String In psItems
            Dim oRow As M10100.dsSyohinMstDao.JAN情報Row = oModel.SyohinList.NewJAN情報Row
            oRow.JANアイテムコード = strItem
            oRow.レシート商品名 = "ｼｬﾂ"
            oRow.メーカーカラーコード = "RED"
            oRow.細分類メーカーサイズコード = "01M"
            oRow.共通サイズコード = "0100001"
            oRow.メーカーサイズコード = "M"
            oRow.JAN売価 = 1000
            oModel.SyohinList.AddJAN情報Row(oRow)
        Next
        Return oModel
    End Function

    Private Shared Function Check(ByVal poModel As M10100.clsMainModel) As String
        Dim oBus As New M10100.clsCheckBus(poModel)
        oBus.CsActionBus()
        Return oBus.Model.ModelMsg
    End Function

    <Fact>
    Public Sub CheckBusMakesTheJanCodeAndRejectsDuplicates()
        TestDb.Fresh()
        Dim oModel As M10100.clsMainModel = NewModel("K1", "00001", "00002")
        Assert.Equal(String.Empty, Check(oModel))
        ' 491234500001 → check digit 9 (odd places ×1, even places ×3: 13 + 3 × 16 = 61).
        Assert.Equal("4912345000019", oModel.SyohinList(0).商品コード_ＧＴＩＮ)
        Assert.Equal("4912345000026", oModel.SyohinList(1).商品コード_ＧＴＩＮ)

        Assert.StartsWith("rE1012", Check(NewModel("K1", "0001")))
        Assert.StartsWith("rE1046", Check(NewModel("K1", "00001", "00001")))
        Dim oNoJan As M10100.clsMainModel = NewModel("K1")
        Assert.StartsWith("rE1016", Check(oNoJan))

        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ) VALUES (?, ?)", "K9", "4912345000026")
        Assert.StartsWith("rE1046", Check(NewModel("K1", "00002")))
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番) VALUES (?)", "K1")
        Assert.StartsWith("rE1046", Check(NewModel("K1", "00003")))
    End Sub

    <Fact>
    Public Sub RegisteredProductIsListedEditedAndDeleted()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO サイズマスタ (細分類コード, メーカーサイズコード, 共通サイズコード, サイズ名称) VALUES (?, ?, ?, ?)", "01", "M", "0100001", "エム")
        Dim oModel As M10100.clsMainModel = NewModel("K1", "00001", "00002")
        Assert.Equal(String.Empty, Check(oModel))
        Call New M10100.clsUpdateBus(oModel).CsActionBus()

        ' Listed by M10110 with its price.
        Dim oList As New M10110.clsSearchBus(New M10110.clsMainModel)
        oList.CsActionBus()
        Assert.Equal(1, oList.Model.KatabanList.Count)
        Assert.Equal("K1", oList.Model.KatabanList(0).取引先型番)
        Assert.Equal(1000D, oList.Model.KatabanList(0).売価)

        ' Opened in M10120: both JANs with their price and size cell; one JAN's price is changed.
        Dim oSearch As New M10120.clsSearchBus(New M10120.clsMainModel With {.Kataban = "K1"})
        oSearch.CsActionBus()
        Assert.Equal(2, oSearch.Model.JANList.Count)
        Dim oJan As M10120.dsSyohinMstDao.商品マスタ_カタログ_単品Row = oSearch.Model.JANList(0)
        Assert.Equal("4912345000019", oJan.商品コード_ＧＴＩＮ)
        Assert.Equal("01M", oJan.細分類メーカーサイズコード)
        oJan.JAN売価 = 1500
        oJan.入力状態区分 = 0
        oJan.修正区分 = 1
        Dim oEdit As New M10120.clsMainModel With {.Kataban = "K1", .ZeiKbn = "1", .JANList = oSearch.Model.JANList}
        Call New M10120.clsUpdateBus(oEdit, 0).CsActionBus()
        Assert.Equal(1500D, CDec(TestDb.Query("SELECT 小売指示売単価税抜 FROM 商品マスタ_カタログ_単品 WHERE 商品コード_ＧＴＩＮ = ?", "4912345000019").Rows(0)(0)))

        ' Deleted from the list with its JANs.
        oList.Model.KatabanList(0).選択 = True
        Call New M10110.clsDeleteBus(oList.Model).CsActionBus()
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_カタログ_型番").Rows.Count)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_カタログ_単品").Rows.Count)
    End Sub

End Class
