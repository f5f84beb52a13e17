Imports System.IO
Imports System.Xml
Imports Xunit
Imports lanrinia.jallator.agent.xml
Imports lanrinia.jallator.agent.log
Imports lanrinia.jallator.agent.batch

''' <summary>
''' Joined to the BizXClient collection so it runs one after another with the other tests that set
''' BIZXCLIENT_HOME and BIZXJAVA_HOME through BizXTestHome.Prepare.
''' </summary>
<Collection("BizXClient")>
Public Class PatternFileImportTest

    ''' <summary>
    ''' The server's From, partyId, loginId and password are placeholder x values, which the first
    ''' test checks come out as the entered values. Party P0002 carries the GLN 4580517560007 and
    ''' points at server S0002, which is what lets the later receive find that server.
    ''' </summary>
    Private Const PatternXml As String =
        "<?xml version=""1.0"" encoding=""utf-8""?>" &
        "<PATTERN><version>1.1.0</version>" &
        "<serversConfig><servers><server id=""S0002"" name=""第二百貨店サーバ""><From>x</From><partyId>x</partyId><auth><loginId>x</loginId><password>x</password></auth></server></servers></serversConfig>" &
        "<documentTypeConfig><formatTypes><formatType id=""SecondGenEDI"" name=""流通BMS""><description>流通BMS</description><documentTypes>" &
        "<documentType id=""Purchase_ReturnNotification"" name=""返品""><description>返品</description></documentType></documentTypes></formatType></formatTypes></documentTypeConfig>" &
        "<applDataConfig><applDataTypes><dataType direction=""both"" id=""Pur_Return""><name>返品</name><description>返品</description><documentType>Purchase_ReturnNotification</documentType><formatType>SecondGenEDI</formatType><extension>xml</extension></dataType></applDataTypes>" &
        "<applParties><party id=""P0002""><name>第二百貨店</name><description>第二百貨店</description><serverId>S0002</serverId><partyId>4580517560007</partyId><applDataTypes /></party></applParties></applDataConfig>" &
        "</PATTERN>"

    <Fact>
    Public Sub ImportMergesThePatternIntoTheClientConfAndTheAgentReachesTheNewParty()
        ' frmGetParameterFile's import (btnFile): check the pattern file, then Import with the entries of
        ' frmInputParameter; the three conf files take the server (with the entries), the document type,
        ' the data type and the party, and the pattern is kept with its inputConfig under ParameterFile.
        Dim home As String = BizXTestHome.Prepare()
        ' The file is named after the server id, and the same name is looked for under
        ' ParameterFile once the import keeps the pattern.
        Dim patternPath As String = Path.Combine(BizXTestHome.WorkDir("pattern"), "S0002.xml")
        File.WriteAllText(patternPath, PatternXml)
        Assert.Equal(ImportReturnCode.IMPORT_SUCCESS, PatternFileImporter.CheckPatternFile(patternPath))

        Dim info As New InputInformation()
        info.PatternFilePath = patternPath
        info.ClientId = "00012"
        info.CompanyCode = "4912345000019"
        info.UserId = "user01"
        info.Password = "pass01"
        Dim logger As New FileLogger(BizXTestHome.WorkDir("log"), "agentgui", 0)
        Assert.Equal(ImportReturnCode.IMPORT_SUCCESS, PatternFileImporter.Import(logger, info, Nothing))

        Dim servers As XmlDocument = LoadConf("servers_config.xml")
        ' S0001, which the prepared conf already had, must still be there, so the import merges
        ' into servers_config.xml instead of rewriting it.
        Assert.NotNull(servers.SelectSingleNode("/serversConfig/servers/server[@id='S0001']"))
        Dim s2 As XmlNode = servers.SelectSingleNode("/serversConfig/servers/server[@id='S0002']")
        ' Each placeholder x is replaced from the entries: ClientId gives From, CompanyCode gives
        ' partyId, and UserId and Password give the auth values.
        Assert.Equal("00012", s2.SelectSingleNode("From").InnerText)
        Assert.Equal("4912345000019", s2.SelectSingleNode("partyId").InnerText)
        Assert.Equal("user01", s2.SelectSingleNode("auth/loginId").InnerText)
        Assert.Equal("pass01", s2.SelectSingleNode("auth/password").InnerText)

        Dim docTypes As XmlDocument = LoadConf("document_type_config.xml")
        ' Exactly one SecondGenEDI element may be left, so the pattern's format type must be
        ' merged, not added beside an existing one.
        Assert.Equal(1, docTypes.SelectNodes("//formatType[@id='SecondGenEDI']").Count)
        Assert.NotNull(docTypes.SelectSingleNode("//formatType[@id='SecondGenEDI']/documentTypes/documentType[@id='Purchase_ReturnNotification']"))

        Dim appl As XmlDocument = LoadConf("appl_data_config.xml")
        Assert.Equal("Purchase_ReturnNotification", appl.SelectSingleNode("/applDataConfig/applDataTypes/dataType[@id='Pur_Return']/documentType").InnerText)
        Assert.Equal("S0002", appl.SelectSingleNode("/applDataConfig/applParties/party[@id='P0002']/serverId").InnerText)

        ' The kept copy is read back with GetInputInformation and must carry the entered values,
        ' not the pattern's placeholders.
        Dim kept As InputInformation = PatternFileImporter.GetInputInformation(Path.Combine(home, "ParameterFile", "S0002.xml"))
        Assert.Equal("00012", kept.ClientId)
        Assert.Equal("user01", kept.UserId)

        ' The agent now finds the new party's server: a receive for its GLN runs the client against S0002
        ' (nothing waiting there) instead of failing on the server id (A204).
        Directory.CreateDirectory(BizXTestHome.ServerDir("S0002"))
        Dim result As ResultInfo = New TransferDocument().ReceiveRequest("", "4580517560007", BizXTestHome.WorkDir("recv"))
        Assert.Equal("B000", result.ReturnCode)
        Assert.Equal("受信データなし", result.ErrorMessage)
    End Sub

    <Fact>
    Public Sub CheckReportsAPatternFileThatIsNotWellFormedAsIncorrect()
        ' A pattern file cut short (e.g. a broken download) is refused with its code, not an exception.
        BizXTestHome.Prepare()
        Dim patternPath As String = Path.Combine(BizXTestHome.WorkDir("pattern"), "S0002.xml")
        ' The first 120 characters end inside the server element, so the XML has unclosed elements
        ' and cannot be parsed.
        File.WriteAllText(patternPath, PatternXml.Substring(0, 120))
        Assert.Equal(ImportReturnCode.PATTERN_FILE_INCORRECT, PatternFileImporter.CheckPatternFile(patternPath))
    End Sub

    ''' <summary>
    ''' Reads a conf file from Home's conf folder, the copies Prepare wrote and Import merges into;
    ''' XmlDocument.Load throws if the file is absent.
    ''' </summary>
    Private Shared Function LoadConf(ByVal name As String) As XmlDocument
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(BizXTestHome.Home, "conf", name))
        Return doc
    End Function

End Class
