' Stand-in for the Jet (MS Access) database engine: the program's one Access database is kept as a
' SQLite file (Mono.Data.Sqlite), created from the schema shipped in the program's Data folder when
' it is missing, and the Access SQL the program sends is rewritten for SQLite (JetSqlRewriter).
' The System.Data.OleDb stand-in (OleDb.vb) and the ADODB stand-in (stubs/ADODB) run on this class.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>
''' 列の型（Jet の型を SQLite の宣言型から読み取ったもの）
''' </summary>
Public Enum JetKind
    Unknown
    Text
    DateTime
    [Boolean]
    Currency
    [Double]
    Int16
    Int32
    [Byte]
End Enum

''' <summary>
''' 表の列
''' </summary>
Public Class JetColumn
    Public Name As String
    Public Kind As JetKind
    ''' <summary>主キー内の順番（1～）、主キーでなければ 0</summary>
    Public KeyOrder As Integer
End Class

''' <summary>
''' 表の定義
''' </summary>
Public Class JetTableInfo
    Public Name As String
    Public Columns As New List(Of JetColumn)

    ''' <summary>名前（全角・半角を問わない）で列を探す</summary>
    Public Function FindColumn(ByVal name As String) As JetColumn
        Dim key As String = JetEngine.NormalizeName(name)
        For Each c As JetColumn In Columns
            If JetEngine.NormalizeName(c.Name) = key Then Return c
        Next
        Return Nothing
    End Function
End Class

''' <summary>
''' Jet エンジンの代わり（SQLite のファイルを開き、Access の SQL を書き換えて実行する）
''' </summary>
Public NotInheritable Class JetEngine

    Private Shared ReadOnly mLock As New Object
    Private Shared mFunctionsRegistered As Boolean
    Private Shared ReadOnly mNameMaps As New Dictionary(Of String, Dictionary(Of String, String))
    Private Shared ReadOnly mTables As New Dictionary(Of String, Dictionary(Of String, JetTableInfo))
    Private Shared ReadOnly mShared As New Dictionary(Of String, SharedConnection)

    Private Sub New()
    End Sub

#Region "接続"

    ''' <summary>
    ''' |DataDirectory| の展開先（AppDomain の "DataDirectory"、無ければプログラムのフォルダ）
    ''' </summary>
    Public Shared Function GetDataDirectory() As String
        Dim d As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
        If String.IsNullOrEmpty(d) Then d = AppDomain.CurrentDomain.BaseDirectory
        Return d.TrimEnd("\"c, "/"c)
    End Function

    ''' <summary>
    ''' 接続文字列の Data Source をファイルのパスにする
    ''' </summary>
    Public Shared Function GetDataFilePath(ByVal connectionString As String) As String
        Dim b As New DbConnectionStringBuilder()
        b.ConnectionString = connectionString
        Dim src As Object = Nothing
        If Not b.TryGetValue("Data Source", src) OrElse String.IsNullOrEmpty(CStr(src)) Then
            Throw New ArgumentException("接続文字列に Data Source がありません: " & connectionString)
        End If
        Return ExpandPath(CStr(src))
    End Function

    ''' <summary>|DataDirectory| を展開し、区切り文字をこの OS のものにする</summary>
    Private Shared Function ExpandPath(ByVal path As String) As String
        Dim p As String = path
        If p.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
            p = GetDataDirectory() & "\" & p.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c)
        End If
        p = p.Replace("\"c, System.IO.Path.DirectorySeparatorChar).Replace("/"c, System.IO.Path.DirectorySeparatorChar)
        Return System.IO.Path.GetFullPath(p)
    End Function

    ''' <summary>
    ''' 接続を開く（ファイルが無ければスキーマから作る）。
    ''' 同じファイルへの接続はプロセスの中で一つの SQLite 接続を共有する（Jet は行単位でロックするので、
    ''' 一方の接続のトランザクション中に他方の接続が書き込める。SQLite はファイル単位でロックするため、
    ''' 接続を分けると待ち合わせになる）。使い終わったら ReleaseConnection で返す
    ''' </summary>
    Public Shared Function OpenConnection(ByVal connectionString As String) As DbConnection
        RegisterFunctions()
        Dim path As String = GetDataFilePath(connectionString)
        If Not File.Exists(path) Then CreateDatabase(path)
        SyncLock mLock
            Dim e As SharedConnection = Nothing
            If mShared.TryGetValue(path, e) Then
                e.RefCount += 1
                Return e.Connection
            End If
            Dim cn As New SqliteConnection("Data Source=" & path & ";Version=3;Default Timeout=10")
            cn.Open()
            mShared(path) = New SharedConnection With {.Path = path, .Connection = cn, .RefCount = 1}
            Return cn
        End SyncLock
    End Function

    ''' <summary>
    ''' OpenConnection で開いた接続を返す（最後の利用者が返したら閉じる）
    ''' </summary>
    Public Shared Sub ReleaseConnection(ByVal cn As DbConnection)
        SyncLock mLock
            For Each e As SharedConnection In mShared.Values
                If e.Connection Is cn Then
                    e.RefCount -= 1
                    If e.RefCount <= 0 Then
                        mShared.Remove(e.Path)
                        cn.Dispose()
                    End If
                    Return
                End If
            Next
        End SyncLock
    End Sub

    ''' <summary>
    ''' トランザクションを始める（共有の接続の上の SAVEPOINT。入れ子にできる）
    ''' </summary>
    Public Shared Function BeginTransaction(ByVal cn As DbConnection) As DbTransaction
        Return New JetTransaction(cn)
    End Function

    Private Class SharedConnection
        Public Path As String
        Public Connection As DbConnection
        Public RefCount As Integer
    End Class

    ''' <summary>プログラムの Data フォルダ（スキーマと初期データの SQL の置き場）</summary>
    Private Shared Function GetSqlFolder() As String
        Dim d As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data")
        If Directory.Exists(d) AndAlso Directory.GetFiles(d, "*.sql").Length > 0 Then Return d
        Dim asmDir As String = System.IO.Path.GetDirectoryName(New Uri(GetType(JetEngine).Assembly.CodeBase).LocalPath)
        Return System.IO.Path.Combine(asmDir, "Data")
    End Function

    ''' <summary>
    ''' データベースのファイルを作る（Data フォルダの *.sql を名前順に実行する）
    ''' </summary>
    Private Shared Sub CreateDatabase(ByVal path As String)
        SyncLock mLock
            If File.Exists(path) Then Return
            Directory.CreateDirectory(System.IO.Path.GetDirectoryName(path))
            Dim tmp As String = path & "." & Guid.NewGuid().ToString("N") & ".tmp"
            Dim files As New List(Of String)(Directory.GetFiles(GetSqlFolder(), "*.sql"))
            files.Sort(StringComparer.Ordinal)
            Using cn As New SqliteConnection("Data Source=" & tmp & ";Version=3")
                cn.Open()
                Using tr As DbTransaction = cn.BeginTransaction()
                    For Each f As String In files
                        Using cmd As DbCommand = cn.CreateCommand()
                            cmd.Transaction = tr
                            cmd.CommandText = ExpandDataDirectoryValues(File.ReadAllText(f, Encoding.UTF8))
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                    tr.Commit()
                End Using
                Using cmd As DbCommand = cn.CreateCommand()
                    cmd.CommandText = "PRAGMA journal_mode=WAL"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            If File.Exists(path) Then
                File.Delete(tmp)
            Else
                File.Move(tmp, path)
            End If
        End SyncLock
    End Sub

    ''' <summary>初期データの '|DataDirectory|\…' をこの環境のフォルダにする（フォルダも作る）</summary>
    Private Shared Function ExpandDataDirectoryValues(ByVal sql As String) As String
        Return Regex.Replace(sql, "(?<=')\|DataDirectory\|[^']*",
            Function(m)
                Dim folder As String = ExpandPath(m.Value)
                Directory.CreateDirectory(folder)
                Return folder.Replace("'", "''")
            End Function)
    End Function

#End Region

#Region "表と列の名前"

    ''' <summary>
    ''' 全角・半角、大文字・小文字、（）と _ の違いを除いた名前（同じ列の書き方の揺れを一つにする）
    ''' </summary>
    Public Shared Function NormalizeName(ByVal name As String) As String
        Dim s As String = name.Normalize(NormalizationForm.FormKC).ToUpperInvariant()
        Return s.Replace("(", "_").Replace(")", "")
    End Function

    ''' <summary>
    ''' 正規化した名前 → データベースでの表・列の名前
    ''' </summary>
    Public Shared Function GetNameMap(ByVal cn As DbConnection) As Dictionary(Of String, String)
        Dim key As String = cn.ConnectionString
        SyncLock mLock
            Dim map As Dictionary(Of String, String) = Nothing
            If mNameMaps.TryGetValue(key, map) Then Return map
        End SyncLock
        Dim m As New Dictionary(Of String, String)
        For Each t As JetTableInfo In LoadTables(cn).Values
            If Not m.ContainsKey(NormalizeName(t.Name)) Then m.Add(NormalizeName(t.Name), t.Name)
            For Each c As JetColumn In t.Columns
                If Not m.ContainsKey(NormalizeName(c.Name)) Then m.Add(NormalizeName(c.Name), c.Name)
            Next
        Next
        SyncLock mLock
            mNameMaps(key) = m
        End SyncLock
        Return m
    End Function

    ''' <summary>
    ''' 表の定義（名前は全角・半角を問わない）。無ければ Nothing
    ''' </summary>
    Public Shared Function GetTableInfo(ByVal cn As DbConnection, ByVal tableName As String) As JetTableInfo
        Dim t As JetTableInfo = Nothing
        If LoadTables(cn).TryGetValue(NormalizeName(tableName), t) Then Return t
        Return Nothing
    End Function

    Private Shared Function LoadTables(ByVal cn As DbConnection) As Dictionary(Of String, JetTableInfo)
        Dim key As String = cn.ConnectionString
        SyncLock mLock
            Dim d As Dictionary(Of String, JetTableInfo) = Nothing
            If mTables.TryGetValue(key, d) Then Return d
        End SyncLock
        Dim tables As New Dictionary(Of String, JetTableInfo)
        Dim names As New List(Of String)
        Using cmd As DbCommand = cn.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type='table'"
            Using r As DbDataReader = cmd.ExecuteReader()
                While r.Read()
                    names.Add(r.GetString(0))
                End While
            End Using
        End Using
        For Each n As String In names
            Dim t As New JetTableInfo With {.Name = n}
            Using cmd As DbCommand = cn.CreateCommand()
                cmd.CommandText = "PRAGMA table_info(""" & n.Replace("""", """""") & """)"
                Using r As DbDataReader = cmd.ExecuteReader()
                    While r.Read()
                        t.Columns.Add(New JetColumn With {.Name = Convert.ToString(r("name")), .Kind = KindOf(Convert.ToString(r("type"))), .KeyOrder = Convert.ToInt32(r("pk"))})
                    End While
                End Using
            End Using
            tables(NormalizeName(n)) = t
        Next
        SyncLock mLock
            mTables(key) = tables
        End SyncLock
        Return tables
    End Function

    ''' <summary>宣言型の名前から列の型を決める</summary>
    Public Shared Function KindOf(ByVal declaredType As String) As JetKind
        Dim t As String = If(declaredType, "").ToUpperInvariant()
        If t = "" Then Return JetKind.Unknown
        If t.Contains("DATE") OrElse t.Contains("TIME") Then Return JetKind.DateTime
        If t.StartsWith("BIT") OrElse t.StartsWith("BOOL") OrElse t.StartsWith("YESNO") Then Return JetKind.Boolean
        If t.StartsWith("CURRENCY") OrElse t.StartsWith("MONEY") OrElse t.StartsWith("DECIMAL") OrElse t.StartsWith("NUMERIC") Then Return JetKind.Currency
        If t.StartsWith("DOUBLE") OrElse t.StartsWith("REAL") OrElse t.StartsWith("FLOAT") Then Return JetKind.Double
        If t.StartsWith("SMALLINT") Then Return JetKind.Int16
        If t.StartsWith("TINYINT") OrElse t.StartsWith("BYTE") Then Return JetKind.Byte
        If t.Contains("INT") OrElse t.StartsWith("LONG") OrElse t.StartsWith("COUNTER") Then Return JetKind.Int32
        Return JetKind.Text
    End Function

    ''' <summary>列の型の .NET の型</summary>
    Public Shared Function TypeOfKind(ByVal kind As JetKind) As Type
        Select Case kind
            Case JetKind.Text : Return GetType(String)
            Case JetKind.DateTime : Return GetType(Date)
            Case JetKind.Boolean : Return GetType(Boolean)
            Case JetKind.Currency : Return GetType(Decimal)
            Case JetKind.Double : Return GetType(Double)
            Case JetKind.Int16 : Return GetType(Short)
            Case JetKind.Int32 : Return GetType(Integer)
            Case JetKind.Byte : Return GetType(Byte)
        End Select
        Return GetType(Object)
    End Function

#End Region

#Region "コマンド"

    ''' <summary>
    ''' Access の SQL を書き換えたコマンドを作り、値を ? / @名前 の位置順に結び付ける
    ''' （トランザクションは共有の接続全体の SAVEPOINT なので tr はコマンドに付けない）
    ''' </summary>
    Public Shared Function CreateCommand(ByVal cn As DbConnection, ByVal tr As DbTransaction, ByVal accessSql As String, ByVal values As IList(Of Object)) As DbCommand
        Dim rw As JetSqlRewriter.Result = JetSqlRewriter.Rewrite(accessSql, GetNameMap(cn))
        Dim cmd As DbCommand = cn.CreateCommand()
        cmd.CommandText = rw.Sql
        Dim count As Integer = If(values Is Nothing, 0, values.Count)
        ' 名前付きの @x が繰り返されて値が名前の数しか無いときは、同じ名前に同じ値（最初に出た順）
        Dim distinctNames As New List(Of String)
        For Each m As String In rw.Markers
            Dim k As String = If(m Is Nothing, Guid.NewGuid().ToString(), m.ToUpperInvariant())
            If Not distinctNames.Contains(k) Then distinctNames.Add(k)
        Next
        Dim byName As Boolean = count < rw.Markers.Count AndAlso count >= distinctNames.Count
        If count < rw.Markers.Count AndAlso Not byName Then
            ' Jet reports a missing parameter value as an OleDbException carrying this text. Here
            ' it is an InvalidOperationException, so a handler that catches only OleDbException
            ' will not see it.
            Throw New InvalidOperationException("1 つ以上の必要なパラメータに値が設定されていません。")
        End If
        For i As Integer = 0 To rw.Markers.Count - 1
            Dim idx As Integer = i
            If byName Then idx = distinctNames.IndexOf(rw.Markers(i).ToUpperInvariant())
            Dim p As DbParameter = cmd.CreateParameter()
            p.ParameterName = "@p" & (i + 1).ToString(CultureInfo.InvariantCulture)
            p.Value = ToDbValue(values(idx))
            cmd.Parameters.Add(p)
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' 読み取る（行はすべて読み込んでから返す）
    ''' </summary>
    Public Shared Function ExecuteReader(ByVal cmd As DbCommand) As JetDataReader
        Using r As DbDataReader = cmd.ExecuteReader()
            Return New JetDataReader(r)
        End Using
    End Function

    ''' <summary>
    ''' SQLite に渡す値（日付は yyyy-MM-dd[ HH:mm:ss] の文字列、Yes/No は 1/0）
    ''' </summary>
    Public Shared Function ToDbValue(ByVal value As Object) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull OrElse TypeOf value Is Type Then Return DBNull.Value
        If TypeOf value Is Date Then Return FormatDate(CDate(value))
        ' Yes is stored as 1 here, while Jet holds True as -1. When read back, ConvertValue turns
        ' any nonzero value into True for a Yes/No column, and it gives -1 for True in numeric
        ' columns, as Jet does.
        If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
        ' Decimal reaches SQLite as a Double, so a Currency amount can lose digits. Jet's Currency
        ' is a scaled 64-bit integer with four decimal places, which keeps them exact; for
        ' example, 1234567890123.4567 does not survive a Double.
        If TypeOf value Is Decimal OrElse TypeOf value Is Single Then Return Convert.ToDouble(value)
        If TypeOf value Is [Enum] Then Return Convert.ToInt64(value)
        If TypeOf value Is Char Then Return value.ToString()
        If TypeOf value Is String Then Return NormalizeDateText(CStr(value))
        Return value
    End Function

#End Region

#Region "日付と値の変換"

    ''' <summary>データベースに置く日付の形</summary>
    Public Shared Function FormatDate(ByVal d As Date) As String
        If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Private Shared ReadOnly mDateFormats As String() = {
        "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyy-M-d H:m:s", "yyyy-M-d H:m", "yyyy-M-d",
        "yyyy/M/d H:m:s", "yyyy/M/d H:m", "yyyy/M/d", "M/d/yyyy H:m:s", "M/d/yyyy h:m:s tt", "M/d/yyyy H:m", "M/d/yyyy"}

    Private Shared ReadOnly mDateText As New Regex("^(\d{4}[/-]\d{1,2}[/-]\d{1,2}|\d{1,2}/\d{1,2}/\d{4})( \d{1,2}:\d{1,2}(:\d{1,2})?( [AP]M)?)?$")

    ''' <summary>
    ''' 文字列を日付にする（Access の #…# と同じく m/d/yyyy も yyyy/m/d も受ける）
    ''' </summary>
    Public Shared Function TryParseDate(ByVal s As String, ByRef d As Date) As Boolean
        If s Is Nothing Then Return False
        Dim t As String = s.Trim()
        If Date.TryParseExact(t, mDateFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return True
        Return Date.TryParse(t, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d)
    End Function

    ''' <summary>
    ''' 日付の形をした文字列（'2024/01/02 3:04:05' など）はデータベースの日付の形にする。Jet が暗黙に日付として比べた値
    ''' </summary>
    Public Shared Function NormalizeDateText(ByVal s As String) As String
        If s.Length < 8 OrElse s.Length > 22 OrElse Not mDateText.IsMatch(s) Then Return s
        Dim d As Date
        If Date.TryParseExact(s, mDateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return FormatDate(d)
        Return s
    End Function

    ''' <summary>
    ''' 値を列の型にする（変換できなければ DBNull）
    ''' </summary>
    Public Shared Function ConvertValue(ByVal kind As JetKind, ByVal value As Object) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
        Try
            Select Case kind
                Case JetKind.Text
                    If TypeOf value Is Date Then Return FormatDate(CDate(value))
                    If TypeOf value Is Double Then Return CDbl(value).ToString("R", CultureInfo.InvariantCulture)
                    Return Convert.ToString(value, CultureInfo.InvariantCulture)
                Case JetKind.DateTime
                    If TypeOf value Is Date Then Return value
                    Dim d As Date
                    If TryParseDate(Convert.ToString(value, CultureInfo.InvariantCulture), d) Then Return d
                    Return DBNull.Value
                Case JetKind.Boolean
                    If TypeOf value Is String Then
                        Dim s As String = CStr(value).Trim()
                        If s = "" Then Return DBNull.Value
                        If s.Equals("True", StringComparison.OrdinalIgnoreCase) Then Return True
                        If s.Equals("False", StringComparison.OrdinalIgnoreCase) Then Return False
                        Return Double.Parse(s, CultureInfo.InvariantCulture) <> 0
                    End If
                    Return Convert.ToDouble(value) <> 0
                Case JetKind.Unknown
                    Return value
            End Select
            ' 数値の列
            Dim n As Decimal
            If TypeOf value Is String Then
                Dim s As String = CStr(value).Trim()
                If s = "" Then Return DBNull.Value
                If Not Decimal.TryParse(s, NumberStyles.Any, CultureInfo.InvariantCulture, n) Then Return DBNull.Value
            ElseIf TypeOf value Is Boolean Then
                n = If(CBool(value), -1D, 0D)
            Else
                n = Convert.ToDecimal(value, CultureInfo.InvariantCulture)
            End If
            Select Case kind
                Case JetKind.Currency : Return n
                Case JetKind.Double : Return Convert.ToDouble(n)
                Case JetKind.Int16 : Return Convert.ToInt16(n)
                Case JetKind.Int32 : Return Convert.ToInt32(n)
                Case JetKind.Byte : Return Convert.ToByte(n)
            End Select
        Catch ex As FormatException
            Return DBNull.Value
        Catch ex As OverflowException
            Return DBNull.Value
        Catch ex As InvalidCastException
            Return DBNull.Value
        End Try
        Return value
    End Function

#End Region

#Region "関数"

    ''' <summary>Access の関数を SQLite に登録する（以後に開く接続すべてに効く）</summary>
    Private Shared Sub RegisterFunctions()
        SyncLock mLock
            If mFunctionsRegistered Then Return
            SqliteFunction.RegisterFunction(GetType(JetCatFunction))
            SqliteFunction.RegisterFunction(GetType(JetSwitchFunction))
            SqliteFunction.RegisterFunction(GetType(JetIsNullFunction))
            SqliteFunction.RegisterFunction(GetType(JetNowFunction))
            SqliteFunction.RegisterFunction(GetType(JetFormatFunction))
            mFunctionsRegistered = True
        End SyncLock
    End Sub

#End Region

End Class

''' <summary>
''' トランザクション（SAVEPOINT。外側のものが終わると確定・取り消しになる）
''' </summary>
Public Class JetTransaction
    Inherits DbTransaction

    Private Shared mCounter As Integer
    Private ReadOnly mConnection As DbConnection
    Private ReadOnly mName As String
    ''' <summary>
    ''' There is no Dispose override, because DbTransaction's own Dispose does nothing. A
    ''' JetTransaction that is disposed without Commit or Rollback leaves its SAVEPOINT open on the
    ''' shared connection, while an OleDbTransaction rolls back when it is disposed uncommitted.
    ''' </summary>
    Private mDone As Boolean

    Friend Sub New(ByVal cn As DbConnection)
        mConnection = cn
        mName = "jet_tr" & System.Threading.Interlocked.Increment(mCounter).ToString(CultureInfo.InvariantCulture)
        ' The SAVEPOINT lives on the one shared SQLite connection. Writes made meanwhile by any
        ' other OpenConnection caller on the same file therefore fall inside it and are undone by
        ' Rollback, whereas under Jet each connection's transaction covers only its own work.
        Run("SAVEPOINT " & mName)
    End Sub

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return mConnection
        End Get
    End Property

    Public Overrides ReadOnly Property IsolationLevel As System.Data.IsolationLevel
        Get
            ' This is always Serializable. OleDbTransaction reports the level the transaction was
            ' begun with, which is ReadCommitted when none is given.
            Return System.Data.IsolationLevel.Serializable
        End Get
    End Property

    Public Overrides Sub Commit()
        Finish("RELEASE " & mName)
    End Sub

    Public Overrides Sub Rollback()
        Finish("ROLLBACK TO " & mName)
        Run("RELEASE " & mName)
    End Sub

    Private Sub Finish(ByVal sql As String)
        If mDone Then Throw New InvalidOperationException("このトランザクションは終了しています。")
        mDone = True
        Run(sql)
    End Sub

    ''' <summary>外側のトランザクションが先に終わって SAVEPOINT が無くなっていたら何もしない</summary>
    Private Sub Run(ByVal sql As String)
        Using cmd As DbCommand = mConnection.CreateCommand()
            cmd.CommandText = sql
            Try
                cmd.ExecuteNonQuery()
            Catch ex As SqliteException When ex.Message.Contains("no such savepoint")
            End Try
        End Using
    End Sub
End Class
