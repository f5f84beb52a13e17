Imports Xunit
Imports B10110 = OBDATEC.GV.B10110

''' <summary>
''' 納品提案入力（単品店横並び） (B10110): register through the check and update buses on a fresh database,
''' one proposal per store under its own issued number; a number in use writes nothing; the check bus
''' points at the empty quantity cell.
''' </summary>
<Collection("WinForms")>
Public Class B10110Test

    Private Const DEPT As String = "4900000000001"
    Private Shared ReadOnly TENPO As String() = {"4900000000101", "4900000000102"}

    Private Shared Sub Seed()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業コード, 仕入企業名称, 仕入企業事業所コード, 商品出荷元ＧＬＮ) VALUES ('4500000000001', '4500000000002', '123456', '商事', '77', '4500000000003')")
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業名, 納品提案開始番号, 納品提案終了番号) VALUES (?, '百貨店', '00001', '99999')", DEPT)
    End Sub

    ''' <summary>The screen's model after stores and products were added: two stores, lines of (JAN, cost, quantity per store).</summary>
    Private Shared Function NewModel(ByVal ParamArray poLines()() As Object) As B10110.clsMainModel
        Dim oModel As New B10110.clsMainModel With {
            .Dept = DEPT, .DeptCd = "101", .DeptNm = "百貨店", .SirKbn = "01", .SirKbnNm = "買取", .ZeiKbn = "1", .Zeiritu = "10",
            .HatyuKeitai = "01", .NounyuKiboubi = "2026/12/16", .HatyuKiboubi = "2026/12/15", .Tekiyou = "memo",
            .HeadSource = New B10110.dsDao.dtヘッダDataTable, .RowSource = New B10110.dsDao.dt明細DataTable,
            .SelectedItems = New OBDATEC.GV.C10100.dsDao.商品選択DataTable}
        oModel.HeadSource.AdddtヘッダRow(oModel.HeadSource.NewdtヘッダRow)
        For i As Integer = 0 To TENPO.Length - 1
            oModel.HeadSource.AddTenpoColumns(i)
            oModel.RowSource.AddColumn(i)
            oModel.HeadSource(0)(oModel.HeadSource.TenpoColumn(i)) = TENPO(i)
            oModel.HeadSource(0)(oModel.HeadSource.TenpoNmColumn(i)) = "店" & i.ToString
            oModel.HeadSource(0)(oModel.HeadSource.HinColumn(i)) = "11"
            oModel.HeadSource(0)(oModel.HeadSource.NouColumn(i)) = "0"
        Next
        For Each oLine As Object() In poLines
            Dim oRow As B10110.dsDao.dt明細Row = oModel.RowSource.Newdt明細Row
            oRow.型番 = "KT-" & CStr(oLine(0))
            oRow.JANコード = CStr(oLine(0))
            oRow.商品名称 = "品"
            oRow.入数 = 2
            oRow.売単価 = 300D
            For i As Integer = 0 To TENPO.Length - 1
                oRow(oModel.RowSource.GentankaCol(i)) = oLine(1)
                oRow(oModel.RowSource.NouhinSuryoCol(i)) = If(oLine(2 + i), DBNull.Value)
                Dim oItem As DataRow = oModel.SelectedItems.NewRow
                oItem("商品コード_ＧＴＩＮ") = oLine(0)
                oItem("百貨店店舗ＧＬＮ") = TENPO(i)
                oItem("百貨店商品コード") = "H" & CStr(oLine(0))
                oItem("取引条件コード") = "J1"
                oItem("発注単位数") = 1
                oModel.SelectedItems.Rows.Add(oItem)
            Next
            oModel.RowSource.Adddt明細Row(oRow)
        Next
        Return oModel
    End Function

    Private Shared Function Check(ByVal poModel As B10110.clsMainModel) As B10110.clsMainModel
        Dim oBus As New B10110.clsCheckBus(poModel, B10110.CheckPrgID.Update) With {.CheckTargetModel = poModel}
        oBus.CsActionBus()
        Return oBus.Model
    End Function

    Private Shared Function Save(ByVal poModel As B10110.clsMainModel) As B10110.clsMainModel
        Dim oBus As New B10110.clsUpdateBus(poModel)
        oBus.CsActionBus()
        Return oBus.Model
    End Function

    <Fact>
    Public Sub RegisterWritesOneProposalPerStoreUnderItsOwnNumber()
        Seed()
        Dim oModel As B10110.clsMainModel = NewModel({"4900000000011", 100D, 3, 7}, {"4900000000021", 50D, 2, 1})
        Assert.Equal("", Check(oModel).ModelMsg)
        Assert.Equal("", Save(oModel).ModelMsg)

        Dim oHead As DataTable = TestDb.Query("SELECT 伝票番号, 納品提案番号, 納入先ＧＬＮ, 送受信ステータス, 納品提案発注数量合計, 納品提案原価金額合計, 納品提案原価消費税金額合計 FROM 実績ヘダー ORDER BY 納入先ＧＬＮ")
        Assert.Equal(TENPO, oHead.AsEnumerable().Select(Function(r) CStr(r("納入先ＧＬＮ"))).ToArray())
        Assert.Equal({"7700001", "7700002"}, oHead.AsEnumerable().Select(Function(r) CStr(r("伝票番号"))).ToArray())
        Assert.Equal("7700001", oHead.Rows(0)("納品提案番号"))
        Assert.Equal(1, CInt(oHead.Rows(0)("送受信ステータス")))
        Assert.Equal({5D, 8D}, oHead.AsEnumerable().Select(Function(r) CDec(r("納品提案発注数量合計"))).ToArray())
        Assert.Equal({400D, 750D}, oHead.AsEnumerable().Select(Function(r) CDec(r("納品提案原価金額合計"))).ToArray())
        Assert.Equal(75D, CDec(oHead.Rows(1)("納品提案原価消費税金額合計")))

        ' Each store's slip holds every line with that store's quantity.
        Dim oLines As DataTable = TestDb.Query("SELECT 伝票行番号, 百貨店商品コード, 納品提案数量 FROM 実績明細 WHERE 伝票番号 = '7700002' ORDER BY 伝票行番号")
        Assert.Equal({"H4900000000011", "H4900000000021"}, oLines.AsEnumerable().Select(Function(r) CStr(r("百貨店商品コード"))).ToArray())
        Assert.Equal({7D, 1D}, oLines.AsEnumerable().Select(Function(r) CDec(r("納品提案数量"))).ToArray())
    End Sub

    <Fact>
    Public Sub ANumberInUseForOneStoreWritesNoStore()
        Seed()
        ' The second store's number is taken: the first store's slip is rolled back with it.
        TestDb.Execute("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号) VALUES (?, '4500000000001', '7700002')", DEPT)
        Assert.StartsWith("rE2032", Save(NewModel({"4900000000011", 100D, 3, 7})).ModelMsg)
        Assert.Equal({"7700002"}, TestDb.Query("SELECT 伝票番号 FROM 実績ヘダー").AsEnumerable().Select(Function(r) CStr(r("伝票番号"))).ToArray())
        Assert.Equal(0, TestDb.Query("SELECT 伝票番号 FROM 実績明細").Rows.Count)
    End Sub

    <Fact>
    Public Sub CheckBeforeRegisterPointsAtTheEmptyQuantity()
        ' Line 2 has no quantity for the second store: the screen moves to cell Mrc_NouhinSuryo1 of row 1.
        Dim oModel As B10110.clsMainModel = Check(NewModel({"4900000000011", 100D, 3, 7}, {"4900000000021", 50D, 2, Nothing}))
        Assert.StartsWith("rE1016", oModel.ModelMsg)
        Assert.Equal(1, oModel.ErrCellIndex)
        Assert.Equal(1, oModel.ErrRowIndex)
    End Sub

End Class
