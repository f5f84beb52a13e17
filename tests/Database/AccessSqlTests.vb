Imports System.Data.OleDb
Imports OBDATEC.FW.SystemInfo
Imports Xunit

''' <summary>
''' The Access SQL forms the program sends (taken from its statements), run through the OleDb stand-in
''' on a fresh database.
''' </summary>
Public Class AccessSqlTests

    Public Sub New()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗略称名) VALUES ('D1', 'S1', '本店'), ('D1', 'S2', '支店')")
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES ('D1', 'S1', '101', '婦人服'), ('D1', 'S2', '101', '紳士服'), ('D1', 'S2', '102', '靴')")
        TestDb.Execute("INSERT INTO 仕入計上伝票ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 計上店舗ＧＬＮ, 伝票番号_仕入_返品, 品別番号, 買掛計上日, 計上店舗名, 税区分) VALUES ('D1', 'P1', 'S1', '0001', '101', #2024/03/31#, ' ', '1'), ('D1', 'P1', 'S2', '0002', '101', #2024/04/01#, '支店売場', '9')")
    End Sub

    Private Shared Function Fill(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim cn As New OleDbConnection(clsAppConfig.GetDB接続文字列())
        Dim da As New OleDbDataAdapter(sql, cn)
        For Each v As Object In values
            da.SelectCommand.Parameters.Add(New OleDbParameter("p", v))
        Next
        Dim t As New DataTable
        da.Fill(t)
        Return t
    End Function

    <Fact>
    Public Sub AccessFunctionsDatesAndConcatenationGiveJetResults()
        ' 017: Switch/IsNull/Trim/True and bracketed names; 036: Format with Access tokens (mm = month);
        ' 040: & with a date; a Null operand of & counts as empty.
        Dim t As DataTable = Fill(
            "SELECT A.[伝票番号_仕入_返品], SWITCH(IsNull(A.[計上店舗名]) OR TRIM(A.[計上店舗名]) = '', C3.[百貨店店舗略称名], True, A.[計上店舗名]) AS 店舗名, " &
            "Format(A.買掛計上日, 'yyyy/mm/dd') AS FMT, A.買掛計上日 & '～' & A.品別番号 & A.返品メモ AS 期間, IIF(A.税区分 = '1', 'Y', 'N') AS 外税, FALSE AS 選択 " &
            "FROM 仕入計上伝票ヘダー A LEFT OUTER JOIN 百貨店情報マスタ C3 ON C3.百貨店企業ＧＬＮ = A.百貨店企業ＧＬＮ AND C3.百貨店店舗ＧＬＮ = A.計上店舗ＧＬＮ " &
            "WHERE A.買掛計上日 >= #03/31/2024# ORDER BY A.[伝票番号_仕入_返品]")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("本店", t.Rows(0)("店舗名"))
        Assert.Equal("支店売場", t.Rows(1)("店舗名"))
        Assert.Equal("2024/03/31", t.Rows(0)("FMT"))
        Assert.Equal("2024/03/31～101", t.Rows(0)("期間"))
        Assert.Equal("Y", t.Rows(0)("外税"))
        Assert.Equal("N", t.Rows(1)("外税"))
        Assert.Equal(0, t.Rows(0)("選択"))
        ' 008: FORMAT(NOW(), 'yyyy-MM-ddTHH:mm:ss'): MM after a date part is the month, mm after HH the minutes.
        Dim now As String = CStr(Fill("SELECT FORMAT(NOW(), 'yyyy-MM-ddTHH:mm:ss') AS 作成日時 FROM コードリスト").Rows(0)(0))
        Dim parsed As Date = Date.ParseExact(now, "yyyy-MM-ddTHH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Assert.InRange((Date.Now - parsed).TotalSeconds, -5, 5)
    End Sub

    <Fact>
    Public Sub NestedJoinsAndMarkersBindByPosition()
        ' 018: parenthesised joins over derived tables (税区分 from the shipped コードリスト), an alias without AS; 059: & over MAX(SWITCH(…, TRUE, '')),
        ' a ? inside a subquery and IN (?, ?) lists, all bound in order of appearance.
        Dim t As DataTable = Fill(
            "SELECT A.伝票番号_仕入_返品, C1.内容 AS 税区分 FROM ((仕入計上伝票ヘダー A LEFT OUTER JOIN " &
            "(SELECT コード, 内容 FROM コードリスト [コードリスト_1] WHERE (区分 = 0) AND (番号 = 19)) C1 ON C1.コード = A.税区分) " &
            "LEFT OUTER JOIN 百貨店情報マスタ C2 ON C2.百貨店店舗ＧＬＮ = A.計上店舗ＧＬＮ) WHERE A.百貨店企業ＧＬＮ = ? ORDER BY 1", "D1")
        Assert.Equal("外税", t.Rows(0)("税区分"))
        Assert.True(IsDBNull(t.Rows(1)("税区分")))
        Dim t2 As DataTable = Fill(
            "SELECT 品別番号, 品別番号 & ' ' & MAX(SWITCH(百貨店店舗ＧＬＮ = (SELECT MIN(百貨店店舗ＧＬＮ) FROM 百貨店情報マスタ WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ IN (?, ?)), 売場名称, TRUE, '')) AS リスト表示用 " &
            "FROM 品別番号マスタ WHERE 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ IN (?, ?) GROUP BY 百貨店企業ＧＬＮ, 品別番号 ORDER BY 品別番号",
            "D1", "S1", "S2", "D1", "S1", "S2")
        Assert.Equal(2, t2.Rows.Count)
        Assert.Equal("101 婦人服", t2.Rows(0)("リスト表示用"))
        Assert.Equal("102 ", t2.Rows(1)("リスト表示用"))
        ' 008: @name markers with one value per distinct name; 034: one value per occurrence.
        Dim cn As New OleDbConnection(clsAppConfig.GetDB接続文字列())
        cn.Open()
        Dim cmd As New OleDbCommand("SELECT 売場名称 FROM 品別番号マスタ WHERE 百貨店企業ＧＬＮ = @DeptGln AND 百貨店店舗ＧＬＮ <> @DeptGln AND 品別番号 = @No ORDER BY 百貨店店舗ＧＬＮ", cn)
        cmd.Parameters.AddWithValue("@DeptGln", "D1")
        cmd.Parameters.AddWithValue("@No", "101")
        Assert.Equal("婦人服", cmd.ExecuteScalar())
        cmd.Parameters.Clear()
        cmd.Parameters.AddRange(New OleDbParameter() {New OleDbParameter("@DeptGln", "D1"), New OleDbParameter("@DeptGln", "S1"), New OleDbParameter("@No", "101")})
        Assert.Equal("紳士服", cmd.ExecuteScalar())
        ' No row: Nothing, which 034 relies on.
        cmd.Parameters(0).Value = "D9"
        Assert.Null(cmd.ExecuteScalar())
        ' Too few values is Jet's "no value given" error, not a silent NULL.
        cmd.Parameters.RemoveAt(2)
        cmd.Parameters.RemoveAt(1)
        Assert.Throws(Of InvalidOperationException)(Function() cmd.ExecuteScalar())
        cn.Close()
    End Sub

    <Fact>
    Public Sub ColumnSpellingsInOtherWidthsReachOneColumn()
        ' 046 writes 商品コード（GTIN） and 製造元企業GLN (the columns are 商品コード_ＧＴＩＮ and 製造元企業ＧＬＮ) and reads
        ' them back under its own spelling; a RIGHT OUTER JOIN with "? IS NULL OR … BETWEEN ? AND ?".
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, 製造元企業GLN) VALUES ('K1', '4500000000000')")
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード（GTIN）) VALUES ('K1', 'OLD')")
        Dim cn As New OleDbConnection(clsAppConfig.GetDB接続文字列())
        cn.Open()
        Dim upd As New OleDbCommand("UPDATE 商品マスタ_カタログ_単品 SET 商品コード（GTIN） = '4912345678904', 最終更新日 = '2024/05/06 7:08:09' WHERE 取引先型番 = 'K1'", cn)
        Assert.Equal(1, upd.ExecuteNonQuery())
        cn.Close()
        Dim t As DataTable = Fill(
            "SELECT [商品マスタ_カタログ_単品].[商品コード（GTIN）], [商品マスタ_カタログ_型番].製造元企業GLN, [商品マスタ_カタログ_単品].最終更新日 " &
            "FROM ([商品マスタ_カタログ_型番] RIGHT OUTER JOIN [商品マスタ_カタログ_単品] ON [商品マスタ_カタログ_型番].取引先型番 = [商品マスタ_カタログ_単品].取引先型番) " &
            "WHERE ( ? IS NULL OR [商品マスタ_カタログ_単品].取引先型番 BETWEEN ? AND ?)", DBNull.Value, "K0", "K2")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("4912345678904", t.Rows(0)("商品コード（GTIN）"))
        Assert.Equal("4500000000000", t.Rows(0)("製造元企業GLN"))
        Assert.Equal(New Date(2024, 5, 6, 7, 8, 9), t.Rows(0)("最終更新日"))
    End Sub

End Class
