Imports Xunit
Imports B20110 = OBDATEC.GV.B20110

''' <summary>
''' 伝票明細 (B20110): a slip read by the search bus, shipment quantities corrected and saved through the
''' part's update bus; the lines and the header totals are read back from the database.
''' </summary>
<Collection("WinForms")>
Public Class B20110Test

    <Fact>
    Public Sub CorrectedShipmentQuantitiesAreSavedWithTheHeaderTotals()
        ' Fresh database with the supplier, then slip D0001 at status 3 with two lines ordered 10
        ' and 5, at cost 100 and price 200 each.
        SlipData.FreshWithCompany()
        SlipData.AddSlip("D0001", 3, #2026/12/01#)

        ' Status 3 is the status the slip was entered with.
        Dim oModel As New B20110.clsMainModel With {.CompanyGln = SlipData.Dept, .DenpyouNo = "D0001", .Status = 3}
        Dim oSearch As New B20110.clsSearchBus(oModel)
        oSearch.CsActionBus()
        ' An empty message means the search found the slip.
        Assert.Equal(String.Empty, oModel.ModelMsg)
        Assert.Equal(2, oModel.MeisaiList.Count)
        Assert.Equal(10D, oModel.MeisaiList(0).数量)
        Assert.Equal(10D, oModel.MeisaiList(0).出荷数量)

        ' Line 1 ships 7 of 10; the form's totals follow the lines (cost 100 per piece).
        oModel.MeisaiList(0).出荷数量 = 7
        oModel.MeisaiList(0).欠品数量 = 3
        oModel.ChangedTotalSuryo = 12
        ' The header assertions below expect these sums to be 1200 = 7×100 + 5×100 and 2400 =
        ' 7×200 + 5×200.
        oModel.ChangedTotalGenka = CDec(oModel.MeisaiList.Compute("SUM(原価)", ""))
        oModel.ChangedTotalBaika = CDec(oModel.MeisaiList.Compute("SUM(売価)", ""))
        oModel.Memo = "メモ"
        Call New B20110.clsUpdateBus(oModel).CsActionBus()

        Dim dtLine As DataTable = TestDb.Query("SELECT 出荷数量, 欠品数量 FROM 実績明細 WHERE 伝票番号 = ? ORDER BY 伝票行番号", "D0001")
        Assert.Equal(7D, CDec(dtLine.Rows(0)(0)))
        Assert.Equal(3D, CDec(dtLine.Rows(0)(1)))
        Assert.Equal(5D, CDec(dtLine.Rows(1)(0)))
        Dim dtHead As DataTable = TestDb.Query("SELECT 出荷伝票発注数量合計, 出荷伝票原価金額合計, 出荷伝票売価金額合計, 発注メモ FROM 実績ヘダー WHERE 伝票番号 = ?", "D0001")
        Assert.Equal(12D, CDec(dtHead.Rows(0)(0)))
        Assert.Equal(1200D, CDec(dtHead.Rows(0)(1)))
        Assert.Equal(2400D, CDec(dtHead.Rows(0)(2)))
        Assert.Equal("メモ", dtHead.Rows(0)(3).ToString)
    End Sub

    <Fact>
    Public Sub AMissingSlipGivesTheNoRecordMessage()
        SlipData.FreshWithCompany()
        ' No slip NONE exists in the fresh database.
        Dim oModel As New B20110.clsMainModel With {.CompanyGln = SlipData.Dept, .DenpyouNo = "NONE", .Status = 3}
        Call New B20110.clsSearchBus(oModel).CsActionBus()
        Assert.StartsWith("rE1040", oModel.ModelMsg)
    End Sub

    ''' <summary>Opens slip D0001 (status 3) in the form and types the text into the given grid cell.</summary>
    Private Shared Function OpenAndType(ByVal psGrid As String, ByVal psCell As String, ByVal psText As String) As B20110.frmMain
        ' MainModel is set before Show; 3 is the same status the tests enter their slips with.
        Dim oForm As New B20110.frmMain(3) With {.MainModel = New B20110.clsMainModel With {.CompanyGln = SlipData.Dept, .DenpyouNo = "D0001"}}
        oForm.Show()
        Dim oGrid = DirectCast(oForm.Controls.Find(psGrid, True)(0), GrapeCity.Win.MultiRow.GcMultiRow)
        oGrid.CurrentCell = oGrid.Rows(0).Cells(psCell)
        ' BeginEdit returns False when the cell cannot be edited, and EditingControl would then be
        ' Nothing.
        Assert.True(oGrid.BeginEdit(True))
        oGrid.EditingControl.Text = psText
        oGrid.EndEdit()
        Return oForm
    End Function

    <Fact>
    Public Sub AnEditedMemoIsSavedOnUpdateAndShownAgain()
        SlipData.FreshWithCompany()
        SlipData.AddSlip("D0001", 3, #2026/12/01#)
        ' A stored memo that differs from the typed one shows that the save replaced it; the
        ' UPDATE has no WHERE because only this slip exists.
        TestDb.Execute("UPDATE 実績ヘダー SET 発注メモ = '旧メモ'")
        ' OK is given for each of two boxes titled 伝票明細, and the last text recorded is the
        ' completion message.
        Using oForm = OpenAndType("Tbl_Header2", "Txt_Teikiyou2", "新メモ"), oAnswerer As New MessageBoxAnswerer("伝票明細", DialogResult.OK, DialogResult.OK)
            DirectCast(oForm.Controls.Find("Btn_Update", True)(0), Button).PerformClick()
            Assert.StartsWith("rI1001", oAnswerer.Texts.Last())
            Assert.Equal("新メモ", TestDb.Query("SELECT 発注メモ FROM 実績ヘダー").Rows(0)(0))
            Assert.Equal("新メモ", DirectCast(oForm.Controls.Find("Tbl_Header2", True)(0), GrapeCity.Win.MultiRow.GcMultiRow)(0, "Txt_Teikiyou2").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AShipmentAboveTheOrderedQuantityIsRefusedAndNothingSaved()
        SlipData.FreshWithCompany()
        SlipData.AddSlip("D0001", 3, #2026/12/01#)
        Using oForm = OpenAndType("Tbl_Meisai", "Txt_Suryo2", "11"), oAnswerer As New MessageBoxAnswerer(String.Empty), oQuestion As New MessageBoxAnswerer("伝票明細", DialogResult.OK, DialogResult.OK)
            DirectCast(oForm.Controls.Find("Btn_Update", True)(0), Button).PerformClick()
            Assert.StartsWith("rE1504", oAnswerer.Texts.Single())
            ' No question was recorded, so the refusal comes before the update is asked about.
            Assert.Empty(oQuestion.Texts)
            ' AddSlip never writes 出荷数量, so DBNull shows nothing was saved.
            Assert.True(IsDBNull(TestDb.Query("SELECT 出荷数量 FROM 実績明細 WHERE 伝票行番号 = 1").Rows(0)(0)))
        End Using
    End Sub

End Class
