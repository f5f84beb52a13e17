Imports Xunit
Imports M10100 = OBDATEC.GV.M10100
Imports M10110 = OBDATEC.GV.M10110
Imports M10120 = OBDATEC.GV.M10120

''' <summary>
''' 商品登録 (M10100) on a fresh database: the check bus (JAN code with its check digit, duplicate JAN in the
''' rows and in the database, style already registered), then a product registered, listed (M10110),
''' edited (M10120) and deleted, each read back; a product entered on the form with 有効日, シーズン and its options,
''' and one refused for a half-width レシート商品名 (全角 as in M10120).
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
            oRow.レシート商品名 = "シャツ"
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
        Dim oBadDate As M10100.clsMainModel = NewModel("K1", "00001")
        oBadDate.TYSyuryobi = "2026/13/01"
        Assert.StartsWith("rE1006", Check(oBadDate))

        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ) VALUES (?, ?)", "K9", "4912345000026")
        Assert.StartsWith("rE1046", Check(NewModel("K1", "00002")))
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番) VALUES (?)", "K1")
        Assert.StartsWith("rE1046", Check(NewModel("K1", "00003")))
    End Sub

    ''' <summary>M10120's option dialogs as M10100 opens them: 素材1 and 原産国, or 単品名称 and 属性００, entered and confirmed.</summary>
    Private Shared Sub EnterOptions(ByVal sender As Object, ByVal e As EventArgs)
        For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim oValues As String(,) = Nothing
            If Not oForm.Modal Then Continue For
            If TypeOf oForm Is M10120.frmKataOp Then oValues = {{"Txt_Sozai1", "0123456789"}, {"Txt_Gensankoku", "JP"}}
            If TypeOf oForm Is M10120.frmJANOp Then oValues = {{"Txt_SyohinTanpinN", "赤シャツ"}, {"Txt_SyohinTanpin00", "A0001"}}
            If oValues Is Nothing Then Continue For
            For i As Integer = 0 To oValues.GetLength(0) - 1
                oForm.Controls.Find(oValues(i, 0), True)(0).Text = oValues(i, 1)
            Next
            DirectCast(oForm.Controls.Find("Btn_Decision", True)(0), Button).PerformClick()
        Next
    End Sub

    ''' <summary>A fresh database with the masters the form lists, and M10100 shown with style K1 and one JAN row entered.</summary>
    Private Shared Function ShowEnteredForm(ByVal psReceiptName As String) As M10100.frmMain
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("INSERT INTO コードリスト (区分, 番号, コード, 内容) VALUES (0, 6, 'SS', '春夏')")
        TestDb.Execute("INSERT INTO ＪＡＮメーカーコードマスタ (ＪＡＮメーカーコード) VALUES ('4912345')")
        TestDb.Execute("INSERT INTO カラーマスタ (メーカーカラーコード, カラー名称) VALUES ('RED', '赤')")
        TestDb.Execute("INSERT INTO サイズマスタ (細分類コード, メーカーサイズコード, 共通サイズコード, サイズ名称) VALUES ('01', 'M', '0100001', 'エム')")
        Dim oForm As New M10100.frmMain
        oForm.Show()
        For Each oInput As String() In {({"Txt_Group", "000001"}), ({"Txt_KatabanCd", "K1"}), ({"Txt_SyohinN", "シャツ"}), ({"Txt_Baika", "1000"}), ({"Txt_Yukobi", "2026/04/01"})}
            oForm.Controls.Find(oInput(0), True)(0).Text = oInput(1)
        Next
        DirectCast(oForm.Controls.Find("Cmb_ZeiKbn", True)(0), ComboBox).SelectedValue = "1"
        DirectCast(oForm.Controls.Find("Cmb_SeasonCd", True)(0), ComboBox).SelectedValue = "SS"
        DirectCast(oForm.Controls.Find("Cmb_JanMakerCd", True)(0), ComboBox).SelectedIndex = 0
        Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_JanInput", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
        ' The JAN row entered in the grid's new row, which is still being added when its JANオプション is pressed.
        oGrid.Focus()
        oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_ItemCd")
        For Each oCell As Object() In {({"Mrt_ItemCd", "00001"}), ({"Mrt_ReceiptName", psReceiptName}), ({"Mrc_MColor", "RED"}), ({"Mrc_MSize", "01M"}), ({"Mrt_JANPrice", 1000})}
            oGrid.Rows(0).Cells(CStr(oCell(0))).Value = oCell(1)
        Next
        Return oForm
    End Function

    <Fact>
    Public Sub FormRegistersTheDatesSeasonAndOptions()
        Using oForm As M10100.frmMain = ShowEnteredForm("シャツ")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_JanInput", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)

            ' 型番オプション, then the JAN row's JANオプション button (Mono's grid raises the click in OnCellContentClick).
            AddHandler Application.Idle, AddressOf EnterOptions
            Try
                DirectCast(oForm.Controls.Find("Btn_KatabanOp", True)(0), Button).PerformClick()
                Dim oInner As DataGridView = oGrid.Controls.OfType(Of DataGridView)().First()
                GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oInner, {New DataGridViewCellEventArgs(oInner.Columns("Btn_JANOp").Index, 0)})
            Finally
                RemoveHandler Application.Idle, AddressOf EnterOptions
            End Try
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text, DialogResult.OK, DialogResult.OK)
                Dim oDecision As Button = DirectCast(oForm.Controls.Find("Btn_Decision", True)(0), Button)
                oDecision.Focus() ' as clicked: the grid left adds its new row
                oDecision.PerformClick()
                Assert.Equal({"rQ1001：確定処理を実行します。よろしいですか？", "rI1005：確定処理が終了しました。"}, oAnswerer.Texts.ToArray())
            End Using
        End Using

        Dim oKata As DataRow = TestDb.Query("SELECT 有効日, シーズンコード, 素材１, 原産国 FROM 商品マスタ_カタログ_型番 WHERE 取引先型番 = 'K1'").Rows(0)
        Assert.Equal(#4/1/2026#, CDate(oKata(0)))
        Assert.Equal({"SS", "0123456789", "JP"}, {oKata(1), oKata(2), oKata(3)})
        Dim oJan As DataRow = TestDb.Query("SELECT 商品単品名称, 商品属性_単品_００ FROM 商品マスタ_カタログ_単品 WHERE 商品コード_ＧＴＩＮ = '4912345000019'").Rows(0)
        Assert.Equal({"赤シャツ", "A0001"}, {oJan(0), oJan(1)})
        ' As M10120 loads them.
        Dim oSearch As New M10120.clsSearchBus(New M10120.clsMainModel With {.Kataban = "K1"})
        oSearch.CsActionBus()
        Assert.Equal("0123456789", oSearch.Model.KataTbl.Rows(0)("素材１"))
        Assert.Equal("赤シャツ", oSearch.Model.JANList(0).商品単品名称)
    End Sub

    ''' <summary>A half-width レシート商品名, which M10120 refuses (全角), is refused on 登録 with rE1027 and nothing is saved.</summary>
    <Fact>
    Public Sub FormRefusesAHalfWidthReceiptName()
        Using oForm As M10100.frmMain = ShowEnteredForm("RedM")
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text, DialogResult.OK, DialogResult.OK)
                Dim oDecision As Button = DirectCast(oForm.Controls.Find("Btn_Decision", True)(0), Button)
                oDecision.Focus()
                oDecision.PerformClick()
                Assert.StartsWith("rE1027", oAnswerer.Texts.Single())
            End Using
        End Using
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_カタログ_型番").Rows.Count)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_カタログ_単品").Rows.Count)
    End Sub

    ''' <summary>A text typed into the JAN row's サイズ cell that is not in its list leaves no value outside the list: 登録 saves the size picked from the list.</summary>
    <Fact>
    Public Sub SizeCellTakesNoTextOutsideItsList()
        Using oForm As M10100.frmMain = ShowEnteredForm("シャツ")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_JanInput", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrc_MSize")
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "M"
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text, DialogResult.OK, DialogResult.OK)
                Dim oDecision As Button = DirectCast(oForm.Controls.Find("Btn_Decision", True)(0), Button)
                oDecision.Focus()
                oDecision.PerformClick()
                Assert.Equal({"rQ1001：確定処理を実行します。よろしいですか？", "rI1005：確定処理が終了しました。"}, oAnswerer.Texts.ToArray())
            End Using
        End Using
        Dim oJan As DataRow = TestDb.Query("SELECT メーカーサイズコード, 共通サイズコード FROM 商品マスタ_カタログ_単品 WHERE 商品コード_ＧＴＩＮ = '4912345000019'").Rows(0)
        Assert.Equal({"M", "0100001"}, {oJan(0), oJan(1)})
    End Sub

    ''' <summary>
    ''' 型番オプション (CenterParent, shown by M10100 with ShowDialog() and no owner) opens centred over M10100 each
    ''' time and closes with 閉じる, though no window manager tells Mono which window is active.
    ''' </summary>
    <Fact>
    Public Sub OptionDialogOpensCentredOverTheScreenEachTime()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        Dim oCentres As New List(Of Point)
        Dim oClose As EventHandler = Sub()
                                         For Each oDialog As M10120.frmKataOp In Application.OpenForms.OfType(Of M10120.frmKataOp)().ToList()
                                             oCentres.Add(New Point(oDialog.Left + oDialog.Width \ 2, oDialog.Top + oDialog.Height \ 2))
                                             DirectCast(oDialog.Controls.Find("Btn_Close", True)(0), Button).PerformClick()
                                         Next
                                     End Sub
        Using oForm As New M10100.frmMain
            oForm.Show()
            AddHandler Application.Idle, oClose
            Try
                For i As Integer = 1 To 2
                    DirectCast(oForm.Controls.Find("Btn_KatabanOp", True)(0), Button).PerformClick()
                Next
            Finally
                RemoveHandler Application.Idle, oClose
            End Try
            Dim oCentre As New Point(oForm.Left + oForm.Width \ 2, oForm.Top + oForm.Height \ 2)
            Assert.Equal({oCentre, oCentre}, oCentres.ToArray())
        End Using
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
