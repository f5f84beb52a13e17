Imports System.Data.OleDb
Imports OBDATEC.FW.SystemInfo
Imports Xunit

''' <summary>
''' The database paths on a fresh database created from the shipped schema and first rows.
''' </summary>
Public Class JetStandInTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test here starts on a freshly created
    ''' database.
    ''' </summary>
    Public Sub New()
        TestDb.Fresh()
    End Sub

    <Fact>
    Public Sub SystemSettingsComeFromTheSeedWithFoldersUnderTheDataFolder()
        Dim dir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        ' The configured folder is resolved under the test's DataDirectory and is created there,
        ' as the next two assertions check.
        Dim folder As String = clsAppConfig.Getシステム設定("送受信", "送信フォルダ")
        Assert.Equal(IO.Path.Combine(dir, "Data", "送受信", "送信"), folder)
        Assert.True(IO.Directory.Exists(folder))
        Assert.True(IO.File.Exists(IO.Path.Combine(dir, "Data", "BMS.mdb")))
        ' A key that is not there reads as empty, as the callers test for.
        Assert.Equal("", clsAppConfig.Getシステム設定("送受信", "無いコード"))
    End Sub

    <Fact>
    Public Sub OleDbWritesWithPositionalParametersAndFillsBackAcrossNameWidths()
        Using cn As New OleDbConnection(clsAppConfig.GetDB接続文字列())
            cn.Open()
            ' The insert is committed before the adapter reads on a separate connection, so the
            ' adapter can see the row.
            Dim tr As OleDbTransaction = cn.BeginTransaction()
            Dim ins As New OleDbCommand("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES (?, ?, ?, ?)", cn, tr)
            ' The ? markers bind by position, so the parameter names are not used; this long-form
            ' parameter gets its value only at the first-value assignment below.
            ins.Parameters.Add(New OleDbParameter("百貨店企業ＧＬＮ", OleDbType.WChar, 13, ParameterDirection.Input, 0, 0, "百貨店企業ＧＬＮ", DataRowVersion.Current, False, Nothing))
            ins.Parameters.Add("b", OleDbType.WChar).Value = "4900000000002"
            ins.Parameters.AddWithValue("c", "101")
            ins.Parameters.AddWithValue("d", "婦人服")
            ins.Parameters(0).Value = "4900000000001"
            Assert.Equal(1, ins.ExecuteNonQuery())
            tr.Commit()
        End Using
        ' Half-width GLN in the SQL reaches the full-width column; the result column keeps the spelling written.
        Dim da As New OleDbDataAdapter("SELECT 百貨店企業GLN, 品別番号 & ' ' & 売場名称 AS リスト表示用 FROM 品別番号マスタ WHERE [百貨店店舗GLN] = ?", New OleDbConnection(clsAppConfig.GetDB接続文字列()))
        ' The name "p" is not used; the single ? takes this value by position.
        da.SelectCommand.Parameters.AddWithValue("p", "4900000000002")
        Dim t As New DataTable
        da.Fill(t)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("4900000000001", t.Rows(0)("百貨店企業GLN"))
        Assert.Equal("101 婦人服", t.Rows(0)("リスト表示用"))
    End Sub

    <Fact>
    Public Sub AdodbCursorAddsEditsAndDeletesByTheTableKey()
        Dim CN As New ADODB.Connection
        CN.Open(clsAppConfig.GetDB接続文字列())
        Dim RS As New ADODB.Recordset
        ' The key 百貨店企業ＧＬＮ = '1' selects nothing yet, so the recordset opens at EOF.
        RS.Open("SELECT * FROM 伝票番号発番テーブル WHERE 百貨店企業ＧＬＮ = '1'", CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        Assert.True(RS.EOF)
        For i As Integer = 1 To 2
            RS.AddNew()
            RS.Fields("百貨店企業ＧＬＮ").Value = "1"
            RS.Fields("仕入企業事業所コード").Value = "01"
            RS.Fields("番号区分").Value = CStr(i)
            ' 伝票番号 and 初回作成日 are written as strings; the reads below show them stored as an
            ' Integer and a Date.
            RS.Fields("伝票番号").Value = "41"
            RS.Fields("初回作成日").Value = "2024/01/02 3:04:05"
            RS.Update()
        Next
        RS.Close()
        ' The date literal must equal the string written above, to the second, for both rows to
        ' match.
        RS.Open("SELECT * FROM 伝票番号発番テーブル WHERE 百貨店企業ＧＬＮ = '1' AND 初回作成日 = #2024/01/02 03:04:05#", CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        Assert.Equal(2, RS.RecordCount)
        Assert.IsType(Of Integer)(RS.Fields("伝票番号").Value)
        Assert.Equal(New Date(2024, 1, 2, 3, 4, 5), RS.Fields("初回作成日").Value)
        ' Adds 1 to the first row's number, so 41 becomes 42, which is what the final query reads.
        RS.Fields("伝票番号").Value = CLng(RS.Fields("伝票番号").Value) + 1
        RS.MoveNext()
        ' Deletes the second row (番号区分 "2"); moving past it then reaches EOF.
        RS.Delete(ADODB.AffectEnum.adAffectCurrent)
        RS.MoveNext()
        Assert.True(RS.EOF)
        RS.Close()
        CN.Close()
        Dim t As DataTable = TestDb.Query("SELECT 番号区分, 伝票番号 FROM 伝票番号発番テーブル")
        ' Only the edited row is left, showing that the edit and the delete each reached the right
        ' row by the table key.
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("1", t.Rows(0)("番号区分"))
        Assert.Equal(42, t.Rows(0)("伝票番号"))
    End Sub

End Class
