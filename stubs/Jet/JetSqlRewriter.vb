' Part of the Jet engine stand-in: rewrites the Access SQL the program sends into SQLite SQL.
'   #date# → 'yyyy-MM-dd[ HH:mm:ss]'; "text" → 'text'; a date-shaped text literal → the stored date form;
'   a & b & c → JETCAT(a, b, c); True/False → 1/0; IsNull( / Switch( / Format( / Now( → the JET functions;
'   [name] → "name"; a table or column name spelled in other widths (百貨店企業GLN, 商品コード（GTIN）)
'   → its one spelling in the database (kept as the result column's name when not aliased);
'   ? and @name markers → @p1, @p2, … in order (bound by position, see JetEngine.CreateCommand).
Imports System.Globalization
Imports System.Text

''' <summary>
''' Access の SQL を SQLite の SQL に書き換える
''' </summary>
Public NotInheritable Class JetSqlRewriter

    ''' <summary>書き換えの結果</summary>
    Public Class Result
        Public Sql As String
        ''' <summary>パラメータの印（出た順。? は Nothing、@名前 は名前）</summary>
        Public Markers As New List(Of String)
    End Class

    Private Enum TK
        WS
        Str
        Word
        Ident
        Num
        Param
        Punct
        Group
    End Enum

    Private Class Tok
        Public Kind As TK
        Public Text As String
        ''' <summary>書き換える前の名前（名前の揺れを直したとき）</summary>
        Public Original As String
        Public Children As List(Of Tok)
        ''' <summary>グループの ( の前に書く関数名</summary>
        Public Prefix As String = ""
        Public Sub New(ByVal k As TK, ByVal t As String)
            Kind = k
            Text = t
        End Sub
    End Class

    ''' <summary>( の前に来ても関数名ではない語</summary>
    Private Shared ReadOnly mKeywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "AND", "OR", "NOT", "IN", "ON", "WHERE", "SELECT", "FROM", "JOIN", "AS", "WHEN", "THEN", "ELSE", "BY",
        "VALUES", "SET", "EXISTS", "HAVING", "LIKE", "BETWEEN", "INTO", "UNION", "IS"}

    ''' <summary>Access の関数 → 登録した関数の名前</summary>
    Private Shared ReadOnly mFunctions As New Dictionary(Of String, String) From {
        {"ISNULL", "JETISNULL"}, {"SWITCH", "JETSWITCH"}, {"FORMAT", "JETFORMAT"}, {"NOW", "JETNOW"}}

    Private Sub New()
    End Sub

    ''' <summary>
    ''' 書き換える
    ''' </summary>
    ''' <param name="sql">Access の SQL</param>
    ''' <param name="nameMap">正規化した名前 → データベースの表・列の名前（JetEngine.GetNameMap）。Nothing なら名前はそのまま</param>
    Public Shared Function Rewrite(ByVal sql As String, ByVal nameMap As Dictionary(Of String, String)) As Result
        Dim flat As List(Of Tok) = Tokenize(sql)
        Dim pos As Integer = 0
        Dim tree As List(Of Tok) = BuildGroups(flat, pos)
        Transform(tree, nameMap)
        Dim res As New Result
        Dim sb As New StringBuilder
        Emit(tree, sb, res)
        res.Sql = sb.ToString()
        Return res
    End Function

#Region "字句"

    Private Shared Function IsWordChar(ByVal c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse (AscW(c) > 127 AndAlso c <> ChrW(&H3000) AndAlso Not Char.IsWhiteSpace(c))
    End Function

    Private Shared Function Tokenize(ByVal sql As String) As List(Of Tok)
        Dim list As New List(Of Tok)
        Dim i As Integer = 0
        Dim n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            Dim j As Integer
            If Char.IsWhiteSpace(c) Then
                j = i
                While j < n AndAlso Char.IsWhiteSpace(sql(j))
                    j += 1
                End While
                list.Add(New Tok(TK.WS, " "))
                i = j
            ElseIf c = "'"c OrElse c = """"c Then
                Dim sb As New StringBuilder
                j = i + 1
                ' A quote with no closing quote runs to the end of the SQL here and is still taken
                ' as text, unlike Access, which reports a syntax error.
                While j < n
                    If sql(j) = c Then
                        If j + 1 < n AndAlso sql(j + 1) = c Then
                            sb.Append(c)
                            j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(sql(j))
                    j += 1
                End While
                list.Add(New Tok(TK.Str, Quote(JetEngine.NormalizeDateText(sb.ToString()))))
                i = j + 1
            ElseIf c = "["c Then
                j = sql.IndexOf("]"c, i + 1)
                If j < 0 Then j = n
                list.Add(New Tok(TK.Ident, sql.Substring(i + 1, j - i - 1)))
                i = j + 1
            ElseIf c = "#"c Then
                j = sql.IndexOf("#"c, i + 1)
                Dim d As Date
                If j > 0 AndAlso JetEngine.TryParseDate(sql.Substring(i + 1, j - i - 1), d) Then
                    list.Add(New Tok(TK.Str, Quote(JetEngine.FormatDate(d))))
                    i = j + 1
                Else
                    list.Add(New Tok(TK.Punct, "#"))
                    i += 1
                End If
            ElseIf c = "?"c Then
                list.Add(New Tok(TK.Param, Nothing))
                i += 1
            ElseIf c = "@"c AndAlso i + 1 < n AndAlso IsWordChar(sql(i + 1)) Then
                j = i + 1
                While j < n AndAlso IsWordChar(sql(j))
                    j += 1
                End While
                list.Add(New Tok(TK.Param, sql.Substring(i + 1, j - i - 1)))
                i = j
            ElseIf Char.IsDigit(c) Then
                j = i
                While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                    j += 1
                End While
                list.Add(New Tok(TK.Num, sql.Substring(i, j - i)))
                i = j
            ElseIf IsWordChar(c) Then
                j = i
                While j < n AndAlso IsWordChar(sql(j))
                    j += 1
                End While
                list.Add(New Tok(TK.Word, sql.Substring(i, j - i)))
                i = j
            Else
                Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" Then
                    list.Add(New Tok(TK.Punct, two))
                    i += 2
                Else
                    list.Add(New Tok(TK.Punct, c.ToString()))
                    i += 1
                End If
            End If
        End While
        Return list
    End Function

    Private Shared Function Quote(ByVal s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    ''' <summary>( … ) をグループにまとめる</summary>
    Private Shared Function BuildGroups(ByVal flat As List(Of Tok), ByRef pos As Integer) As List(Of Tok)
        Dim seq As New List(Of Tok)
        While pos < flat.Count
            Dim t As Tok = flat(pos)
            pos += 1
            If t.Kind = TK.Punct AndAlso t.Text = "(" Then
                Dim g As New Tok(TK.Group, Nothing)
                g.Children = BuildGroups(flat, pos)
                seq.Add(g)
            ElseIf t.Kind = TK.Punct AndAlso t.Text = ")" Then
                Return seq
            Else
                seq.Add(t)
            End If
        End While
        Return seq
    End Function

#End Region

#Region "書き換え"

    Private Shared Function NextIndex(ByVal seq As List(Of Tok), ByVal i As Integer) As Integer
        Dim k As Integer = i + 1
        While k < seq.Count AndAlso seq(k).Kind = TK.WS
            k += 1
        End While
        Return k
    End Function

    Private Shared Function PrevIndex(ByVal seq As List(Of Tok), ByVal i As Integer) As Integer
        Dim k As Integer = i - 1
        While k >= 0 AndAlso seq(k).Kind = TK.WS
            k -= 1
        End While
        Return k
    End Function

    Private Shared Function IsPunct(ByVal t As Tok, ByVal s As String) As Boolean
        Return t.Kind = TK.Punct AndAlso t.Text = s
    End Function

    Private Shared Function IsName(ByVal t As Tok) As Boolean
        Return t.Kind = TK.Ident OrElse (t.Kind = TK.Word AndAlso Not mKeywords.Contains(t.Text))
    End Function

    Private Shared Sub Transform(ByVal seq As List(Of Tok), ByVal nameMap As Dictionary(Of String, String))
        For i As Integer = 0 To seq.Count - 1
            Dim t As Tok = seq(i)
            Select Case t.Kind
                Case TK.Group
                    Transform(t.Children, nameMap)
                Case TK.Word, TK.Ident
                    Dim nx As Integer = NextIndex(seq, i)
                    Dim pv As Integer = PrevIndex(seq, i)
                    Dim isCall As Boolean = t.Kind = TK.Word AndAlso nx < seq.Count AndAlso seq(nx).Kind = TK.Group
                    Dim qualified As Boolean = pv >= 0 AndAlso IsPunct(seq(pv), ".")
                    Dim upper As String = t.Text.ToUpperInvariant()
                    If isCall AndAlso mFunctions.ContainsKey(upper) Then
                        t.Text = mFunctions(upper)
                    ElseIf t.Kind = TK.Word AndAlso Not qualified AndAlso (upper = "TRUE" OrElse upper = "FALSE") Then
                        t.Kind = TK.Num
                        t.Text = If(upper = "TRUE", "1", "0")
                    ElseIf nameMap IsNot Nothing Then
                        Dim real As String = Nothing
                        If nameMap.TryGetValue(JetEngine.NormalizeName(t.Text), real) AndAlso Not String.Equals(real, t.Text, StringComparison.OrdinalIgnoreCase) Then
                            t.Original = t.Text
                            t.Text = real
                            t.Kind = TK.Ident
                        End If
                    End If
            End Select
        Next
        RewriteConcat(seq)
        AliasRenamedColumns(seq)
    End Sub

    ''' <summary>a &amp; b &amp; c → JETCAT(a, b, c)</summary>
    Private Shared Sub RewriteConcat(ByVal seq As List(Of Tok))
        Dim i As Integer = 0
        While i < seq.Count
            If Not IsPunct(seq(i), "&") Then
                i += 1
                Continue While
            End If
            Dim ls As Integer = OperandStart(seq, i)
            Dim operands As New List(Of List(Of Tok))
            operands.Add(seq.GetRange(ls, PrevIndex(seq, i) - ls + 1))
            Dim amp As Integer = i
            Dim lastEnd As Integer
            Do
                Dim rs As Integer = NextIndex(seq, amp)
                Dim re As Integer = OperandEnd(seq, rs)
                operands.Add(seq.GetRange(rs, re - rs + 1))
                lastEnd = re
                amp = NextIndex(seq, re)
            Loop While amp < seq.Count AndAlso IsPunct(seq(amp), "&")
            Dim g As New Tok(TK.Group, Nothing) With {.Prefix = "JETCAT", .Children = New List(Of Tok)}
            For k As Integer = 0 To operands.Count - 1
                If k > 0 Then g.Children.Add(New Tok(TK.Punct, ","))
                g.Children.AddRange(operands(k))
            Next
            seq.RemoveRange(ls, lastEnd - ls + 1)
            seq.Insert(ls, g)
            i = ls + 1
        End While
    End Sub

    ''' <summary>
    ''' Each side of &amp; takes only one name, dotted name, call or parenthesized group. So a + b
    ''' &amp; c becomes a + JETCAT(b, c), unlike Access, where + binds tighter than &amp; and the
    ''' sum a + b is joined as a whole.
    ''' </summary>
    Private Shared Function OperandStart(ByVal seq As List(Of Tok), ByVal amp As Integer) As Integer
        Dim k As Integer = PrevIndex(seq, amp)
        If seq(k).Kind = TK.Group Then
            Dim p As Integer = PrevIndex(seq, k)
            If p >= 0 AndAlso seq(p).Kind = TK.Word AndAlso Not mKeywords.Contains(seq(p).Text) Then k = p
            Return k
        End If
        While k >= 2 AndAlso IsPunct(seq(k - 1), ".") AndAlso IsName(seq(k - 2))
            k -= 2
        End While
        Return k
    End Function

    Private Shared Function OperandEnd(ByVal seq As List(Of Tok), ByVal start As Integer) As Integer
        Dim k As Integer = start
        If seq(k).Kind = TK.Word OrElse seq(k).Kind = TK.Ident Then
            While k + 2 < seq.Count AndAlso IsPunct(seq(k + 1), ".") AndAlso IsName(seq(k + 2))
                k += 2
            End While
            Dim nx As Integer = NextIndex(seq, k)
            If seq(k).Kind = TK.Word AndAlso nx < seq.Count AndAlso seq(nx).Kind = TK.Group Then k = nx
        End If
        Return k
    End Function

    ''' <summary>
    ''' SELECT の列に書いた名前を直したときは、結果の列名を書いたとおりに残す（AS を足す）
    ''' </summary>
    Private Shared Sub AliasRenamedColumns(ByVal seq As List(Of Tok))
        For s As Integer = 0 To seq.Count - 1
            If Not (seq(s).Kind = TK.Word AndAlso seq(s).Text.Equals("SELECT", StringComparison.OrdinalIgnoreCase)) Then Continue For
            Dim e As Integer = s + 1
            While e < seq.Count AndAlso Not (seq(e).Kind = TK.Word AndAlso seq(e).Text.Equals("FROM", StringComparison.OrdinalIgnoreCase))
                e += 1
            End While
            ' 列の区切り（, ）ごとに、後ろから
            Dim ends As New List(Of Integer)
            For k As Integer = s + 1 To e - 1
                If IsPunct(seq(k), ",") Then ends.Add(k - 1)
            Next
            ends.Add(e - 1)
            For x As Integer = ends.Count - 1 To 0 Step -1
                Dim last As Integer = ends(x)
                Dim first As Integer = If(x = 0, s + 1, ends(x - 1) + 2)
                Dim items As New List(Of Tok)
                For k As Integer = first To last
                    If seq(k).Kind <> TK.WS Then items.Add(seq(k))
                Next
                If items.Count = 0 OrElse items.Count Mod 2 = 0 Then Continue For
                Dim plainName As Boolean = True
                For k As Integer = 0 To items.Count - 1
                    If k Mod 2 = 0 AndAlso Not IsName(items(k)) Then plainName = False
                    If k Mod 2 = 1 AndAlso Not IsPunct(items(k), ".") Then plainName = False
                Next
                Dim lastTok As Tok = items(items.Count - 1)
                If plainName AndAlso lastTok.Original IsNot Nothing Then
                    Dim at As Integer = seq.IndexOf(lastTok) + 1
                    seq.Insert(at, New Tok(TK.Ident, lastTok.Original))
                    seq.Insert(at, New Tok(TK.WS, " AS "))
                End If
            Next
        Next
    End Sub

#End Region

#Region "出力"

    Private Shared Sub Emit(ByVal seq As List(Of Tok), ByVal sb As StringBuilder, ByVal res As Result)
        For Each t As Tok In seq
            Select Case t.Kind
                Case TK.Group
                    sb.Append(t.Prefix).Append("(")
                    Emit(t.Children, sb, res)
                    sb.Append(")")
                Case TK.Ident
                    sb.Append("""").Append(t.Text.Replace("""", """""")).Append("""")
                Case TK.Param
                    res.Markers.Add(t.Text)
                    sb.Append("@p").Append(res.Markers.Count.ToString(CultureInfo.InvariantCulture))
                Case Else
                    sb.Append(t.Text)
            End Select
        Next
    End Sub

#End Region

End Class
