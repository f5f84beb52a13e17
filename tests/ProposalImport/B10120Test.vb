Imports System.IO
Imports Xunit

''' <summary>
''' 納品提案CSV取込 (B10120): 納品提案.* files in the folder named by システム設定 (納品提案CSV取込) are checked
''' field by field and against the masters, then written to 実績ヘダー/実績明細 (good files move to bkup\);
''' a file with errors moves to err\ with an err.&lt;name&gt; list beside it and writes nothing.
''' </summary>
<Collection("WinForms")>
Public Class B10120Test

    Private Const TITLE As String = "納品提案CSV取込"

    ''' <summary>Supplier, retailer 101 (伝票形式 03) with store 101 and 品別番号 11, and product JAN 4900000000019 at the given tax rate.</summary>
    Private Shared Sub Seed(ByVal pdecZeiritsu As Decimal)
        SlipData.FreshWithCompany()
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 伝票形式, 伝票最大行数, 百貨店商品補助コード桁数, 納品提案開始番号, 納品提案終了番号) VALUES (?, '101', '百貨店', '03', 10, 0, '1000000', '1999999')", SlipData.Dept)
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗名, 百貨店店舗コード) VALUES (?, '4900000000101', '本店', '101')", SlipData.Dept)
        TestDb.Execute("INSERT INTO 品別番号マスタ (品別番号, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 売場名称) VALUES ('11', ?, '4900000000101', '婦人服')", SlipData.Dept)
        TestDb.Execute("INSERT INTO 商品マスタ_プロファイル (取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日, 仕入区分, 店別原単価税抜, 店別原単価税込) VALUES ('K1', '4900000000019', ?, '4900000000101', '11', #2020/01/01#, '01', 1000, 1100)", SlipData.Dept)
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ, 小売指示売単価税抜) VALUES ('K1', '4900000000019', 2000)")
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, 商品名称, 税区分, 税率, 発注単位入数, 発注単位数) VALUES ('K1', 'ブラウス', '1', ?, 1, 1)", pdecZeiritsu)
    End Sub

    ''' <summary>One J line of the given 出荷伝票番号 and quantity (order tomorrow, delivery in three days), then the extra fields.</summary>
    Private Shared Function Line(ByVal psShukkaNo As String, ByVal piSuryou As Integer, ByVal ParamArray psExtra() As String) As String
        Return String.Join(",", {psShukkaNo, "", "J", "101", "101", "11", "01", "", "1", "01", "", "4900000000101", "", "",
                                 Today.AddDays(1).ToString("yyyyMMdd"), Today.AddDays(3).ToString("yyyyMMdd"), "", "1", "", "", "", "",
                                 "4900000000019", "", "", CStr(piSuryou), "", ""}.Concat(psExtra))
    End Function

    ''' <summary>Writes the rows as the file in the import folder (in the encoding the import reads) and returns that folder.</summary>
    Private Shared Function WriteCsv(ByVal psName As String, ByVal ParamArray psRows() As String) As String
        Dim strDir As String = OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定(TITLE, "")
        File.WriteAllLines(Path.Combine(strDir, psName), psRows, System.Text.Encoding.Default)
        Return strDir
    End Function

    ''' <summary>Runs the import answering Yes to its question; returns the number of files imported and the boxes shown.
    ''' An exception box (captioned by the progress dialog) is answered too, so that a fault fails the test instead of waiting.</summary>
    Private Shared Function Import(ByRef plstBoxes As List(Of String)) As Integer
        Using oAnswerer As New MessageBoxAnswerer(TITLE, DialogResult.Yes), oFault As New MessageBoxAnswerer("frmProgress")
            Dim intResult As Integer = New OBDATEC.GV.B10120.clsReplenishmentProposalCsv().CsImportCsvFiles()
            Assert.Empty(oFault.Texts)
            plstBoxes = oAnswerer.Texts
            Return intResult
        End Using
    End Function

    <Fact>
    Public Sub GoodFileIsImportedAsAProposalThatB20100Lists()
        Seed(10D)
        Dim strDir As String = WriteCsv("納品提案.test.csv", Line("1000001", 3))
        Dim lstBoxes As List(Of String) = Nothing

        Assert.Equal(1, Import(lstBoxes))

        Assert.True(File.Exists(Path.Combine(strDir, "bkup", "納品提案.test.csv")))
        Assert.Contains("伝票1件、明細1件", lstBoxes.Last())
        Dim oModel As New OBDATEC.GV.B20100.clsMainModel With {.Status = 1, .CompanyGln = SlipData.Dept, .ShiireKigyouGln = SlipData.Shiire, .DateType = "発注日"}
        Call New OBDATEC.GV.B20100.clsSearchBus(oModel, 1).CsActionBus()
        Dim oHeader As DataRow = Assert.Single(oModel.DenpyouList)
        Assert.Equal("1000001", oHeader("出荷伝票番号"))
        Dim oLine As DataRow = TestDb.Query("SELECT 商品名称, 納品提案数量 FROM 実績明細 WHERE 伝票番号 = ?", oHeader("伝票番号")).Rows(0)
        Assert.Equal("ブラウス", oLine("商品名称"))
        Assert.Equal(3D, CDec(oLine("納品提案数量")))
    End Sub

    <Fact>
    Public Sub FileWithABadFieldWritesTheErrorListAndImportsNothing()
        Seed(10D)
        Dim strDir As String = WriteCsv("納品提案.test.csv", Line("12A4567", 3))
        Dim lstBoxes As List(Of String) = Nothing

        Assert.Equal(0, Import(lstBoxes))

        Assert.True(File.Exists(Path.Combine(strDir, "err", "納品提案.test.csv")))
        Assert.False(File.Exists(Path.Combine(strDir, "納品提案.test.csv")))
        Dim strErr As String = Path.Combine(strDir, "err.納品提案.test.csv")
        Assert.Equal({"1行目の出荷伝票番号に数字以外が使用されています。"}, File.ReadAllLines(strErr, System.Text.Encoding.Default))
        Assert.Contains(strErr, lstBoxes.Last())
        Assert.Equal(0, TestDb.Query("SELECT * FROM 実績ヘダー").Rows.Count)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 実績明細").Rows.Count)
    End Sub

    <Fact>
    Public Sub ReducedTaxRateFileIsCheckedAgainstTheProductAndItsRateWritten()
        Seed(8D)
        Dim strDir As String = WriteCsv("納品提案.軽減税率.test.csv", Line("1000001", 3, "10"))
        Dim lstBoxes As List(Of String) = Nothing

        Assert.Equal(0, Import(lstBoxes))
        Assert.Equal({"1行目の税率に設定された値がマスタに登録されている税率と異なります。"},
                     File.ReadAllLines(Path.Combine(strDir, "err.納品提案.軽減税率.test.csv"), System.Text.Encoding.Default))

        WriteCsv("納品提案.軽減税率.test.csv", Line("1000001", 3, "8"))
        Assert.Equal(1, Import(lstBoxes))
        Dim oHeader As DataRow = TestDb.Query("SELECT 税率, 納品提案原価金額合計, 納品提案原価消費税金額合計 FROM 実績ヘダー").Rows(0)
        Assert.Equal({8D, 3000D, 240D}, oHeader.ItemArray.Select(Function(o) CDec(o)).ToArray())
    End Sub

End Class
