Imports Xunit
Imports M20120 = OBDATEC.GV.M20120

''' <summary>
''' 小売別商品確認 (M20120): the search and code-change check rules, the list of registered profiles by 状況
''' and store, its CSV rows with the retailer's headers, and a code change adding the new-code row once.
''' </summary>
<Collection("WinForms")>
Public Class M20120Test

    ''' <summary>
    ''' Builds a code-change request for store TEN1 that moves 百貨店商品コード H1 to H2 under the same 品別
    ''' 11 and 取引条件 T1, effective 2026/06/01. Each call returns a new model, so a test can change
    ''' one field without affecting the others.
    ''' </summary>
    Private Shared Function PfChange() As M20120.clsChangeCodeModel
        Return New M20120.clsChangeCodeModel With {.CompanyCd = ProfileBusTest.DEPT, .Tenpos = ProfileBusTest.TEN1,
            .BefHinbetsu = "11", .BefHSyohin = "H1", .BefTrjk = "T1", .AfYukobi = "2026/06/01", .AfHinbetsu = "11", .AfHSyohin = "H2", .AfTrjk = "T1"}
    End Function

    <Fact>
    Public Sub ChecksNeedTheRetailerStatusStoreAndOrderedRangesAndANewCode()
        ' 状況 and store are given but no retailer, so the list bus points ModelMsgTarget at the
        ' company combo. This shows the retailer is checked before the other fields.
        Dim oModel As New M20120.clsMainModel With {.Jokyo = "1", .Tenpos = "S"}
        Dim oBus As New M20120.clsGetProfileListBus(oModel)
        oBus.CsActionBus()
        Assert.Equal("Cmb_CompanyCd", oModel.ModelMsgTarget)

        oModel.CompanyCd = "D"
        ' A From 型番 of "B" with no To 型番 sends the focus to Txt_TKatabanCd.
        oModel.FKatabanCd = "B"
        oBus.CsActionBus()
        Assert.Equal("Txt_TKatabanCd", oModel.ModelMsgTarget)
        ' A To of "A" below the From of "B" is a reversed range and answers rE1037.
        oModel.TKatabanCd = "A"
        oBus.CsActionBus()
        Assert.StartsWith("rE1037", oModel.ModelMsg)
        ' The 型番 range is now B..C and in order. The From 有効日 has month 13 and is no date, so the
        ' check names Txt_FYukobi before the two dates are compared.
        oModel.TKatabanCd = "C"
        oModel.FYukobi = "2026/13/01"
        oModel.TYukobi = "2026/12/01"
        oBus.CsActionBus()
        Assert.Equal("Txt_FYukobi", oModel.ModelMsgTarget)

        ' The new code equals the old one (H1 to H1), which answers rE1541.
        Dim oChange As M20120.clsChangeCodeModel = PfChange()
        oChange.AfHSyohin = "H1"
        Dim oCheck As New M20120.clsCheckChangeCdBus(oChange)
        oCheck.CsActionBus()
        Assert.StartsWith("rE1541", oChange.ModelMsg)
        ' The same bus is run again with the codes still equal, yet the invalid date "x" is the
        ' one reported, on Txt_AYukobi.
        oChange.AfYukobi = "x"
        oCheck.CsActionBus()
        Assert.Equal("Txt_AYukobi", oChange.ModelMsgTarget)
        ' A fresh, valid request gives no message. The check bus also parses AfYukobi into
        ' AfYukobiDt.
        oChange = PfChange()
        oCheck = New M20120.clsCheckChangeCdBus(oChange)
        oCheck.CsActionBus()
        Assert.Equal(String.Empty, oChange.ModelMsg)
        Assert.Equal(New Date(2026, 6, 1), oChange.AfYukobiDt)
    End Sub

    <Fact>
    Public Sub RegisteredProfilesAreListedAsCsvAndACodeChangeAddsTheNewRowOnce()
        ProfileBusTest.PsSeed()
        ProfileBusTest.PfRegister()

        ' Lists the profiles of store TEN1 for 状況 "1" that PfRegister has just written.
        Dim oModel As New M20120.clsMainModel With {.CompanyCd = ProfileBusTest.DEPT, .Jokyo = "1", .Tenpos = ProfileBusTest.TEN1}
        Dim oBus As New M20120.clsGetProfileListBus(oModel)
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)
        ' Only TEN1's row comes back, and it carries the 600 cost that PfRegister entered.
        Assert.Equal(1, oModel.ProfileList.Count)
        Assert.Equal("H1", oModel.ProfileList(0).百貨店商品コード)
        Assert.Equal(600D, oModel.ProfileList(0).表示原価)

        ' The CSV bus reads the listed model, and its first row's 型番 column holds the registered
        ' style.
        Dim oCsv As New M20120.clsCSVOutBus(oModel)
        oCsv.CsActionBus()
        Assert.Equal(ProfileBusTest.KATA, oCsv.GetCSVData().Rows(0)("型番"))

        ' The same store listed under 状況 "2" answers rE2016 instead.
        oModel.Jokyo = "2"
        oBus.CsActionBus()
        Assert.StartsWith("rE2016", oModel.ModelMsg)

        Dim oChange As M20120.clsChangeCodeModel = PfChange()
        ' The check bus runs first, as on the form. It is what fills AfYukobiDt, which the update
        ' then uses.
        Call (New M20120.clsCheckChangeCdBus(oChange)).CsActionBus()
        Dim oUpdate As New M20120.clsChangeCdBus(oChange)
        oUpdate.CsActionBus()
        ' The first run adds the H2 row. The second run adds none, so running a change twice does
        ' not duplicate it.
        Assert.Equal(1, oUpdate.ChangedCount)
        oUpdate.CsActionBus()
        Assert.Equal(0, oUpdate.ChangedCount)
        ' Exactly one row exists for TEN1 at 2026/06/01, and it holds the new code.
        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店商品コード, 送信ステータス FROM 商品マスタ_プロファイル WHERE 百貨店店舗ＧＬＮ = ? AND 有効日 = ?", ProfileBusTest.TEN1, New Date(2026, 6, 1))
        Assert.Equal(1, oRows.Rows.Count)
        Assert.Equal("H2", oRows.Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ACodeChangeOnTheFormWritesTheNewTermsOfEachStore()
        ProfileBusTest.PsSeed()
        ProfileBusTest.PfRegister()
        ' Adds the retailer record and one T2 term per store: 101 buys outright with no cost rate,
        ' while 102 is consignment at rate 55.
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名) VALUES (?, '01', '丸越')", ProfileBusTest.DEPT)
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価算出区分, 原価率) VALUES (?, ?, '11', 'T2', '買取', '01', '01', '1', NULL), (?, ?, '11', 'T2', '委託', '02', '02', '2', 55)",
                       ProfileBusTest.DEPT, ProfileBusTest.TEN1, ProfileBusTest.DEPT, ProfileBusTest.TEN2)
        Using oForm As New M20120.frmMain
            oForm.Show()
            ' Choosing the retailer and ticking every store makes the change apply to both stores.
            DirectCast(oForm.Controls.Find("Cmb_CompanyCd", True)(0), ComboBox).SelectedValue = ProfileBusTest.DEPT
            DirectCast(oForm.Controls.Find("Tenpo", True)(0), OBDATEC.UserControll.Uco_TenpoList).SetAllItemChecked(True)
            ' Each entry is a control name and the value to type into it, split at the space.
            For Each oInput In {"Cmb_BHinbetsu 11", "Cmb_BHSyohin H1", "Cmb_BTrjk T1", "Txt_AYukobi 2026/06/01", "Cmb_AHinbetsu 11", "Cmb_AHSyohin H1", "Cmb_ATrjk T2"}
                oForm.Controls.Find(oInput.Split(" "c)(0), True)(0).Text = oInput.Split(" "c)(1)
            Next
            ' Answers OK to each message box the change raises.
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text, DialogResult.OK, DialogResult.OK, DialogResult.OK)
                DirectCast(oForm.Controls.Find("Btn_ChangeCd", True)(0), Button).PerformClick()
                ' The question comes first, then a completion message counting one row per ticked
                ' store (2件).
                Assert.Equal({"rQ1001：確定処理を実行します。よろしいですか？", "rI1005：確定処理が終了しました。（2件）"}, oAnswerer.Texts.Take(2).ToArray())
            End Using
        End Using

        ' 101's T2 buys at the entered cost, 102's T2 is consignment at 55 % of the 1000 price
        Dim oRows As DataTable = TestDb.Query("SELECT 取引条件コード, 仕入区分, 原価率, 店別原単価税抜 FROM 商品マスタ_プロファイル WHERE 有効日 = ? ORDER BY 百貨店店舗ＧＬＮ", New Date(2026, 6, 1))
        ' Rows are ordered by store GLN, so row 0 is store 101 and row 1 is store 102. A NULL 原価率
        ' comes back as DBNull.
        Assert.Equal(2, oRows.Rows.Count)
        Assert.Equal({"T2", "01", DBNull.Value, 600D}, {oRows.Rows(0)(0), oRows.Rows(0)(1), oRows.Rows(0)(2), CDec(oRows.Rows(0)(3))})
        Assert.Equal({"T2", "02", 55D, 550D}, {oRows.Rows(1)(0), oRows.Rows(1)(1), CDec(oRows.Rows(1)(2)), CDec(oRows.Rows(1)(3))})
    End Sub

End Class
