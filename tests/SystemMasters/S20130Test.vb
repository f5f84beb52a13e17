Imports Xunit
Imports S20130 = OBDATEC.GV.S20130

''' <summary>
''' 店出場所登録 (S20130): the check bus's rules and the update bus on a fresh database (new, edited and
''' deleted rows by 入力状態区分), read back through the model the update bus reloads.
''' </summary>
<Collection("WinForms")>
Public Class S20130Test

    Private Const DEPT As String = "4900000000001"
    Private Const TENPO As String = "4900000000101"

    ''' <summary>
    ''' Builds a row with the given code, name and 入力状態区分 (主キー補助 defaults to 1), adds it to the
    ''' table and returns it so a test can change its state afterwards, as the first test does.
    ''' </summary>
    Private Shared Function AddSpot(ByVal poTable As S20130.dsDao.店出場所マスタDataTable, ByVal psCode As String, ByVal psName As String,
                                    ByVal piStatus As Integer, Optional ByVal piKeyHojo As Integer = 1) As S20130.dsDao.店出場所マスタRow
        Dim oRow As S20130.dsDao.店出場所マスタRow = poTable.New店出場所マスタRow()
        oRow.店出場所コード = psCode
        oRow.店出場所名称 = psName
        oRow.入力状態区分 = piStatus
        oRow.主キー補助 = piKeyHojo
        poTable.Add店出場所マスタRow(oRow)
        Return oRow
    End Function

    <Fact>
    Public Sub CheckBusNeedsRetailerAndStoreAndNoTwoLiveRowsWithOneCode()
        ' Only the retailer is set, so the SEARCH check stops at the missing store and points
        ' ModelMsgTarget at Cmb_Tenpo.
        Dim oModel As New S20130.clsMainModel With {.DeptGLN = DEPT}
        Dim oBus As New S20130.clsCheckBus(oModel, S20130.clsCheckBus.enumChkPtn.SEARCH)
        oBus.CsActionBus()
        Assert.Equal("Cmb_Tenpo", oModel.ModelMsgTarget)

        oModel.MisedashiList = New S20130.dsDao.店出場所マスタDataTable
        ' -1 is the state the update bus gives every row it reloads, as the second test shows.
        AddSpot(oModel.MisedashiList, "01", "正面", -1)
        ' Code 02 appears twice, once marked 2 (deleted) and once as a new row (1); with no
        ' message expected, a deleted row does not count against a repeated code.
        Dim oDeleted = AddSpot(oModel.MisedashiList, "02", "催事", 2, 2)
        AddSpot(oModel.MisedashiList, "02", "催事場", 1)
        oBus = New S20130.clsCheckBus(oModel, S20130.clsCheckBus.enumChkPtn.UPDATE)
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)
        ' Rows at 1 and 2 make the list count as changed, yet the test expects no checked row
        ' among them.
        Assert.True(oBus.PfIsExistChangedRow())
        Assert.False(oBus.PfIsExistCheckedRow())

        ' Turning the deleted row into an edited one (0) leaves two live rows with code 02; the
        ' same bus, run again, reads the model anew and answers rE1046.
        oDeleted.入力状態区分 = 0
        oBus.CsActionBus()
        Assert.StartsWith("rE1046", oModel.ModelMsg)
    End Sub

    <Fact>
    Public Sub UpdateBusInsertsUpdatesAndDeletesByInputState()
        TestDb.Fresh()
        Dim oModel As New S20130.clsMainModel With {.DeptGLN = DEPT, .TenpoGLN = TENPO, .MisedashiList = New S20130.dsDao.店出場所マスタDataTable}
        AddSpot(oModel.MisedashiList, "01", "正面", 1)
        AddSpot(oModel.MisedashiList, "02", "催事", 1)
        Dim oBus As New S20130.clsUpdateBus(oModel)
        ' Both rows are new (1), so both are inserted; the model's list is then reloaded with
        ' every row at -1.
        oBus.CsActionBus()
        Dim oList As S20130.dsDao.店出場所マスタDataTable = oBus.Model.MisedashiList
        Assert.Equal(2, oList.Count)
        Assert.All(oList, Sub(r) Assert.Equal(-1, r.入力状態区分))

        ' Row 01 is edited (0), row 02 deleted (2) and 03 added (1), so the table ends with 01
        ' renamed and 03, two rows in all.
        oList(0).店出場所名称 = "正面入口"
        oList(0).入力状態区分 = 0
        oList(1).入力状態区分 = 2
        AddSpot(oList, "03", "地下", 1)
        ' The second bus runs on the model the first one reloaded, carrying the marks set above.
        oBus = New S20130.clsUpdateBus(oBus.Model)
        oBus.CsActionBus()

        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 店出場所コード, 店出場所名称 FROM 店出場所マスタ ORDER BY 店出場所コード")
        Assert.Equal(2, oRows.Rows.Count)
        Assert.Equal("正面入口", oRows.Rows(0)("店出場所名称"))
        Assert.Equal("03", oRows.Rows(1)("店出場所コード"))
        ' The inserted row takes its store GLN from the model, not from the row.
        Assert.Equal(TENPO, oRows.Rows(1)("百貨店店舗ＧＬＮ"))
        Assert.Equal(2, oBus.Model.MisedashiList.Count)
    End Sub

    <Fact>
    Public Sub ConfirmedDeleteOnTheScreenRebindsTheShorterListWithItsEntryRow()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード) VALUES ('4900000009991', '4900000009992', '01')")
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 店出場所コード桁数) VALUES (?, '01', '丸越', 2)", DEPT)
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード, 百貨店店舗名) VALUES (?, ?, '01', '本店')", DEPT, TENPO)
        ' Three saved spots under one retailer whose 店出場所コード桁数 is 2.
        TestDb.Execute("INSERT INTO 店出場所マスタ VALUES (?, ?, '01', '正面'), (?, ?, '02', '催事'), (?, ?, '03', '地下')", DEPT, TENPO, DEPT, TENPO, DEPT, TENPO)
        Using oForm As New S20130.frmMain, oAnswerer As New MessageBoxAnswerer("店出場所登録"), oPlain As New MessageBoxAnswerer(String.Empty)
            oForm.Show()
            DirectCast(oForm.Controls.Find("Cmb_Dept", True)(0), ComboBox).SelectedValue = DEPT
            DirectCast(oForm.Controls.Find("Cmb_Tenpo", True)(0), ComboBox).SelectedValue = TENPO
            DirectCast(oForm.Controls.Find("Btn_Search", True)(0), Button).PerformClick()
            Dim oGrid As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(oForm.Controls.Find("Tbl_Misedashi", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
            ' Three saved rows plus the grid's empty entry row make 4.
            Assert.Equal(4, oGrid.Rows.Count)

            ' 01 renamed, 03 ticked (the current cell left on it) and deleted, then 確定
            oGrid.Rows(0).Cells("Mrt_MisedashiNm").Value = "正面入口"
            ' The current cell stays on the ticked row when 削除 is pressed.
            oGrid.CurrentCell = oGrid.Rows(2).Cells("Mrc_Sentaku")
            oGrid.Rows(2).Cells("Mrc_Sentaku").Value = True
            DirectCast(oForm.Controls.Find("Btn_Delete", True)(0), Button).PerformClick()
            DirectCast(oForm.Controls.Find("Btn_Decide", True)(0), Button).PerformClick()
            ' Lets the queued messages run before the dialogs and grid are checked.
            Application.DoEvents()
            ' The titled answerer records the 確定 question; the untitled one records the closing
            ' notice.
            Assert.Equal({"rQ1001：確定処理を実行します。よろしいですか？"}, oAnswerer.Texts.ToArray())
            Assert.Equal({"rI1005：確定処理が終了しました。"}, oPlain.Texts.ToArray())
            ' After 確定, the grid holds 01 and 02 and the entry row at the end.
            Assert.Equal(3, oGrid.Rows.Count)
            Assert.True(oGrid.Rows(2).IsNewRow)
        End Using
        ' Only 01 (renamed) and 02 remain in the table.
        Assert.Equal("01 正面入口|02 催事", String.Join("|", TestDb.Query("SELECT 店出場所コード, 店出場所名称 FROM 店出場所マスタ ORDER BY 店出場所コード").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1))))
    End Sub

End Class
