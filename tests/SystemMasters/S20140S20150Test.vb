Imports Xunit
Imports S20140 = OBDATEC.GV.S20140
Imports S20150 = OBDATEC.GV.S20150

''' <summary>
''' 百貨店商品コード (S20140) and 取引条件 (S20150): the check buses' rules and the update buses on a fresh
''' database (new, edited and deleted rows by 入力状態区分) under one retailer, store and 品別番号.
''' </summary>
<Collection("WinForms")>
Public Class S20140S20150Test

    Private Const DEPT As String = "4900000000001"
    Private Const TENPO As String = "4900000000101"
    Private Const HIN As String = "0101"

    Private Shared Function AddCode(ByVal poTable As S20140.dsDao.百貨店商品コードマスタDataTable, ByVal psCode As String, ByVal psName As String,
                                    ByVal piStatus As Integer, Optional ByVal piKeyHojo As Integer = 1) As S20140.dsDao.百貨店商品コードマスタRow
        Dim oRow As S20140.dsDao.百貨店商品コードマスタRow = poTable.New百貨店商品コードマスタRow()
        oRow.百貨店商品コード = psCode
        oRow.百貨店商品コード名称 = psName
        oRow.税区分 = "1"
        oRow.入力状態区分 = piStatus
        oRow.主キー補助 = piKeyHojo
        poTable.Add百貨店商品コードマスタRow(oRow)
        Return oRow
    End Function

    Private Shared Function AddJoken(ByVal poTable As S20150.dsDao.取引条件マスタDataTable, ByVal psCode As String, ByVal pdRate As Decimal,
                                     ByVal piStatus As Integer) As S20150.dsDao.取引条件マスタRow
        Dim oRow As S20150.dsDao.取引条件マスタRow = poTable.New取引条件マスタRow()
        oRow.取引条件 = psCode
        oRow.取引条件名称 = "条件" & psCode
        oRow.仕入区分 = "1"
        oRow.原価率 = pdRate
        oRow.入力状態区分 = piStatus
        poTable.Add取引条件マスタRow(oRow)
        Return oRow
    End Function

    <Fact>
    Public Sub CheckBusesNeedTheSelectionAndNoTwoLiveRowsWithOneCode()
        Dim oModel As New S20140.clsMainModel With {.DeptGLN = DEPT, .TenpoGLN = TENPO}
        Dim oBus As New S20140.clsCheckBus(oModel, 1)
        oBus.CsActionBus()
        Assert.Equal("Cmb_Hinbetsu", oModel.ModelMsgTarget)

        oModel.HSyohinList = New S20140.dsDao.百貨店商品コードマスタDataTable
        AddCode(oModel.HSyohinList, "100001", "ブラウス", -1)
        Dim oDeleted = AddCode(oModel.HSyohinList, "100002", "スカート", 2, 2)
        AddCode(oModel.HSyohinList, "100002", "スカート２", 1)
        oBus = New S20140.clsCheckBus(oModel, 2)
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)
        oDeleted.入力状態区分 = 0
        oBus.CsActionBus()
        Assert.StartsWith("rE1046", oModel.ModelMsg)
        Call New S20140.clsCheckBus(oModel, 3).CsActionBus()
        Assert.StartsWith("rQ1013", oModel.ModelMsg)

        Dim oJoken As New S20150.clsMainModel With {.DeptGLN = DEPT, .TenpoGLN = TENPO, .HinbetsuNo = HIN, .TorihikiList = New S20150.dsDao.取引条件マスタDataTable}
        AddJoken(oJoken.TorihikiList, "01", 60D, -1)
        Dim oClose As New S20150.clsCheckBus(oJoken, 3)
        oClose.CsActionBus()
        Assert.Equal(String.Empty, oJoken.ModelMsg)
        oJoken.TorihikiList(0).選択 = True
        oClose.CsActionBus()
        Assert.StartsWith("rQ1013", oJoken.ModelMsg)
    End Sub

    <Fact>
    Public Sub UpdateBusesInsertUpdateAndDeleteByInputState()
        TestDb.Fresh()
        Dim oModel As New S20140.clsMainModel With {.DeptGLN = DEPT, .TenpoGLN = TENPO, .HinbetsuNo = HIN, .HSyohinList = New S20140.dsDao.百貨店商品コードマスタDataTable}
        AddCode(oModel.HSyohinList, "100001", "ブラウス", 1)
        AddCode(oModel.HSyohinList, "100002", "スカート", 1)
        Dim oBus As New S20140.clsUpdateBus(oModel)
        oBus.CsActionBus()
        Dim oList = oBus.Model.HSyohinList
        Assert.Equal(2, oList.Count)
        oList(0).百貨店商品コード名称 = "ブラウス春"
        oList(0).入力状態区分 = 0
        oList(1).入力状態区分 = 2
        Call New S20140.clsUpdateBus(oBus.Model).CsActionBus()
        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード名称, 税区分 FROM 百貨店商品コードマスタ")
        Assert.Equal(1, oRows.Rows.Count)
        Assert.Equal("ブラウス春", oRows.Rows(0)("百貨店商品コード名称"))
        Assert.Equal(HIN, oRows.Rows(0)("品別番号"))
        Assert.Equal("1", oRows.Rows(0)("税区分"))

        Dim oJoken As New S20150.clsMainModel With {.DeptGLN = DEPT, .TenpoGLN = TENPO, .HinbetsuNo = HIN, .TorihikiList = New S20150.dsDao.取引条件マスタDataTable}
        AddJoken(oJoken.TorihikiList, "01", 60.5D, 1)
        AddJoken(oJoken.TorihikiList, "02", 70D, 1)
        Dim oJBus As New S20150.clsUpdateBus(oJoken)
        oJBus.CsActionBus()
        Dim oJList = oJBus.Model.TorihikiList
        Assert.Equal(60.5D, oJList(0).原価率)
        oJList(0).原価率 = 55D
        oJList(0).入力状態区分 = 0
        oJList(1).入力状態区分 = 2
        AddJoken(oJList, "03", 65D, 1)
        Call New S20150.clsUpdateBus(oJBus.Model).CsActionBus()
        Dim oJRows As DataTable = TestDb.Query("SELECT 取引条件, 原価率 FROM 取引条件マスタ ORDER BY 取引条件")
        Assert.Equal(2, oJRows.Rows.Count)
        Assert.Equal(55D, Convert.ToDecimal(oJRows.Rows(0)("原価率")))
        Assert.Equal("03", oJRows.Rows(1)("取引条件"))
    End Sub

    <Fact>
    Public Sub DuplicateCodeInTheNewRowIsRefusedOnTheScreen()
        SeedSelection()
        TestDb.Execute("INSERT INTO 百貨店商品コードマスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 百貨店商品コード, 百貨店商品コード名称, 税区分) VALUES (?, ?, ?, '100001', 'ブラウス', '1')", DEPT, TENPO, HIN)
        Using oForm As New S20140.frmMain, oAnswerer As New MessageBoxAnswerer("百貨店商品コード登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_HSyohin")
            Assert.True(oGrid.Rows(1).IsNewRow)

            ' the listed code typed into the new row (and a 税区分 chosen), then 確定, then a click on the listed row
            oGrid.CurrentCell = oGrid.Rows(1).Cells("Mrt_ShohinCd")
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "100001"
            oGrid.CurrentCell = oGrid.Rows(1).Cells("Tcl_Cmb_TaxKbn")
            oGrid.BeginEdit(True)
            DirectCast(oGrid.EditingControl, ComboBox).SelectedIndex = 1
            oGrid.EndEdit()
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_ShohinCdNm")
            Application.DoEvents()

            Assert.Equal(2, oAnswerer.Texts.Count)
            Assert.All(oAnswerer.Texts, Sub(t) Assert.StartsWith("rE1046", t))
            Assert.Equal(1, oGrid.CurrentCell.RowIndex)
            Assert.Equal(1, DirectCast(oGrid.DataSource, DataTable).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub RepeatedJokenInTheNewRowIsRefusedWhenTheRowIsLeft()
        SeedSelection()
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価率) VALUES (?, ?, ?, '01', '条件01', '1', '01', 60)", DEPT, TENPO, HIN)
        Using oForm As New S20150.frmMain, oAnswerer As New MessageBoxAnswerer("取引条件登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_Torihikijk")
            FillRow(oGrid, 1, True, {"Mrt_TorihikiJokenCd", "01"}, {"Tcl_Cmb_ShiireKbn", "01 買取"}, {"Tcl_Cmb_GenkaNyuryokuKbn", "01 入力"})
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_TorihikiJokenNm")
            Application.DoEvents()

            Assert.Single(oAnswerer.Texts)
            Assert.StartsWith("rE1046", oAnswerer.Texts(0))
        End Using
    End Sub

    Private Shared Sub SeedSelection()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名) VALUES (?, '01', '丸越')", DEPT)
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗名) VALUES (?, ?, '01', '本店')", DEPT, TENPO)
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, ?, ?, '婦人')", DEPT, TENPO, HIN)
    End Sub

    ''' <summary>Shows the screen, searches the selection and returns the screen's grid.</summary>
    Private Shared Function Search(ByVal poForm As Form, ByVal psGrid As String) As GrapeCity.Win.MultiRow.GcMultiRow
        poForm.Show()
        DirectCast(poForm.Controls.Find("Cmb_Dept", True)(0), ComboBox).SelectedValue = DEPT
        DirectCast(poForm.Controls.Find("Cmb_Tenpo", True)(0), ComboBox).SelectedValue = TENPO
        DirectCast(poForm.Controls.Find("Cmb_Hinbetsu", True)(0), ComboBox).SelectedValue = HIN
        DirectCast(poForm.Controls.Find("Btn_Search", True)(0), Button).PerformClick()
        Return DirectCast(poForm.Controls.Find(psGrid, True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
    End Function

    ''' <summary>Puts each (cell, text) into the row's cell through its editing box, ending each edit when pbEndEdit</summary>
    Private Shared Sub FillRow(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, ByVal piRow As Integer, ByVal pbEndEdit As Boolean, ByVal ParamArray paInputs As String()())
        For Each oInput As String() In paInputs
            poGrid.CurrentCell = poGrid.Rows(piRow).Cells(oInput(0))
            poGrid.BeginEdit(True)
            poGrid.EditingControl.Text = oInput(1)
            If pbEndEdit Then poGrid.EndEdit()
        Next
    End Sub

    ''' <summary>
    ''' Tab from the new row's 税区分 with its list dropped down (as a double-click opens it) commits the row with the chosen
    ''' 税区分 and goes on; the list is closed before the grid drops the box (left open, the X error that follows kills the program).
    ''' </summary>
    <Fact>
    Public Sub TabWithTheTaxListOpenCommitsTheRow()
        SeedSelection()
        Using oForm As New S20140.frmMain, oAnswerer As New MessageBoxAnswerer("百貨店商品コード登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_HSyohin")
            oGrid.Focus()
            FillRow(oGrid, 0, False, {"Mrt_ShohinCd", "100001"}, {"Mrt_ShohinCdNm", "ブラウス"}, {"Tcl_Cmb_TaxKbn", ""})
            Dim oCombo As ComboBox = DirectCast(oGrid.EditingControl, ComboBox)
            oCombo.DroppedDown = True
            oCombo.SelectedIndex = 2
            PressTab(oGrid)

            Assert.True(oCombo.IsDisposed)
            Assert.False(oCombo.DroppedDown)
            Assert.Empty(oAnswerer.Texts)
            Assert.Equal(1, oGrid.CurrentCell.RowIndex)
            Dim oRows As DataTable = DirectCast(oGrid.DataSource, DataTable)
            Assert.Equal({"100001", "2"}, {oRows.Rows(0)("百貨店商品コード"), oRows.Rows(0)("税区分")})
        End Using
    End Sub

    ''' <summary>A new row without 税区分 (marked required) is refused on leaving it and at 確定; nothing is written.</summary>
    <Fact>
    Public Sub NewRowWithoutTaxIsRefused()
        SeedSelection()
        Using oForm As New S20140.frmMain, oAnswerer As New MessageBoxAnswerer("百貨店商品コード登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_HSyohin")
            oGrid.Focus()
            FillRow(oGrid, 0, False, {"Mrt_ShohinCd", "100001"}, {"Mrt_ShohinCdNm", "ブラウス"})
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Tcl_Cmb_TaxKbn")
            PressTab(oGrid)
            Assert.Equal(0, oGrid.CurrentCell.RowIndex)
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()

            Assert.Equal(2, oAnswerer.Texts.Count)
            Assert.All(oAnswerer.Texts, Sub(t) Assert.StartsWith("rE1016", t))
            Assert.Empty(TestDb.Query("SELECT * FROM 百貨店商品コードマスタ").Rows)
        End Using
    End Sub

    ''' <summary>
    ''' 削除 of a row typed in and not yet saved takes it out of the list; a click on the grid after it moves to the clicked cell
    ''' (the grid no longer leaves the removed row, which killed the program) and 確定 saves the other rows.
    ''' </summary>
    <Fact>
    Public Sub ClickAfterDeletingANewRowGoesOnAndDecideSavesTheRest()
        SeedSelection()
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価率) VALUES (?, ?, ?, '01', '条件01', '1', '01', 60)", DEPT, TENPO, HIN)
        Using oForm As New S20150.frmMain, oAnswerer As New MessageBoxAnswerer("取引条件登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_Torihikijk")
            oGrid.Focus()
            FillRow(oGrid, 1, True, {"Mrt_TorihikiJokenCd", "09"}, {"Mrt_TorihikiJokenNm", "条件09"}, {"Tcl_Cmb_ShiireKbn", "01 買取"}, {"Tcl_Cmb_GenkaNyuryokuKbn", "01 入力"}, {"Mrt_Genkaritsu", "65"})
            ClickCell(oGrid, 0, "Mrt_TorihikiJokenNm")
            ClickCell(oGrid, 1, "Mrc_Sentaku")
            DirectCast(oForm.Controls.Find("Btn_Delete", True)(0), Button).PerformClick()
            ClickCell(oGrid, 0, "Mrt_TorihikiJokenNm")
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "条件01改"
            oGrid.EndEdit()
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()

            Assert.Equal(2, oAnswerer.Texts.Count)
            Dim oRows As DataTable = TestDb.Query("SELECT 取引条件, 取引条件名称 FROM 取引条件マスタ")
            Assert.Equal(1, oRows.Rows.Count)
            Assert.Equal({"01", "条件01改"}, {oRows.Rows(0)("取引条件"), oRows.Rows(0)("取引条件名称")})
        End Using
    End Sub

    ''' <summary>
    ''' In a saved row, Down in the 原価算出区分 list opened by F2 picks the next item and stays in the cell (the grid does not
    ''' also go to the next row); Tab leaves it and 確定 saves the item.
    ''' </summary>
    <Fact>
    Public Sub DownInASavedRowsListStaysInTheCell()
        SeedSelection()
        For Each sJoken As String In {"01", "02"}
            TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価算出区分, 原価率) VALUES (?, ?, ?, ?, '条件', '01', '01', '1', 60)", DEPT, TENPO, HIN, sJoken)
        Next
        Using oForm As New S20150.frmMain, oAnswerer As New MessageBoxAnswerer("取引条件登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_Torihikijk")
            ClickCell(oGrid, 0, "Tcl_Cmb_GenkaCalKbn")
            PressKeyOnGrid(oGrid, Keys.F2)
            PressKeyOnGrid(oGrid, Keys.Down)

            Assert.Equal(0, oGrid.CurrentCell.RowIndex)
            Assert.Equal("2 一位そのまま", oGrid.EditingControl.Text)
            PressTab(oGrid)
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()
            Assert.Equal("2", TestDb.Query("SELECT 原価算出区分 FROM 取引条件マスタ WHERE 取引条件 = '01'").Rows(0)(0))
        End Using
    End Sub

    ''' <summary>
    ''' 削除 of the upper of two new rows, then a click on the grid moves there: the binding stood on the empty new row at the end,
    ''' whose refused commit came back again and again until the stack overflowed. 確定 saves the kept row.
    ''' </summary>
    <Fact>
    Public Sub ClickAfterDeletingTheUpperOfTwoNewRowsGoesOnAndDecideSavesTheLower()
        SeedSelection()
        Using oForm As New S20150.frmMain, oAnswerer As New MessageBoxAnswerer("取引条件登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_Torihikijk")
            oGrid.Focus()
            For Each sCode As String In {"07", "08"}
                For Each oInput As String() In {({"Mrt_TorihikiJokenCd", sCode}), ({"Mrt_TorihikiJokenNm", "条件" & sCode}), ({"Tcl_Cmb_ShiireKbn", "01 買取"}), ({"Tcl_Cmb_GenkaNyuryokuKbn", "01 入力"}), ({"Mrt_Genkaritsu", "65"}), ({"Tcl_Cmb_GenkaCalKbn", ""})}
                    ClickCell(oGrid, oGrid.Rows.Count - 1, oInput(0))
                    oGrid.BeginEdit(True)
                    oGrid.EditingControl.Text = oInput(1)
                Next
                PressTab(oGrid)
            Next
            ClickCell(oGrid, 0, "Mrc_Sentaku")
            DirectCast(oForm.Controls.Find("Btn_Delete", True)(0), Button).PerformClick()
            ClickCell(oGrid, 0, "Mrt_TorihikiJokenNm")
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()

            Assert.Equal(2, oAnswerer.Texts.Count)
            Dim oRows As DataTable = TestDb.Query("SELECT 取引条件 FROM 取引条件マスタ")
            Assert.Equal({"08"}, oRows.Rows.Cast(Of DataRow)().Select(Function(r) r("取引条件")))
        End Using
    End Sub

    ''' <summary>
    ''' Text 原価率 can't take, put into the new row's box as a paste puts it, then Tab: the box gives back its empty value and Tab goes on
    ''' in the new row without a word (the commit of the empty new row that followed a refused value killed the program).
    ''' </summary>
    <Fact>
    Public Sub TabFromTextTheRateCannotTakeInTheNewRowGoesOn()
        SeedSelection()
        Using oForm As New S20150.frmMain, oAnswerer As New MessageBoxAnswerer("取引条件登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_Torihikijk")
            ClickCell(oGrid, 0, "Mrt_Genkaritsu")
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "abc"
            PressTab(oGrid)

            Assert.Empty(oAnswerer.Texts)
            Assert.Equal({0, "Tcl_Cmb_GenkaCalKbn"}, {oGrid.CurrentCell.RowIndex, oGrid.CurrentCell.Name})
            Assert.True(oGrid.Rows(0).IsNewRow)
        End Using
    End Sub

    ''' <summary>
    ''' A new row without 仕入区分 (required by the template) is refused with rE1016 when it is left and at 確定; nothing is written.
    ''' </summary>
    <Fact>
    Public Sub NewRowWithoutShiireKbnIsRefusedAndNotSaved()
        SeedSelection()
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価率) VALUES (?, ?, ?, '01', '条件01', '01', '01', 60)", DEPT, TENPO, HIN)
        Using oForm As New S20150.frmMain, oAnswerer As New MessageBoxAnswerer("取引条件登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_Torihikijk")
            FillRow(oGrid, 1, True, {"Mrt_TorihikiJokenCd", "04"}, {"Tcl_Cmb_GenkaNyuryokuKbn", "01 入力"})
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_TorihikiJokenNm")
            Application.DoEvents()
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()

            Assert.Equal(2, oAnswerer.Texts.Count)
            Assert.All(oAnswerer.Texts, Sub(t) Assert.StartsWith("rE1016", t))
            Assert.Equal(1, oGrid.CurrentCell.RowIndex)
            Assert.Equal(1, TestDb.Query("SELECT 取引条件 FROM 取引条件マスタ").Rows.Count)
        End Using
    End Sub

    ''' <summary>Letters typed into 原価率 of the new row leave the box as it was, digits go in; Tab goes on without a word.</summary>
    <Fact>
    Public Sub LettersTypedIntoTheRateAreRefusedAndDigitsGoIn()
        SeedSelection()
        Using oForm As New S20150.frmMain, oAnswerer As New MessageBoxAnswerer("取引条件登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_Torihikijk")
            ClickCell(oGrid, 0, "Mrt_Genkaritsu")
            oGrid.BeginEdit(True)
            TypeKeys(oGrid, "a6bc5")
            Assert.Equal("65", oGrid.EditingControl.Text)
            PressTab(oGrid)
            Assert.Empty(oAnswerer.Texts)
            Assert.Equal("Tcl_Cmb_GenkaCalKbn", oGrid.CurrentCell.Name)
        End Using
    End Sub

    ''' <summary>
    ''' A saved row's 原価率 (0 to 100) on Tab, as a numeric up-down box leaves: text that is no number (put in as a paste puts it)
    ''' gives back the value it had, a number outside the range becomes the nearest bound; the edit ends and 確定 saves what it shows.
    ''' </summary>
    <Fact>
    Public Sub RateGivesBackItsValueForTextAndTakesTheNearestBound()
        SeedSelection()
        TestDb.Execute("INSERT INTO 取引条件マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 取引条件, 取引条件名称, 仕入区分, 原価入力区分, 原価率) VALUES (?, ?, ?, '01', '条件01', '01', '01', 60)", DEPT, TENPO, HIN)
        Using oForm As New S20150.frmMain, oAnswerer As New MessageBoxAnswerer("取引条件登録")
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = Search(oForm, "Tbl_Torihikijk")
            For Each oStep As String() In {({"12ab", "60.00000"}), ({"-5", "0.00000"}), ({"150", "100.00000"})}
                FillRow(oGrid, 0, False, {"Mrt_Genkaritsu", oStep(0)})
                PressTab(oGrid)
                Assert.Equal({"Tcl_Cmb_GenkaCalKbn", oStep(1)}, {oGrid.CurrentCell.Name, oGrid.Rows(0).Cells("Mrt_Genkaritsu").EditedFormattedValue})
            Next
            Assert.Empty(oAnswerer.Texts)
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()
            Assert.Equal(100D, Convert.ToDecimal(TestDb.Query("SELECT 原価率 FROM 取引条件マスタ").Rows(0)(0)))
        End Using
    End Sub

End Class
