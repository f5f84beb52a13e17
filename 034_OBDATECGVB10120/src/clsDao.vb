' Reads master tables, checks whether slip numbers already exist, inserts 実績ヘダー and 実績明細 rows and
' reads tax-rate settings, all over one OleDb connection that the constructor opens. Every
' statement becomes a command through CfCreateDbCommand. That method creates positional parameters
' from the '@' tokens, so callers fill values by index in the order the tokens appear. Most
' methods build their command once and keep it in a Static local, which in an instance method
' lives as long as the clsDao object. Master lookups go through PfGetMasterRow, which caches both
' hits and misses in a DataTable owned by each lookup method. Callers set TR before a method's
' first call if its command should join a transaction. They also set DepartGLN, StoreGLN and
' HinBan before any lookup that uses them as key parts.
Imports System.Data.OleDb
Imports OBDATEC.FW.Commonproc
Imports OBDATEC.FW.SystemInfo

Public Class clsDao

#Region " 定数 "

    ''' <summary>
    ''' コードリストマスタ番号列挙
    ''' </summary>
    Public Enum C_コードリスト番号

        仕入区分 = 16
        税区分 = 19
        販売場所区分 = 30
        発注形態 = 42
    End Enum

#End Region


#Region " フィールド "

    ''' <summary>
    ''' データベースコネクション
    ''' </summary>
    Public CN As OleDbConnection = Nothing

    ''' <summary>
    ''' データベーストランザクション
    ''' </summary>
    Public TR As OleDbTransaction = Nothing

    ''' <summary>
    ''' 百貨店情報マスタをキーにした検索条件
    ''' </summary>
    Public DepartGLN As String = ""

    ''' <summary>
    ''' 品別番号マスタをキーにした検索条件
    ''' </summary>
    Public StoreGLN As String = ""

    ''' <summary>
    ''' 品別番号マスタをキーにした検索条件
    ''' </summary>
    Public HinBan As String = ""

    ''' <summary>
    ''' Scratch builder for SQL text. Each method that builds a statement replaces it with a new
    ''' instance first, so its content only matters until CfCreateDbCommand or CfExecuteSqlQuery has
    ''' read it.
    ''' </summary>
    Private msbSql As System.Text.StringBuilder

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' Opens the connection at once, so every method can run commands without an open step. If the
    ''' configured connection string cannot be opened, the exception comes out of New.
    ''' </summary>
    Public Sub New()

        ' コネクション作成
        CN = New OleDbConnection
        CN.ConnectionString = clsAppConfig.GetDB接続文字列
        CN.Open()

    End Sub

#End Region

#Region " メソッド "

#Region " アプリケーション非依存関数 "

    ''' <summary>
    ''' Wraps the SQL text in a command bound to CN, and also to TR when a transaction has been set,
    ''' then creates one parameter for each '@' token. OleDb binds parameters by position, so
    ''' callers assign Parameters(i) in the order the tokens appear in the text, not by name.
    ''' </summary>
    Public Function CfCreateDbCommand(ByVal sqlb As System.Text.StringBuilder) As OleDbCommand
        Dim sSql As String = sqlb.ToString

        Dim stmt As OleDbCommand
        ' The transaction is fixed into the command here. A command that a caller caches keeps
        ' whichever transaction was current when it was built.
        If TR Is Nothing Then
            stmt = New OleDbCommand(sSql, CN)
        Else
            stmt = New OleDbCommand(sSql, CN, TR)
        End If

        ' パラメータの設定
        Dim pos As Integer = sSql.IndexOf("@")
        ' Scans every '@' from left to right, and a token ends at the next space or at the end of
        ' the text. Example: ' WHERE A.X=@X AND A.Y=@Y' yields '@X' at index 0 and '@Y' at index
        ' 1. A character right after a token with no space, such as a parenthesis, would become
        ' part of the name, so the SQL in this class keeps a space or the next line's leading
        ' spaces after each token.
        Do While pos >= 0
            Dim pos2 As Integer = sSql.IndexOf(" ", pos + 1)
            Dim p As String
            ' No later space exists, so the token runs to the end of the text, as when a statement
            ' ends with a parameter.
            If pos2 < 0 Then
                p = sSql.Substring(pos)
            Else
                p = sSql.Substring(pos, pos2 - pos)
            End If
            stmt.Parameters.Add(New OleDbParameter(p, GetType(String)))
            ' The search restarts one character after the current '@', so the same token is not
            ' found again.
            pos = sSql.IndexOf("@", pos + 1)
        Loop
        Return stmt
    End Function

    ''' <summary>
    ''' Overload for one-off statements: it builds a new command on every call, unlike the commands
    ''' held in Static locals.
    ''' </summary>
    Public Function CfExecuteSqlQuery(ByVal msbSql As System.Text.StringBuilder, Optional ByVal sql_params() As Object = Nothing) As DataTable
        Return CfExecuteSqlQuery(CfCreateDbCommand(msbSql), sql_params)
    End Function

    ''' <summary>
    ''' Runs a query and returns all rows in a new DataTable. Values in params go to the command's
    ''' parameters by index. When params is Nothing, the current parameter values are used as they
    ''' are, which lets cached commands keep values set earlier.
    ''' </summary>
    Public Function CfExecuteSqlQuery(ByVal sqlcmd As OleDbCommand, Optional ByVal params() As Object = Nothing) As DataTable
        ' パラメータの設定
        If Not params Is Nothing Then
            ' params may be shorter than the parameter list, and parameters beyond it keep their
            ' previous values; the 商品マスタ lookup relies on this for its date parameter. A longer
            ' array throws once the index passes the last parameter.
            For i As Integer = 0 To params.Length - 1
                sqlcmd.Parameters(i).Value = params(i)
            Next
        End If

        ' データ取得
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sqlcmd)
        Dim dt As DataTable = New DataTable
        ' CN is already open from the constructor, so Fill runs on that connection and leaves it
        ' open.
        da.Fill(dt)
        Return dt
    End Function

    ''' <summary>指定された日付値に対して、表示用の文字列に応じた文字列を返します</summary>
    ''' <param name="dtstr">YYYYMMDD形式の日付定数</param>
    ''' <returns>YYYY-MM-DD形式の文字列</returns>
    ''' <remarks>返された文字列はCDateでDate型に変換することができます</remarks>
    Public Shared Function CfDateString(ByVal dtstr As String) As String
        ' Only a value of exactly 8 characters is reformatted, so '12345678' becomes '1234-56-78'.
        ' Any other length is returned unchanged. A Nothing argument throws because Length is
        ' read.
        If dtstr.Length = 8 Then
            Return dtstr.Substring(0, 4) & "-" & dtstr.Substring(4, 2) & "-" & dtstr.Substring(6)
        Else
            Return dtstr
        End If
    End Function

    ''' <summary>
    ''' Parses the text after CfDateString has inserted hyphens, so 8-digit values and other strings
    ''' DateTime.Parse understands are both accepted. Parsing uses the current culture and throws
    ''' FormatException on text it cannot read.
    ''' </summary>
    Public Shared Function CfParseDate(ByVal value As String) As Date
        Return DateTime.Parse(CfDateString(value))
    End Function

#End Region

#Region " マスタ取得メソッド "

    ''' <summary>
    ''' マスタレコード取得処理
    ''' </summary>
    ''' <param name="sqlcmd">取得SQLオブジェクト</param>
    ''' <param name="pk">主キー</param>
    ''' <param name="master_data">DataTableオブジェクト</param>
    Private Function PfGetMasterRow(ByVal sqlcmd As OleDbCommand, ByVal pk() As Object, ByRef master_data As DataTable) As DataRow
        ' Looks up one row by primary key through a cache that the caller holds in master_data.
        ' Both hits and misses are cached, so each distinct key reaches the database at most once
        ' per cache. Returns the cached or newly imported row, or Nothing when the key has no
        ' record.
        Dim row As DataRow = Nothing

        ' 既存レコードの検索
        If Not master_data Is Nothing Then
            ' Rows.Find compares pk with the PrimaryKey set on the first load, value by value in
            ' column order.
            row = master_data.Rows.Find(pk)
            ' A found row may be a placeholder recorded for a key that has no record. Such rows
            ' carry a non-empty NoData, and Nothing is returned without touching the database.
            If Not row Is Nothing Then
                ' 行が存在しても、データがない場合がある
                If Not row.Item("NoData").ToString() = "" Then
                    ' データがない
                    Return Nothing
                Else
                    Return row
                End If
            End If
        End If

        ' マスタデータのロード
        Dim t As DataTable = CfExecuteSqlQuery(sqlcmd, pk)

        ' データがないことを記録するためカラムを追加
        t.Columns.Add("NoData")

        ' テーブル構造設定
        If master_data Is Nothing Then
            ' 構造を設定
            master_data = t.Clone()

            ' プライマリキーを設定
            Dim keys(pk.Length) As DataColumn
            ' The cache key is the first pk.Length columns of the SELECT, so every query passed
            ' here must list its key columns first, in the same order as pk and its '@'
            ' parameters. Example: the 品別番号マスタ query selects 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ and 品別番号 first,
            ' matching pk {DepartGLN, StoreGLN, product_no}.
            For i As Integer = 0 To pk.Length - 1
                keys(i) = master_data.Columns(i)
            Next
            ' The primary key gives Rows.Find its index, and master_data rejects a second row with
            ' the same key values.
            master_data.PrimaryKey = keys
        End If

        ' データ登録
        If t.Rows.Count = 0 Then
            ' 該当なし
            row = master_data.NewRow()
            ' No record exists, so a placeholder row holding only the key values and NoData = '1'
            ' is stored. Later calls with the same key then return Nothing from the cache.
            For i As Integer = 0 To pk.Length - 1
                row(i) = pk(i)
            Next
            row("NoData") = "1"
            master_data.Rows.Add(row)
            Return Nothing
        Else
            ' 該当あり
            master_data.ImportRow(t.Rows(0))
            ' Only the first returned row is cached; for queries with ORDER BY, such as 商品マスタ,
            ' that is the row ranked first. ImportRow appends at the end, so the last row is the
            ' one just imported.
            Return master_data.Rows(master_data.Rows.Count - 1)
        End If
    End Function

#End Region

    ''' <summary>
    ''' 重複チェック_出荷伝票番号
    ''' </summary>
    Function CfCheck_Dupl_出荷伝票番号(ByVal slip_no As String) As Boolean

        ' Static locals in an instance method live as long as this clsDao object, so the command
        ' is built once per instance and then reused. Its transaction is whatever TR held on the
        ' first call.
        Static cmd As OleDbCommand = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder
            msbSql.Append("SELECT A.出荷伝票番号 FROM 実績ヘダー AS A")
            msbSql.Append(" WHERE A.出荷伝票番号=@出荷伝票番号")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' データ取得
        cmd.Parameters(0).Value = slip_no
        ' ExecuteScalar returns the first column of the first matching row, or Nothing when no row
        ' matches. CStr leaves Nothing as Nothing.
        Dim flg As String = CStr(cmd.ExecuteScalar())
        ' True means the number is not yet in 実績ヘダー, and False means at least one row already has
        ' it.
        If Not flg Is Nothing Then
            Return False

        Else
            Return True
        End If

    End Function


    ''' <summary>
    ''' 重複チェック_仕入伝票番号
    ''' </summary>
    Function CfCheck_Dupl_仕入伝票番号(ByVal slip_no As String) As Boolean

        ' Same pattern as the 出荷伝票番号 check, but it tests 仕入伝票番号 against the detail table 実績明細.
        Static cmd As OleDbCommand = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder
            msbSql.Append("SELECT A.仕入伝票番号 FROM 実績明細 AS A")
            msbSql.Append(" WHERE A.仕入伝票番号=@仕入伝票番号")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' データ取得
        cmd.Parameters(0).Value = slip_no
        Dim flg As String = CStr(cmd.ExecuteScalar())
        ' A match in any detail row counts as a duplicate, so a slip with several lines still
        ' yields False.
        If Not flg Is Nothing Then
            Return False

        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' 百貨店企業マスタの取得
    ''' </summary>
    Public Function CfGetRow_百貨店企業マスタ(ByVal dept_cd As String) As DataRow
        ' 百貨店企業マスタ
        Static cmd As OleDbCommand = Nothing
        ' Per-instance cache of 百貨店企業マスタ rows. PfGetMasterRow creates it through its ByRef
        ' parameter on the first call.
        Static master_data As DataTable = Nothing
        If cmd Is Nothing Then

            ' SQL作成
            msbSql = New System.Text.StringBuilder
            msbSql.Append("SELECT A.百貨店企業コード")
            msbSql.Append("     , A.百貨店企業ＧＬＮ")
            msbSql.Append("     , A.百貨店企業名")
            msbSql.Append("     , A.伝票形式")
            msbSql.Append("     , A.伝票行集約方法")
            msbSql.Append("     , A.伝票最大行数")
            msbSql.Append("     , A.百貨店商品補助コード桁数")
            msbSql.Append(" FROM 百貨店企業マスタ AS A")
            msbSql.Append(" WHERE A.百貨店企業コード=@百貨店企業コード")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' レコード取得
        Dim pk() As Object = New Object() {dept_cd}
        ' The key is the company code alone, matching the single '@' parameter and the first
        ' selected column.
        Return Me.PfGetMasterRow(cmd, pk, master_data)
    End Function

    ''' <summary>
    ''' 百貨店情報マスタの取得
    ''' </summary>
    Public Function CfGetRow_百貨店情報マスタ(ByVal store_cd As String) As DataRow
        ' 百貨店情報マスタ
        Static cmd As OleDbCommand = Nothing
        Static master_data As DataTable = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder
            msbSql.Append("SELECT A.百貨店企業ＧＬＮ")
            msbSql.Append("     , A.百貨店店舗コード")
            msbSql.Append("     , A.百貨店店舗ＧＬＮ")
            msbSql.Append("     , A.百貨店店舗名")
            msbSql.Append(" FROM 百貨店情報マスタ AS A")
            msbSql.Append(" WHERE A.百貨店企業ＧＬＮ=@百貨店企業ＧＬＮ")
            msbSql.Append(" AND A.百貨店店舗コード=@百貨店店舗コード")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' レコード取得
        Dim pk() As Object = New Object() {Me.DepartGLN, store_cd}
        ' DepartGLN is read at call time as the first key part, so it must be set before calling.
        ' Because it is part of the cache key, changing it between calls never returns rows cached
        ' under another value.
        Return Me.PfGetMasterRow(cmd, pk, master_data)
    End Function


    ''' <summary>
    ''' 品別番号マスタの取得
    ''' </summary>
    Public Function CfGetRow_品別番号マスタ(ByVal product_no As String) As DataRow
        ' 品別番号マスタ
        Static cmd As OleDbCommand = Nothing
        Static master_data As DataTable = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder
            msbSql.Append("SELECT A.百貨店企業ＧＬＮ")
            msbSql.Append("     , A.百貨店店舗ＧＬＮ")
            msbSql.Append("     , A.品別番号")
            msbSql.Append("     , A.売場名称")
            msbSql.Append(" FROM 品別番号マスタ AS A")
            msbSql.Append(" WHERE A.百貨店企業ＧＬＮ=@百貨店企業ＧＬＮ")
            msbSql.Append(" AND A.百貨店店舗ＧＬＮ=@百貨店店舗ＧＬＮ")
            msbSql.Append(" AND A.品別番号=@品別番号")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' レコード取得
        Dim pk() As Object = New Object() {Me.DepartGLN, Me.StoreGLN, product_no}
        ' The key order DepartGLN, StoreGLN, product_no follows both the '@' parameters and the
        ' leading SELECT columns.
        Return Me.PfGetMasterRow(cmd, pk, master_data)
    End Function

    ''' <summary>
    ''' 販売場所マスタの取得
    ''' </summary>
    Public Function CfGetRow_販売場所マスタ(ByVal place_cd As String) As DataRow

        ' 販売場所マスタ
        Static cmd As OleDbCommand = Nothing
        Static master_data As DataTable = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder

            msbSql.Append("SELECT A.百貨店企業ＧＬＮ")
            msbSql.Append("     , A.販売場所コード")
            msbSql.Append(" FROM 販売場所マスタ AS A")
            msbSql.Append(" WHERE A.百貨店企業ＧＬＮ=@百貨店企業ＧＬＮ")
            msbSql.Append(" AND A.販売場所コード=@販売場所コード")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' レコード取得
        Dim pk() As Object = New Object() {Me.DepartGLN, place_cd}
        ' Keyed by DepartGLN and the place code. A missing record is cached as a miss, as in every
        ' PfGetMasterRow lookup.
        Return PfGetMasterRow(cmd, pk, master_data)
    End Function

    ''' <summary>
    ''' 納品場所マスタの取得
    ''' </summary>
    Public Function CfGetRow_納品場所マスタ(ByVal place_cd As String) As DataRow

        ' 納品場所マスタ
        Static cmd As OleDbCommand = Nothing
        Static master_data As DataTable = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder

            msbSql.Append("SELECT A.百貨店企業ＧＬＮ")
            msbSql.Append("     , A.納品場所ＧＬＮ")
            msbSql.Append("     , A.納品場所名称")
            msbSql.Append(" FROM 納品場所マスタ AS A")
            msbSql.Append(" WHERE A.百貨店企業ＧＬＮ=@百貨店企業ＧＬＮ")
            msbSql.Append(" AND A.納品場所ＧＬＮ=@納品場所ＧＬＮ")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' レコード取得
        Dim pk() As Object = New Object() {Me.DepartGLN, place_cd}
        ' The place code is matched against 納品場所ＧＬＮ, the second key column, together with
        ' DepartGLN.
        Return PfGetMasterRow(cmd, pk, master_data)
    End Function

    ''' <summary>
    ''' 店出場所マスタの取得
    ''' </summary>
    Public Function CfGetRow_店出場所マスタ(ByVal place_cd As String) As DataRow

        ' 百貨店店出場所マスタ
        Static cmd As OleDbCommand = Nothing
        Static master_data As DataTable = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder

            msbSql.Append("SELECT A.百貨店企業ＧＬＮ")
            msbSql.Append("     , A.百貨店店舗ＧＬＮ")
            msbSql.Append("     , A.店出場所コード")
            msbSql.Append("     , A.店出場所名称")
            msbSql.Append(" FROM 店出場所マスタ AS A")
            msbSql.Append(" WHERE A.百貨店企業ＧＬＮ=@百貨店企業ＧＬＮ")
            msbSql.Append(" AND A.百貨店店舗ＧＬＮ=@百貨店店舗ＧＬＮ")
            msbSql.Append(" AND A.店出場所コード=@店出場所コード")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' レコード取得
        Dim pk() As Object = New Object() {Me.DepartGLN, Me.StoreGLN, place_cd}
        ' Uses both DepartGLN and StoreGLN, so both must be set before calling.
        Return PfGetMasterRow(cmd, pk, master_data)
    End Function

    ''' <summary>
    ''' 百貨店商品コードマスタの取得
    ''' </summary>
    Public Function CfGetRow_百貨店商品コードマスタ(ByVal dept_product_cd As String) As DataRow

        ' 百貨店商品コードマスタ
        Static cmd As OleDbCommand = Nothing
        Static master_data As DataTable = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder

            msbSql.Append("SELECT A.百貨店企業ＧＬＮ")
            msbSql.Append("     , A.百貨店店舗ＧＬＮ")
            msbSql.Append("     , A.品別番号")
            msbSql.Append("     , A.百貨店商品コード")
            msbSql.Append("     , A.税区分")
            msbSql.Append(" FROM 百貨店商品コードマスタ AS A")
            msbSql.Append(" WHERE A.百貨店企業ＧＬＮ=@百貨店企業ＧＬＮ")
            msbSql.Append(" AND A.百貨店店舗ＧＬＮ=@百貨店店舗ＧＬＮ")
            msbSql.Append(" AND A.品別番号=@品別番号")
            msbSql.Append(" AND A.百貨店商品コード=@百貨店商品コード")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' レコード取得
        Dim pk() As Object = New Object() {Me.DepartGLN, Me.StoreGLN, Me.HinBan, dept_product_cd}
        ' Four-part key that includes HinBan, so callers set DepartGLN, StoreGLN and HinBan first.
        Return PfGetMasterRow(cmd, pk, master_data)
    End Function

    ''' <summary>
    ''' 取引条件マスタの取得
    ''' </summary>
    Public Function CfGetRow_取引条件マスタ(ByVal biz_condition As String) As DataRow

        ' 取引条件マスタ
        Static cmd As OleDbCommand = Nothing
        Static master_data As DataTable = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder

            msbSql.Append("SELECT A.百貨店企業ＧＬＮ")
            msbSql.Append("     , A.百貨店店舗ＧＬＮ")
            msbSql.Append("     , A.品別番号")
            msbSql.Append("     , A.取引条件")
            msbSql.Append("     , A.原価入力区分")
            msbSql.Append("     , A.仕入区分")
            msbSql.Append(" FROM 取引条件マスタ AS A")
            msbSql.Append(" WHERE A.百貨店企業ＧＬＮ=@百貨店企業ＧＬＮ")
            msbSql.Append(" AND A.百貨店店舗ＧＬＮ=@百貨店店舗ＧＬＮ")
            msbSql.Append(" AND A.品別番号=@品別番号")
            msbSql.Append(" AND A.取引条件=@取引条件")
            cmd = CfCreateDbCommand(msbSql)
        End If

        ' レコード取得
        Dim pk() As Object = New Object() {Me.DepartGLN, Me.StoreGLN, Me.HinBan, biz_condition}
        ' Same four-part key as the product-code lookup, with the trading condition as the last
        ' part.
        Return PfGetMasterRow(cmd, pk, master_data)
    End Function


    ''' <summary>
    ''' 商品マスタの取得
    ''' </summary>
    Public Function CfGetRow_商品マスタ(ByVal jan_cd As String) As DataRow

        ' 商品カタログマスタ群
        Static cmd As OleDbCommand = Nothing
        ' The query inner-joins the profile table to both catalogue tables, so a GTIN absent from
        ' either catalogue table returns no row and is cached as a miss.
        Static master_data As DataTable = Nothing
        If cmd Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder

            msbSql.Append("SELECT A.商品コード_ＧＴＩＮ")

            msbSql.Append("     , A.百貨店企業ＧＬＮ")
            msbSql.Append("     , A.百貨店店舗ＧＬＮ")
            msbSql.Append("     , A.品別番号")
            msbSql.Append("     , A.取引先型番")
            msbSql.Append("     , A.百貨店商品コード")
            msbSql.Append("     , A.百貨店補助コード")
            msbSql.Append("     , A.取引条件コード")
            msbSql.Append("     , A.店別原単価税抜")
            msbSql.Append("     , A.店別原単価税込")
            msbSql.Append("     , A.仕入区分")

            msbSql.Append("     , B.標準カラーコード")
            msbSql.Append("     , B.メーカーカラーコード")
            msbSql.Append("     , B.カラー名称半角カナ")
            msbSql.Append("     , B.カラー名称")
            msbSql.Append("     , B.共通サイズコード")
            msbSql.Append("     , B.メーカーサイズコード")
            msbSql.Append("     , B.サイズ名称半角カナ")
            msbSql.Append("     , B.サイズ名称")
            msbSql.Append("     , B.小売指示売単価税抜")
            msbSql.Append("     , B.小売指示売単価税込")

            msbSql.Append("     , C.取引先型番補助")
            msbSql.Append("     , C.商品名称")
            msbSql.Append("     , C.商品名称半角カナ")
            msbSql.Append("     , C.発注単位数")
            msbSql.Append("     , C.発注単位入数")
            msbSql.Append("     , C.税区分")
            msbSql.Append("     , C.税率")
            msbSql.Append(" FROM (商品マスタ_プロファイル AS A ")
            msbSql.Append("     INNER JOIN 商品マスタ_カタログ_単品 AS B")
            msbSql.Append("         ON A.商品コード_ＧＴＩＮ = B.商品コード_ＧＴＩＮ) ")
            msbSql.Append("     INNER JOIN 商品マスタ_カタログ_型番 AS C")
            msbSql.Append("         ON A.取引先型番 = C.取引先型番")
            msbSql.Append(" WHERE A.商品コード_ＧＴＩＮ=@商品コード_ＧＴＩＮ")
            msbSql.Append(" AND A.百貨店企業ＧＬＮ=@百貨店企業ＧＬＮ")
            msbSql.Append(" AND A.百貨店店舗ＧＬＮ=@百貨店店舗ＧＬＮ")
            msbSql.Append(" AND A.品別番号=@品別番号")

            ' Only profiles whose 有効日 is on or before the date parameter qualify. ORDER BY 有効日
            ' DESC puts the most recent first, and PfGetMasterRow keeps only that row.
            msbSql.Append(" AND A.有効日<=@システム日付")
            msbSql.Append(" ORDER BY A.有効日 DESC")

            cmd = CfCreateDbCommand(msbSql)

            ' システム日付を入れる
            cmd.Parameters(4).Value = Date.Today.ToString("yyyy-MM-dd")

        End If

        ' レコード取得
        Dim pk() As Object = New Object() {jan_cd, DepartGLN, StoreGLN, HinBan}
        ' pk starts with jan_cd, unlike the other lookups, because the SELECT and the WHERE both
        ' lead with 商品コード_ＧＴＩＮ.
        Return Me.PfGetMasterRow(cmd, pk, master_data)
    End Function

    ''' <summary>
    ''' コードリストの取得
    ''' </summary>
    ''' <param name="cd_number">リスト番号</param>
    ''' <param name="cd">コード</param>
    Public Function CfGetRow_コードリスト(ByVal cd_number As C_コードリスト番号, ByVal cd As String) As DataRow

        ' コードリスト
        Static master_data As DataTable = Nothing
        ' Unlike the other lookups, the whole code list for the numbers in the IN clause is loaded
        ' in one query on the first call, and no miss placeholders are kept.
        If master_data Is Nothing Then
            ' SQL作成
            msbSql = New System.Text.StringBuilder
            msbSql.Append("SELECT A.番号")
            msbSql.Append("    , A.コード")
            msbSql.Append("    , A.内容")
            msbSql.Append(" FROM コードリスト AS A")
            msbSql.Append(" WHERE A.区分=0")
            ' These numbers are the values of C_コードリスト番号; a number added to the enum but not to
            ' this list is never found.
            msbSql.Append(" AND A.番号 IN (16,19,30,42)")

            ' マスタロード
            master_data = CfExecuteSqlQuery(msbSql, Nothing)

            ' キー設定
            Dim keys(1) As DataColumn
            ' The key is (番号, コード), the first two selected columns, in the order pk supplies them.
            keys(0) = master_data.Columns(0)
            keys(1) = master_data.Columns(1)
            master_data.PrimaryKey = keys
        End If

        ' レコード取得
        Dim pk() As Object = New Object() {cd_number, cd}
        ' Rows.Find returns Nothing when no row has this number and code.
        Return master_data.Rows.Find(pk)
    End Function

    ''' <summary>
    ''' Insert処理(実績ヘダー)
    ''' </summary>
    Public Function CfInsert_実績ヘダー(ByVal params As ArrayList) As Boolean

        ' The command is built once per instance, and later calls only replace the parameter
        ' values.
        Static cmd As OleDbCommand = Nothing
        If cmd Is Nothing Then
            ' SQL生成
            msbSql = New System.Text.StringBuilder
            msbSql.Append("INSERT INTO 実績ヘダー (")
            msbSql.Append("     百貨店企業ＧＬＮ")
            msbSql.Append("     ,百貨店企業コード")
            msbSql.Append("     ,百貨店企業名")
            msbSql.Append("     ,仕入企業ＧＬＮ")
            msbSql.Append("     ,仕入企業コード")
            msbSql.Append("     ,仕入企業名")
            msbSql.Append("     ,送受信ステータス")
            msbSql.Append("     ,ダラー単品区分")
            msbSql.Append("     ,伝票番号")
            msbSql.Append("     ,納品提案番号")
            msbSql.Append("     ,発注集約管理番号")
            msbSql.Append("     ,出荷伝票番号")
            msbSql.Append("     ,販売場所コード")
            msbSql.Append("     ,品別番号")
            msbSql.Append("     ,仕入区分")
            msbSql.Append("     ,仕入区分名称")
            msbSql.Append("     ,納入提案日")
            msbSql.Append("     ,発注希望日")
            msbSql.Append("     ,発注形態")
            msbSql.Append("     ,発注メモ")
            msbSql.Append("     ,仕入企業事業所ＧＬＮ")
            msbSql.Append("     ,仕入企業事業所コード")

            msbSql.Append("     ,販売場所区分")
            msbSql.Append("     ,店出場所コード")
            msbSql.Append("     ,店出場所名")
            msbSql.Append("     ,売場名")
            msbSql.Append("     ,直接納品先ＧＬＮ")
            msbSql.Append("     ,直接納品場所名")
            msbSql.Append("     ,納入先ＧＬＮ")
            msbSql.Append("     ,納入先名称")
            msbSql.Append("     ,商品出荷元ＧＬＮ")

            msbSql.Append("     ,税区分")
            msbSql.Append("     ,税率")
            msbSql.Append("     ,納品提案売価金額合計")
            msbSql.Append("     ,納品提案原価金額合計")
            msbSql.Append("     ,納品提案原価消費税金額合計")
            msbSql.Append("     ,納品提案発注数量合計")
            msbSql.Append("     ,初回作成日")
            msbSql.Append("     ,最終更新日")
            msbSql.Append(") VALUES (")
            msbSql.Append("     @百貨店企業ＧＬＮ")
            msbSql.Append("     ,@百貨店企業コード")
            msbSql.Append("     ,@百貨店企業名")
            msbSql.Append("     ,@仕入企業ＧＬＮ")
            msbSql.Append("     ,@仕入企業コード")
            msbSql.Append("     ,@仕入企業名")
            msbSql.Append("     ,@送受信ステータス")
            msbSql.Append("     ,@ダラー単品区分")
            msbSql.Append("     ,@伝票番号")
            msbSql.Append("     ,@納品提案番号")
            msbSql.Append("     ,@発注集約管理番号")
            msbSql.Append("     ,@出荷伝票番号")
            msbSql.Append("     ,@販売場所コード")
            msbSql.Append("     ,@品別番号")
            msbSql.Append("     ,@仕入区分")
            msbSql.Append("     ,@仕入区分名称")
            msbSql.Append("     ,@納入提案日")
            msbSql.Append("     ,@発注希望日")
            msbSql.Append("     ,@発注形態")
            msbSql.Append("     ,@発注メモ")
            msbSql.Append("     ,@仕入企業事業所ＧＬＮ")
            msbSql.Append("     ,@仕入企業事業所コード")

            msbSql.Append("     ,@販売場所区分")
            msbSql.Append("     ,@店出場所コード")
            msbSql.Append("     ,@店出場所名")
            msbSql.Append("     ,@売場名")
            msbSql.Append("     ,@直接納品先ＧＬＮ")
            msbSql.Append("     ,@直接納品場所名")
            msbSql.Append("     ,@納入先ＧＬＮ")
            msbSql.Append("     ,@納入先名称")
            msbSql.Append("     ,@商品出荷元ＧＬＮ")

            msbSql.Append("     ,@税区分")
            msbSql.Append("     ,@税率")
            msbSql.Append("     ,@納品提案売価金額合計")
            msbSql.Append("     ,@納品提案原価金額合計")
            msbSql.Append("     ,@納品提案原価消費税金額合計")
            msbSql.Append("     ,@納品提案発注数量合計")
            msbSql.Append("     ,Now()")
            msbSql.Append("     ,Now()")
            msbSql.Append(" )")

            cmd = CfCreateDbCommand(msbSql)

        End If

        ' SQL発行
        For i As Integer = 0 To params.Count - 1
            ' params are assigned by position and must follow the order of the '@' tokens in
            ' VALUES: 37 values, from 百貨店企業ＧＬＮ through 納品提案発注数量合計. The SQL itself sets 初回作成日 and
            ' 最終更新日 with Now(), so params does not include them.
            cmd.Parameters(i).Value = params(i)
        Next

        ' A database error is thrown to the caller, so the True return comes only after the insert
        ' has run.
        cmd.ExecuteNonQuery()
        Return True

    End Function

    ''' <summary>
    ''' Inserts a 実績明細 row from 19 positional values. The SQL writes 0 to 発注数量, 出荷数量, 納品実検品数量 and
    ''' 納品受入確定数量, and 1 to 発注単位入数, so params skips them: index 17 is 納品提案数量 and index 18 is 発注単位数.
    ''' </summary>
    Public Function CfInsert_実績明細_D(ByVal params As ArrayList) As Boolean

        Static cmd As OleDbCommand = Nothing
        If cmd Is Nothing Then
            ' SQL生成
            msbSql = New System.Text.StringBuilder
            msbSql.Append("INSERT INTO 実績明細 (")
            msbSql.Append("     百貨店企業ＧＬＮ")
            msbSql.Append("     ,仕入企業ＧＬＮ")
            msbSql.Append("     ,伝票番号")
            msbSql.Append("     ,仕入伝票番号")
            msbSql.Append("     ,伝票行番号")
            msbSql.Append("     ,納品提案行番号")
            msbSql.Append("     ,仕入伝票行番号")
            msbSql.Append("     ,出荷伝票行番号")
            msbSql.Append("     ,百貨店商品コード")
            msbSql.Append("     ,百貨店商品補助コード")
            msbSql.Append("     ,取引条件コード")
            msbSql.Append("     ,取引先型番")
            msbSql.Append("     ,商品名称")
            msbSql.Append("     ,小売指示売単価税抜")
            msbSql.Append("     ,小売指示売単価税込")
            msbSql.Append("     ,原単価税抜")
            msbSql.Append("     ,原単価税込")
            msbSql.Append("     ,納品提案数量")
            msbSql.Append("     ,発注数量")
            msbSql.Append("     ,出荷数量")
            msbSql.Append("     ,発注単位数")
            msbSql.Append("     ,発注単位入数")
            msbSql.Append("     ,納品実検品数量")
            msbSql.Append("     ,納品受入確定数量")
            msbSql.Append("     ,初回作成日")
            msbSql.Append("     ,最終更新日")
            msbSql.Append(") VALUES (")
            msbSql.Append("     @百貨店企業ＧＬＮ")
            msbSql.Append("     ,@仕入企業ＧＬＮ")
            msbSql.Append("     ,@伝票番号")
            msbSql.Append("     ,@仕入伝票番号")
            msbSql.Append("     ,@伝票行番号")
            msbSql.Append("     ,@納品提案行番号")
            msbSql.Append("     ,@仕入伝票行番号")
            msbSql.Append("     ,@出荷伝票行番号")
            msbSql.Append("     ,@百貨店商品コード")
            msbSql.Append("     ,@百貨店商品補助コード")
            msbSql.Append("     ,@取引条件コード")
            msbSql.Append("     ,@取引先型番")
            msbSql.Append("     ,@商品名称")
            msbSql.Append("     ,@小売指示売単価税抜")
            msbSql.Append("     ,@小売指示売単価税込")
            msbSql.Append("     ,@原単価税抜")
            msbSql.Append("     ,@原単価税込")
            msbSql.Append("     ,@納品提案数量")
            msbSql.Append("     ,0")
            msbSql.Append("     ,0")
            msbSql.Append("     ,@発注単位数")
            msbSql.Append("     ,1")
            msbSql.Append("     ,0")
            msbSql.Append("     ,0")
            msbSql.Append("     ,Now()")
            msbSql.Append("     ,Now()")
            msbSql.Append(" )")

            cmd = CfCreateDbCommand(msbSql)

        End If

        ' SQL発行
        For i As Integer = 0 To params.Count - 1
            ' The command is reused, so positions that a shorter params list does not cover keep
            ' the values of the previous insert.
            cmd.Parameters(i).Value = params(i)
        Next

        cmd.ExecuteNonQuery()
        Return True

    End Function

    ''' <summary>
    ''' Inserts a 実績明細 row that also carries the GTIN, colour, size and half-width names, from 31
    ''' positional values. Unlike CfInsert_実績明細_D, 発注単位入数 comes from params (index 30, after 発注単位数
    ''' at index 29). The four quantity columns are still fixed at 0.
    ''' </summary>
    Public Function CfInsert_実績明細_J(ByVal params As ArrayList) As Boolean

        Static cmd As OleDbCommand = Nothing
        If cmd Is Nothing Then
            ' SQL生成
            msbSql = New System.Text.StringBuilder
            msbSql.Append("INSERT INTO 実績明細 (")
            msbSql.Append("     百貨店企業ＧＬＮ")
            msbSql.Append("     ,仕入企業ＧＬＮ")
            msbSql.Append("     ,伝票番号")
            msbSql.Append("     ,仕入伝票番号")
            msbSql.Append("     ,伝票行番号")
            msbSql.Append("     ,納品提案行番号")
            msbSql.Append("     ,仕入伝票行番号")
            msbSql.Append("     ,出荷伝票行番号")
            msbSql.Append("     ,百貨店商品コード")
            msbSql.Append("     ,百貨店商品補助コード")
            msbSql.Append("     ,取引条件コード")
            msbSql.Append("     ,商品コード_ＧＴＩＮ")
            msbSql.Append("     ,取引先型番")
            msbSql.Append("     ,取引先型番補助")
            msbSql.Append("     ,商品名称")
            msbSql.Append("     ,商品名称半角カナ")
            msbSql.Append("     ,標準カラーコード")
            msbSql.Append("     ,メーカーカラーコード")
            msbSql.Append("     ,カラー名称半角カナ")
            msbSql.Append("     ,カラー名称")
            msbSql.Append("     ,共通サイズコード")
            msbSql.Append("     ,メーカーサイズコード")
            msbSql.Append("     ,サイズ名称半角カナ")
            msbSql.Append("     ,サイズ名称")
            msbSql.Append("     ,小売指示売単価税抜")
            msbSql.Append("     ,小売指示売単価税込")
            msbSql.Append("     ,原単価税抜")
            msbSql.Append("     ,原単価税込")
            msbSql.Append("     ,納品提案数量")
            msbSql.Append("     ,発注数量")
            msbSql.Append("     ,出荷数量")
            msbSql.Append("     ,発注単位数")
            msbSql.Append("     ,発注単位入数")
            msbSql.Append("     ,納品実検品数量")
            msbSql.Append("     ,納品受入確定数量")
            msbSql.Append("     ,初回作成日")
            msbSql.Append("     ,最終更新日")
            msbSql.Append(") VALUES (")
            msbSql.Append("     @百貨店企業ＧＬＮ")
            msbSql.Append("     ,@仕入企業ＧＬＮ")
            msbSql.Append("     ,@伝票番号")
            msbSql.Append("     ,@仕入伝票番号")
            msbSql.Append("     ,@伝票行番号")
            msbSql.Append("     ,@納品提案行番号")
            msbSql.Append("     ,@仕入伝票行番号")
            msbSql.Append("     ,@出荷伝票行番号")
            msbSql.Append("     ,@百貨店商品コード")
            msbSql.Append("     ,@百貨店商品補助コード")
            msbSql.Append("     ,@取引条件コード")
            msbSql.Append("     ,@商品コード_ＧＴＩＮ")
            msbSql.Append("     ,@取引先型番")
            msbSql.Append("     ,@取引先型番補助")
            msbSql.Append("     ,@商品名称")
            msbSql.Append("     ,@商品名称半角カナ")
            msbSql.Append("     ,@標準カラーコード")
            msbSql.Append("     ,@メーカーカラーコード")
            msbSql.Append("     ,@カラー名称半角カナ")
            msbSql.Append("     ,@カラー名称")
            msbSql.Append("     ,@共通サイズコード")
            msbSql.Append("     ,@メーカーサイズコード")
            msbSql.Append("     ,@サイズ名称半角カナ")
            msbSql.Append("     ,@サイズ名称")
            msbSql.Append("     ,@小売指示売単価税抜")
            msbSql.Append("     ,@小売指示売単価税込")
            msbSql.Append("     ,@原単価税抜")
            msbSql.Append("     ,@原単価税込")
            msbSql.Append("     ,@納品提案数量")
            msbSql.Append("     ,0")
            msbSql.Append("     ,0")
            msbSql.Append("     ,@発注単位数")
            msbSql.Append("     ,@発注単位入数")
            msbSql.Append("     ,0")
            msbSql.Append("     ,0")
            msbSql.Append("     ,Now()")
            msbSql.Append("     ,Now()")
            msbSql.Append(" )")

            cmd = CfCreateDbCommand(msbSql)

        End If

        ' SQL発行
        For i As Integer = 0 To params.Count - 1
            cmd.Parameters(i).Value = params(i)
        Next

        ' Errors propagate, and True is returned only after the insert has run.
        cmd.ExecuteNonQuery()
        Return True

    End Function

    ''' <summary>
    ''' Reads the tax settings from the システム設定 rows whose 区分名称 is '税率' and returns them through the
    ''' three ByRef arguments. Any failure is rethrown as a new Exception that carries the original
    ''' message.
    ''' </summary>
    Public Function Fs_GetTaxRateInfo(ByRef NowTaxRateList As ArrayList, ByRef NewTaxRateList As ArrayList, _
                                      ByRef ApplyDate As Date) As Boolean

        Try

            Static cmd As OleDbCommand = Nothing

            Dim dt As New DataTable
            Dim APLY As String = String.Empty
            Dim ZEIR As Decimal = 0D

            ' 初期化処理
            NowTaxRateList = New ArrayList
            NewTaxRateList = New ArrayList
            ApplyDate = DateTime.MinValue

            ' The query text has no '@' token, so the cached command has no parameters and
            ' CfExecuteSqlQuery is called without params.
            If cmd Is Nothing Then

                msbSql = New System.Text.StringBuilder

                ' 現在税率情報・新税率情報取得

                ' SQL作成
                msbSql.Append("SELECT * FROM システム設定 ")
                msbSql.Append("WHERE  区分名称 = '税率'")

                cmd = CfCreateDbCommand(msbSql)

            End If

            ' SQL実行
            dt = CfExecuteSqlQuery(cmd)

            For Each dr As DataRow In dt.Rows

                ' Rows are told apart by コード_値, and rows with any other value are ignored. A
                ' repeated code appends to the same list or overwrites ApplyDate.
                Select Case dr.Item("コード_値").ToString()

                    Case "現行税率"
                        APLY = dr.Item("内容").ToString()
                        ' 内容 holds comma-separated rates, and empty pieces are skipped, so '8,,10'
                        ' gives the Decimal list 8, 10. A piece Decimal.Parse cannot read throws
                        ' and is caught below.
                        For Each s As String In Split(APLY, ",", -1, CompareMethod.Text)
                            If Not s.Equals(String.Empty) Then
                                ZEIR = Decimal.Parse(s)
                                NowTaxRateList.Add(ZEIR)
                            End If
                        Next

                    Case "新税率"
                        APLY = dr.Item("内容").ToString()
                        For Each s As String In Split(APLY, ",", -1, CompareMethod.Text)
                            If Not s.Equals(String.Empty) Then
                                ZEIR = Decimal.Parse(s)
                                NewTaxRateList.Add(ZEIR)
                            End If
                        Next

                    Case "新税率適用開始日"
                        APLY = dr.Item("内容").ToString()
                        ' An empty start date is replaced by the far-future date parsed from the
                        ' literal, so no ordinary date falls on or after it. Any other text is
                        ' parsed with DateTime.Parse.
                        If APLY.Equals(String.Empty) Then
                            ApplyDate = DateTime.Parse("9999/12/31")
                        Else
                            ApplyDate = DateTime.Parse(APLY)
                        End If
                End Select

            Next

            Return True

        Catch ex As Exception
            ' The new exception carries ex.Message after a fixed prefix and a line break.
            Throw New Exception("税率情報取得処理にて例外エラー発生" & vbCrLf & ex.Message)
        End Try

    End Function

#End Region

End Class
