Imports System.Diagnostics
Imports System.IO
Imports System.Xml
Imports Xunit

''' <summary>
''' Runs one after another with the other tests that change the process-wide BizX environment
''' variables.
''' </summary>
<Collection("BizXClient")>
Public Class SosConfigTest

    <Fact>
    Public Sub AddsTheFourNewerDataTypesOnceEvenWhenRunTwice()
        ' 022 (lanrinia.jallator.agent.sosConfig.exe) on the client conf of BIZXCLIENT_HOME: the four types
        ' join applDataTypes and SecondGenEDI's documentTypes; a second run replaces them instead of adding.
        BizXTestHome.Prepare()
        For i As Integer = 1 To 2
            ' UseShellExecute False starts the exe directly, and the child inherits this process's
            ' environment, so it works on the BIZXCLIENT_HOME that Prepare just set.
            Dim psi As New ProcessStartInfo(Path.Combine(BizXTestHome.BinDir, "lanrinia.jallator.agent.sosConfig.exe")) With {.UseShellExecute = False}
            Using p As Process = Process.Start(psi)
                p.WaitForExit()
                Assert.Equal(0, p.ExitCode)
            End Using
        Next

        Dim appl As New XmlDocument()
        appl.Load(Path.Combine(BizXTestHome.Home, "conf", "appl_data_config.xml"))
        ' 19 after two runs: had the second run added the four types again, both counts would be
        ' four higher.
        Assert.Equal(19, appl.SelectNodes("/applDataConfig/applDataTypes/dataType").Count)
        Assert.Equal("Purchase_ReturnNotification", appl.SelectSingleNode("//dataType[@id='Pur_Return']/documentType").InnerText)
        Dim docs As New XmlDocument()
        docs.Load(Path.Combine(BizXTestHome.Home, "conf", "document_type_config.xml"))
        Assert.Equal(19, docs.SelectNodes("//formatType[@id='SecondGenEDI']/documentTypes/documentType").Count)
        Assert.NotNull(docs.SelectSingleNode("//documentType[@id='DepartmentStore_InventoryReportTransfer']"))
    End Sub

End Class
