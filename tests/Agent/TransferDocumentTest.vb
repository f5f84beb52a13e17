Imports System.IO
Imports System.Linq
Imports Xunit
Imports lanrinia.jallator.agent.batch

''' <summary>
''' The agent's send and receive (TransferDocument) with the translator and the BizX client stand-in.
''' </summary>
<Collection("BizXClient")>
Public Class TransferDocumentTest

    Private Const StoreGLN As String = "4918711330001"

    ''' <summary>A 納品提案 (replenishment proposal) line as B90100 writes it: 81 columns.</summary>
    Private Shared Function ReplenishmentCsv() As String
        Dim v(80) As String
        For i As Integer = 0 To 80 : v(i) = "" : Next
        Dim given As String() = {"1.0", "4912345000019", "9", StoreGLN, "9", "urn:un:unece:uncefact:data:standard:StandardBusinessDocumentHeader",
                                 "1.3", "20261215000001", "ReplenishmentProposal", "", "2026-12-15T10:00:00", "", "0", StoreGLN, "1",
                                 "4912345000019", StoreGLN, StoreGLN, "1", "1.0", "1.0", StoreGLN, "001", "テスト百貨店", "4912345000019",
                                 "123456", "テスト商事", "0000000001", "0000000001", "", "", "0001", "01", "1", "2026-12-15", "2026-12-16", "1"}
        Array.Copy(given, v, given.Length)
        v(40) = "1" : v(43) = "1" : v(44) = StoreGLN : v(46) = StoreGLN : v(49) = "1" : v(50) = "10"
        v(51) = "1000" : v(52) = "600" : v(53) = "60" : v(54) = "1" : v(55) = "1" : v(56) = "1" : v(57) = "1" : v(58) = "1"
        v(59) = "0000000001" : v(62) = "4912345000026" : v(63) = "AB-1" : v(65) = "テスト商品" : v(66) = "ﾃｽﾄ"
        v(73) = "1000" : v(74) = "1100" : v(75) = "600" : v(76) = "660" : v(77) = "1" : v(78) = "1" : v(79) = "1"
        Return String.Join(",", v.Select(Function(s) """" & s & """")) & vbCrLf
    End Function

    Private Shared Function SampleOrderXml() As String
        Return File.ReadAllText(Path.Combine(BizXTestHome.BinDir, "..", "tests", "Agent", "Data", "Pur_Order.xml"))
    End Function

    <Fact>
    Public Sub SendTranslatesTheCsvAndTheClientMovesTheXmlToOutok()
        ' B90100's send: the CSV becomes <type>.<party>.U<time>.xml in out, the client takes it to outok,
        ' and the CSV goes to the bkup folder beside it.
        BizXTestHome.Prepare()
        Dim send As String = BizXTestHome.WorkDir("send")
        Dim csv As String = Path.Combine(send, "Pur_Replenishment." & StoreGLN & ".20261215.100000.CSV")
        File.WriteAllText(csv, ReplenishmentCsv())

        Dim result As ResultInfo = New TransferDocument().SendRequest("Pur_Replenishment", StoreGLN, csv)

        Assert.Equal("A000", result.ReturnCode)
        Dim sent As String() = Directory.GetFiles(Path.Combine(BizXTestHome.DataDir, "outok"))
        Assert.Single(sent)
        Assert.Matches("^Pur_Replenishment\.P0001\.U\d{14}\.xml$", Path.GetFileName(sent(0)))
        Assert.Contains("<sh:Type>Purchase_ReplenishmentProposal</sh:Type>", File.ReadAllText(sent(0)))
        Assert.Empty(Directory.GetFiles(Path.Combine(BizXTestHome.DataDir, "out")))
        Assert.False(File.Exists(csv))
        Assert.True(File.Exists(Path.Combine(send, "bkup", Path.GetFileName(csv))))
    End Sub

    <Fact>
    Public Sub ReceiveTurnsTheWaitingXmlIntoACsvWithItsDataType()
        ' S80100's receive: the client brings the order waiting on the server into in; the agent names the
        ' data type from the file name, writes <type>.<GLN>.U<time>.csv into the receive folder and keeps
        ' the XML in bkup. With nothing more waiting the next receive reports 受信データなし.
        BizXTestHome.Prepare()
        File.WriteAllText(Path.Combine(BizXTestHome.ServerDir("S0001"), "Pur_Order.P0001.20261215090000.xml"), SampleOrderXml())
        Dim recv As String = BizXTestHome.WorkDir("recv")

        Dim result As ResultInfo = New TransferDocument().ReceiveRequest("", StoreGLN, recv)

        Assert.Equal("A000", result.ReturnCode)
        Assert.Equal("Pur_Order", result.ReceiveDataType)
        Assert.Matches("^Pur_Order\." & StoreGLN & "\.U\d{14}\.csv$", result.ReceiveFile)
        Dim csv As String = File.ReadAllText(Path.Combine(recv, result.ReceiveFile))
        Assert.Contains("""Purchase_Order""", csv)
        Assert.Contains("""0000000101""", csv)
        Assert.Empty(Directory.GetFiles(Path.Combine(BizXTestHome.DataDir, "in")))
        Assert.True(File.Exists(Path.Combine(BizXTestHome.DataDir, "bkup", "Pur_Order.P0001.20261215090000.xml")))

        Dim nothingLeft As ResultInfo = New TransferDocument().ReceiveRequest("", StoreGLN, recv)
        Assert.Equal("B000", nothingLeft.ReturnCode)
        Assert.Equal("受信データなし", nothingLeft.ErrorMessage)
        Assert.Single(Directory.GetFiles(recv))
    End Sub

    <Fact>
    Public Sub ReceiveReportsTheTranslatorCodeForAnOrderTheSchemaRejects()
        ' The translator's code comes back as "T" + 3 digits with its message; no CSV is written and the
        ' received file still leaves in for bkup.
        BizXTestHome.Prepare()
        Dim bad As String = SampleOrderXml().Replace("<sh:Type>Purchase_Order</sh:Type>", "<sh:Type>Purchase_Order</sh:Type><sh:Unknown>1</sh:Unknown>")
        File.WriteAllText(Path.Combine(BizXTestHome.ServerDir("S0001"), "Pur_Order.P0001.20261215090000.xml"), bad)
        Dim recv As String = BizXTestHome.WorkDir("recv")

        Dim result As ResultInfo = New TransferDocument().ReceiveRequest("", StoreGLN, recv)

        Assert.Equal("T013", result.ReturnCode)
        Assert.False(String.IsNullOrEmpty(result.ErrorMessage))
        Assert.True(String.IsNullOrEmpty(result.ReceiveFile))
        Assert.Empty(Directory.GetFiles(recv))
        Assert.Empty(Directory.GetFiles(Path.Combine(BizXTestHome.DataDir, "in")))
        Assert.True(File.Exists(Path.Combine(BizXTestHome.DataDir, "bkup", "Pur_Order.P0001.20261215090000.xml")))
    End Sub

    <Fact>
    Public Sub ReceiveReportsTheClientExitCodeWhenTheServerCannotBeReached()
        ' The client ends with 110 (GET failure) when the server cannot be reached: the agent returns
        ' "B" + the exit code with the receive message for it and leaves the receive folder alone.
        BizXTestHome.Prepare()
        Directory.Delete(BizXTestHome.ServerDir("S0001"))
        Dim recv As String = BizXTestHome.WorkDir("recv")

        Dim result As ResultInfo = New TransferDocument().ReceiveRequest("", StoreGLN, recv)

        Assert.Equal("B110", result.ReturnCode)
        Assert.Equal("GET失敗（例外）", result.ErrorMessage)
        Assert.Empty(Directory.GetFiles(recv))
    End Sub

    <Fact>
    Public Sub ReceiveEndsWhenTheClientWritesALongTrace()
        ' The client (and the cleaner before it) writes more than a pipe holds, as a long Java stack
        ' trace does, and ends with nothing received: the agent still sees it end.
        BizXTestHome.Prepare()
        Dim javaHome As String = Path.Combine(BizXTestHome.Home, "java")
        Directory.CreateDirectory(Path.Combine(javaHome, "bin"))
        Dim opts As New System.CodeDom.Compiler.CompilerParameters() With {
            .GenerateExecutable = True, .OutputAssembly = Path.Combine(javaHome, "bin", "java.exe")}
        Dim built = New Microsoft.CSharp.CSharpCodeProvider().CompileAssemblyFromSource(opts,
            "class J { static int Main() { for (int i = 0; i < 2000; i++) System.Console.WriteLine(""\tat jp.webedi.lanrinia.bizx.client.BizXClientMain.main(BizXClientMain.java:"" + i + "")""); return 0; } }")
        Assert.False(built.Errors.HasErrors)
        Environment.SetEnvironmentVariable("BIZXJAVA_HOME", javaHome)

        Dim receive = Threading.Tasks.Task.Run(Function() New TransferDocument().ReceiveRequest("", StoreGLN, BizXTestHome.WorkDir("recv")))
        Assert.True(receive.Wait(TimeSpan.FromSeconds(60)))
        Assert.Equal("B000", receive.Result.ReturnCode)
    End Sub

End Class
