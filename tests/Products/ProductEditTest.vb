Imports Xunit
Imports M10110 = OBDATEC.GV.M10110
Imports M10120 = OBDATEC.GV.M10120

''' <summary>
''' 商品一覧 (M10110) and 商品修正 (M10120) on a fresh database: the check bus rules (duplicate JAN, close
''' question), the update bus (JAN price change, JAN deletion, new JAN, tax change) with the 小売別商品マスタ
''' it deletes or marks for resending, the list's delete bus, and the form showing the style's dates and saving a
''' changed 有効日 (the box keeps the keyboard focus when the confirmation is cancelled).
''' </summary>
<Collection("WinForms")>
Public Class ProductEditTest

    ''' <summary>One 型番 K1 (外税, 1000) with JANs J1, J2 (size 01 M) and a profile row for each JAN.</summary>
    Private Shared Sub Seed()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO サイズマスタ (細分類コード, メーカーサイズコード, 共通サイズコード, サイズ名称, サイズ名称半角カナ) VALUES (?, ?, ?, ?, ?)", "01", "M", "0100001", "エム", "ｴﾑ")
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, グループ, 商品名称, 税区分, 税率, メーカー希望小売価格税抜_スタイル, 発注単位入数, 商品カテゴリー) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", "K1", "000001", "シャツ", "1", 10, 1000, 1, "1")
        For Each strJan As String In {"4900000000011", "4900000000028"}
            TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ, レシート商品名, メーカーカラーコード, 共通サイズコード, メーカーサイズコード, 小売指示売単価税抜) VALUES (?, ?, ?, ?, ?, ?, ?)", "K1", strJan, "ｼｬﾂ", "RED", "0100001", "M", 1000)
            TestDb.Execute("INSERT INTO 商品マスタ_プロファイル (取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日, 送信ステータス) VALUES (?, ?, ?, ?, ?, ?, ?)", "K1", strJan, "4900000000001", "4900000000002", "01", #4/1/2024#, 2)
        Next
    End Sub

    ''' <summary>The screen's model of K1 as loaded by the search bus (header fields as the form reads them).</summary>
    Private Shared Function Load() As M10120.clsMainModel
        Dim oBus As New M10120.clsSearchBus(New M10120.clsMainModel With {.Kataban = "K1"})
        oBus.CsActionBus()
        Dim oKata As DataRow = oBus.Model.KataTbl.Rows(0)
        Dim oModel As New M10120.clsMainModel
        oModel.Kataban = "K1"
        oModel.GroupCd = oKata("グループ").ToString
        oModel.SyohinN = oKata("商品名称").ToString
        oModel.ZeiKbn = oKata("税区分").ToString
        oModel.Baika = oKata("メーカー希望小売価格税抜_スタイル").ToString
        oModel.Irisu = oKata("発注単位入数").ToString
        oModel.Yukobi = String.Empty
        oModel.TYKaisibi = String.Empty
        oModel.TYSyuryobi = String.Empty
        oModel.DelYoteibi = String.Empty
        oModel.JANList = oBus.Model.JANList
        Return oModel
    End Function

    Private Shared Function Jan(ByVal poModel As M10120.clsMainModel, ByVal psJan As String) As M10120.dsSyohinMstDao.商品マスタ_カタログ_単品Row
        Return poModel.JANList.Select("商品コード_ＧＴＩＮ = '" & psJan & "'")(0)
    End Function

    <Fact>
    Public Sub SearchLoadsTheJansWithTheirPriceAndSizeCell()
        Seed()
        Dim oModel As M10120.clsMainModel = Load()
        Assert.Equal(2, oModel.JANList.Count)
        Assert.Equal(-1S, Jan(oModel, "4900000000011").入力状態区分)
        Assert.Equal(1000D, Jan(oModel, "4900000000011").JAN売価)
        Assert.Equal("01M", Jan(oModel, "4900000000011").細分類メーカーサイズコード)
    End Sub

    <Fact>
    Public Sub CheckBusFindsADuplicateJanAndAsksBeforeClosingWithChanges()
        Seed()
        Dim oModel As M10120.clsMainModel = Load()
        Dim oBus As New M10120.clsCheckBus(oModel, 2, 0)
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oBus.Model.ModelMsg)
        Call New M10120.clsCheckBus(oModel, 3).CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)

        ' A new row with J1's code (主キー補助 2 keeps the table's own key apart).
        Dim oNew As M10120.dsSyohinMstDao.商品マスタ_カタログ_単品Row = oModel.JANList.New商品マスタ_カタログ_単品Row()
        oNew.ItemArray = Jan(oModel, "4900000000011").ItemArray
        oNew.主キー補助 = 2
        oNew.入力状態区分 = 1
        oModel.JANList.Add商品マスタ_カタログ_単品Row(oNew)
        oBus = New M10120.clsCheckBus(oModel, 2, 0)
        oBus.CsActionBus()
        Assert.StartsWith("rE1046", oBus.Model.ModelMsg)

        ' Marked for deletion, the loaded row no longer counts; the unconfirmed change makes closing ask.
        Jan(oModel, "4900000000011").入力状態区分 = 2
        oBus = New M10120.clsCheckBus(oModel, 2, 0)
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oBus.Model.ModelMsg)
        oBus = New M10120.clsCheckBus(oModel, 3)
        oBus.CsActionBus()
        Assert.StartsWith("rQ1013", oBus.Model.ModelMsg)

        ' Required header field.
        oModel.SyohinN = String.Empty
        oBus = New M10120.clsCheckBus(oModel, 2, 1)
        oBus.CsActionBus()
        Assert.StartsWith("rE1016", oBus.Model.ModelMsg)
    End Sub

    <Fact>
    Public Sub UpdateBusChangesJansAndDeletesOrResendsTheirProfiles()
        Seed()
        Dim oModel As M10120.clsMainModel = Load()
        oModel.SyohinN = "シャツ２"
        With Jan(oModel, "4900000000011")
            .BeginEdit() ' the grid's current row is still being edited when 確定 is pressed
            .JAN売価 = 1200
            .入力状態区分 = 0
            .修正区分 = 1
        End With
        Jan(oModel, "4900000000028").入力状態区分 = 2
        Dim oNew As M10120.dsSyohinMstDao.商品マスタ_カタログ_単品Row = oModel.JANList.New商品マスタ_カタログ_単品Row()
        oNew.ItemArray = Jan(oModel, "4900000000011").ItemArray
        oNew.商品コード_ＧＴＩＮ = "4900000000035"
        oNew.JAN売価 = 900
        oNew.入力状態区分 = 1
        oModel.JANList.Add商品マスタ_カタログ_単品Row(oNew)

        Call New M10120.clsUpdateBus(oModel, 1).CsActionBus()

        Dim oKata As DataTable = TestDb.Query("SELECT 商品名称, 商品カテゴリー, メーカー希望小売価格税抜_スタイル FROM 商品マスタ_カタログ_型番 WHERE 取引先型番 = ?", "K1")
        Assert.Equal("シャツ２", oKata.Rows(0)(0))
        Assert.Equal("1", oKata.Rows(0)(1))
        Dim oJans As DataTable = TestDb.Query("SELECT 商品コード_ＧＴＩＮ, 小売指示売単価税抜 FROM 商品マスタ_カタログ_単品 ORDER BY 商品コード_ＧＴＩＮ")
        Assert.Equal(2, oJans.Rows.Count)
        Assert.Equal(1200D, CDec(oJans.Rows(0)(1)))
        Assert.Equal("4900000000035", oJans.Rows(1)(0))
        Assert.Equal(900D, CDec(oJans.Rows(1)(1)))
        ' J1's price changed and J2 was deleted: both their profiles are gone.
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_プロファイル").Rows.Count)
    End Sub

    <Fact>
    Public Sub TaxChangeMovesPricesAndDeletesTheStylesProfilesWhileOtherEditsResend()
        Seed()
        ' An edit other than the price marks the JAN's profile for resending.
        Dim oModel As M10120.clsMainModel = Load()
        With Jan(oModel, "4900000000011")
            .レシート商品名 = "ｼｬﾂ2"
            .入力状態区分 = 0
            .修正区分 = 0
        End With
        Call New M10120.clsUpdateBus(oModel, 0).CsActionBus()
        Assert.Equal(1, CInt(TestDb.Query("SELECT 送信ステータス FROM 商品マスタ_プロファイル WHERE 商品コード_ＧＴＩＮ = ?", "4900000000011").Rows(0)(0)))
        Assert.Equal(2, CInt(TestDb.Query("SELECT 送信ステータス FROM 商品マスタ_プロファイル WHERE 商品コード_ＧＴＩＮ = ?", "4900000000028").Rows(0)(0)))

        ' 内税: every JAN is rewritten with its price in the tax-included column; all profiles of K1 go.
        oModel = Load()
        oModel.ZeiKbn = "2"
        For Each oRow As M10120.dsSyohinMstDao.商品マスタ_カタログ_単品Row In oModel.JANList
            oRow.入力状態区分 = 0
            oRow.修正区分 = 0
        Next
        Call New M10120.clsUpdateBus(oModel, 2).CsActionBus()
        Dim oJan As DataTable = TestDb.Query("SELECT 小売指示売単価税抜, 小売指示売単価税込 FROM 商品マスタ_カタログ_単品 WHERE 商品コード_ＧＴＩＮ = ?", "4900000000028")
        Assert.True(IsDBNull(oJan.Rows(0)(0)))
        Assert.Equal(1000D, CDec(oJan.Rows(0)(1)))
        Dim oKata As DataTable = TestDb.Query("SELECT 税区分, メーカー希望小売価格税抜_スタイル, メーカー希望小売価格税込_スタイル FROM 商品マスタ_カタログ_型番")
        Assert.Equal("2", oKata.Rows(0)(0))
        Assert.True(IsDBNull(oKata.Rows(0)(1)))
        Assert.Equal(1000D, CDec(oKata.Rows(0)(2)))
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_プロファイル").Rows.Count)
        ' Loaded again, JAN売価 comes from the tax-included price.
        Assert.Equal(1000D, Jan(Load(), "4900000000028").JAN売価)
    End Sub

    <Fact>
    Public Sub FormShowsTheStylesDatesRefocusesAfterACancelAndSavesAChangedYukobi()
        Seed()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("UPDATE 商品マスタ_カタログ_型番 SET 有効日 = ?, 削除予定日 = ?, 展開予定開始日 = ?, 展開予定終了日 = ? WHERE 取引先型番 = ?", #1/1/2027#, #12/31/2027#, #2/1/2027#, #8/31/2027#, "K1")
        Using oForm As New M10120.frmMain("K1")
            oForm.Show()
            Assert.Equal({"2027/01/01", "2027/12/31", "2027/02/01", "2027/08/31"}, {"Txt_Yukobi", "Txt_DelYoteibi", "Txt_TYKaisibi", "Txt_TYSyuryobi"}.Select(Function(s) oForm.Controls.Find(s, True)(0).Text).ToArray())
            Dim oYukobi As Control = oForm.Controls.Find("Txt_Yukobi", True)(0)
            oYukobi.Text = "2027/03/01"
            oYukobi.Focus()
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text, DialogResult.OK, DialogResult.Cancel)
                DirectCast(oForm.Controls.Find("Btn_Decision", True)(0), Button).PerformClick()
                Assert.Equal("rQ1001：確定処理を実行します。よろしいですか？", oAnswerer.Texts.Last())
            End Using
            Assert.True(oYukobi.Focused) ' keys go to Mono's focus window, lost with the message box's OK button
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text, DialogResult.OK, DialogResult.OK, DialogResult.OK)
                DirectCast(oForm.Controls.Find("Btn_Decision", True)(0), Button).PerformClick()
                Assert.Equal(3, oAnswerer.Texts.Count)
                Assert.StartsWith("rQ1014", oAnswerer.Texts(0)) ' K1's JANs have profiles
                Assert.Equal({"rQ1001：確定処理を実行します。よろしいですか？", "rI1005：確定処理が終了しました。"}, oAnswerer.Texts.Skip(1).ToArray())
            End Using
        End Using
        Assert.Equal(#3/1/2027#, CDate(TestDb.Query("SELECT 有効日 FROM 商品マスタ_カタログ_型番 WHERE 取引先型番 = ?", "K1").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ListShowsTheStyleAndDeleteRemovesItWithItsJansAndProfiles()
        Seed()
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, 商品名称, 税区分, メーカー希望小売価格税込_スタイル) VALUES (?, ?, ?, ?)", "K2", "パンツ", "2", 5000)
        Dim oBus As New M10110.clsSearchBus(New M10110.clsMainModel)
        oBus.CsActionBus()
        Dim oList As M10110.dsSyohinMstDao.商品マスタ_カタログ_型番_表示DataTable = oBus.Model.KatabanList
        Assert.Equal({"K1", "K2"}, oList.Select(Function(r) r.取引先型番).ToArray())
        Assert.Equal({1000D, 5000D}, oList.Select(Function(r) r.売価).ToArray())

        oList(0).選択 = True
        Call New M10110.clsDeleteBus(oBus.Model).CsActionBus()
        Assert.Equal(1, TestDb.Query("SELECT * FROM 商品マスタ_カタログ_型番").Rows.Count)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_カタログ_単品").Rows.Count)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_プロファイル").Rows.Count)
    End Sub

    ''' <summary>Two JANs checked for 削除, the later with a profile: cancelling rQ1014 leaves both as loaded.</summary>
    <Fact>
    Public Sub CancelledDeleteLeavesTheCheckedJansAsLoaded()
        Seed()
        TestDb.Execute("DELETE FROM 商品マスタ_プロファイル WHERE 商品コード_ＧＴＩＮ = ?", "4900000000011")
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        Using oForm As New M10120.frmMain("K1")
            oForm.Show()
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_JanDetailInfo", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
            Dim oJans As M10120.dsSyohinMstDao.商品マスタ_カタログ_単品DataTable = oGrid.DataSource
            For Each oRow As M10120.dsSyohinMstDao.商品マスタ_カタログ_単品Row In oJans
                oRow.選択 = True
            Next
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text, DialogResult.Cancel)
                DirectCast(oForm.Controls.Find("Btn_Delete", True)(0), Button).PerformClick()
                Assert.StartsWith("rQ1014", oAnswerer.Texts.Single())
            End Using
            Assert.Equal({-1S, -1S}, oJans.Select(Function(r) r.入力状態区分).ToArray())
        End Using
    End Sub

End Class
