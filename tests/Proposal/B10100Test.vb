Imports Xunit
Imports OBDATEC.FW.CommonProc
Imports B10100 = OBDATEC.GV.B10100

''' <summary>
''' 納品提案入力 (B10100): register, update and copy through the buses on a fresh database, read back
''' through the search bus; the check bus's rules.
''' </summary>
<Collection("WinForms")>
Public Class B10100Test

    ''' <summary>
    ''' Retailer and supplier GLNs that every header in these tests is keyed on.
    ''' </summary>
    Private Const DEPT As String = "4900000000001"
    Private Const SHIIRE As String = "4500000000001"

    ''' <summary>
    ''' A fresh database with one supplier office and one retailer that has a 納品提案 start and end
    ''' number.
    ''' </summary>
    Private Shared Sub Seed()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業コード, 仕入企業事業所コード) VALUES (?, '4500000000002', '123456', '77')", SHIIRE)
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業名, 納品提案開始番号, 納品提案終了番号) VALUES (?, '百貨店', '00001', '99999')", DEPT)
    End Sub

    ''' <summary>A header as the screen hands it to the buses, with lines of (code, quantity, cost, price).</summary>
    Private Shared Function NewModel(ByVal piMode As Integer, ByVal ParamArray poLines()() As Object) As B10100.ClsMainModel
        ' Header values shared by every test: store 101, 品別 11, 仕入区分 14, tax class 1 at 10 %, and
        ' status 1.
        Dim oModel As New B10100.ClsMainModel With {
            .InputMode = piMode, .DTKbn = "J", .Status = 1,
            .CompanyGln = DEPT, .ShiireKigyouGln = SHIIRE, .NounyuusakiGln = "4900000000101", .Hinbetsu = "11",
            .ShiireKbn = "14", .ZeikuKbn = "1", .Zeirtisu = "10", .HachuKeitai = "1",
            .HachuKibouDateTxt = "2026/12/01", .NounyuTeianDateTxt = "2026/12/02", .HachuMemo = "memo"}
        ' Lines are numbered from 1 in the order given. 行 and the JAN suffix both come from this
        ' counter, so the first line's JAN ends in "01".
        Dim iRow As Integer = 1
        For Each oLine As Object() In poLines
            ' Each line array is (百貨店商品コード, quantity, unit cost, unit price). Order units and
            ' their contents are fixed at 1.
            Dim oRow As B10100.dsDao.提案入力Row = oModel.TeianList.New提案入力Row()
            oRow.百貨店商品コード = CStr(oLine(0))
            oRow.取引条件コード = "J1"
            oRow.型番 = "KT-" & CStr(oLine(0))
            oRow.ＪＡＮ = "49000000000" & iRow.ToString("00")
            oRow.納品提案数量 = CDec(oLine(1))
            oRow.原単価 = CDec(oLine(2))
            oRow.売単価 = CDec(oLine(3))
            oRow.発注単位数 = 1
            oRow.発注単位入数 = 1
            oRow.行 = iRow
            oModel.TeianList.Add提案入力Row(oRow)
            iRow += 1
        Next
        ' Totals are worked out as the screen shows them. For lines (2, 100) and (3, 50.5), the
        ' cost total is 2×100 + 3×50.5 = 351.5, which the register test reads back from the
        ' header.
        oModel.teianSuryouTotal = oModel.TeianList.Sum(Function(r) r.納品提案数量)
        oModel.TeianGenkaTotal = oModel.TeianList.Sum(Function(r) r.納品提案数量 * r.原単価)
        oModel.TeianBaikaTotal = oModel.TeianList.Sum(Function(r) r.納品提案数量 * r.売単価)
        Return oModel
    End Function

    Private Shared Function Save(ByVal poModel As B10100.ClsMainModel) As B10100.ClsMainModel
        ' Runs the update bus and returns the bus's model, so the caller can read ModelMsg after
        ' the save.
        Dim oBus As New B10100.clsUpdateBus(poModel)
        oBus.CsActionBus()
        Return oBus.Model
    End Function

    Private Shared Function Load(ByVal psNo As String, ByVal piMode As Integer) As B10100.ClsMainModel
        ' Only the keys, the tax class and the mode are set. The search bus fills in everything
        ' else from the database.
        Dim oModel As New B10100.ClsMainModel With {.CompanyGln = DEPT, .ShiireKigyouGln = SHIIRE, .NouhinTeianNo = psNo, .ZeikuKbn = "1", .InputMode = piMode}
        Dim oBus As New B10100.clsSearchBus(oModel, B10100.clsSearchBus.menSearchType.Update)
        oBus.CsActionBus()
        Return oBus.Model
    End Function

    Private Shared Function Lines(ByVal psNo As String) As DataTable
        ' Reads a slip's stored lines in line-number order, so position-based asserts match 伝票行番号.
        Return TestDb.Query("SELECT 伝票行番号, 百貨店商品コード, 納品提案数量, 原単価税抜 FROM 実績明細 WHERE 伝票番号 = ? ORDER BY 伝票行番号", psNo)
    End Function

    <Fact>
    Public Sub RegisterThenUpdateThenCopyWriteHeaderAndLines()
        Seed()

        ' Register: a new number is issued and header and lines are written.
        Dim oModel As B10100.ClsMainModel = NewModel(B10100.emSysInputMode.Regist, {"A1", 2D, 100D, 250D}, {"A2", 3D, 50.5D, 120D})
        ' The number is taken before saving, and the register path writes the header under this
        ' number.
        oModel.NouhinTeianNo = clsCommonUtil.Cf_納品提案番号取得(DEPT)
        Assert.Equal("", Save(oModel).ModelMsg)
        Dim sNo As String = oModel.NouhinTeianNo
        Dim oHead As DataTable = TestDb.Query("SELECT 納品提案番号, 納品提案原価金額合計, 納品提案原価消費税金額合計, 税率, 発注希望日 FROM 実績ヘダー WHERE 伝票番号 = ?", sNo)
        Assert.Equal(1, oHead.Rows.Count)
        Assert.Equal(sNo, oHead.Rows(0)("納品提案番号"))
        Assert.Equal(351.5D, CDec(oHead.Rows(0)("納品提案原価金額合計")))
        Assert.Equal(New Date(2026, 12, 1), CDate(oHead.Rows(0)("発注希望日")))
        Assert.Equal({"A1", "A2"}, Lines(sNo).AsEnumerable().Select(Function(r) CStr(r("百貨店商品コード"))).ToArray())

        ' Reopened for update (mode 0): lines come back as stored (-1), amounts worked out again.
        Dim oRead As B10100.ClsMainModel = Load(sNo, B10100.emSysInputMode.Update)
        Assert.Equal("4900000000101", oRead.NounyuusakiGln)
        Assert.Equal("2026/12/01", oRead.HachuKibouDateTxt)
        Assert.Equal(2, oRead.TeianList.Count)
        Assert.Equal(-1S, oRead.TeianList(0).入力状態区分)
        Assert.Equal(151D, oRead.TeianList(1).原価金額)

        ' Update: line 1 deleted, line 2 changed, a new line 3 added; the header is rewritten in place.
        Dim oUpd As B10100.ClsMainModel = NewModel(B10100.emSysInputMode.Update, {"A1", 2D, 100D, 250D}, {"A2", 7D, 50.5D, 120D}, {"A3", 1D, 10D, 20D})
        oUpd.NouhinTeianNo = sNo
        oUpd.入力状態区分 = B10100.emNyuryokuKbn.New_Omosyou
        oUpd.TeianList(0).入力状態区分 = 2
        oUpd.TeianList(1).入力状態区分 = 0
        Assert.Equal("", Save(oUpd).ModelMsg)
        Dim oAfter As DataTable = Lines(sNo)
        Assert.Equal({2, 3}, oAfter.AsEnumerable().Select(Function(r) CInt(r("伝票行番号"))).ToArray())
        Assert.Equal(7D, CDec(oAfter.Rows(0)("納品提案数量")))
        ' The update rewrites the existing header and does not add a second one.
        Assert.Equal(1, TestDb.Query("SELECT 伝票番号 FROM 実績ヘダー").Rows.Count)

        ' Copy (mode 3): loaded lines are new (1); saved under a new number, the original stays.
        Dim oCopySrc As B10100.ClsMainModel = Load(sNo, B10100.emSysInputMode.Coppy)
        ' In copy mode the loaded lines come back marked 1, so saving them inserts them as new
        ' lines.
        Assert.Equal(1S, oCopySrc.TeianList(0).入力状態区分)
        Dim oCopy As B10100.ClsMainModel = NewModel(B10100.emSysInputMode.Coppy, {"A2", 7D, 50.5D, 120D}, {"A3", 1D, 10D, 20D})
        ' A second number call for the same retailer gives a number different from the first
        ' slip's.
        oCopy.NouhinTeianNo = clsCommonUtil.Cf_納品提案番号取得(DEPT)
        Assert.NotEqual(sNo, oCopy.NouhinTeianNo)
        Assert.Equal("", Save(oCopy).ModelMsg)
        ' The copy adds its own header and two lines, and the source slip's two lines stay as they
        ' were.
        Assert.Equal(2, TestDb.Query("SELECT 伝票番号 FROM 実績ヘダー").Rows.Count)
        Assert.Equal(2, Lines(oCopy.NouhinTeianNo).Rows.Count)
        Assert.Equal(2, Lines(sNo).Rows.Count)
    End Sub

    <Fact>
    Public Sub RegisterUnderANumberInUseFailsAndWritesNothing()
        Seed()
        Dim oFirst As B10100.ClsMainModel = NewModel(B10100.emSysInputMode.Regist, {"A1", 1D, 1D, 1D})
        ' The slip is saved under a fixed number so that the second save can reuse it.
        oFirst.NouhinTeianNo = "7700001"
        Save(oFirst)

        ' Same number again: the header insert fails, the message tells of the used number, the lines of the
        ' second slip are rolled back with it.
        Dim oSecond As B10100.ClsMainModel = NewModel(B10100.emSysInputMode.Regist, {"B1", 1D, 1D, 1D}, {"B2", 1D, 1D, 1D})
        oSecond.NouhinTeianNo = "7700001"
        ' The failed header insert answers rE2032. Only the first slip's A1 line remains under the
        ' number, so B1 and B2 were not kept.
        Assert.StartsWith("rE2032", Save(oSecond).ModelMsg)
        Assert.Equal({"A1"}, Lines("7700001").AsEnumerable().Select(Function(r) CStr(r("百貨店商品コード"))).ToArray())
    End Sub

    ''' <summary>
    ''' Seed, and the store 101 with 品別 11 whose line cells list 百貨店商品コード A1/A2 and 取引条件 J1 (仕入区分 14, 原単価入力),
    ''' the codes NewModel's lines carry.
    ''' </summary>
    Private Shared Sub SeedStore()
        Seed()
        ' Sets 伝票形式 '01' on the retailer.
        TestDb.Execute("UPDATE 百貨店企業マスタ SET 伝票形式 = '01'")
        ' Adds store 101, its 品別 11 and the code-list entries the screen's combos read.
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗名) VALUES (?, '4900000000101', '101', '本店')", DEPT)
        TestDb.Execute("INSERT INTO 品別番号マスタ (品別番号, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 売場名称) VALUES ('11', ?, '4900000000101', '婦人服')", DEPT)
        TestDb.Execute("INSERT INTO コードリスト (番号, 区分, コード, 内容) VALUES (16, 0, '14', '買取'), (42, 0, '1', '通常')")
        ' Adds the product codes and the single trade term J1 that NewModel's lines use, so lines
        ' built there resolve against the masters when shown on the screen.
        TestDb.Execute("INSERT INTO 百貨店商品コードマスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 百貨店商品コード名称, 税区分) VALUES (?, '4900000000101', '11', 'A1', 'ブラウス', '1'), (?, '4900000000101', '11', 'A2', 'スカート', '1')", DEPT, DEPT)
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価算出区分, 原価率) VALUES (?, '4900000000101', '11', 'J1', '買取', '14', '01', '1', 0)", DEPT)
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal poForm As Form, ByVal psName As String) As T
        ' Searches nested controls and casts the first match. A missing name fails the test with
        ' an index error.
        Return DirectCast(poForm.Controls.Find(psName, True)(0), T)
    End Function

    ''' <summary>A new slip's screen (単品 "J" or ダラー "D") with the header chosen as a user chooses it.</summary>
    Private Shared Function NewSlipScreen(ByVal psDTKbn As String) As B10100.frmMain
        ' The form opens in register mode, and the header combos are then set in the order a user
        ' picks them.
        Dim oForm As New B10100.frmMain(psDTKbn, B10100.emSysInputMode.Regist)
        oForm.Show()
        Find(Of ComboBox)(oForm, "Cmb_Company").SelectedValue = DEPT
        Find(Of ComboBox)(oForm, "Cmb_Tenpo").SelectedValue = "4900000000101"
        Find(Of ComboBox)(oForm, "Cmb_Hinbetsu").SelectedValue = "11"
        ' The tax-rate combo is set through SelectedItem with the text "10", while the others are
        ' set by value.
        Find(Of ComboBox)(oForm, "Cmb_Zeiritu").SelectedItem = "10"
        Find(Of ComboBox)(oForm, "Cmb_Zeikbun").SelectedValue = "1"
        Find(Of ComboBox)(oForm, "Cmb_Siirebun").SelectedValue = "14"
        Return oForm
    End Function

    ''' <summary>C10100 opened by 商品追加: searched, every product ticked, 選択.</summary>
    Private Shared Sub PickAllProducts(ByVal sender As Object, ByVal e As EventArgs)
        ' Runs on Application.Idle while the product dialog is open modally. The open forms are
        ' copied to a list first because the dialog closes during the loop.
        For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If oForm.Modal AndAlso TypeOf oForm Is OBDATEC.GV.C10100.frmMain Then
                ' The handler is removed before it acts, so it handles the dialog only once.
                RemoveHandler Application.Idle, AddressOf PickAllProducts
                Find(Of Button)(oForm, "Btn_Search").PerformClick()
                ' After the search, every row of the grid's bound table is ticked, and then 選択
                ' hands them back to the slip.
                For Each oRow As DataRow In DirectCast(Find(Of GrapeCity.Win.MultiRow.GcMultiRow)(oForm, "Tbl_SyohinSelect").DataSource, DataTable).Rows
                    oRow("選択") = True
                Next
                Find(Of Button)(oForm, "Btn_Decide").PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Three 単品 products (KT1's three JANs) for the store, for 商品追加 to pick.</summary>
    Private Shared Sub SeedTanpinProducts()
        SeedStore()
        ' Three JANs ending 11, 12 and 13 under style KT1. Each profile is valid from yesterday,
        ' so it is already in force today.
        For i As Integer = 1 To 3
            TestDb.Execute("INSERT INTO 商品マスタ_プロファイル (取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日, 百貨店商品コード, 取引条件コード, 仕入区分, 店別原単価税抜, 店別原単価税込) VALUES ('KT1', ?, ?, '4900000000101', '11', ?, 'A1', 'J1', '14', 100, 110)",
                           "490000000001" & i, DEPT, Date.Today.AddDays(-1))
            TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ, レシート商品名, メーカーカラーコード, 共通サイズコード, メーカーサイズコード, 小売指示売単価税抜, 小売指示売単価税込) VALUES ('KT1', ?, '品', 'RED', '0101', 'S', 300, 330)", "490000000001" & i)
        Next
        ' The style row carries tax, tax rate and order units for KT1.
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, 税区分, 税率, 発注単位入数, 発注単位数) VALUES ('KT1', '1', 10, 1, 1)")
    End Sub

    <Fact>
    Public Sub TanpinLineDeletedBeforeSavingGoesWithoutAnError()
        SeedTanpinProducts()
        Using oForm As B10100.frmMain = NewSlipScreen("J"), oAnswerer As New MessageBoxAnswerer(oForm.Text)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Find(Of GrapeCity.Win.MultiRow.GcMultiRow)(oForm, "MlcR_Denpyou")
            ' The handler is hooked before the click because the dialog opens modally and blocks
            ' the click. The dialog's own message loop then raises Idle.
            AddHandler Application.Idle, AddressOf PickAllProducts
            Find(Of Button)(oForm, "Btn_AddItems").PerformClick()
            Assert.Equal(3, oGrid.Rows.Count)

            ' Line 2 ticked with the mouse (it becomes the current line), then 削除: the line goes unvalidated.
            oGrid.Focus()
            oGrid.CurrentCell = oGrid.Rows(1).Cells("Chb_Check")
            oGrid.Rows(1).Cells("Chb_Check").Value = True
            Find(Of Button)(oForm, "Btn_Delete").PerformClick()
            ' Lets work queued by the delete run before the asserts.
            Application.DoEvents()

            Assert.Empty(oAnswerer.Texts)
            Assert.Equal({"4900000000011", "4900000000013"}, DirectCast(oGrid.DataSource, B10100.dsDao.提案入力DataTable).Select(Function(r) r.ＪＡＮ).ToArray())
            Assert.Equal(2, oGrid.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TanpinTabFromTheLastLinesQuantityStaysOnIt()
        SeedTanpinProducts()
        Using oForm As B10100.frmMain = NewSlipScreen("J"), oAnswerer As New MessageBoxAnswerer(oForm.Text)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Find(Of GrapeCity.Win.MultiRow.GcMultiRow)(oForm, "MlcR_Denpyou")
            AddHandler Application.Idle, AddressOf PickAllProducts
            Find(Of Button)(oForm, "Btn_AddItems").PerformClick()
            ' 数量 is the last line's last Tab stop: Tab leaves the current cell there (行 after it is no Tab stop).
            oGrid.Focus()
            ' The current cell is put on the last line's quantity (row index 2) before Tab is
            ' pressed.
            oGrid.CurrentCell = oGrid.Rows(2).Cells("Txt_MlcR_Suryo")
            PressTab(oGrid)
            ' The cell name and row index are compared together, so a move to another cell or line
            ' shows up in the failure.
            Assert.Equal({"Txt_MlcR_Suryo", "2"}, {oGrid.CurrentCell.Name, CStr(oGrid.CurrentCell.RowIndex)})
        End Using
    End Sub

    <Fact>
    Public Sub DollarSlipRegistersAndLeavesTheScreenEmpty()
        SeedStore()
        Using oForm As B10100.frmMain = NewSlipScreen("D"), oAnswerer As New MessageBoxAnswerer(oForm.Text)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Find(Of GrapeCity.Win.MultiRow.GcMultiRow)(oForm, "MlcR_Denpyou")
            ' The grid needs focus for the key handling that PressTab and BeginEdit rely on.
            oGrid.Focus()
            ' Two lines typed into the entry line: 数量, Tab, 原単価, Tab, 売単価 (Tab passes over 行, which the template leaves
            ' out), and Tab from the line's last cell takes it and opens the next line.
            For i As Integer = 0 To 1
                ' Each pass starts on the grid's entry row: row 0, then the row opened by the
                ' previous pass.
                Assert.True(oGrid.Rows(i).IsNewRow)
                oGrid.CurrentCell = oGrid.Rows(i).Cells("Tcl_Cmb_HSyohin")
                oGrid.Rows(i).Cells("Tcl_Cmb_HSyohin").Value = "A" & (i + 1)
                oGrid.Rows(i).Cells("Tcl_Cmb_Trjk").Value = "J1"
                oGrid.Rows(i).Cells("txtKataban").Value = "KT-" & i
                oGrid.CurrentCell = oGrid.Rows(i).Cells("Txt_MlcR_Suryo")
                ' Typed values are 数量 2 + i, 原単価 100 and 売単価 250. Tab after 売単価 takes the line, so
                ' the current row moves to i + 1.
                For Each sTyped As String In {CStr(2 + i), "100", "250"}
                    Assert.True(oGrid.BeginEdit(True))
                    oGrid.EditingControl.Text = sTyped
                    PressTab(oGrid)
                Next
                Assert.Equal(i + 1, oGrid.CurrentCell.RowIndex)
                Assert.Equal({2D + i, 100D, 250D}, {"Txt_MlcR_Suryo", "Txt_MlcR_Gentanka", "Txt_MlcR_Baitanka"}.Select(Function(s) CDec(oGrid.Rows(i).Cells(s).Value)).ToArray())
            Next
            ' The cost total is 2×100 + 3×100 = 500.
            Assert.Equal("500", Find(Of TextBox)(oForm, "Txt_genkaTotal").Text)

            Find(Of Button)(oForm, "Btn_Touroku").PerformClick()
            Application.DoEvents()

            ' The confirm and completion messages are the only ones raised.
            Assert.Equal({"rQ1004：登録します。よろしいですか？", "rI1002：登録処理が終了しました。"}, oAnswerer.Texts.ToArray())
            ' After registering, the grid is back to a single entry row and each total box is
            ' blank.
            Assert.Equal(1, oGrid.Rows.Count)
            Assert.True(oGrid.Rows(0).IsNewRow)
            For Each sTotal As String In {"Txt_SuryoTotal", "Txt_genkaTotal", "Txt_TeianTotal", "Txt_Yakujou"}
                Assert.Equal("", Find(Of TextBox)(oForm, sTotal).Text)
            Next
        End Using
        ' The two lines were saved with the typed quantities, in line order.
        Assert.Equal({2D, 3D}, TestDb.Query("SELECT 納品提案数量 FROM 実績明細 ORDER BY 伝票行番号").AsEnumerable().Select(Function(r) CDec(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub DollarLineSavesTheCodeTypedIntoItsListCell()
        SeedStore()
        ' Two codes that share the first five characters, so only the sixth character tells them
        ' apart.
        TestDb.Execute("INSERT INTO 百貨店商品コードマスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 百貨店商品コード名称, 税区分) VALUES (?, '4900000000101', '11', '100001', 'ブラウス', '1'), (?, '4900000000101', '11', '100002', 'スカート', '1')", DEPT, DEPT)
        Using oForm As B10100.frmMain = NewSlipScreen("D"), oAnswerer As New MessageBoxAnswerer(oForm.Text)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Find(Of GrapeCity.Win.MultiRow.GcMultiRow)(oForm, "MlcR_Denpyou")
            oGrid.Focus()
            ' 100001 typed in quick succession into 百貨店商品コード: the item starting with all six characters, not 100002.
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Tcl_Cmb_HSyohin")
            Assert.True(oGrid.BeginEdit(True))
            ' Keys are sent one by one, as a user types them, rather than setting the cell value.
            TypeKeys(oGrid, "100001")
            PressTab(oGrid)
            oGrid.Rows(0).Cells("Tcl_Cmb_Trjk").Value = "J1"
            oGrid.Rows(0).Cells("txtKataban").Value = "KT-1"
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Txt_MlcR_Suryo")
            For Each sTyped As String In {"2", "100", "250"}
                Assert.True(oGrid.BeginEdit(True))
                oGrid.EditingControl.Text = sTyped
                PressTab(oGrid)
            Next
            Find(Of Button)(oForm, "Btn_Touroku").PerformClick()
            Assert.Equal("rI1002：登録処理が終了しました。", oAnswerer.Texts.Last())
        End Using
        ' The saved line holds 100001, the code that matches all six typed characters.
        Assert.Equal({"100001"}, TestDb.Query("SELECT 百貨店商品コード FROM 実績明細").AsEnumerable().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    ''' <summary>ダラー: a line without 取引条件 (原単価 stays locked and empty) answers rE1016 when left and when the grid is left for 登録.</summary>
    <Fact>
    Public Sub DollarLineWithoutTradeTermIsRefusedWhenLeftAndWhenTheGridIsLeftForRegister()
        SeedStore()
        Using oForm As B10100.frmMain = NewSlipScreen("D"), oAnswerer As New MessageBoxAnswerer(oForm.Text)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Find(Of GrapeCity.Win.MultiRow.GcMultiRow)(oForm, "MlcR_Denpyou")
            oGrid.Focus()
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Tcl_Cmb_HSyohin")
            oGrid.Rows(0).Cells("Tcl_Cmb_HSyohin").Value = "A1"
            oGrid.Rows(0).Cells("txtKataban").Value = "KT-1"
            ' Quantity and price are set, but 取引条件 is left empty, so 原単価 cannot be entered.
            oGrid.Rows(0).Cells("Txt_MlcR_Suryo").Value = 2
            oGrid.Rows(0).Cells("Txt_MlcR_Baitanka").Value = 250
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Txt_MlcR_Baitanka")
            ' Tab from the line's last cell tries to take the line and raises a single rE1016.
            PressTab(oGrid)
            Assert.StartsWith("rE1016", oAnswerer.Texts.Single())

            ' Leaving the grid for 登録 answers it again, and the focus stays on the line.
            Assert.False(Find(Of Button)(oForm, "Btn_Touroku").Focus())
            Assert.Equal(2, oAnswerer.Texts.Count)
            Assert.All(oAnswerer.Texts, Sub(s) Assert.StartsWith("rE1016", s))
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonLiesClearAtTheBottomLeftAndClosesTheScreen()
        Seed()
        ' Runs for both slip kinds, 単品 "J" and ダラー "D".
        For Each sDTKbn As String In {"J", "D"}
            Using oForm As New B10100.frmMain(sDTKbn, B10100.emSysInputMode.Regist)
                oForm.Show()
                Dim oClose As Button = Find(Of Button)(oForm, "Btn_Close")
                ' The close button lies fully inside the client area, and no other visible
                ' top-level control overlaps it.
                Assert.True(oForm.ClientRectangle.Contains(oClose.Bounds), oClose.Bounds.ToString())
                Assert.Empty(oForm.Controls.Cast(Of Control)().Where(Function(c) c IsNot oClose AndAlso c.Visible AndAlso c.Bounds.IntersectsWith(oClose.Bounds)).Select(Function(c) c.Name))
                ' Clicking it closes and disposes the form.
                oClose.PerformClick()
                Assert.True(oForm.IsDisposed)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub DollarSlipReopenedTakesAChangedQuantityADeletedLineThatStaysHiddenAndANewLine()
        SeedStore()
        Dim oModel As B10100.ClsMainModel = NewModel(B10100.emSysInputMode.Regist, {"A1", 2D, 100D, 250D}, {"A2", 3D, 100D, 250D})
        ' ダラー slip with order unit and unit quantity set to "1", saved under a fixed number.
        oModel.DTKbn = "D"
        oModel.hachuTani = "1"
        oModel.hachuTaniIrisu = "1"
        oModel.NouhinTeianNo = "7700001"
        Save(oModel)

        ' As B20100 opens a status-1 ダラー slip.
        Using oForm As New B10100.frmMain("D", B10100.emSysInputMode.Update), oAnswerer As New MessageBoxAnswerer(oForm.Text)
            ' The model is given before Show, so loading the screen reads the slip with these
            ' keys.
            oForm.MainModel = New B10100.ClsMainModel With {.CompanyGln = DEPT, .NouhinTeianNo = "7700001", .Status = 1, .DTKbn = "D", .ZeikuKbn = "1", .Zeirtisu = "10"}
            oForm.Show()
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Find(Of GrapeCity.Win.MultiRow.GcMultiRow)(oForm, "MlcR_Denpyou")
            ' Two stored lines are followed by the entry row.
            Assert.Equal({False, False, True}, oGrid.Rows.Select(Function(r) r.IsNewRow).ToArray())

            oGrid.Focus()
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Txt_MlcR_Suryo")
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "9"
            oGrid.CurrentCell = oGrid.Rows(1).Cells("Chb_Check")
            oGrid.Rows(1).Cells("Chb_Check").Value = True
            Find(Of Button)(oForm, "Btn_Delete").PerformClick()
            Assert.Equal("9", Find(Of TextBox)(oForm, "Txt_SuryoTotal").Text)

            ' A new line typed and taken with Tab from its last cell: the deleted line stays hidden.
            oGrid.CurrentCell = oGrid.Rows(2).Cells("Tcl_Cmb_HSyohin")
            oGrid.Rows(2).Cells("Tcl_Cmb_HSyohin").Value = "A1"
            oGrid.Rows(2).Cells("Tcl_Cmb_Trjk").Value = "J1"
            oGrid.Rows(2).Cells("txtKataban").Value = "KT-3"
            oGrid.Rows(2).Cells("Txt_MlcR_Suryo").Value = 4
            oGrid.Rows(2).Cells("Txt_MlcR_Gentanka").Value = 100
            oGrid.Rows(2).Cells("Txt_MlcR_Baitanka").Value = 250
            oGrid.CurrentCell = oGrid.Rows(2).Cells("Txt_MlcR_Baitanka")
            PressTab(oGrid)
            ' The deleted line stays in the grid but hidden, and the taken line and the new entry
            ' row are visible.
            Assert.Equal({True, False, True, True}, oGrid.Rows.Select(Function(r) r.Visible).ToArray())
            ' The total is 9 + 4 = 13.
            Assert.Equal("13", Find(Of TextBox)(oForm, "Txt_SuryoTotal").Text)

            Find(Of Button)(oForm, "Btn_Touroku").PerformClick()
            ' In update mode the button asks 更新 and reports the update.
            Assert.Equal({"rQ1005：更新します。よろしいですか？", "rI1004：更新処理が終了しました。"}, oAnswerer.Texts.ToArray())
        End Using
        Dim oLines As DataTable = Lines("7700001")
        ' The saved lines are the edited A1 with quantity 9 and the new A1 with quantity 4. The
        ' deleted A2 is not saved.
        Assert.Equal({"A1 9", "A1 4"}, oLines.AsEnumerable().Select(Function(r) CStr(r("百貨店商品コード")) & " " & CDec(r("納品提案数量")).ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub ScreenOpenedForUpdateShowsTheLinesAndSavesAnEditedQuantity()
        SeedStore()
        Dim oModel As B10100.ClsMainModel = NewModel(B10100.emSysInputMode.Regist, {"A1", 2D, 100D, 250D}, {"A2", 3D, 50D, 120D})
        oModel.NouhinTeianNo = "7700001"
        Save(oModel)

        ' As B20100 opens a status-1 slip: mode 0, then the model with the slip's keys.
        Using oForm As New B10100.frmMain("J", B10100.emSysInputMode.Update)
            oForm.MainModel = New B10100.ClsMainModel With {.CompanyGln = DEPT, .NouhinTeianNo = "7700001", .Status = 1, .DTKbn = "J", .ZeikuKbn = "1", .Zeirtisu = "10"}
            oForm.Show()
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("MlcR_Denpyou", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
            Dim oButton As Button = DirectCast(oForm.Controls.Find("Btn_Touroku", True)(0), Button)
            ' In update mode the register button shows 更新. The grid holds the two saved lines and,
            ' unlike the ダラー screen, no entry row.
            Assert.Equal("更新", oButton.Text)
            Assert.Equal(2, oGrid.Rows.Count)
            ' The quantity is set straight on the cell, without an edit session.
            oGrid.Rows(0).Cells("Txt_MlcR_Suryo").Value = 9D
            Using oAnswerer As New MessageBoxAnswerer(oForm.Text)
                oButton.PerformClick()
                Assert.Equal({"rQ1005：更新します。よろしいですか？", "rI1004：更新処理が終了しました。"}, oAnswerer.Texts.ToArray())
            End Using
        End Using
        Assert.Equal({9D, 3D}, Lines("7700001").AsEnumerable().Select(Function(r) CDec(r("納品提案数量"))).ToArray())
    End Sub

    <Fact>
    Public Sub TanpinSlipOpenedForUpdateShowsItsSavedTotals()
        SeedStore()
        Dim oModel As B10100.ClsMainModel = NewModel(B10100.emSysInputMode.Regist, {"A1", 2D, 100D, 250D}, {"A2", 3D, 50D, 120D})
        oModel.NouhinTeianNo = "7700001"
        Save(oModel)

        Using oForm As New B10100.frmMain("J", B10100.emSysInputMode.Update)
            oForm.MainModel = New B10100.ClsMainModel With {.CompanyGln = DEPT, .NouhinTeianNo = "7700001", .Status = 1, .DTKbn = "J", .ZeikuKbn = "1", .Zeirtisu = "10"}
            oForm.Show()
            ' Totals are read back from the saved slip. The quantity is 2 + 3 = 5, the cost is
            ' 2×100 + 3×50 = 350, and the price is 2×250 + 3×120 = 860.
            Assert.Equal({"5", "350", "860"}, {"Txt_SuryoTotal", "Txt_genkaTotal", "Txt_TeianTotal"}.Select(Function(s) Find(Of TextBox)(oForm, s).Text).ToArray())
        End Using
    End Sub

    Private Shared Function Check(ByVal poModel As B10100.ClsMainModel, ByVal piMode As Integer) As B10100.ClsMainModel
        ' Runs the check bus for the given check type and returns its model, so ModelMsg and
        ' ModelMsgTarget can be read.
        Dim oBus As New B10100.clsCheckBus(poModel, piMode)
        oBus.CsActionBus()
        Return oBus.Model
    End Function

    <Fact>
    Public Sub CheckBusRequiresHeaderDatesAndALiveLine()
        Dim iTouroku As Integer = OBDATEC.FW.SystemInfo.clsSystemConst.emSearchDefType.Touroku
        ' A complete register-mode model passes the 登録 check with no message.
        Assert.Equal("", Check(NewModel(1, {"A1", 1D, 1D, 1D}), iTouroku).ModelMsg)

        Dim oModel As B10100.ClsMainModel = NewModel(1, {"A1", 1D, 1D, 1D})
        ' Without a delivery store, the check names Cmb_Tenpo.
        oModel.NounyuusakiGln = Nothing
        Assert.Equal("Cmb_Tenpo", Check(oModel, iTouroku).ModelMsgTarget)

        oModel = NewModel(1, {"A1", 1D, 1D, 1D})
        ' An empty tax rate names Cmb_Zeiritu, even for check type 4.
        oModel.Zeirtisu = ""
        Assert.Equal("Cmb_Zeiritu", Check(oModel, 4).ModelMsgTarget)

        ' Adding products (4) needs only the header; registering also needs a valid date and a line.
        oModel = NewModel(1)
        ' A model with no lines and a 発注希望日 in month 13 passes check type 4. The 登録 check answers
        ' rE1006.
        oModel.HachuKibouDateTxt = "2026/13/01"
        Assert.Equal("", Check(oModel, 4).ModelMsg)
        Assert.StartsWith("rE1006", Check(oModel, iTouroku).ModelMsg)

        oModel = NewModel(1, {"A1", 1D, 1D, 1D})
        ' The only line is marked deleted, so the 登録 check names the grid. A line marked 2 does
        ' not count as a line.
        oModel.TeianList(0).入力状態区分 = 2
        Assert.Equal("MlcR_Denpyou", Check(oModel, iTouroku).ModelMsgTarget)
    End Sub

    <Fact>
    Public Sub IsSameTorihikiRowsIsTrueWhenLiveLinesHaveDifferentConditions()
        Dim oModel As B10100.ClsMainModel = NewModel(1, {"A1", 1D, 1D, 1D}, {"A2", 1D, 1D, 1D})
        Using oGrid As New GrapeCity.Win.MultiRow.GcMultiRow
            ' The grid is bound to the model's lines, and IsSameTorihikiRows reads them through
            ' it.
            oGrid.DataSource = oModel.TeianList
            Dim oBus As New B10100.clsCheckBus(oModel, 1)
            Assert.False(oBus.IsSameTorihikiRows(oGrid))
            oModel.TeianList(1).取引条件コード = "J2"
            Assert.True(oBus.IsSameTorihikiRows(oGrid))
            ' A line marked deleted does not count.
            oModel.TeianList(1).入力状態区分 = 2
            Assert.False(oBus.IsSameTorihikiRows(oGrid))
        End Using
    End Sub

End Class
