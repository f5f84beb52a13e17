Imports Xunit
Imports I20100 = OBDATEC.GV.I20100

''' <summary>
''' 支払案内照会 (I20100) on a fresh database: the search bus reads the payer's notice for one cut-off date
''' (header with the registration numbers, lines of the chosen store), the update bus saves the ticked
''' 確認 of the changed lines only, and the CSV bus joins header, store and lines.
''' </summary>
<Collection("WinForms")>
Public Class I20100Test

    ''' <summary>
    ''' Every row AddNotice writes is keyed on DEPT, SHIIRE and CORP. The model built by NewModel
    ''' carries DEPT and CORP, so these constants must stay in step with it. TEN1 and TEN2 split the
    ''' lines between two stores.
    ''' </summary>
    Private Const DEPT As String = "4900000000001"
    Private Const SHIIRE As String = "4500000000001"
    Private Const CORP As String = "4900000000900"
    Private Const TEN1 As String = "4900000000101"
    Private Const TEN2 As String = "4900000000102"
    ''' <summary>
    ''' CUTOFF must be the same day as the cut-off string that NewModel and the Fill calls pass, or
    ''' the search, CSV and Fill find no rows.
    ''' </summary>
    Private Shared ReadOnly CUTOFF As New Date(2026, 11, 30)

    ''' <summary>
    ''' Seeds one payer with two corporate headers, two store headers and six lines. Three lines of
    ''' kind "1" carry slip numbers and amounts (3000, 1500, 500). Three lines of kind "9" carry a
    ''' registration number in 摘要１ and a name in 摘要２.
    ''' </summary>
    Private Shared Sub AddNotice()
        TestDb.Execute("INSERT INTO [支払案内ヘダー_法人] (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 支払法人ＧＬＮ, 支払法人名, 買掛締日, 買掛金支払対象期間開始日, 買掛金支払対象期間終了日, 買掛金支払日, 今回支払高) VALUES (?, ?, ?, '本社', ?, ?, ?, ?, 5000)",
                       DEPT, SHIIRE, CORP, CUTOFF, New Date(2026, 11, 1), CUTOFF, New Date(2026, 12, 25))
        ' This second header has an earlier cut-off. GetCutoffDateList lists it after CUTOFF, but
        ' the search must skip it: HeaderData keeps one row with 今回支払高 5000, not 100.
        TestDb.Execute("INSERT INTO [支払案内ヘダー_法人] (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 支払法人ＧＬＮ, 支払法人名, 買掛締日, 今回支払高) VALUES (?, ?, ?, '本社', ?, 100)",
                       DEPT, SHIIRE, CORP, New Date(2026, 10, 31))
        ' Store headers exist only for CUTOFF; their names 本店 and 支店 are what the CSV returns as
        ' 計上店舗名.
        For Each sTen In {TEN1, TEN2}
            TestDb.Execute("INSERT INTO [支払案内ヘダー_計上店舗] (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 支払法人ＧＬＮ, 買掛締日, 計上店舗ＧＬＮ, 計上店舗名) VALUES (?, ?, ?, ?, ?, ?)",
                           DEPT, SHIIRE, CORP, CUTOFF, sTen, If(sTen = TEN1, "本店", "支店"))
        Next
        ' データ処理番号 1 to 6 fixes the saved order the update assertions index into; TEN1 owns numbers
        ' 1, 2, 4 and 5.
        AddLine(TEN1, 1, "1", "0000001", 3000D, "", "")
        AddLine(TEN1, 2, "1", "0000002", 1500D, "", "")
        AddLine(TEN2, 3, "1", "0000003", 500D, "", "")
        ' Numbers 4 and 5 repeat one registration pair, and number 6 belongs to TEN2. The search
        ' for TEN1 still shows both pairs, each once, as 事業者登録番号１ and ２.
        AddLine(TEN1, 4, "9", "", 0D, "T1234567890123", "本社")
        AddLine(TEN1, 5, "9", "", 0D, "T1234567890123", "本社")
        AddLine(TEN2, 6, "9", "", 0D, "T9999999999999", "支社")
    End Sub

    Private Shared Sub AddLine(ByVal psTen As String, ByVal piNo As Integer, ByVal psKbn As String, ByVal psDen As String, ByVal pdAmount As Decimal, ByVal psTekiyo1 As String, ByVal psTekiyo2 As String)
        ' Lines start with 確認 False and without 最終更新日, so after an update only the saved line
        ' carries a date.
        TestDb.Execute("INSERT INTO 支払案内明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 支払法人ＧＬＮ, 買掛締日, 計上店舗ＧＬＮ, データ処理番号, 仕入取引区分, 買掛計上日, 伝票番号_仕入_返品, 品別番号, 支払金額, 支払案内摘要１, 支払案内摘要２, 確認) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, '0101', ?, ?, ?, False)",
                       DEPT, SHIIRE, CORP, CUTOFF, psTen, piNo, psKbn, New Date(2026, 11, 10), psDen, pdAmount, psTekiyo1, psTekiyo2)
    End Sub

    ''' <summary>
    ''' An empty TenpoGLN selects every store, which the CSV test relies on for its six rows.
    ''' </summary>
    Private Shared Function NewModel(Optional ByVal psTen As String = "") As I20100.clsMainModel
        Return New I20100.clsMainModel With {.DeptGLN = DEPT, .CorpGLN = CORP, .CutoffDate = "2026/11/30", .TenpoGLN = psTen}
    End Function

    <Fact>
    Public Sub SearchShowsTheNoticeAndUpdateSavesTheChangedConfirmations()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO コードリスト (区分, 番号, コード, 内容) VALUES (0, 39, '1', '仕入')")
        AddNotice()

        Dim oTa As New I20100.dsDaoTableAdapters.支払案内ヘダー_法人TableAdapter
        ' Cut-offs come back as formatted strings, newest first. The corporate list's リスト表示用 is
        ' the GLN and name joined by a space.
        Assert.Equal({"2026/11/30", "2026/10/31"}, oTa.GetCutoffDateList(DEPT, CORP).ToArray())
        Assert.Equal(CORP & " 本社", oTa.GetCorpList(DEPT).Rows(0)("リスト表示用"))

        Dim oModel = NewModel(TEN1)
        ' Action 1 fills HeaderData and MeisaiData for the chosen store; the CSV test uses action
        ' 2 instead.
        Call New I20100.clsSearchBus(oModel, 1).CsActionBus()
        Assert.Equal(1, oModel.HeaderData.Rows.Count)
        Assert.Equal(5000D, oModel.HeaderData(0).今回支払高)
        Assert.Equal("T1234567890123:本社", oModel.HeaderData.Rows(0)("事業者登録番号１"))
        Assert.Equal("T9999999999999:支社", oModel.HeaderData.Rows(0)("事業者登録番号２"))
        ' TEN1's lines in data-number order; the kind "9" lines have a null 伝票番号, hence the
        ' Is伝票番号Null guard.
        Assert.Equal({"0000001", "0000002", "", ""}, oModel.MeisaiData.Select(Function(r) If(r.Is伝票番号Null, "", r.伝票番号)).ToArray())
        Assert.Equal("本店", oModel.MeisaiData(0).店舗)
        ' The code 1 is shown as 仕入 through the コードリスト row inserted above.
        Assert.Equal("仕入", oModel.MeisaiData(0).仕入取引区分)

        '確認を変えていなければ確定できない
        Dim oCheck As New I20100.clsCheckBus(oModel, 2)
        ' With every 確認 still equal to its 旧確認 the check reports rE1045.
        oCheck.CsActionBus()
        Assert.StartsWith("rE1045", oCheck.Model.ModelMsg)

        ' Line index 1 is データ処理番号 2; ticking it makes it differ from 旧確認, so the check passes with
        ' an empty message.
        oModel.MeisaiData(1).確認 = True
        oCheck.CsActionBus()
        Assert.Equal(String.Empty, oCheck.Model.ModelMsg)
        Dim oUpdate As New I20100.clsUpdateBus(oModel)
        oUpdate.CsActionBus()
        ' One changed line gives UpdateCount 1. Afterwards 旧確認 follows 確認, so the line no longer
        ' counts as changed.
        Assert.Equal(1, oModel.UpdateCount)
        Assert.True(oModel.MeisaiData(1).確認)
        Assert.True(oModel.MeisaiData(1).旧確認)
        Dim oSaved As DataTable = TestDb.Query("SELECT データ処理番号, 確認, 最終更新日 FROM 支払案内明細 ORDER BY データ処理番号")
        ' Only データ処理番号 2 holds True in the table, and only it got 最終更新日.
        Assert.Equal({False, True, False, False, False, False}, oSaved.Rows.Cast(Of DataRow).Select(Function(r) CBool(r("確認"))).ToArray())
        Assert.False(IsDBNull(oSaved.Rows(1)("最終更新日")))
        Assert.True(IsDBNull(oSaved.Rows(0)("最終更新日")))

        '外した確認も保存される
        oModel.MeisaiData(1).確認 = False
        ' Unticking also differs from the now-True 旧確認, so the update writes False.
        Call New I20100.clsUpdateBus(oModel).CsActionBus()
        Assert.False(CBool(TestDb.Query("SELECT 確認 FROM 支払案内明細 WHERE データ処理番号=2").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub CsvJoinsHeaderStoreAndLines()
        TestDb.Fresh()
        AddNotice()
        Dim oModel = NewModel()
        ' Action 2 prepares the joined CSV rows: TEN1's four lines, then TEN2's two, each
        ' repeating the header's 今回支払高 5000.
        Dim oCsv As New I20100.clsSearchBus(oModel, 2)
        oCsv.CsActionBus()
        Dim oRows As DataTable = oCsv.GetCSVData()
        Assert.Equal(6, oRows.Rows.Count)
        Assert.Equal({"本店", "本店", "本店", "本店", "支店", "支店"}, oRows.Rows.Cast(Of DataRow).Select(Function(r) r("計上店舗名").ToString).ToArray())
        Assert.Equal(5000D, oRows.Rows(0)("今回支払高"))

        ' Narrowing to TEN2 takes effect only after CsActionBus runs again; GetCSVData then holds
        ' data numbers 3 and 6.
        oModel.TenpoGLN = TEN2
        oCsv.CsActionBus()
        Assert.Equal(2, oCsv.GetCSVData().Rows.Count)

        ' A model without CutoffDate fails action 3 with rE1016, and the message points the focus
        ' at Cmb_CutoffDate.
        Dim oCheck As New I20100.clsCheckBus(New I20100.clsMainModel With {.DeptGLN = DEPT, .CorpGLN = CORP}, 3)
        oCheck.CsActionBus()
        Assert.StartsWith("rE1016", oCheck.Model.ModelMsg)
        Assert.Equal("Cmb_CutoffDate", oCheck.Model.ModelMsgTarget)
    End Sub

    <Fact>
    Public Sub LinesFilledAgainForAnotherStoreReplaceTheEarlierOnes()
        TestDb.Fresh()
        AddNotice()
        Dim oTa As New I20100.dsDaoTableAdapters.支払案内明細TableAdapter
        Dim oLines As New I20100.dsDao.支払案内明細DataTable
        ' Fill returns the rows it loaded. The second Fill leaves only TEN2's two rows, so each
        ' Fill clears the table before loading.
        oTa.Fill(oLines, DEPT, CORP, "2026/11/30", TEN1)
        Assert.Equal(2, oTa.Fill(oLines, DEPT, CORP, "2026/11/30", TEN2))
        Assert.Equal({TEN2, TEN2}, oLines.Select(Function(r) r.計上店舗ＧＬＮ).ToArray())
    End Sub

End Class
