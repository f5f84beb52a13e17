Imports System.IO
Imports System.Text
Imports System.Xml
Imports Xunit
Imports OBDATEC.FW.CommonProc
Imports lanrinia.jallator.translate.manager
Imports lanrinia.jallator.translate.core.config
Imports lanrinia.jallator.translate.common.exception
Imports lanrinia.jallator.translate.common.department.v1_0.[enum]

''' <summary>
''' The translator as the agent calls it: TranslatorManager(config).Translate(id, input, output), with the
''' config the build ships in bin/Translator. Send CSVs are written as B90100/B90110/M90100 write them
''' (CfED_CSVGenerate, Encoding.Default); received CSVs are read as B90130/I90110 read them (TextFieldParser).
''' </summary>
Public Class TranslatorTest
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own folder, because xUnit creates a new class instance for each test.
    ''' </summary>
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "trtest_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(work)
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each test. A failed delete is swallowed so cleanup never fails a
    ''' test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Directory.Delete(work, True)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Config shipped beside the test binaries. Every Translate call below loads it again through a
    ''' new manager.
    ''' </summary>
    Private Shared ReadOnly Property ConfigPath As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Translator", "department", "v1_0", "config", "TranslatorConfig.xml")
        End Get
    End Property

    ''' <summary>
    ''' Fixed received XML messages copied next to the test binaries.
    ''' </summary>
    Private Shared Function DataFile(ByVal name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TranslatorTestData", name)
    End Function

    ''' <summary>
    ''' The id picks the conversion: CSV to XML for the send ids, XML to CSV for the receive ids.
    ''' ReturnCode 0 means success.
    ''' </summary>
    Private Function Translate(ByVal id As Integer, ByVal input As String, ByVal output As String) As TranslatorResultInfo
        Return New TranslatorManager(ConfigPath).Translate(id, input, output)
    End Function

    ''' <summary>Writes rows as the send batches do: every field quoted, comma separated, Encoding.Default.</summary>
    Private Function WriteSendCsv(ByVal name As String, ByVal rows As List(Of Object())) As String
        Dim p As String = Path.Combine(work, name)
        Using sw As New StreamWriter(p, False, Encoding.Default)
            For Each items As Object() In rows
                ' One definition per field: ItemNo is 1-based (field i gets i + 1) and type "Q"
                ' quotes it. CfED_CSVGenerate fills line by reference and returns False on
                ' failure, which fails the test here.
                Dim def(items.Length - 1) As clsCommonUtil.outCsvFileMakeType
                For i As Integer = 0 To items.Length - 1
                    def(i).ItemNo = i + 1
                    def(i).ItemType = "Q"
                Next
                Dim line As String = ""
                Assert.True(clsCommonUtil.CfED_CSVGenerate(items, def, items.Length, line))
                sw.WriteLine(line)
            Next
        End Using
        Return p
    End Function

    ''' <summary>Reads a received CSV as the import parts do.</summary>
    Private Shared Function ReadCsv(ByVal p As String) As List(Of String())
        Dim rows As New List(Of String())
        ' TextFieldParser strips the quotes the send side adds. Both sides use Encoding.Default,
        ' so full-width and half-width text round-trips.
        Using tfp As New Microsoft.VisualBasic.FileIO.TextFieldParser(p, Encoding.Default)
            tfp.TextFieldType = FileIO.FieldType.Delimited
            tfp.SetDelimiters(",")
            While Not tfp.EndOfData
                rows.Add(tfp.ReadFields())
            End While
        End Using
        Return rows
    End Function

    Private Shared Function LoadXml(ByVal p As String) As XmlDocument
        Dim doc As New XmlDocument()
        doc.Load(p)
        Return doc
    End Function

    Private Shared Function Text(ByVal doc As XmlDocument, ByVal localPath As String) As String
        Dim xp As String = String.Join("/", Array.ConvertAll(localPath.Split("/"c), Function(s) "*[local-name()='" & s & "']"))
        Dim n As XmlNode = doc.SelectSingleNode("//" & xp)
        Return If(n Is Nothing, Nothing, n.InnerText)
    End Function

    Private Shared Function Count(ByVal doc As XmlDocument, ByVal localName As String) As Integer
        ' Counts elements with that local name at any depth, whatever their namespace.
        Return doc.SelectNodes("//*[local-name()='" & localName & "']").Count
    End Function

    ''' <summary>Message header columns 0-26 as the send batches fill them.</summary>
    Private Shared Function Header(ByVal size As Integer, ByVal messageType As String) As Object()
        ' Every slot starts as an empty string, so columns the test leaves alone are written as
        ' empty quoted fields. For example, Header(81, …) gives 81 columns: 0-26 are header fields
        ' set here, and 27-80 are left for the message body.
        Dim items(size - 1) As Object
        For i As Integer = 0 To size - 1
            items(i) = ""
        Next
        items(0) = "1.3" : items(1) = "4900000000011" : items(2) = "GLN" : items(3) = "4500000000002" : items(4) = "GLN"
        items(5) = "SecondGenEDI" : items(6) = "2" : items(7) = "ID_4900000000011_20261215090000" : items(8) = messageType
        items(10) = "2026-12-15T09:00:00" : items(14) = "MSG-ID_4900000000011_20261215090000" : items(18) = "0000000"
        items(21) = "4500000000002" : items(22) = "0001" : items(23) = "百貨店" : items(24) = "4900000000011" : items(25) = "123456" : items(26) = "仕入先"
        Return items
    End Function

    <Fact>
    Public Sub B90100_ReplenishmentProposal_CsvToXml_AndBack()
        Dim rows As New List(Of Object())
        ' Two CSV lines that share the trade fields and differ only in the line numbers (55-57)
        ' and column 59 ("B001", "B002").
        For line As Integer = 1 To 2
            Dim it As Object() = Header(81, "Purchase_ReplenishmentProposal")
            it(27) = "P0001" : it(28) = "S0001" : it(31) = "101" : it(32) = "20" : it(33) = "01"
            it(34) = "2026-12-20" : it(35) = "2026-12-18" : it(37) = "メモ" : it(38) = "4900000000028" : it(39) = "01"
            it(46) = "4500000000026" : it(47) = "納入先" : it(49) = "1" : it(50) = "10"
            it(51) = "2000" : it(52) = "1200" : it(53) = "120" : it(54) = "4"
            it(55) = line : it(56) = line : it(57) = line : it(59) = "B00" & line : it(62) = "04900000000073"
            it(63) = "K001" : it(65) = "商品名" : it(66) = "ｼｮｳﾋﾝ" : it(73) = "1000" : it(74) = "1100" : it(75) = "600" : it(76) = "660"
            it(77) = "1" : it(78) = "1" : it(79) = "2" : it(80) = "5"
            rows.Add(it)
        Next
        Dim csv As String = WriteSendCsv("repl.csv", rows)
        Dim xml As String = Path.Combine(work, "repl.xml")

        Assert.Equal(0, Translate(16, csv, xml).ReturnCode)
        Dim doc = LoadXml(xml)
        Assert.Equal("Purchase_ReplenishmentProposal", Text(doc, "DocumentIdentification/Type"))
        Assert.Equal("4900000000011", Text(doc, "Sender/Identifier"))
        Assert.Equal("P0001", Text(doc, "tradeSummary/proposalTradeNumber"))
        ' The two CSV lines are grouped into one replenishmentProposal that holds two lineItem
        ' elements.
        Assert.Equal(1, Count(doc, "replenishmentProposal"))
        Assert.Equal(2, Count(doc, "lineItem"))
        Assert.Equal("2026-12-20", Text(doc, "tradeSummary/shippingProposalDate"))
        Assert.Equal("600", Text(doc, "netPrice/taxExclusivePrice"))

        ' back to CSV (receive id 01): the same field values come out
        Dim back As String = Path.Combine(work, "repl_back.csv")
        ' The XML just written is converted back to CSV, giving two rows again.
        Assert.Equal(0, Translate(1, xml, back).ReturnCode)
        Dim got = ReadCsv(back)
        Assert.Equal(2, got.Count)
        ' Assert.Contains searches the whole row array, so only the values are checked, not their
        ' column positions.
        For Each v As String In New String() {"P0001", "S0001", "04900000000073", "商品名", "ｼｮｳﾋﾝ", "2026-12-20", "4500000000026"}
            Assert.Contains(v, got(0))
        Next
        Assert.Contains("B002", got(1))
    End Sub

    <Fact>
    Public Sub B90110_ShipmentNotification_CsvToXml()
        ' A single 70-column shipment row, converted with send id 22.
        Dim it As Object() = Header(70, "Consignment_ShipmentNotification")
        it(27) = "2026-12-19" : it(28) = "4500000000019" : it(29) = "4500000000026" : it(30) = "101" : it(31) = "20"
        it(32) = "2026-12-20" : it(33) = "H0001" : it(34) = "S0001" : it(35) = "X0001" : it(36) = "2026-12-10" : it(38) = "03"
        it(39) = "4900000000028" : it(40) = "01" : it(42) = "1" : it(43) = "10" : it(44) = 1 : it(45) = "1" : it(46) = "1" : it(47) = "1"
        it(51) = "04900000000073" : it(54) = "商品名" : it(64) = "600" : it(65) = "660" : it(66) = "5" : it(67) = "4" : it(68) = "01" : it(69) = "1"
        Dim csv As String = WriteSendCsv("ship.csv", New List(Of Object()) From {it})
        Dim xml As String = Path.Combine(work, "ship.xml")

        Assert.Equal(0, Translate(22, csv, xml).ReturnCode)
        Dim doc = LoadXml(xml)
        Assert.Equal("Consignment_ShipmentNotification", Text(doc, "DocumentIdentification/Type"))
        Assert.Equal("H0001", Text(doc, "tradeSummary/orderTradeNumber"))
        Assert.Equal("2026-12-19", Text(doc, "shippingSchedule/shippingDate"))
        Assert.Equal("4", Text(doc, "shippingQuantity/quantity"))
        Assert.Equal("01", Text(doc, "stockout/reasonCode"))
    End Sub

    <Fact>
    Public Sub M90100_CatalogueItem_CsvToXml()
        ' A 139-column catalogue row. Column 121 is passed as an Integer, not a string.
        Dim it As Object() = Header(139, "DepartmentStore_CatalogueItem")
        it(27) = "K001" : it(28) = "K001-1" : it(29) = "型番名" : it(30) = "商品名" : it(38) = "2026-12-01" : it(39) = "2027-03-31" : it(40) = "2026"
        it(46) = "1" : it(47) = "10" : it(52) = "綿" : it(55) = "赤" : it(56) = "長袖" : it(75) = "2026-12-01"
        it(82) = "04900000000073" : it(87) = "01" : it(89) = "レッド" : it(121) = 1 : it(122) = "4500000000057" : it(132) = "60" : it(138) = "2026-12-01"
        Dim csv As String = WriteSendCsv("cat.csv", New List(Of Object()) From {it})
        Dim xml As String = Path.Combine(work, "cat.xml")

        Assert.Equal(0, Translate(15, csv, xml).ReturnCode)
        Dim doc = LoadXml(xml)
        Assert.Equal("K001", Text(doc, "supplierTradeItemID/supplierItemCode"))
        Assert.Equal("2026-12-01", Text(doc, "supplyingSchedule/startDate"))
        ' Count matches at any depth, so this covers every styleAttribute in the message.
        Assert.Equal(2, Count(doc, "styleAttribute"))
        Assert.Equal("04900000000073", Text(doc, "lineItem/tradeItemID/tradeItemCode"))
        Assert.Equal("4500000000057", Text(doc, "storeLineItem/tradeSummary/buyer/gln"))
    End Sub

    <Fact>
    Public Sub M90100_CatalogueItem_StoreLineWithoutDeleteDate_BackToCsv_HasNoEndDate()
        ' The same catalogue row as the previous test, with no delete date column set.
        Dim it As Object() = Header(139, "DepartmentStore_CatalogueItem")
        it(27) = "K001" : it(28) = "K001-1" : it(29) = "型番名" : it(30) = "商品名" : it(38) = "2026-12-01" : it(39) = "2027-03-31" : it(40) = "2026"
        it(46) = "1" : it(47) = "10" : it(52) = "綿" : it(55) = "赤" : it(56) = "長袖" : it(75) = "2026-12-01"
        it(82) = "04900000000073" : it(87) = "01" : it(89) = "レッド" : it(121) = 1 : it(122) = "4500000000057" : it(132) = "60" : it(138) = "2026-12-01"
        Dim xml As String = Path.Combine(work, "cat.xml")
        Assert.Equal(0, Translate(15, WriteSendCsv("cat.csv", New List(Of Object()) From {it}), xml).ReturnCode)

        ' received back (id 00): no delete date was sent, so no end date comes out
        Dim back As String = Path.Combine(work, "cat_back.csv")
        Assert.Equal(0, Translate(0, xml, back).ReturnCode)
        ' "0001-01-01" is how the minimum DateTime prints. Its absence from every field shows no
        ' empty date was turned into an end date.
        Assert.DoesNotContain("0001-01-01", ReadCsv(back).Single())
    End Sub

    <Fact>
    Public Sub B90130_ReceivingNotification_XmlToCsv_BothKinds()
        ' 検品受領 (id 04) and 搬入確認 (id 08) give the 58 columns clsReceivingUpdate reads
        Dim csv As String = Path.Combine(work, "recv.csv")
        ' Both receive kinds must produce the same 58-column layout. The positions checked are the
        ' ones the import reads.
        Assert.Equal(0, Translate(4, DataFile("receiving.xml"), csv).ReturnCode)
        Dim f As String() = ReadCsv(csv).Single()
        Assert.Equal(58, f.Length)
        Assert.Equal("4500000000002", f(21))
        Assert.Equal("2026-12-20", f(31))
        Assert.Equal("H0001", f(34))
        Assert.Equal("1", f(38))
        Assert.Equal("04900000000073", f(45))
        Assert.Equal("5", f(56))
        Assert.Equal("4", f(57))

        ' The second kind reuses the layout, with its own order number and date in the same
        ' columns 34 and 31.
        Dim csv2 As String = Path.Combine(work, "recv2.csv")
        Assert.Equal(0, Translate(8, DataFile("consignment_receiving.xml"), csv2).ReturnCode)
        Dim g As String() = ReadCsv(csv2).Single()
        Assert.Equal(58, g.Length)
        Assert.Equal("H0002", g(34))
        Assert.Equal("2026-12-21", g(31))
    End Sub

    <Fact>
    Public Sub I90120_SalesReceipt_KeepsSalesTime()
        ' 販売時刻 is an xs:time in the message: a received receipt line keeps its time of sale
        Dim it As Object() = Header(76, "DepartmentStore_SalesDataReportReceipt")
        ' Column 74 carries the time of sale and column 73 its date.
        it(29) = "4500000000019" : it(41) = "1" : it(44) = "1" : it(45) = "R1" : it(46) = "01" : it(47) = "04900000000073"
        it(50) = "20" : it(64) = "1000" : it(70) = "1000" : it(72) = "1" : it(73) = "2026-12-01" : it(74) = "10:15:00"
        Dim csv As String = WriteSendCsv("pos.csv", New List(Of Object()) From {it})
        Dim xml As String = Path.Combine(work, "pos.xml")
        Assert.Equal(0, Translate(26, csv, xml).ReturnCode)
        ' StartsWith leaves room for anything the XML adds after the time, such as fractions or a
        ' zone.
        Assert.StartsWith("10:15:00", Text(LoadXml(xml), "posInfo/salesTime"))

        Dim back As String = Path.Combine(work, "pos_back.csv")
        Assert.Equal(0, Translate(11, xml, back).ReturnCode)
        ' After the receive conversion the time comes back unchanged in the same column 74.
        Assert.Equal("10:15:00", ReadCsv(back).Single()(74))
    End Sub

    <Fact>
    Public Sub I90110_Payment_XmlToCsv()
        Dim csv As String = Path.Combine(work, "pay.csv")
        ' A received payment message gives a 65-column row.
        Assert.Equal(0, Translate(10, DataFile("payment.xml"), csv).ReturnCode)
        Dim f As String() = ReadCsv(csv).Single()
        Assert.Equal(65, f.Length)
        Assert.Equal("4500000000033", f(27))
        Assert.Equal("2026-12-25", f(31))
        Assert.Equal("4800", f(38))
        Assert.Equal("S0001", f(51))
        Assert.Equal("4800", f(62))
    End Sub

    <Fact>
    Public Sub ErrorCodes_MissingInput_ExistingOutput_Schema_Config_BadValue()
        Dim missing As String = Path.Combine(work, "none.csv")
        Dim outXml As String = Path.Combine(work, "out.xml")
        ' Missing input: 21 when the input is a CSV (send id), 11 when it is an XML (receive id).
        Assert.Equal(21, Translate(18, missing, outXml).ReturnCode)
        Assert.Equal(11, Translate(4, Path.Combine(work, "none.xml"), Path.Combine(work, "o.csv")).ReturnCode)

        Dim existing As String = Path.Combine(work, "exists.csv")
        ' An output file that already exists: 12 for an XML-to-CSV conversion, 22 for CSV-to-XML.
        ' The valid CSV made here is also the input for the config cases below, so only the config
        ' can cause those failures.
        File.WriteAllText(existing, "x")
        Assert.Equal(12, Translate(4, DataFile("receiving.xml"), existing).ReturnCode)
        Dim csv As String = WriteSendCsv("s.csv", New List(Of Object()) From {Header(70, "Purchase_ShipmentNotification")})
        Assert.Equal(22, Translate(18, csv, existing).ReturnCode)

        ' an element the schema does not know
        Dim bad As String = Path.Combine(work, "bad.xml")
        ' An unknown element is inserted before HeaderVersion, so schema validation fails with 13.
        File.WriteAllText(bad, File.ReadAllText(DataFile("receiving.xml")).Replace("<sh:HeaderVersion>", "<sh:Unknown /><sh:HeaderVersion>"))
        Assert.Equal(13, Translate(4, bad, Path.Combine(work, "bad.csv")).ReturnCode)

        ' a send CSV whose 作成日時 is no date
        Dim it As Object() = Header(70, "Purchase_ShipmentNotification")
        ' Column 10 holds text that is not a date, which gives 99.
        it(10) = "yesterday"
        Assert.Equal(99, Translate(18, WriteSendCsv("d.csv", New List(Of Object()) From {it}), Path.Combine(work, "d.xml")).ReturnCode)

        ' config: missing file, unreadable value
        Assert.Equal(31, New TranslatorManager(Path.Combine(work, "TranslatorConfig.xml")).Translate(18, csv, outXml).ReturnCode)
        Dim badConfig As String = Path.Combine(work, "BadConfig.xml")
        File.WriteAllText(badConfig, "<root><translator version=""x"" /></root>")
        Assert.Equal(32, New TranslatorManager(badConfig).Translate(18, csv, outXml).ReturnCode)
        ' outXml was the output in the failed calls above, so none of them left a file behind.
        Assert.False(File.Exists(outXml))
    End Sub

    <Fact>
    Public Sub ConfigLoad_MissingFile_ThrowsTranslatorExceptionWithItsType()
        ' Loading the config directly throws instead of returning a code. The exception's Value
        ' equals the 31 that Translate returns for the same missing file.
        Dim ex = Assert.Throws(Of TranslatorException)(Sub() TranslatorConfig.Load(Path.Combine(work, "nothing.xml")))
        Assert.Same(ConfigExceptionType.FileNotFound, ex.Type)
        Assert.Equal(31, ex.Value)
    End Sub

    <Fact>
    Public Sub EmptyField_IsNeitherFullNorHalf()
        ' An empty string counts as neither full-width nor half-width.
        Assert.False(lanrinia.jallator.translate.core.csv2csv.extensions.StringExtensions.IsFull(""))
        Assert.False(lanrinia.jallator.translate.core.csv2csv.extensions.StringExtensions.IsHalf(""))
    End Sub

End Class
