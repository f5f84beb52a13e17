Imports System.IO
Imports Xunit

''' <summary>
''' 検品受領 (B90130 clsReceivingUpdate) and 支払案内 (I90110 clsPaymentUpdate) imports on CSVs in the layout the
''' translator writes (検品受領受信CSV: 58 fields, 支払案内受信CSV: 65 fields, every field quoted).
''' </summary>
<Collection("WinForms")>
Public Class ReceiveImportTest

    ''' <summary>
    ''' Every generated row and AddSlip use these GLNs, so an imported line finds its slip only
    ''' while they match.
    ''' </summary>
    Private Const DEPT As String = "4900000000101"
    Private Const SUPPLIER As String = "4918711330001"

    ''' <summary>A fresh database with the supplier entered (the progress forms close on an empty 企業情報マスタ).</summary>
    Private Shared Sub FreshDb()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業名称) VALUES (?, ?, ?)", SUPPLIER, SUPPLIER, "テスト商事")
    End Sub

    ''' <summary>Writes the rows (field lists) as a quoted CSV in the test folder and returns its path.</summary>
    Private Shared Function WriteCsv(ByVal ParamArray poRows()() As String) As String
        ' Each call overwrites recv.csv in the DataDirectory folder, so only the latest file
        ' exists.
        Dim strFile As String = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "recv.csv")
        ' Fields are quoted without escaping, so values must not hold quotes. The file is written
        ' in the system's default encoding.
        File.WriteAllLines(strFile, poRows.Select(Function(r) String.Join(",", r.Select(Function(v) """" & v & """"))), System.Text.Encoding.Default)
        Return strFile
    End Function

    ''' <summary>A 検品受領 line of slip 0000000101: cost 100 (tax excluded), price 200, received quantity as given.</summary>
    Private Shared Function ReceivingRow(ByVal piLine As Integer, ByVal psInspected As String, ByVal psAccepted As String) As String()
        ' Indexes 0 to 57 give the 58 fields the import counts; unset fields stay blank rather
        ' than Nothing.
        Dim r(57) As String
        For i As Integer = 0 To 57 : r(i) = "" : Next
        r(21) = DEPT : r(22) = "101" : r(23) = "テスト百貨店"
        r(24) = SUPPLIER : r(25) = "0001" : r(26) = "テスト商事"
        ' Field 34 is the slip number the import matches against AddSlip's 伝票番号; field 38 is the
        ' line number.
        r(29) = "01" : r(30) = "123" : r(31) = "2026-12-15" : r(34) = "0000000101"
        r(38) = CStr(piLine) : r(41) = "1234567" : r(44) = "1" : r(45) = "4900000000019"
        r(48) = "シャツ" : r(50) = "200" : r(52) = "100" : r(54) = "3" : r(55) = "3"
        ' Blank strings here exercise the keep-stored or store-zero rules the tests check.
        r(56) = psInspected : r(57) = psAccepted
        Return r
    End Function

    ''' <summary>
    ''' 税率 10 feeds the cost-tax total, e.g. 700 × 10 / 100 = 70.
    ''' </summary>
    Private Shared Sub AddSlip(ByVal piStatus As Integer)
        ' Status 4 lets the import proceed and become 5; status 1 stops it with X005.
        TestDb.Execute("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 送受信ステータス, 税区分, 税率) VALUES (?, ?, ?, ?, '1', 10)",
                       DEPT, SUPPLIER, "0000000101", piStatus)
    End Sub

    ''' <summary>Runs an import; an exception box of its progress form (caption frmProgress) is answered and fails the test.</summary>
    Private Shared Function Run(ByVal poImport As Func(Of OBDATEC.FW.SystemInfo.clsSystemStructure.処理結果)) As OBDATEC.FW.SystemInfo.clsSystemStructure.処理結果
        ' Boxes captioned frmProgress are captured. Their texts are asserted inside the Using,
        ' before the answerer is disposed.
        Using oAnswerer As New MessageBoxAnswerer("frmProgress")
            Dim oResult = poImport()
            Assert.Empty(oAnswerer.Texts)
            Return oResult
        End Using
    End Function

    <Fact>
    Public Sub ReceivingFileSetsTheSlipToInspectedWithItsTotals()
        ' Worked totals use accepted quantities: 2 + 4 + 1 = 7, cost 7 × 100 = 700, price 7 × 200
        ' = 1400, tax 70. Inspected quantities give 3 + 4 + 1 = 8.
        FreshDb()
        AddSlip(4)
        ' Line 1 was proposed (found by 納品提案行番号); line 2 came with the order (found by 発注伝票行番号) and its
        ' blank quantities keep the stored ones; line 3 is new.
        TestDb.Execute("INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号, 納品提案行番号, 原単価税抜, 納品実検品数量, 納品受入確定数量) VALUES (?, ?, ?, 1, 1, 100, 3, 3)", DEPT, SUPPLIER, "0000000101")
        TestDb.Execute("INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号, 発注伝票行番号, 原単価税抜, 納品実検品数量, 納品受入確定数量) VALUES (?, ?, ?, 2, 2, 100, 4, 4)", DEPT, SUPPLIER, "0000000101")

        Dim oResult = Run(Function() OBDATEC.GV.B90130.clsReceivingUpdate.ReceivingUpdate(WriteCsv(ReceivingRow(1, "3", "2"), ReceivingRow(2, "", ""), ReceivingRow(3, "1", "1"))))

        Assert.Equal("X000", oResult.ReturnCode)
        ' ExecCount counts file records: 3, whether updated or inserted.
        Assert.Equal(3L, oResult.ExecCount)
        Dim oLines As DataTable = TestDb.Query("SELECT 伝票行番号, 納品実検品数量, 納品受入確定数量 FROM 実績明細 ORDER BY 伝票行番号")
        Assert.Equal(3, oLines.Rows.Count)
        Assert.Equal(2D, CDec(oLines.Rows(0)("納品受入確定数量")))
        Assert.Equal(4D, CDec(oLines.Rows(1)("納品実検品数量")))
        Assert.Equal(4D, CDec(oLines.Rows(1)("納品受入確定数量")))
        Dim oHead As DataRow = TestDb.Query("SELECT * FROM 実績ヘダー").Rows(0)
        ' A successful import moves the slip from status 4 to 5.
        Assert.Equal(5, CInt(oHead("送受信ステータス")))
        Assert.Equal(7D, CDec(oHead("納品受入確定数量")))
        Assert.Equal(8D, CDec(oHead("納品実検品数量")))
        Assert.Equal(700D, CDec(oHead("検品受領伝票原価金額合計")))
        Assert.Equal(1400D, CDec(oHead("検品受領伝票売価金額合計")))
        Assert.Equal(70D, CDec(oHead("検品受領伝票原価消費税金額合計")))
    End Sub

    <Fact>
    Public Sub ReceivingFileWithBlankQuantitiesOnANewLineStoresZero()
        FreshDb()
        AddSlip(4)
        Dim oResult = Run(Function() OBDATEC.GV.B90130.clsReceivingUpdate.ReceivingUpdate(WriteCsv(ReceivingRow(1, "", ""), ReceivingRow(2, "2", "2"))))
        Assert.Equal("X000", oResult.ReturnCode)
        Dim oLine As DataRow = TestDb.Query("SELECT 納品実検品数量, 納品受入確定数量 FROM 実績明細 WHERE 伝票行番号 = 1").Rows(0)
        Assert.Equal(0D, CDec(oLine("納品実検品数量")))
        Assert.Equal(0D, CDec(oLine("納品受入確定数量")))
        Dim oHead As DataRow = TestDb.Query("SELECT * FROM 実績ヘダー").Rows(0)
        Assert.Equal(2D, CDec(oHead("納品受入確定数量")))
        Assert.Equal(200D, CDec(oHead("検品受領伝票原価金額合計")))
    End Sub

    <Fact>
    Public Sub ReceivingFileWithBlankQuantitiesOnAProposedLineKeepsTheStoredOnes()
        FreshDb()
        AddSlip(4)
        ' A stored line found by 納品提案行番号 keeps 3 and 3 when the file leaves its quantities blank,
        ' giving a cost total of 3 × 100 = 300.
        TestDb.Execute("INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号, 納品提案行番号, 原単価税抜, 納品実検品数量, 納品受入確定数量) VALUES (?, ?, ?, 1, 1, 100, 3, 3)", DEPT, SUPPLIER, "0000000101")
        Dim oResult = Run(Function() OBDATEC.GV.B90130.clsReceivingUpdate.ReceivingUpdate(WriteCsv(ReceivingRow(1, "", ""))))
        Assert.Equal("X000", oResult.ReturnCode)
        Assert.Equal(3D, CDec(TestDb.Query("SELECT 納品受入確定数量 FROM 実績明細").Rows(0)(0)))
        Assert.Equal(300D, CDec(TestDb.Query("SELECT 検品受領伝票原価金額合計 FROM 実績ヘダー").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ReceivingFileWithAWrongFieldCountOrAnUnconfirmedProposalWritesNothing()
        FreshDb()
        ' Take(57) drops the last field, so the second record has 57 fields. The first, valid
        ' record is not written either: the whole file is rejected.
        Dim strShort() As String = ReceivingRow(2, "1", "1").Take(57).ToArray()
        Dim oResult = Run(Function() OBDATEC.GV.B90130.clsReceivingUpdate.ReceivingUpdate(WriteCsv(ReceivingRow(1, "1", "1"), strShort)))
        Assert.Equal("X001", oResult.ReturnCode)
        Assert.StartsWith("2レコード目", oResult.ErrorMessage)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 実績明細").Rows.Count)

        ' A slip whose proposal is not confirmed (status 1) stops the file.
        AddSlip(1)
        ' The slip now has status 1, so the import returns X005 and leaves both the status and
        ' 実績明細 untouched.
        oResult = Run(Function() OBDATEC.GV.B90130.clsReceivingUpdate.ReceivingUpdate(WriteCsv(ReceivingRow(1, "1", "1"))))
        Assert.Equal("X005", oResult.ReturnCode)
        Assert.Equal(1, CInt(TestDb.Query("SELECT 送受信ステータス FROM 実績ヘダー").Rows(0)(0)))
        Assert.Equal(0, TestDb.Query("SELECT * FROM 実績明細").Rows.Count)
    End Sub

    ''' <summary>A 支払案内 line: payer P, closing date 2026-11-30, store as given, data number as given, amount.</summary>
    Private Shared Function PaymentRow(ByVal psStore As String, ByVal piNo As Integer, ByVal psAmount As String) As String()
        ' Indexes 0 to 64 give the 65 fields the payment import counts.
        Dim r(64) As String
        For i As Integer = 0 To 64 : r(i) = "" : Next
        r(21) = DEPT : r(22) = "101" : r(23) = "テスト百貨店"
        r(24) = SUPPLIER : r(25) = "0001" : r(26) = "テスト商事"
        ' Field 27 is the payer, 32 the closing date, 42 the store, 47 the data number and 62 the
        ' amount.
        r(27) = "4900000000200" : r(28) = "支払法人" : r(29) = "2026-11-01" : r(30) = "2026-11-30" : r(31) = "2026-12-20"
        r(32) = "2026-11-30" : r(35) = "3000" : r(38) = "3000"
        r(42) = psStore : r(43) = "店" & psStore : r(44) = "1000"
        r(47) = CStr(piNo) : r(48) = "1" : r(50) = "2026-11-15" : r(51) = "0000000101" : r(62) = psAmount
        Return r
    End Function

    <Fact>
    Public Sub PaymentFileFillsTheThreeTablesAndAReimportClearsTheConfirmation()
        FreshDb()
        ' Two stores in three lines make one corporate header, two store headers and three lines.
        Dim strFile As String = WriteCsv(PaymentRow("4900000000118", 1, "1000"), PaymentRow("4900000000118", 2, "500"), PaymentRow("4900000000125", 3, "1500"))

        Dim oResult = Run(Function() OBDATEC.GV.I90110.clsPaymentUpdate.PaymentUpdate(strFile))

        Assert.Equal("X000", oResult.ReturnCode)
        Assert.Equal(1, TestDb.Query("SELECT * FROM 支払案内ヘダー_法人").Rows.Count)
        Assert.Equal(2, TestDb.Query("SELECT * FROM 支払案内ヘダー_計上店舗").Rows.Count)
        Dim oLines As DataTable = TestDb.Query("SELECT 支払金額 FROM 支払案内明細 ORDER BY データ処理番号")
        Assert.Equal(3, oLines.Rows.Count)
        Assert.Equal(500D, CDec(oLines.Rows(1)(0)))

        ' Re-importing the same file rewrites the lines, so all three come back with 確認 False.
        TestDb.Execute("UPDATE 支払案内明細 SET 確認 = True")
        Assert.Equal("X000", Run(Function() OBDATEC.GV.I90110.clsPaymentUpdate.PaymentUpdate(strFile)).ReturnCode)
        Assert.Equal(3, TestDb.Query("SELECT * FROM 支払案内明細 WHERE 確認 = False").Rows.Count)
    End Sub

    <Fact>
    Public Sub PaymentFileWithAWrongFieldCountWritesNothing()
        FreshDb()
        ' Take(64) leaves 64 fields; the message names record 1 and that count, and nothing is
        ' stored.
        Dim oResult = Run(Function() OBDATEC.GV.I90110.clsPaymentUpdate.PaymentUpdate(WriteCsv(PaymentRow("4900000000118", 1, "1000").Take(64).ToArray())))
        Assert.Equal("X001", oResult.ReturnCode)
        Assert.Equal("1レコード目の項目数が正しくありません。(項目数:64)", oResult.ErrorMessage)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 支払案内明細").Rows.Count)
    End Sub

End Class
