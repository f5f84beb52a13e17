Imports Xunit
Imports S20110 = OBDATEC.GV.S20110

''' <summary>
''' 品別番号登録 (S20110): the search over the chosen stores (none chosen: all), the check bus's rules and
''' the update bus on a fresh database (new, edited and deleted numbers; a deleted number's uses go too).
''' </summary>
<Collection("WinForms")>
Public Class S20110Test

    Private Const DEPT As String = "4900000000001"

    ''' <summary>
    ''' Both store filters take the same value: empty means every store, and a single store is
    ''' passed already quoted, as the store-limited search below shows.
    ''' </summary>
    Private Shared Function Search(ByVal psTenpo As String) As S20110.clsMainModel
        Dim oBus As New S20110.clsSearchBus(New S20110.clsMainModel With {.DeptGLN = DEPT, .TenpoGLN = psTenpo, .SearchTenpoGLN = psTenpo})
        oBus.CsActionBus()
        Return oBus.Model
    End Function

    Private Shared Function AddRow(ByVal poTable As S20110.dsDao.品別番号マスタ全店DataTable, ByVal pbSentaku As Boolean, ByVal piStatus As Integer,
                                   ByVal piKeyHojo As Integer, ByVal psTenpo As String, ByVal psNo As String, ByVal psName As String) As S20110.dsDao.品別番号マスタ全店Row
        ' Only the columns the check and update buses are tested on are set: selection, input
        ' state, 主キー補助, store, number and floor name.
        Dim oRow As S20110.dsDao.品別番号マスタ全店Row = poTable.New品別番号マスタ全店Row()
        oRow.選択 = pbSentaku
        oRow.入力状態区分 = piStatus
        oRow.主キー補助 = piKeyHojo
        oRow.百貨店店舗ＧＬＮ = psTenpo
        oRow.品別番号 = psNo
        oRow.売場名称 = psName
        poTable.Add品別番号マスタ全店Row(oRow)
        Return oRow
    End Function

    ''' <summary>
    ''' Two stores of the retailer, neither with a 品別番号 yet.
    ''' </summary>
    Private Shared Sub FreshStores()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗名) VALUES (?, ?, ?)", DEPT, "4900000000101", "本店")
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗名) VALUES (?, ?, ?)", DEPT, "4900000000102", "支店")
    End Sub

    <Fact>
    Public Sub SearchWithoutStoresShowsEveryStoreAndStoresWithoutNumbersAsDefaultRows()
        FreshStores()
        ' Only 本店 gets a number, so 支店 has none.
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, ?, ?, ?)", DEPT, "4900000000101", "0101", "婦人")

        Dim oModel As S20110.clsMainModel = Search(String.Empty)
        ' Two rows: 本店's 0101 and a default row standing for 支店, which has no numbers.
        Assert.Equal(2, oModel.HinbetsuList.Count)
        Dim oDefault As S20110.dsDao.品別番号マスタ全店Row = oModel.HinbetsuList.First(Function(r) r.百貨店店舗ＧＬＮ = "4900000000102")
        Assert.True(oDefault.デフォルト行)
        ' Every row read, the default one included, is marked as loaded (-1).
        Assert.All(oModel.HinbetsuList, Sub(r) Assert.Equal(-1, r.入力状態区分))

        ' Limited to 本店, only its one number row comes back, and 支店's default row is left out.
        Assert.Equal(1, Search("'4900000000101'").HinbetsuList.Count)
    End Sub

    <Fact>
    Public Sub CheckBusNeedsARetailerAndOneNumberPerStoreAmongLiveRows()
        Dim oModel As New S20110.clsMainModel
        ' With no retailer GLN, the page check fails with rE1016.
        Dim oBus As New S20110.clsCheckBus(oModel, S20110.clsCheckBus.CheckFuncKey.PageCheck)
        oBus.CsActionBus()
        Assert.StartsWith("rE1016", oModel.ModelMsg)

        oModel.HinbetsuList = New S20110.dsDao.品別番号マスタ全店DataTable
        ' A deleted 0101 of 本店 and a new 0101 of the same store: only the new one is live, so
        ' Kakutei passes.
        Dim oDeleted = AddRow(oModel.HinbetsuList, False, 2, 1, "4900000000101", "0101", "婦人")
        AddRow(oModel.HinbetsuList, True, 1, 1, "4900000000101", "0101", "紳士")
        oBus = New S20110.clsCheckBus(oModel, S20110.clsCheckBus.CheckFuncKey.Kakutei)
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)
        ' The new and deleted rows count as changed, and the new row's 選択 True counts as checked.
        Assert.True(oBus.PfIsExistChangedRow())
        Assert.True(oBus.PfIsExistCheckedRow())

        ' The same bus runs again on the model it holds, now sees two live 0101 rows in 本店, and
        ' refuses with rE1521.
        oDeleted.入力状態区分 = 0
        oBus.CsActionBus()
        Assert.StartsWith("rE1521", oModel.ModelMsg)
    End Sub

    <Fact>
    Public Sub UpdateBusWritesNewEditedAndDeletedNumbersAndDropsTheDeletedNumbersUses()
        FreshStores()
        ' 0101 gets a product-code use and 0102 a trade-condition use; after the update, only
        ' 0102's use is gone.
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, ?, ?, ?)", DEPT, "4900000000101", "0101", "婦人")
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, ?, ?, ?)", DEPT, "4900000000101", "0102", "紳士")
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件) VALUES (?, ?, ?, ?)", DEPT, "4900000000101", "0102", "01")
        TestDb.Execute("INSERT INTO 百貨店商品コードマスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード) VALUES (?, ?, ?, ?)", DEPT, "4900000000101", "0101", "100001")

        Dim oModel As S20110.clsMainModel = Search(String.Empty)
        Dim oList As S20110.dsDao.品別番号マスタ全店DataTable = oModel.HinbetsuList
        ' Not Is品別番号Null skips rows whose number is null, because the typed property throws on a
        ' null value.
        Dim oEdited = oList.First(Function(r) Not r.Is品別番号Null AndAlso r.品別番号 = "0101")
        oEdited.売場名称 = "婦人服"
        oEdited.入力状態区分 = 0
        Dim oDeleted = oList.First(Function(r) Not r.Is品別番号Null AndAlso r.品別番号 = "0102")
        oDeleted.入力状態区分 = 2
        ' The store without numbers gets one; a number typed again after its deletion is written back.
        Dim oDefault = oList.First(Function(r) r.デフォルト行)
        oDefault.品別番号 = "0201"
        oDefault.売場名称 = "食品"
        oDefault.入力状態区分 = 0
        ' The re-entered 0102 uses 主キー補助 2 beside the deleted row the search read.
        AddRow(oList, False, 1, 2, "4900000000101", "0102", "紳士服")
        ' 0102 is also given in DeleteHinbetsuList, and its 取引条件 row is the use expected to be
        ' gone.
        oModel.DeleteHinbetsuList.Add(New S20110.clsHinbetsu With {.HKigyoGLN = DEPT, .HTenpoGLN = "4900000000101", .Hinbetsu = "0102"})

        Dim oBus As New S20110.clsUpdateBus(oModel)
        oBus.CsActionBus()

        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店店舗ＧＬＮ, 品別番号, 売場名称 FROM 品別番号マスタ ORDER BY 百貨店店舗ＧＬＮ, 品別番号")
        ' Ordered by store, then number: 本店 0101, 本店 0102 (re-entered), 支店 0201.
        Assert.Equal(3, oRows.Rows.Count)
        Assert.Equal("婦人服", oRows.Rows(0)("売場名称"))
        Assert.Equal("紳士服", oRows.Rows(1)("売場名称"))
        Assert.Equal("0201", oRows.Rows(2)("品別番号"))
        Assert.Equal(0, TestDb.Query("SELECT * FROM 取引条件マスタ").Rows.Count)
        Assert.Equal(1, TestDb.Query("SELECT * FROM 百貨店商品コードマスタ").Rows.Count)
        ' The model holds the list read again.
        Assert.Equal(3, oBus.Model.HinbetsuList.Count)
    End Sub

    <Fact>
    Public Sub UpdateBusSavesAFloorNameWithAnApostrophe()
        FreshStores()
        Dim oModel As S20110.clsMainModel = Search(String.Empty)
        ' With no numbers stored, 本店's only row is its default row.
        Dim oDefault = oModel.HinbetsuList.First(Function(r) r.百貨店店舗ＧＬＮ = "4900000000101")
        oDefault.品別番号 = "0101"
        ' The apostrophe must reach the database unchanged.
        oDefault.売場名称 = "Men's"
        oDefault.入力状態区分 = 0
        Call New S20110.clsUpdateBus(oModel).CsActionBus()
        Assert.Equal("Men's", TestDb.Query("SELECT 売場名称 FROM 品別番号マスタ").Rows(0)(0))
    End Sub

    ''' <summary>The two stores, a company and the retailer 丸越 with 品別番号 of piDigits digits (the screen's combo lists it).</summary>
    Private Shared Sub FreshRetailer(ByVal piDigits As Integer)
        FreshStores()
        ' piDigits is stored as 品別番号桁数; the tests pass 6 and 3, matching the lengths of the
        ' numbers they type.
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 品別番号桁数) VALUES (?, '01', '丸越', ?)", DEPT, piDigits)
    End Sub

    ''' <summary>Shows the form and searches 丸越 over all its stores (全店ON, 検索); returns the list grid.</summary>
    Private Shared Function SearchAllStores(ByVal poForm As S20110.frmMain) As GrapeCity.Win.MultiRow.GcMultiRow
        poForm.Show()
        DirectCast(poForm.Controls.Find("Cmb_Dept", True)(0), ComboBox).SelectedValue = DEPT
        DirectCast(poForm.Controls.Find("Uco_TenpoList", True)(0), OBDATEC.UserControll.Uco_TenpoList).SetAllItemChecked(True)
        DirectCast(poForm.Controls.Find("Btn_Search", True)(0), Button).PerformClick()
        ' DoEvents runs the messages queued by the click before the grid is returned.
        Application.DoEvents()
        Return DirectCast(poForm.Controls.Find("Tbl_D_Hinbetsu", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
    End Function

    <Fact>
    Public Sub NewRowLeftByAClickOnAnotherRowIsRefusedOnAListedKeyElseTakenAndSortedIntoPlace()
        FreshRetailer(6)
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, '4900000000101', '123456', '婦人'), (?, '4900000000102', '222222', '紳士')", DEPT, DEPT)
        Using oForm As New S20110.frmMain, oAnswerer As New MessageBoxAnswerer("品別番号登録"), oPlain As New MessageBoxAnswerer(String.Empty)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = SearchAllStores(oForm)
            ' Two saved rows, plus the empty entry row at the end.
            Assert.Equal(3, oGrid.Rows.Count)

            ' 本店 123456 typed into the entry row repeats a listed key: refused when left, the row stays the entry row.
            oGrid.Focus()
            ' The current cell is put on the entry row before its values are set, so the later
            ' click leaves that row.
            oGrid.CurrentCell = oGrid.Rows(2).Cells("Tcl_Cmb_Tenpo")
            oGrid.Rows(2).Cells("Tcl_Cmb_Tenpo").Value = "4900000000101"
            oGrid.Rows(2).Cells("Mrt_HinbetsuNo").Value = "123456"
            oGrid.Rows(2).Cells("Mrt_UribaNm").Value = "食品"
            ClickCell(oGrid, 1, "Mrt_HinbetsuNo")
            Assert.StartsWith("rE1046", oAnswerer.Texts.Single())
            ' After the refusal, the typed row is still the entry row and has not been committed.
            Assert.True(oGrid.Rows(2).IsNewRow)

            ' Made 456789 it sorts between the two saved rows; the click is on 支店's 品別番号.
            oGrid.Rows(2).Cells("Mrt_HinbetsuNo").Value = "456789"
            ' 456789 for 本店 sorts after 本店's 123456 and before 支店's 222222, because rows are
            ' ordered by store and then by number.
            ClickCell(oGrid, 1, "Mrt_HinbetsuNo")

            Assert.Equal({"123456", "456789", "222222", ""}, oGrid.Rows.Select(Function(r) Convert.ToString(r.Cells("Mrt_HinbetsuNo").Value)).ToArray())
            ' The clicked cell was 支店's number at row 1; sorting the new row in above it moves
            ' that cell to row 2.
            Assert.Equal(2, oGrid.CurrentCell.RowIndex)
            ' A fresh entry row follows the committed one.
            Assert.True(oGrid.Rows(3).IsNewRow)
            ' The saved rows keep their read-only store and number through the commit.
            Assert.Equal({True, False, True, False}, oGrid.Rows.Select(Function(r) r.Cells("Tcl_Cmb_Tenpo").ReadOnly).ToArray())

            ' 確定 first asks through a box titled 品別番号登録 (rQ1001), then reports completion in an
            ' untitled box.
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()
            Application.DoEvents()
            Assert.Equal("rQ1001：確定処理を実行します。よろしいですか？", oAnswerer.Texts.Last())
            Assert.Equal({"rI1005：確定処理が終了しました。"}, oPlain.Texts.ToArray())
        End Using
        ' The stored rows follow the same store-then-number order, with the new 456789 between the
        ' other two.
        Assert.Equal("123456 婦人|456789 食品|222222 紳士", String.Join("|", TestDb.Query("SELECT 品別番号, 売場名称 FROM 品別番号マスタ ORDER BY 百貨店店舗ＧＬＮ, 品別番号").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1))))
    End Sub

    ''' <summary>
    ''' 全店: a number typed into a store's empty row, after a new row of that store has been sorted in below it, stays in that row
    ''' (the new row keeps its own number), and 確定 saves both.
    ''' </summary>
    <Fact>
    Public Sub NumberTypedIntoAStoresEmptyRowAboveItsNewRowStaysInThatRowAndBothSave()
        ' Numbers have three digits; only 本店 has one, so 支店 shows as a single empty row.
        FreshRetailer(3)
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, '4900000000101', '101', '婦人')", DEPT)
        Using oForm As New S20110.frmMain, oAnswerer As New MessageBoxAnswerer("品別番号登録"), oPlain As New MessageBoxAnswerer(String.Empty)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = SearchAllStores(oForm)
            ' Shows each row as its number and floor name joined by a space, rows separated by |,
            ' so an empty row gives a single space.
            Dim fRows As Func(Of String) = Function() String.Join("|", oGrid.Rows.Select(Function(r) r.Cells("Mrt_HinbetsuNo").Value & " " & r.Cells("Mrt_UribaNm").Value))

            ' 支店 102 紳士服 in the entry row, taken by a click on 支店's empty row, sorts in below that row.
            oGrid.Focus()
            oGrid.CurrentCell = oGrid.Rows(2).Cells("Tcl_Cmb_Tenpo")
            oGrid.Rows(2).Cells("Tcl_Cmb_Tenpo").Value = "4900000000102"
            oGrid.Rows(2).Cells("Mrt_HinbetsuNo").Value = "102"
            oGrid.Rows(2).Cells("Mrt_UribaNm").Value = "紳士服"
            ' The click lands on 支店's empty row at index 1.
            ClickCell(oGrid, 1, "Mrt_HinbetsuNo")
            ' Rows are 本店 101, 支店's empty row, the new 102, and a fresh entry row.
            Assert.Equal("101 婦人| |102 紳士服| ", fRows())

            ' 104 typed into the empty row's 品別番号, then Tab.
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "104"
            PressTab(oGrid)
            ' 104 stays in row 1 even though it is above 102 there, and the new row keeps its 102.
            Assert.Equal("101 婦人|104 |102 紳士服| ", fRows())
            ' Tab moved on to the same row's floor name.
            Assert.Equal("Mrt_UribaNm", oGrid.CurrentCell.Name)

            Dim oDecide As Button = DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button)
            ' Focusing the button first moves focus off the grid before the click.
            oDecide.Focus()
            oDecide.PerformClick()
            Application.DoEvents()
            ' Only the confirmation question is recorded, with no error about either row.
            Assert.Equal({"rQ1001：確定処理を実行します。よろしいですか？"}, oAnswerer.Texts.ToArray())
            Assert.Equal({"rI1005：確定処理が終了しました。"}, oPlain.Texts.ToArray())
        End Using
        ' Both of 支店's numbers are stored, and 104 has an empty floor name.
        Assert.Equal("4900000000101 101 婦人|4900000000102 102 紳士服|4900000000102 104 ", String.Join("|", TestDb.Query("SELECT 百貨店店舗ＧＬＮ, 品別番号, 売場名称 FROM 品別番号マスタ ORDER BY 百貨店店舗ＧＬＮ, 品別番号").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & r(2))))
    End Sub

    ''' <summary>全店: a store's empty row clicked into and left (by a click, by 確定) answers nothing; a change in another row is saved.</summary>
    <Fact>
    Public Sub EmptyStoreRowClickedIntoAndLeftAnswersNothingAndAChangeInAnotherRowSaves()
        ' The grid holds 本店 101, 支店's empty row and the entry row.
        FreshRetailer(3)
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, '4900000000101', '101', '婦人')", DEPT)
        Using oForm As New S20110.frmMain, oAnswerer As New MessageBoxAnswerer("品別番号登録"), oPlain As New MessageBoxAnswerer(String.Empty)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = SearchAllStores(oForm)
            oGrid.Focus()
            ClickCell(oGrid, 1, "Mrt_HinbetsuNo")
            ' Leaving the untouched empty row with a click records no message.
            ClickCell(oGrid, 0, "Mrt_UribaNm")
            Assert.Empty(oAnswerer.Texts)

            ' This edits 本店's floor name, where the last click left the current cell.
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "婦人服"
            PressTab(oGrid)
            ' Tab left row 0 for row 1.
            Assert.Equal(1, oGrid.CurrentCell.RowIndex)
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()
            Application.DoEvents()
            Assert.Equal({"rQ1001：確定処理を実行します。よろしいですか？"}, oAnswerer.Texts.ToArray())
            Assert.Equal({"rI1005：確定処理が終了しました。"}, oPlain.Texts.ToArray())
        End Using
        ' Only the edited row is stored; 支店's empty row saved nothing.
        Assert.Equal("4900000000101 101 婦人服", String.Join("|", TestDb.Query("SELECT 百貨店店舗ＧＬＮ, 品別番号, 売場名称 FROM 品別番号マスタ").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & r(2))))
    End Sub

End Class
