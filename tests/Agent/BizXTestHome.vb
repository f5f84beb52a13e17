Imports System.IO
Imports Xunit

''' <summary>
''' Tests that set BIZXCLIENT_HOME / BIZXJAVA_HOME (a process-wide setting) run one after another.
''' </summary>
<CollectionDefinition("BizXClient")>
Public Class BizXClientCollection
End Class

''' <summary>
''' A fresh BizX client home for a test: bin/BizXClientTest (beside bin/Translator, so the agent's
''' %BIZXCLIENT_HOME%\..\Translator is the translator the build ships), with the stand-in's conf from
''' stubs/BizXClient/conf, the data folders (out, outok, in, bkup) under it and the server folder S0001.
''' BIZXJAVA_HOME points at the stand-in java.exe (bin/BizXJava).
''' </summary>
Public Module BizXTestHome

    Public ReadOnly Property BinDir As String
        Get
            Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
        End Get
    End Property

    Public ReadOnly Property Home As String
        Get
            Return Path.Combine(BinDir, "BizXClientTest")
        End Get
    End Property

    Public ReadOnly Property DataDir As String
        Get
            Return Path.Combine(Home, "data")
        End Get
    End Property

    Public Function ServerDir(ByVal serverId As String) As String
        Return Path.Combine(Home, "server", serverId)
    End Function

    Public Function Prepare() As String
        If Directory.Exists(Home) Then Directory.Delete(Home, True)
        For Each sub_ As String In {"bin", "conf", "ParameterFile", Path.Combine("server", "S0001"),
                                    Path.Combine("data", "out"), Path.Combine("data", "outok"),
                                    Path.Combine("data", "in"), Path.Combine("data", "bkup"), "work"}
            Directory.CreateDirectory(Path.Combine(Home, sub_))
        Next
        Dim confSrc As String = Path.Combine(BinDir, "..", "stubs", "BizXClient", "conf")
        For Each f As String In Directory.GetFiles(confSrc, "*.xml")
            File.WriteAllText(Path.Combine(Home, "conf", Path.GetFileName(f)), File.ReadAllText(f).Replace("@BASE@", DataDir))
        Next
        Environment.SetEnvironmentVariable("BIZXCLIENT_HOME", Home)
        Environment.SetEnvironmentVariable("BIZXJAVA_HOME", Path.Combine(BinDir, "BizXJava"))
        Return Home
    End Function

    ''' <summary>A working folder of the test (send / receive folder of the screens).</summary>
    Public Function WorkDir(ByVal name As String) As String
        Dim dir As String = Path.Combine(Home, "work", name)
        Directory.CreateDirectory(dir)
        Return dir
    End Function

End Module
