Imports System.IO
Imports Xunit

''' <summary>
''' 期限切れデータ削除 (S80130 DataDelete.Exec): once a day, slips before the slip cutoff, information data
''' before the information cutoff (both the first of the month N months back), products due for deletion
''' and transfer logs and log files before the 3-month cutoff go; 期限切れデータ削除/実行済日 records the day.
''' </summary>
<Collection("WinForms")>
Public Class S80130Test

    Private Const DEPT As String = "4900000000101"
    Private Const SUPPLIER As String = "4900000000002"

    ''' <summary>The first of the month the given number of months before today.</summary>
    Private Shared Function Cutoff(ByVal piMonths As Integer) As Date
        ' AddMonths clamps the day to the target month's length, and the next line then moves to
        ' the 1st; for example, Cutoff(2) taken on the 17th of month M gives the 1st of month M−2.
        Dim dtDay As Date = Today.AddMonths(-piMonths)
        Return New Date(dtDay.Year, dtDay.Month, 1)
    End Function

    ''' <summary>Sets a システム設定 value through ADODB, as the program writes 実行済日.</summary>
    Private Shared Sub SetSetting(ByVal psKubun As String, ByVal psCode As String, ByVal psValue As String)
        Dim oCn As New ADODB.Connection
        ' Opens its own connection, so the write is seen by the program's later reads of システム設定.
        oCn.Open(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
        Dim oRs As New ADODB.Recordset
        oRs.Open("SELECT * FROM システム設定 WHERE 区分名称 = '" & psKubun & "' AND コード_値 = '" & psCode & "'", oCn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        ' No AddNew is made, so the 区分名称/コード_値 row must already exist in the fresh database.
        oRs.Fields("内容").Value = psValue
        oRs.Update()
        oRs.Close()
        oCn.Close()
    End Sub

    Private Shared Function Setting(ByVal psKubun As String, ByVal psCode As String) As String
        Return OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定(psKubun, psCode)
    End Function

    Private Shared Sub AddSlip(ByVal psNo As String, ByVal poTeian As Object, ByVal poHachu As Object)
        TestDb.Execute("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 納入提案日, 発注日) VALUES (?, ?, ?, ?, ?)", DEPT, SUPPLIER, psNo, poTeian, poHachu)
        TestDb.Execute("INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号) VALUES (?, ?, ?, 1)", DEPT, SUPPLIER, psNo)
    End Sub

    Private Shared Function Column(ByVal psSql As String) As List(Of String)
        ' Returns the first column as strings sorted in order, so the assertions do not depend on
        ' the order in which the database returns rows.
        Return TestDb.Query(psSql).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).OrderBy(Function(s) s).ToList()
    End Function

    ''' <summary>Runs the purge at the menu's start as the program does (current folder the program's); returns the message boxes.</summary>
    Private Shared Function Exec(ByVal psCurrentDir As String) As List(Of String)
        Dim strSaved As String = Environment.CurrentDirectory
        ' The purge looks for its Log folder from the current directory, so the fresh data folder
        ' is made current; Finally puts the old one back even if Exec throws.
        Environment.CurrentDirectory = psCurrentDir
        Try
            Using oAnswerer As New MessageBoxAnswerer("期限切れデータ削除")
                OBDATEC.GV.S80130.DataDelete.Exec()
                Return oAnswerer.Texts
            End Using
        Finally
            Environment.CurrentDirectory = strSaved
        End Try
    End Function

    <Fact>
    Public Sub RowsAndFilesBeforeTheirCutoffsGoAndRowsOnTheCutoffStay()
        Dim strDir As String = TestDb.Fresh()
        ' With 2 months for slips and 4 for information data, the slip cutoff is later than the
        ' information cutoff; logs use a fixed 3 months.
        SetSetting("保存期間", "伝票データ保存期間", "2")
        SetSetting("保存期間", "情報系データ保存期間", "4")
        Dim dtSlip As Date = Cutoff(2)
        Dim dtInfo As Date = Cutoff(4)
        Dim dtLog As Date = Cutoff(3)
        ' A slip goes when its latest date (proposal, order, inspection) is before the cutoff.
        AddSlip("S1", dtSlip.AddDays(-1), DBNull.Value)
        ' S2's date equals the cutoff and is not before it, so S2 stays.
        AddSlip("S2", dtSlip, DBNull.Value)
        ' S3's proposal date is 20 days before the cutoff, but its order date is on the cutoff;
        ' the later date decides, so S3 stays.
        AddSlip("S3", dtSlip.AddDays(-20), dtSlip)
        ' Only dtInfo − 1 is before the information cutoff. dtSlip − 1 is older than the slip
        ' cutoff but newer than the information cutoff, so these rows stay: two of each kind
        ' remain.
        For Each dtDay As Date In {dtInfo.AddDays(-1), dtInfo, dtSlip.AddDays(-1)}
            TestDb.Execute("INSERT INTO 仕入計上伝票ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 計上店舗ＧＬＮ, 伝票番号_仕入_返品, 品別番号, 買掛計上日) VALUES (?, ?, '1', ?, '01', ?)", DEPT, SUPPLIER, dtDay.ToString("yyyyMMdd"), dtDay)
            TestDb.Execute("INSERT INTO 仕入計上伝票明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 計上店舗ＧＬＮ, 伝票番号_仕入_返品, 品別番号, 買掛計上日, 伝票行番号_仕入_返品) VALUES (?, ?, '1', ?, '01', ?, 1)", DEPT, SUPPLIER, dtDay.ToString("yyyyMMdd"), dtDay)
            TestDb.Execute("INSERT INTO 日別売上実績 (売上日) VALUES (?)", dtDay)
        Next
        ' K1 is due today and is deleted together with its 単品 row; K2, due tomorrow, and K3, with
        ' no deletion date, stay.
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, 削除予定日) VALUES ('K1', ?), ('K2', ?), ('K3', NULL)", Today, Today.AddDays(1))
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ) VALUES ('K1', '1'), ('K2', '2')")
        ' One log row is one minute before the 3-month cutoff and one is on it, so only SeqNo 1
        ' goes.
        TestDb.Execute("INSERT INTO 送受信ログ (送受信区分, 百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 日時, SeqNo) VALUES ('1', ?, ?, ?, 1), ('1', ?, ?, ?, 2)", DEPT, SUPPLIER, dtLog.AddMinutes(-1), DEPT, SUPPLIER, dtLog)
        Dim strLogDir As String = Path.Combine(strDir, "Log")
        Directory.CreateDirectory(strLogDir)
        File.WriteAllText(Path.Combine(strLogDir, "old.log"), "")
        ' The last-write time of old.log is one second before the cutoff and that of new.log is on
        ' it, so only old.log is deleted.
        File.SetLastWriteTime(Path.Combine(strLogDir, "old.log"), dtLog.AddSeconds(-1))
        File.WriteAllText(Path.Combine(strLogDir, "new.log"), "")
        File.SetLastWriteTime(Path.Combine(strLogDir, "new.log"), dtLog)

        ' An empty list means the purge showed no message box.
        Assert.Empty(Exec(strDir))

        Assert.Equal({"S2", "S3"}, Column("SELECT 伝票番号 FROM 実績ヘダー"))
        Assert.Equal({"S2", "S3"}, Column("SELECT 伝票番号 FROM 実績明細"))
        Dim lstKept As New List(Of String) From {dtSlip.AddDays(-1).ToString("yyyyMMdd"), dtInfo.ToString("yyyyMMdd")}
        Assert.Equal(lstKept.OrderBy(Function(s) s), Column("SELECT 伝票番号_仕入_返品 FROM 仕入計上伝票ヘダー"))
        Assert.Equal(lstKept.OrderBy(Function(s) s), Column("SELECT 伝票番号_仕入_返品 FROM 仕入計上伝票明細"))
        Assert.Equal(2, TestDb.Query("SELECT * FROM 日別売上実績").Rows.Count)
        Assert.Equal({"K2", "K3"}, Column("SELECT 取引先型番 FROM 商品マスタ_カタログ_型番"))
        Assert.Equal({"K2"}, Column("SELECT 取引先型番 FROM 商品マスタ_カタログ_単品"))
        Assert.Equal({"2"}, Column("SELECT SeqNo FROM 送受信ログ"))
        Assert.False(File.Exists(Path.Combine(strLogDir, "old.log")))
        Assert.True(File.Exists(Path.Combine(strLogDir, "new.log")))
        ' 実行済日 is stored as today in yyyy/MM/dd form, which is the value the once-a-day check
        ' compares with.
        Assert.Equal(Today.ToString("yyyy/MM/dd"), Setting("期限切れデータ削除", "実行済日"))
    End Sub

    <Fact>
    Public Sub PurgeRunsOnlyOnADayAfterTheRecordedOne()
        Dim strDir As String = TestDb.Fresh()
        Assert.Empty(Exec(strDir))
        ' A second start on the same day leaves an expired slip.
        AddSlip("S1", Cutoff(13).AddDays(-1), DBNull.Value)
        ' 実行済日 already holds today, so this start deletes nothing and the expired slip stays.
        Assert.Empty(Exec(strDir))
        Assert.Equal(1, TestDb.Query("SELECT * FROM 実績ヘダー").Rows.Count)

        ' Moving the recorded day back to yesterday lets the next start purge again and then
        ' record today.
        SetSetting("期限切れデータ削除", "実行済日", Today.AddDays(-1).ToString("yyyy/MM/dd"))
        Assert.Empty(Exec(strDir))
        Assert.Equal(0, TestDb.Query("SELECT * FROM 実績ヘダー").Rows.Count)
        Assert.Equal(Today.ToString("yyyy/MM/dd"), Setting("期限切れデータ削除", "実行済日"))
    End Sub

End Class
