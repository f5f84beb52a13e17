Imports System.Configuration

''' <summary>
''' アプリケーション設定（接続文字列、システム設定・企業情報マスタ・税率の読み出し）
''' </summary>
Public Class clsAppConfig

    ''' <summary>接続文字列の名前（メニューの構成ファイルの connectionStrings）</summary>
    Private Const C_接続文字列名 As String = "BMSConnectionString"

    ''' <summary>
    ''' DB接続文字列を取得する
    ''' </summary>
    ''' <returns>構成ファイルの BMSConnectionString</returns>
    Public Shared Function GetDB接続文字列() As String
        ' If the name is missing from connectionStrings, the indexer returns Nothing and reading
        ' ConnectionString throws.
        Return ConfigurationManager.ConnectionStrings(C_接続文字列名).ConnectionString
    End Function

    ''' <summary>
    ''' システム設定の内容を取得する
    ''' </summary>
    ''' <param name="区分名称">区分名称</param>
    ''' <param name="コード_値">コード_値</param>
    ''' <param name="CN">開いている接続（省略時は接続を開いて閉じる）</param>
    ''' <returns>内容（該当なしは空文字）</returns>
    Public Shared Function Getシステム設定(ByVal 区分名称 As String, ByVal コード_値 As String, Optional ByVal CN As ADODB.Connection = Nothing) As String
        Dim Sql As String = "SELECT 内容 FROM システム設定 WHERE 区分名称 = ? AND コード_値 = ?"
        ' The parameters are bound by position, so the category name must come before the code to
        ' match the two ? placeholders.
        Dim dt As DataTable = Fs_検索(Sql, CN, 区分名称, コード_値)
        ' No matching row and a null 内容 both give an empty string. When several rows match, only
        ' the first is read.
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)("内容")) Then
            Return String.Empty
        End If
        Return dt.Rows(0)("内容").ToString
    End Function

    ''' <summary>
    ''' 仕入企業テーブル（企業情報マスタ）を取得する
    ''' </summary>
    ''' <returns>企業情報マスタの全行（仕入企業ＧＬＮ、仕入企業事業所ＧＬＮ順）</returns>
    Public Shared Function Get仕入企業テーブル() As DataTable
        ' Passing Nothing as the connection makes Fs_検索 open and close its own connection.
        Return Fs_検索("SELECT * FROM 企業情報マスタ ORDER BY 仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ", Nothing)
    End Function

    ''' <summary>
    ''' 基準日の税率を取得する
    ''' </summary>
    ''' <param name="基準日">基準日（日付にできないときは本日）</param>
    ''' <returns>新税率適用開始日以降は新税率、それより前は現行税率（複数あるときは先頭）</returns>
    Public Shared Function Get税率(ByVal 基準日 As Object) As Decimal
        Dim 税率一覧 As String
        If Fs_新税率適用(基準日) Then
            税率一覧 = Getシステム設定(C_システム設定.区分_税率, C_システム設定.コード_新税率)
        Else
            税率一覧 = Getシステム設定(C_システム設定.区分_税率, C_システム設定.コード_現行税率)
        End If
        ' The setting may hold a comma-separated list, and the first non-blank entry is parsed.
        ' For example, "8,10" gives 8 and ",10" gives 10. A non-numeric entry makes Decimal.Parse
        ' throw, and an empty setting returns 0.
        For Each s As String In Split(税率一覧, ",")
            If s.Trim <> String.Empty Then
                Return Decimal.Parse(s.Trim)
            End If
        Next
        Return 0D
    End Function

    ''' <summary>
    ''' DBが税率を扱うか（システム設定 区分名称「システム設定」、コード「TAX_CHECK」が 1）
    ''' </summary>
    ''' <param name="blnIsUseTaxRate">税率を扱うとき True</param>
    Public Shared Sub GetDBTaxCheckFlag(ByRef blnIsUseTaxRate As Boolean)
        ' Only a trimmed value of exactly "1" counts. A missing setting comes back as an empty
        ' string and so gives False.
        blnIsUseTaxRate = (Getシステム設定(C_システム設定.区分_システム設定, C_システム設定.TAX_CHECK).Trim = "1")
    End Sub

    ''' <summary>
    ''' 二つの日付で税率の一覧が変わるかを判定する
    ''' </summary>
    ''' <param name="日付1">変更前の日付</param>
    ''' <param name="日付2">変更後の日付</param>
    ''' <returns>一方が新税率適用開始日より前で、他方が以降のとき True</returns>
    Public Shared Function DecisionTaxRateListChange(ByVal 日付1 As String, ByVal 日付2 As String) As Boolean
        ' Each call to Fs_新税率適用 reads the start-date setting again, so this comparison runs two
        ' queries.
        Return Fs_新税率適用(日付1) <> Fs_新税率適用(日付2)
    End Function

    ''' <summary>
    ''' 日付が新税率適用開始日以降か（開始日が未設定なら False）
    ''' </summary>
    Private Shared Function Fs_新税率適用(ByVal 基準日 As Object) As Boolean
        Dim 開始日文字 As String = Getシステム設定(C_システム設定.区分_税率, C_システム設定.コード_新税率適用開始日)
        ' When the start date is unset or is not a date, the new rate never applies, whatever date
        ' is given.
        If Not IsDate(開始日文字) Then
            Return False
        End If
        Dim 日付 As Date = Now.Date
        ' Nothing, DBNull or a value that is not a date falls back to today's date.
        If 基準日 IsNot Nothing AndAlso Not IsDBNull(基準日) AndAlso IsDate(基準日) Then
            日付 = CDate(基準日)
        End If
        ' Only the date parts are compared, so any time on the start day itself counts as on or
        ' after the start date.
        Return 日付.Date >= CDate(開始日文字).Date
    End Function

    ''' <summary>
    ''' SELECT を実行して DataTable にする（? に値を位置順に渡す）
    ''' </summary>
    Private Shared Function Fs_検索(ByVal Sql As String, ByVal CN As ADODB.Connection, ByVal ParamArray 値() As String) As DataTable
        ' A connection is opened here only when the caller gave none, and only that connection is
        ' closed in Finally. A connection passed in by the caller is left open.
        Dim 自接続 As Boolean = (CN Is Nothing)
        If 自接続 Then
            CN = New ADODB.Connection
            CN.Open(GetDB接続文字列())
        End If
        Try
            Dim cmd As New ADODB.Command
            cmd.ActiveConnection = CN
            cmd.CommandText = Sql
            For Each v As String In 値
                ' Each value is bound as a Unicode string input of size 255, in the order given,
                ' so the values must follow the order of the ? placeholders.
                cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, v))
            Next
            Dim RS As New ADODB.Recordset
            RS.Open(cmd, , ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            Dim dt As New DataTable
            For i As Integer = 0 To RS.Fields.Count - 1
                ' Columns are added by name only, so each column has the default String type and
                ' field values are converted when they are assigned.
                dt.Columns.Add(RS.Fields(i).Name)
            Next
            ' The forward-only, read-only cursor is walked once, and each record is copied into a
            ' new row.
            Do Until RS.EOF
                Dim dr As DataRow = dt.NewRow
                For i As Integer = 0 To RS.Fields.Count - 1
                    dr(i) = RS.Fields(i).Value
                Next
                dt.Rows.Add(dr)
                RS.MoveNext()
            Loop
            RS.Close()
            Return dt
        Finally
            If 自接続 Then
                CN.Close()
            End If
        End Try
    End Function

End Class
