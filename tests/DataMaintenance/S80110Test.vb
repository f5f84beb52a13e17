Imports System.Data.Common
Imports System.IO
Imports Xunit

''' <summary>
''' パターンファイル取込 (S80110) from its dialog: a retailer's pattern file (first row the company in 41
''' fields, then one row per store) is written to 百貨店企業マスタ and 百貨店情報マスタ in one transaction.
''' </summary>
<Collection("WinForms")>
Public Class S80110Test

    Private Const TITLE As String = "パターンファイル取込"
    Private Const DEPT As String = "4900000000101"

    ''' <summary>The company row: 41 fields (versions 25–39 "1.0", pattern file version last).</summary>
    Private Shared Function CompanyRow(ByVal psVersion As String) As String
        Dim strItems As New List(Of String) From {
            DEPT, "101", "テスト百貨店", "4", "品番", "6", "店コード", "2", "補助", "3", "取引条件", "3", "2",
            "A", "8", "1", "0", "0", "0", "0", "0", "0", "1", "4900000000118", "0001"}
        strItems.AddRange(Enumerable.Repeat("1.0", 15))
        strItems.Add(psVersion)
        Return String.Join(",", strItems)
    End Function

    ''' <summary>Writes the rows as a .ptn file, picks it in the dialog's file dialog and runs the import; returns the message boxes.</summary>
    Private Shared Function Import(ByVal poForm As OBDATEC.GV.S80110.frmMain, ByVal ParamArray psRows() As String) As List(Of String)
        Dim strFile As String = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "test.ptn")
        File.WriteAllLines(strFile, psRows, System.Text.Encoding.Default)
        poForm.Ofd_パターンファイル指定.FileName = strFile
        ' The file dialog is a modal form titled as the dialog's Title, showing FileName: press its Open button.
        Dim oPick As EventHandler = Sub()
                                        For Each oOpen As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If oOpen.Modal AndAlso oOpen.Text = poForm.Ofd_パターンファイル指定.Title Then oOpen.AcceptButton.PerformClick()
                                        Next
                                    End Sub
        AddHandler Application.Idle, oPick
        Try
            Using oAnswerer As New MessageBoxAnswerer(TITLE)
                DirectCast(poForm.Controls.Find("Btn_取込", True)(0), Button).PerformClick()
                Return oAnswerer.Texts
            End Using
        Finally
            RemoveHandler Application.Idle, oPick
        End Try
    End Function

    <Fact>
    Public Sub GoodFileFillsTheCompanyAndItsStoresAndTheList()
        TestDb.Fresh()
        Using oForm As New OBDATEC.GV.S80110.frmMain
            oForm.Show()

            Dim lstBoxes As List(Of String) = Import(oForm, CompanyRow("1.0"),
                                                     DEPT & ",4900000000118,0001,本店,本",
                                                     DEPT & ",4900000000125,0002,支店,支")

            Assert.Equal(2, lstBoxes.Count)
            Assert.StartsWith("rQ1016", lstBoxes(0))
            Assert.StartsWith("rI1025", lstBoxes(1))
            Dim oCompany As DataRow = TestDb.Query("SELECT * FROM 百貨店企業マスタ WHERE 百貨店企業ＧＬＮ = ?", DEPT).Rows(0)
            Assert.Equal("テスト百貨店", oCompany("百貨店企業名"))
            Assert.Equal(8, CInt(oCompany("伝票最大行数")))
            Assert.Equal("4900000000118", oCompany("一括店舗ＧＬＮ"))
            Assert.Equal("00001", oCompany("納品提案開始番号"))
            Assert.Equal("1.0", oCompany("パターンファイルバージョン"))
            Dim oStores As DataTable = TestDb.Query("SELECT 百貨店店舗コード, 百貨店店舗名 FROM 百貨店情報マスタ WHERE 百貨店企業ＧＬＮ = ? ORDER BY 百貨店店舗ＧＬＮ", DEPT)
            Assert.Equal(2, oStores.Rows.Count)
            Assert.Equal("支店", oStores.Rows(1)(1))
            ' The list is read again after the import.
            Dim oList As DataTable = DirectCast(DirectCast(oForm.Controls.Find("Mrs_パターンファイル一覧", True)(0), GrapeCity.Win.MultiRow.GcMultiRow).DataSource, DataTable)
            Assert.Equal(1, oList.Rows.Count)
            Assert.Equal("テスト百貨店", oList.Rows(0)("百貨店企業名"))

            ' A newer version asks rQ1018 and overwrites the stores; the company keeps its proposal numbers.
            TestDb.Execute("UPDATE 百貨店企業マスタ SET 納品提案開始番号 = '00500'")
            lstBoxes = Import(oForm, CompanyRow("1.1"), DEPT & ",4900000000118,0001,新本店,新")
            Assert.StartsWith("rQ1018", lstBoxes(0))
            Assert.Equal("新本店", TestDb.Query("SELECT 百貨店店舗名 FROM 百貨店情報マスタ WHERE 百貨店店舗ＧＬＮ = ?", "4900000000118").Rows(0)(0))
            Assert.Equal("00500", TestDb.Query("SELECT 納品提案開始番号 FROM 百貨店企業マスタ").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub BadFileIsRejectedWithNothingWrittenAndNoTransactionLeftOpen()
        TestDb.Fresh()
        Using oForm As New OBDATEC.GV.S80110.frmMain
            oForm.Show()

            ' A company row with no store rows: the company is written, then the file is rejected.
            Dim lstBoxes As List(Of String) = Import(oForm, CompanyRow("1.0"))
            Assert.Equal(2, lstBoxes.Count)
            Assert.StartsWith("rE2029", lstBoxes(1))
            ' The wrong number of fields in the company row.
            lstBoxes = Import(oForm, "4900000000101,101,テスト百貨店", DEPT & ",4900000000118,0001,本店,本")
            Assert.Equal(1, lstBoxes.Count)
            Assert.StartsWith("rE2029", lstBoxes(0))
        End Using
        Assert.Equal(0, TestDb.Query("SELECT * FROM 百貨店企業マスタ").Rows.Count)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 百貨店情報マスタ").Rows.Count)

        ' A later write is committed at once: another connection to the file sees it.
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ) VALUES (?)", DEPT)
        Dim strPath As String = Jet.JetEngine.GetDataFilePath(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
        Dim oShared As DbConnection = Jet.JetEngine.OpenConnection(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
        Jet.JetEngine.ReleaseConnection(oShared)
        Using oOther As DbConnection = DirectCast(Activator.CreateInstance(oShared.GetType(), "Data Source=" & strPath), DbConnection)
            oOther.Open()
            Using oCmd As DbCommand = oOther.CreateCommand()
                oCmd.CommandText = "SELECT COUNT(*) FROM [百貨店企業マスタ]"
                Assert.Equal(1L, CLng(oCmd.ExecuteScalar()))
            End Using
        End Using
    End Sub

End Class
