Imports Xunit
Imports S20160 = OBDATEC.GV.S20160
Imports OBDATEC.FW.DataAccess.Dao.ｍ販売場所

''' <summary>
''' 販売場所登録 (S20160): the check bus's rules and the update bus on a fresh database (new, edited and
''' deleted rows by 入力状態区分), read back through the model the update bus reloads.
''' </summary>
<Collection("WinForms")>
Public Class S20160Test

    ''' <summary>
    ''' Retailer GLN shared by every test here: SeedRetailer inserts it, SearchRetailer selects it
    ''' in the combo, and the update test passes it as DeptGLN, which then appears as 百貨店企業ＧＬＮ on
    ''' every saved row.
    ''' </summary>
    Private Const DEPT As String = "4900000000001"

    ''' <summary>
    ''' Builds a typed row, fills the four columns the buses read, appends it and returns it, so a
    ''' test can change its 入力状態区分 or 選択 later. 主キー補助 defaults to 1; the tests pass 2 for a row in
    ''' state 2 that sits beside another row with the same code.
    ''' </summary>
    Private Shared Function AddPlace(ByVal poTable As dsDao.販売場所マスタDataTable, ByVal psCode As String, ByVal psName As String,
                                     ByVal piStatus As Integer, Optional ByVal piKeyHojo As Integer = 1) As dsDao.販売場所マスタRow
        Dim oRow As dsDao.販売場所マスタRow = poTable.New販売場所マスタRow()
        oRow.販売場所コード = psCode
        oRow.販売場所名称 = psName
        oRow.入力状態区分 = piStatus
        oRow.主キー補助 = piKeyHojo
        poTable.Add販売場所マスタRow(oRow)
        Return oRow
    End Function

    ''' <summary>A fresh database with the company and the retailer DEPT (販売場所コード of 3 digits).</summary>
    Private Shared Sub SeedRetailer()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 販売場所コード桁数) VALUES (?, '01', '丸越', 3)", DEPT)
    End Sub

    ''' <summary>Shows the screen, chooses DEPT and presses 検索; gives the grid.</summary>
    Private Shared Function SearchRetailer(ByVal oForm As S20160.frmMain) As GrapeCity.Win.MultiRow.GcMultiRow
        oForm.Show()
        DirectCast(oForm.Controls.Find("Cmb_Dept", True)(0), ComboBox).SelectedValue = DEPT
        DirectCast(oForm.Controls.Find("Btn_Search", True)(0), Button).PerformClick()
        Return DirectCast(oForm.Controls.Find("Tbl_Hanbaibasho", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
    End Function

    <Fact>
    Public Sub CheckBusNeedsARetailerAndNoTwoLiveRowsWithOneCode()
        Dim oModel As New S20160.clsMainModel
        ' A fresh model has neither a retailer nor a NouhinbasyoList, and the check answers rE1016
        ' for that.
        Dim oBus As New S20160.clsCheckBus(oModel, 1)
        oBus.CsActionBus()
        Assert.StartsWith("rE1016", oModel.ModelMsg)

        ' Rows in state -1 (001), 2 (002, 主キー補助 2) and 1 (002): two rows share code 002, yet no
        ' message comes back, so the state 2 row does not count against the duplicate rule.
        oModel.NouhinbasyoList = New dsDao.販売場所マスタDataTable
        AddPlace(oModel.NouhinbasyoList, "001", "婦人", -1)
        Dim oDeleted = AddPlace(oModel.NouhinbasyoList, "002", "紳士", 2, 2)
        Dim oNew = AddPlace(oModel.NouhinbasyoList, "002", "紳士服", 1)
        oBus = New S20160.clsCheckBus(oModel, 2)
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)

        ' With that row in state 0 instead, two rows with code 002 count, and the answer becomes
        ' rE1046.
        oDeleted.入力状態区分 = 0
        oBus.CsActionBus()
        Assert.StartsWith("rE1046", oModel.ModelMsg)

        ' The list still holds rows in states 0 and 1, so it counts as changed. No row has 選択 set
        ' until oNew gets it.
        oBus = New S20160.clsCheckBus(oModel, 3)
        Assert.True(oBus.PfIsExistChangedRow())
        Assert.False(oBus.PfIsExistCheckedRow())
        oNew.選択 = True
        Assert.True(oBus.PfIsExistCheckedRow())
    End Sub

    <Fact>
    Public Sub UpdateBusInsertsUpdatesAndDeletesByInputState()
        ' No company rows are seeded: the update bus here only writes 販売場所マスタ and reads it back.
        TestDb.Fresh()
        Dim oModel As New S20160.clsMainModel With {.DeptGLN = DEPT, .NouhinbasyoList = New dsDao.販売場所マスタDataTable}
        AddPlace(oModel.NouhinbasyoList, "001", "婦人", 1)
        AddPlace(oModel.NouhinbasyoList, "002", "紳士", 1)
        Dim oBus As New S20160.clsUpdateBus(oModel)
        oBus.CsActionBus()
        ' The bus reloads the list after saving, so both new rows return in state -1 and stay at 2
        ' rows.
        Dim oList As dsDao.販売場所マスタDataTable = oBus.Model.NouhinbasyoList
        Assert.Equal(2, oList.Count)
        Assert.All(oList, Sub(r) Assert.Equal(-1, r.入力状態区分))

        ' Second round on the reloaded list: 001 is renamed (state 0), the saved 002 goes to state
        ' 2 with 主キー補助 2, and a 002 row in state 0 and a new 003 (state 1) are added.
        oList(0).販売場所名称 = "婦人服"
        oList(0).入力状態区分 = 0
        oList(1).入力状態区分 = 2
        oList(1).主キー補助 = 2
        AddPlace(oList, "002", "紳士服", 0)
        AddPlace(oList, "003", "子供", 1)
        ' A new bus on the reloaded model, as the screen would make for a second 確定.
        oBus = New S20160.clsUpdateBus(oBus.Model)
        oBus.CsActionBus()

        ' The table ends with 3 rows: 001 renamed, 002 with the added row's name, and 003 inserted
        ' under DEPT. The reloaded list also counts 3.
        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称 FROM 販売場所マスタ ORDER BY 販売場所コード")
        Assert.Equal(3, oRows.Rows.Count)
        Assert.Equal("婦人服", oRows.Rows(0)("販売場所名称"))
        Assert.Equal("紳士服", oRows.Rows(1)("販売場所名称"))
        Assert.Equal(DEPT, oRows.Rows(2)("百貨店企業ＧＬＮ"))
        Assert.Equal(3, oBus.Model.NouhinbasyoList.Count)
    End Sub

    ''' <summary>A new row with only 販売場所名称 answers rE1016 when left (Tab from its last cell), and Esc drops it.</summary>
    <Fact>
    Public Sub NewRowWithoutACodeAnswersRequiredEntryWhenLeftAndEscDropsIt()
        ' One saved row plus the grid's new-row line gives the 2 rows checked below.
        SeedRetailer()
        TestDb.Execute("INSERT INTO 販売場所マスタ (百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称) VALUES (?, '001', '婦人')", DEPT)
        ' Two answerers, one for the screen's caption and one for an empty caption. The assertions
        ' join what both gathered, so they hold whichever caption the message carries.
        Using oForm As New S20160.frmMain, oAnswerer As New MessageBoxAnswerer("販売場所登録"), oPlain As New MessageBoxAnswerer(String.Empty)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = SearchRetailer(oForm)
            Assert.Equal(2, oGrid.Rows.Count)

            oGrid.Focus()
            ' Only 販売場所名称 is typed in the new row. The Tab from its last cell leaves the row with
            ' no code, which brings up rE1016.
            oGrid.CurrentCell = oGrid.Rows(1).Cells("Mrt_HanbaibashoNM")
            oGrid.BeginEdit(True)
            oGrid.EditingControl.Text = "紳士"
            PressTab(oGrid)
            Assert.StartsWith("rE1016", oAnswerer.Texts.Concat(oPlain.Texts).Single())

            ' Escape is sent as a key-down message (&H100) to the editing control if one is open,
            ' else to the grid's first child control.
            Dim oFocused As Control = If(oGrid.EditingControl, oGrid.Controls(0))
            oFocused.PreProcessMessage(Message.Create(oFocused.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero))
            ' Moving to row 0 and pumping messages would bring up a second message if the row were
            ' still pending. The single text and the row count show that Escape dropped it and row
            ' 1 is the new-row line again.
            oGrid.CurrentCell = oGrid.Rows(0).Cells("Mrt_HanbaibashoNM")
            Application.DoEvents()
            Assert.Single(oAnswerer.Texts.Concat(oPlain.Texts))
            Assert.Equal(2, oGrid.Rows.Count)
            Assert.True(oGrid.Rows(1).IsNewRow)
        End Using
    End Sub

    ''' <summary>
    ''' 確定 pressed on a new row with only 販売場所名称 answers rE1016 and goes no further; a click into that row's
    ''' 販売場所コード reaches the cell without the row check again, and with the code typed 確定 saves the row.
    ''' </summary>
    <Fact>
    Public Sub RefusedRowTakesAClickIntoItsCodeAndDecideSavesIt()
        SeedRetailer()
        Using oForm As New S20160.frmMain, oAnswerer As New MessageBoxAnswerer("販売場所登録"), oPlain As New MessageBoxAnswerer(String.Empty)
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = SearchRetailer(oForm)
            Dim oDecide As Button = DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button)
            ' Clicks into the new row's name cell and types only a name. 確定 is pressed next while
            ' the code is still empty.
            ClickCell(oGrid, 0, "Mrt_HanbaibashoNM")
            oGrid.BeginEdit(True)
            TypeKeys(oGrid, "紳士")

            ClickAt(oDecide, New Point(10, 10))
            ' The click into 販売場所コード comes after the refusal. Exactly one message and the current
            ' cell being the code cell show that the row was not checked a second time.
            ClickCell(oGrid, 0, "Mrt_HanbaibashoCd")
            Assert.StartsWith("rE1016", oAnswerer.Texts.Concat(oPlain.Texts).Single())
            Assert.Equal("Mrt_HanbaibashoCd", oGrid.CurrentCell.Name)

            ' With the code typed, the second 確定 ends with rI1005 as its last message, and the row
            ' is found in the database under 002.
            TypeKeys(oGrid, "002")
            ClickAt(oDecide, New Point(10, 10))
            Assert.StartsWith("rI1005", oAnswerer.Texts.Concat(oPlain.Texts).Last())
            Assert.Equal("紳士", TestDb.Query("SELECT 販売場所名称 FROM 販売場所マスタ WHERE 販売場所コード = '002'").Rows(0)(0))
        End Using
    End Sub

End Class
