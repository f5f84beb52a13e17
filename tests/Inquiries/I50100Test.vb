Imports Xunit
Imports I50100 = OBDATEC.GV.I50100

''' <summary>
''' 店頭在庫照会 (I50100): the search bus on a fresh database lists one row per product with one quantity
''' column per chosen store (book or counted stock), and the CSV rows carry the store names as headings.
''' </summary>
<Collection("WinForms")>
Public Class I50100Test

    Private Const DEPT As String = "4900000000001"
    Private Const TEN1 As String = "4900000000101"
    Private Const TEN2 As String = "4900000000102"

    ''' <summary>
    ''' 仕入区分 '1', colour ネイビー and size M are fixed, so the display 型番 reads kataban／ネイビー／M and 商品名称
    ''' is "品" plus the kataban. The retailer defaults to DEPT.
    ''' </summary>
    Private Shared Sub AddStock(ByVal psTenpo As String, ByVal pdDate As Date, ByVal psHin As String, ByVal psJan As String, ByVal psKataban As String,
                                ByVal pdBook As Decimal, ByVal pdCount As Decimal, Optional ByVal psDept As String = DEPT)
        TestDb.Execute("INSERT INTO 店頭在庫履歴 (品別番号, 百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 在庫店舗ＧＬＮ, 商品コード, 在庫日付, 帳簿在庫数量, 棚卸在庫数量, 商品コード_ＧＴＩＮ, 取引先型番, カラー名称, サイズ名称, 商品名称, 仕入区分) VALUES (?, ?, '4500000000001', ?, ?, ?, ?, ?, ?, ?, 'ネイビー', 'M', ?, '1')",
                       psHin, psDept, psTenpo, psJan, pdDate, pdBook, pdCount, psJan, psKataban, "品" & psKataban)
    End Sub

    ''' <summary>
    ''' Mode 1 runs the search, and the rows are read from the bus's model after the action.
    ''' </summary>
    Private Shared Function Search(ByVal poModel As I50100.clsMainModel) As I50100.dsDao.店頭在庫履歴DataTable
        Dim oBus As New I50100.clsSearchBus(poModel, 1)
        oBus.CsActionBus()
        Return oBus.Model.ZaikoList
    End Function

    <Fact>
    Public Sub SearchPutsEachChosenStoreInItsOwnColumnAndCsvNamesTheStores()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗略称名) VALUES (?, ?, '本店')", DEPT, TEN1)
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗略称名) VALUES (?, ?, '支店')", DEPT, TEN2)
        Dim dDay As New Date(2026, 12, 1)
        ' The first three rows make up the 12/01 stock of DEPT. The 11/30 row for TEN1 (9) and the
        ' other retailer's row must not show in the 12/01 search.
        AddStock(TEN1, dDay, "0101", "4912345000011", "AB-100", 5D, 4D)
        AddStock(TEN2, dDay, "0101", "4912345000011", "AB-100", 2D, 2D)
        AddStock(TEN2, dDay, "0102", "4912345000028", "CD-200", 7D, 6D)
        AddStock(TEN1, dDay.AddDays(-1), "0101", "4912345000011", "AB-100", 9D, 9D)
        AddStock(TEN1, dDay, "0101", "4912345000035", "AB-101", 1D, 1D, "4900000000002")

        ' The latest stock date of DEPT is 12/01, newer than its 11/30 row.
        Assert.Equal("2026/12/01", New I50100.dsDaoTableAdapters.店頭在庫履歴TableAdapter().GetMaxZaikoDate(DEPT))

        ' Each chosen store gets its own column, named by its store GLN.
        Dim oModel As New I50100.clsMainModel With {.DeptGLN = DEPT, .TenpoList = New List(Of String) From {TEN1, TEN2}, .ZaikoYMD = "2026/12/01"}
        Dim oList = Search(oModel)
        Assert.Equal(2, oList.Rows.Count)
        Assert.Equal("AB-100／ネイビー／M", oList(0).表示型番)
        ' 5 is TEN1's book quantity on 12/01, not the 9 of the day before.
        Assert.Equal(5D, oList(0)(TEN1))
        Assert.Equal(2D, oList(0)(TEN2))
        ' CD-200 is only stocked in TEN2, so the TEN1 cell stays DBNull.
        Assert.True(IsDBNull(oList(1)(TEN1)))
        Assert.Equal(7D, oList(1)(TEN2))

        ' SuuryoKbn 1 switches to counted stock, which turns TEN1 from 5 to 4. The kataban "AB"
        ' drops the CD-200 row.
        oModel.SuuryoKbn = 1
        oModel.Kataban = "AB"
        oList = Search(oModel)
        Assert.Equal(1, oList.Rows.Count)
        Assert.Equal(4D, oList(0)(TEN1))

        ' Mode 2 runs on the same model, so the CSV keeps the counted quantities and the AB
        ' filter. In the CSV rows, the store GLN columns are headed by the stores' short names in
        ' the order the stores were chosen.
        Dim oCsv As New I50100.clsSearchBus(oModel, 2)
        oCsv.CsActionBus()
        Dim oRows As DataTable = oCsv.GetCSVData()
        Assert.Equal({"在庫日付", "品別番号", "取引先型番", "カラー名称", "サイズ名称", "商品コード_ＧＴＩＮ", "商品名称", "本店", "支店"},
                     oRows.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(4D, oRows.Rows(0)("本店"))
        Assert.Equal(2D, oRows.Rows(0)("支店"))
    End Sub

    <Fact>
    Public Sub CheckBusNeedsStoresAndADateAndASearchBeforeCsv()
        ' With no stores chosen, the message points at the store list control.
        Dim oModel As New I50100.clsMainModel With {.DeptGLN = DEPT}
        Dim oBus As New I50100.clsCheckBus(oModel, 1)
        oBus.CsActionBus()
        Assert.Equal("Uco_TenpoList", oModel.ModelMsgTarget)
        oModel.TenpoList.Add(TEN1)
        ' The month 13 makes the date invalid, which gives rE1006.
        oModel.ZaikoYMD = "2026/13/01"
        oBus.CsActionBus()
        Assert.StartsWith("rE1006", oModel.ModelMsg)
        ' With stores and a valid date the check passes and the message is empty.
        oModel.ZaikoYMD = "2026/12/01"
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)
        ' Mode 2 is the CSV check. On a model that was never searched it gives rC1507.
        Call New I50100.clsCheckBus(oModel, 2).CsActionBus()
        Assert.StartsWith("rC1507", oModel.ModelMsg)
    End Sub

    ''' <summary>The screen's list heads each chosen store's column with the store's name (the template's own hidden
    ''' 店舗 header cell lies under the first one).</summary>
    <Fact>
    Public Sub ListHeadsEachStoreColumnWithTheStoreName()
        ' The screen needs the supplier company and the retailer master to open. Both stores get
        ' codes and names, but only TEN1 has stock.
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ) VALUES ('4500000000001', '4500000000001')")
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名) VALUES (?, '01', '百貨店')", DEPT)
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗略称名) VALUES (?, ?, '101', '本店'), (?, ?, '102', '支店')", DEPT, TEN1, DEPT, TEN2)
        AddStock(TEN1, New Date(2026, 12, 1), "0101", "4912345000011", "AB-100", 5D, 4D)
        Using oForm As New I50100.frmMain
            oForm.Show()
            ' Setting the retailer, checking every store and entering a date before the click
            ' matches what the screen's search needs.
            DirectCast(oForm.Controls.Find("Cmb_Kouri", True)(0), ComboBox).SelectedValue = DEPT
            DirectCast(oForm.Controls.Find("Uco_TenpoList", True)(0), OBDATEC.UserControll.Uco_TenpoList).SetAllItemChecked(True)
            oForm.Controls.Find("Txt_ZaikoDate", True)(0).Text = "2026/12/01"
            DirectCast(oForm.Controls.Find("Btn_Search", True)(0), Button).PerformClick()

            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("Mrs_ZaikoList", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
            ' The multi-row grid holds an inner DataGridView. The store columns are the visible
            ' ones whose names start with CELL_R_, and their header texts are checked in store
            ' order.
            Dim oColumns = oGrid.Controls.OfType(Of DataGridView)().First().Columns.Cast(Of DataGridViewColumn)()
            Assert.Equal({"本店", "支店"}, oColumns.Where(Function(c) c.Visible AndAlso c.Name.StartsWith("CELL_R_")).Select(Function(c) c.HeaderText).ToArray())
        End Using
    End Sub

    ''' <summary>Two stores of different 品別番号 and 仕入区分 chosen: both boxes are left empty (Mono kept the first
    ''' item's text after SelectedIndex = -1), so the search lists every store's stock.</summary>
    <Fact>
    Public Sub ChoosingStoresOfDifferentKindsLeavesTheBoxesEmptyAndListsEveryStore()
        ' Both stores stock the same product, but under the different 品別番号 0101 and 0102.
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ) VALUES ('4500000000001', '4500000000001')")
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名) VALUES (?, '01', '百貨店')", DEPT)
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗略称名) VALUES (?, ?, '101', '本店'), (?, ?, '102', '支店')", DEPT, TEN1, DEPT, TEN2)
        AddStock(TEN1, New Date(2026, 12, 1), "0101", "4912345000011", "AB-100", 5D, 5D)
        AddStock(TEN2, New Date(2026, 12, 1), "0102", "4912345000011", "AB-100", 4D, 4D)
        ' Setting TEN2 to 仕入区分 '02' makes the two stores differ in both 品別番号 and 仕入区分.
        TestDb.Execute("UPDATE 店頭在庫履歴 SET 仕入区分 = '02' WHERE 在庫店舗ＧＬＮ = ?", TEN2)
        Using oForm As New I50100.frmMain
            oForm.Show()
            DirectCast(oForm.Controls.Find("Cmb_Kouri", True)(0), ComboBox).SelectedValue = DEPT
            Dim oTenpo = DirectCast(oForm.Controls.Find("Uco_TenpoList", True)(0), OBDATEC.UserControll.Uco_TenpoList)
            ' Focusing the store list, then moving focus to another field after checking, lets the
            ' screen react to the change of choice before the boxes are read.
            oTenpo.Focus()
            oTenpo.SetAllItemChecked(True)
            oForm.Controls.Find("Txt_Kataban", True)(0).Focus()
            Assert.Equal(String.Empty, oForm.Controls.Find("Cmb_Hinbetsu", True)(0).Text)
            Assert.Equal(String.Empty, oForm.Controls.Find("Cmb_Siirebun", True)(0).Text)
            DirectCast(oForm.Controls.Find("Btn_Search", True)(0), Button).PerformClick()

            Dim oList = CType(DirectCast(oForm.Controls.Find("Mrs_ZaikoList", True)(0), GrapeCity.Win.MultiRow.GcMultiRow).DataSource, DataTable)
            ' The per-store column sums 5 and 4 show that both stores' stock was listed, so
            ' neither box narrowed the search.
            Assert.Equal({5D, 4D}, {CDec(oList.Compute("SUM([" & TEN1 & "])", "")), CDec(oList.Compute("SUM([" & TEN2 & "])", ""))})
        End Using
    End Sub

End Class
