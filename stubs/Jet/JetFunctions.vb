' Part of the Jet engine stand-in: the Access functions the program's SQL uses, registered with
' SQLite under the names JetSqlRewriter gives them (& → JETCAT, Switch → JETSWITCH,
' IsNull → JETISNULL, Now → JETNOW, Format → JETFORMAT). IIf and Trim are SQLite's own.
Imports System.Globalization
Imports System.Text
Imports Mono.Data.Sqlite

''' <summary>
''' Access の &amp;（Null は空文字として連結、すべて Null なら Null。日付は yyyy/MM/dd）
''' </summary>
<SqliteFunction(Name:="JETCAT", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Public Class JetCatFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        Dim sb As New StringBuilder
        Dim allNull As Boolean = True
        For Each a As Object In args
            If a Is Nothing OrElse TypeOf a Is DBNull Then Continue For
            allNull = False
            sb.Append(JetFunctionUtil.ToAccessText(a))
        Next
        If allNull Then Return DBNull.Value
        Return sb.ToString()
    End Function
End Class

''' <summary>
''' Access の Switch(条件1, 値1, 条件2, 値2, …)
''' </summary>
<SqliteFunction(Name:="JETSWITCH", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Public Class JetSwitchFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        For i As Integer = 0 To args.Length - 2 Step 2
            If JetFunctionUtil.IsTrue(args(i)) Then Return If(args(i + 1), DBNull.Value)
        Next
        Return DBNull.Value
    End Function
End Class

''' <summary>
''' Access の IsNull(式)
''' </summary>
<SqliteFunction(Name:="JETISNULL", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class JetIsNullFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        ' A null argument gives 1 here, unlike Access, where IsNull returns True, which is -1; the
        ' rewriter also turns True into 1, so comparing the result with True still matches.
        Return If(args(0) Is Nothing OrElse TypeOf args(0) Is DBNull, 1L, 0L)
    End Function
End Class

''' <summary>
''' Access の Now()
''' </summary>
<SqliteFunction(Name:="JETNOW", Arguments:=0, FuncType:=FunctionType.Scalar)>
Public Class JetNowFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        ' Returns text in the stored yyyy-MM-dd HH:mm:ss form, unlike Access, where Now returns a
        ' Date value.
        Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function
End Class

''' <summary>
''' Access の Format(式, 書式)。日付の書式は Access の記号（yyyy, m/mm は月・時の後では分, d, h, n, s）
''' </summary>
<SqliteFunction(Name:="JETFORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class JetFormatFunction
    Inherits SqliteFunction

    ''' <summary>
    ''' Exactly two arguments are required, unlike Access, where the format is optional; named
    ''' formats such as Short Date are not recognized, and numbers go through .NET Decimal format
    ''' strings.
    ''' </summary>
    Public Overrides Function Invoke(ByVal args() As Object) As Object
        Dim v As Object = args(0)
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim fmt As String = Convert.ToString(args(1), CultureInfo.InvariantCulture)
        If TypeOf v Is String Then
            Dim d As Date
            If JetEngine.TryParseDate(CStr(v), d) Then Return JetFunctionUtil.FormatAccessDate(d, fmt)
            Return v
        End If
        Return Convert.ToDecimal(v, CultureInfo.InvariantCulture).ToString(fmt, CultureInfo.InvariantCulture)
    End Function
End Class

''' <summary>
''' 関数の共通処理
''' </summary>
Public NotInheritable Class JetFunctionUtil

    Private Sub New()
    End Sub

    ''' <summary>SQL の値が真か（0 以外の数）</summary>
    Public Shared Function IsTrue(ByVal v As Object) As Boolean
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return False
        If TypeOf v Is String Then
            Dim d As Double
            Return Double.TryParse(CStr(v), NumberStyles.Any, CultureInfo.InvariantCulture, d) AndAlso d <> 0
        End If
        If TypeOf v Is Byte() Then Return False
        Return Convert.ToDouble(v, CultureInfo.InvariantCulture) <> 0
    End Function

    ''' <summary>連結するときの文字列（データベースの日付の形は Access の表示 yyyy/MM/dd[ H:mm:ss] にする）</summary>
    Public Shared Function ToAccessText(ByVal v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
        Dim s As String = Convert.ToString(v, CultureInfo.InvariantCulture)
        If s.Length >= 10 AndAlso s.Length <= 19 AndAlso s(4) = "-"c AndAlso s(7) = "-"c Then
            Dim d As Date
            If Date.TryParseExact(s, {"yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy/MM/dd", CultureInfo.InvariantCulture)
                Return d.ToString("yyyy/MM/dd H:mm:ss", CultureInfo.InvariantCulture)
            End If
        End If
        Return s
    End Function

    ''' <summary>Access の日付書式で書く</summary>
    Public Shared Function FormatAccessDate(ByVal d As Date, ByVal fmt As String) As String
        Dim sb As New StringBuilder
        Dim afterHour As Boolean = False
        Dim i As Integer = 0
        While i < fmt.Length
            Dim c As Char = Char.ToLowerInvariant(fmt(i))
            Dim n As Integer = 1
            While i + n < fmt.Length AndAlso Char.ToLowerInvariant(fmt(i + n)) = c
                n += 1
            End While
            Select Case c
                Case "y"c
                    sb.Append(If(n >= 3, d.Year.ToString("0000"), (d.Year Mod 100).ToString("00")))
                    afterHour = False
                Case "m"c
                    If afterHour Then
                        sb.Append(If(n >= 2, d.Minute.ToString("00"), d.Minute.ToString()))
                    Else
                        sb.Append(If(n >= 2, d.Month.ToString("00"), d.Month.ToString()))
                    End If
                    afterHour = False
                ' ddd and dddd give the padded day number here, where Access gives the weekday
                ' name; mmm and mmmm likewise give the month number, not its name.
                Case "d"c
                    sb.Append(If(n >= 2, d.Day.ToString("00"), d.Day.ToString()))
                    afterHour = False
                Case "h"c
                    sb.Append(If(n >= 2, d.Hour.ToString("00"), d.Hour.ToString()))
                    afterHour = True
                Case "n"c
                    sb.Append(If(n >= 2, d.Minute.ToString("00"), d.Minute.ToString()))
                Case "s"c
                    sb.Append(If(n >= 2, d.Second.ToString("00"), d.Second.ToString()))
                Case "\"c
                    If i + 1 < fmt.Length Then sb.Append(fmt(i + 1))
                    n = 2
                Case """"c
                    Dim e As Integer = fmt.IndexOf(""""c, i + 1)
                    If e < 0 Then e = fmt.Length
                    sb.Append(fmt.Substring(i + 1, Math.Max(0, e - i - 1)))
                    n = e - i + 1
                Case Else
                    sb.Append(fmt, i, n)
            End Select
            i += n
        End While
        Return sb.ToString()
    End Function
End Class
