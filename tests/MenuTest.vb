Imports System.IO
Imports Xunit

Public Class MenuTest

    <Fact>
    Public Sub CheckFilesReportsTheFirstMissingFile()
        ' The menu's own start check: this commit lacks files of the larger program (e.g. the
        ' ReportViewer libraries), so the first listed file missing from the program folder is
        ' reported with its full path.
        Dim oChecker As New OBDATEC.GV.Menu.clsMustFileChecker
        oChecker.CheckFiles()
        Assert.False(oChecker.IsAllFileExists)
        Assert.StartsWith(System.Windows.Forms.Application.StartupPath, oChecker.NotFoundFileNm)
        Assert.False(File.Exists(oChecker.NotFoundFileNm))
    End Sub

End Class
