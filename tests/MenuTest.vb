Imports System.IO
Imports Xunit

Public Class MenuTest

    <Fact>
    Public Sub CheckFilesReportsTheFirstMissingFile()
        ' The menu's own start check: this commit lacks the larger program's files, so the first
        ' listed file that is not in the program folder is reported with its full path.
        Dim oChecker As New OBDATEC.GV.Menu.clsMustFileChecker
        oChecker.CheckFiles()
        Assert.False(oChecker.IsAllFileExists)
        Assert.EndsWith("lanrinia.jallator.agent.gui.xml", oChecker.NotFoundFileNm)
        Assert.False(File.Exists(oChecker.NotFoundFileNm))
    End Sub

End Class
