Imports Xunit
Imports C10100 = OBDATEC.GV.C10100

''' <summary>
''' 商品選択 (C10100): the search bus's filters (型番 prefix, JAN range, colour, size, store and 品別,
''' 仕入区分, 税区分 and 税率, 有効日) on a fresh database; the check bus's rules; selections kept across
''' searches.
''' </summary>
<Collection("WinForms")>
Public Class C10100Test

    ''' <summary>
    ''' The retailer GLN written into every profile row and into every model.
    ''' </summary>
    Private Const DEPT As String = "4900000000001"
    ''' <summary>
    ''' The store used by the search model. KT400 is seeded under a different store so that the
    ''' store filter can be seen.
    ''' </summary>
    Private Const TENPO As String = "4900000000101"

    ''' <summary>One product: 型番, JAN, colour, 共通サイズ, size, store, 仕入区分, 税率, 有効日.</summary>
    Private Shared Sub Product(ByVal psKata As String, ByVal psJan As String, ByVal psColor As String, ByVal psCommonSize As String, ByVal psSize As String,
                               ByVal psTenpo As String, ByVal psSirKbn As String, ByVal pdZei As Decimal, ByVal pdtYuko As Date)
        ' Each call adds one profile row with 品別 '11', fixed costs 100/110 and the given store,
        ' 仕入区分 and 有効日.
        TestDb.Execute("INSERT INTO 商品マスタ_プロファイル (取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日, 百貨店商品コード, 取引条件コード, 仕入区分, 店別原単価税抜, 店別原単価税込) VALUES (?, ?, ?, ?, '11', ?, 'H1', 'J1', ?, 100, 110)",
                       psKata, psJan, DEPT, psTenpo, pdtYuko, psSirKbn)
        ' Catalog rows are written only once per JAN, and the 型番 row only once per 型番, so a
        ' repeated 型番 keeps the tax rate of its first call.
        If TestDb.Query("SELECT 取引先型番 FROM 商品マスタ_カタログ_単品 WHERE 商品コード_ＧＴＩＮ = ?", psJan).Rows.Count = 0 Then
            TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ, レシート商品名, メーカーカラーコード, 共通サイズコード, メーカーサイズコード, 小売指示売単価税抜, 小売指示売単価税込) VALUES (?, ?, ?, ?, ?, ?, 300, 330)",
                           psKata, psJan, "品" & psJan, psColor, psCommonSize, psSize)
        End If
        If TestDb.Query("SELECT 取引先型番 FROM 商品マスタ_カタログ_型番 WHERE 取引先型番 = ?", psKata).Rows.Count = 0 Then
            TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, 税区分, 税率, 発注単位入数, 発注単位数) VALUES (?, '1', ?, 1, 1)", psKata, pdZei)
        End If
    End Sub

    Private Shared Function Search(ByVal poSet As Action(Of C10100.clsMainModel)) As String()
        ' The base conditions are store TENPO, 品別 '11', 仕入区分 '14' and tax '1'/10. Each caller
        ' changes only the fields it tests.
        Dim oModel As New C10100.clsMainModel With {.DeptGln = DEPT, .TenpoGln = TENPO, .Hinbetsu = "11", .SirKbn = "14", .ZekKbn = "1", .Zeiritu = "10"}
        poSet(oModel)
        Dim oBus As New C10100.clsSearchBus(oModel)
        oBus.CsActionBus()
        ' The JANs are sorted so that the assertions do not depend on the order the search returns
        ' them in.
        Return oBus.Model.ViewTbl.Select(Function(r) r.商品コード_ＧＴＩＮ).OrderBy(Function(s) s).ToArray()
    End Function

    <Fact>
    Public Sub SearchFiltersByKatabanJanColourSizeStoreAndTax()
        TestDb.Fresh()
        ' Ten days ago, so every product except KT600 is already in effect.
        Dim dtOld As Date = Date.Today.AddDays(-10)
        Product("KT100", "4900000000011", "RED", "0101", "S", TENPO, "14", 10D, dtOld)
        Product("KT100", "4900000000012", "BLU", "0102", "M", TENPO, "14", 10D, dtOld)
        Product("KT200", "4900000000021", "RED", "0201", "L", TENPO, "14", 10D, dtOld)
        ' Each of the next four products differs from the base conditions in exactly one way: tax
        ' rate 8, another store, 仕入区分 '10', and an 有効日 in the future.
        Product("ZZ300", "4900000000031", "RED", "0101", "S", TENPO, "14", 8D, dtOld)
        Product("KT400", "4900000000041", "RED", "0101", "S", "4900000000999", "14", 10D, dtOld)
        Product("KT500", "4900000000051", "RED", "0101", "S", TENPO, "10", 10D, dtOld)
        Product("KT600", "4900000000061", "RED", "0101", "S", TENPO, "14", 10D, Date.Today.AddDays(5))

        ' Store, 品別, 仕入区分, 税率 and 有効日 always apply: other store, 仕入区分 10, 税率 8 and a future 有効日 drop out.
        Assert.Equal({"4900000000011", "4900000000012", "4900000000021"}, Search(Sub(m) m.Kataban = ""))
        ' 'KT1' is a prefix of KT100, which matches both of its JANs but not KT200.
        Assert.Equal({"4900000000011", "4900000000012"}, Search(Sub(m) m.Kataban = "KT1"))
        ' Both ends of the range are included: 012 and 021 are found, and 011, below the start, is
        ' not.
        Assert.Equal({"4900000000012", "4900000000021"}, Search(Sub(m)
                                                                    m.JanFrom = "4900000000012"
                                                                    m.JanTo = "4900000000021"
                                                                End Sub))
        ' A start JAN alone finds that JAN.
        Assert.Equal({"4900000000021"}, Search(Sub(m) m.JanFrom = "4900000000021"))
        ' Size: 共通サイズ prefix, with the maker size; colour needs a size too.
        Assert.Equal({"4900000000011"}, Search(Sub(m)
                                                  ' '01' is the start of 共通サイズ 0101 and 0102. Size 'S'
                                                  ' then narrows the result to 011, and colour RED
                                                  ' keeps it.
                                                  m.Saibunrui = "01"
                                                  m.Size = "S"
                                                  m.Color = "RED"
                                              End Sub))
        ' Without a maker size, every 共通サイズ starting with '01' matches, which gives 011 and 012.
        Assert.Equal({"4900000000011", "4900000000012"}, Search(Sub(m) m.Saibunrui = "01"))
        Assert.Equal({"4900000000011", "4900000000012", "4900000000021"}, Search(Sub(m) m.Color = "BLU"))
    End Sub

    <Fact>
    Public Sub SelectionsCarryOverSearchesAndTheChecksGuardSearchAndDecide()
        TestDb.Fresh()
        Product("KT100", "4900000000011", "RED", "0101", "S", TENPO, "14", 10D, Date.Today)
        Product("KT200", "4900000000021", "RED", "0201", "L", TENPO, "14", 10D, Date.Today)

        Dim oModel As New C10100.clsMainModel With {.DeptGln = DEPT, .TenpoGln = TENPO, .Hinbetsu = "11", .SirKbn = "14", .ZekKbn = "1", .Zeiritu = "10"}
        ' Mode 2 checks the decision. Run before any search, when nothing is ticked, it fails with
        ' rE1045.
        Dim oCheck As New C10100.clsCheckBus(oModel, 2)
        oCheck.CsActionBus()
        Assert.StartsWith("rE1045", oModel.ModelMsg)

        oModel.Kataban = "KT1"
        ' Each search is a new bus on the same model, so ticks made in earlier results stay in the
        ' model.
        Call New C10100.clsSearchBus(oModel).CsActionBus()
        oModel.ViewTbl(0).選択 = True
        oModel.Kataban = "KT2"
        Call New C10100.clsSearchBus(oModel).CsActionBus()
        oModel.ViewTbl(0).選択 = True
        ' The same product chosen again is kept once.
        Call New C10100.clsSearchBus(oModel).CsActionBus()
        oModel.ViewTbl(0).選択 = True
        oCheck.CsActionBus()
        Assert.Equal("", oModel.ModelMsg)
        Call New C10100.clsUpdateBus(oModel).CsActionBus()
        ' The update bus leaves one row per chosen product, ending with 011 and 021.
        Assert.Equal({"4900000000011", "4900000000021"}, oModel.SelectedTbl.Select(Function(r) r.商品コード_ＧＴＩＮ).ToArray())

        ' Search check: JAN range of unequal length, then start after end.
        oModel.JanFrom = "49000000000"
        oModel.JanTo = "4900000000021"
        Call New C10100.clsCheckBus(oModel, 1).CsActionBus()
        Assert.StartsWith("rE1509", oModel.ModelMsg)
        ' The lengths now match but 099 is greater than 021, which gives rE1056.
        oModel.JanFrom = "4900000000099"
        Call New C10100.clsCheckBus(oModel, 1).CsActionBus()
        Assert.StartsWith("rE1056", oModel.ModelMsg)
    End Sub

End Class
