Imports System.IO
Imports Xunit

''' <summary>
''' What the receive-import tests share: a fresh database with the supplier entered (the progress forms
''' close on an empty 企業情報マスタ), a CSV written to the test folder, and a run that answers and fails
''' on an exception box of the import's progress form.
''' </summary>
Public Module ImportFiles

    Public Function FreshCsv(ByVal psName As String, ByVal ParamArray psLines() As String) As String
        Dim sDir As String = TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業名称) VALUES (?, ?, ?)", "4500000000001", "4500000000001", "テスト商事")
        Dim sFile As String = Path.Combine(sDir, psName)
        File.WriteAllLines(sFile, psLines, System.Text.Encoding.Default)
        Return sFile
    End Function

    Public Function RunImport(ByVal poImport As Func(Of OBDATEC.FW.SystemInfo.clsSystemStructure.処理結果)) As OBDATEC.FW.SystemInfo.clsSystemStructure.処理結果
        Using oAnswerer As New MessageBoxAnswerer("frmProgress")
            Dim oResult = poImport()
            Assert.Empty(oAnswerer.Texts)
            Return oResult
        End Using
    End Function

End Module
