' Part of the Jet engine stand-in: the rows of a query, read at once from SQLite and given the .NET
' types Jet gives (Date, Decimal for Currency, Boolean for Yes/No, Short, Integer, Byte, String) by
' the declared column types of the schema.
Imports System.Collections
Imports System.Data
Imports System.Data.Common

''' <summary>
''' 読み込んだ行（Jet の型にした値）
''' </summary>
Public Class JetDataReader
    Inherits DbDataReader

    Private ReadOnly mNames As New List(Of String)
    Private ReadOnly mKinds As New List(Of JetKind)
    Private ReadOnly mTypes As New List(Of Type)
    Private ReadOnly mRows As New List(Of Object())
    Private ReadOnly mRecordsAffected As Integer
    Private mPos As Integer = -1
    Private mClosed As Boolean

    ''' <summary>
    ''' SQLite の読み取りからすべての行を読み込む
    ''' </summary>
    Public Sub New(ByVal r As DbDataReader)
        Dim n As Integer = r.FieldCount
        For i As Integer = 0 To n - 1
            mNames.Add(r.GetName(i))
            mKinds.Add(JetEngine.KindOf(r.GetDataTypeName(i)))
        Next
        While r.Read()
            Dim row(n - 1) As Object
            For i As Integer = 0 To n - 1
                row(i) = JetEngine.ConvertValue(mKinds(i), ReadRaw(r, i))
                If mKinds(i) = JetKind.Unknown Then row(i) = ExpressionValue(row(i))
            Next
            mRows.Add(row)
        End While
        For i As Integer = 0 To n - 1
            If mKinds(i) <> JetKind.Unknown Then
                mTypes.Add(JetEngine.TypeOfKind(mKinds(i)))
            Else
                mTypes.Add(InferType(i))
            End If
        Next
        mRecordsAffected = r.RecordsAffected
    End Sub

    ''' <summary>値を読む（SQLite 側で型に変換できない値は文字列のまま）</summary>
    Private Shared Function ReadRaw(ByVal r As DbDataReader, ByVal i As Integer) As Object
        If r.IsDBNull(i) Then Return DBNull.Value
        Try
            Return r.GetValue(i)
        Catch ex As FormatException
        Catch ex As InvalidCastException
        Catch ex As OverflowException
        End Try
        Return r.GetString(i)
    End Function

    ''' <summary>
    ''' 式の列の値を Jet の型にする（整数は Long＝Int32、MAX(日付列) などの日付の形の文字列は日付）
    ''' </summary>
    Private Shared Function ExpressionValue(ByVal v As Object) As Object
        If TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then Return CInt(v)
        If TypeOf v Is String Then
            Dim s As String = CStr(v)
            If (s.Length = 10 OrElse s.Length = 19) AndAlso mStoredDate.IsMatch(s) Then
                Dim d As Date
                If JetEngine.TryParseDate(s, d) Then Return d
            End If
        End If
        Return v
    End Function

    Private Shared ReadOnly mStoredDate As New System.Text.RegularExpressions.Regex("^\d{4}-\d{2}-\d{2}( \d{2}:\d{2}:\d{2})?$")

    ''' <summary>式の列の型（値から）</summary>
    Private Function InferType(ByVal i As Integer) As Type
        Dim found As Type = Nothing
        For Each row As Object() In mRows
            If TypeOf row(i) Is DBNull Then Continue For
            Dim t As Type = row(i).GetType()
            If found Is Nothing Then
                found = t
            ElseIf found IsNot t Then
                If (found Is GetType(Integer) OrElse found Is GetType(Long) OrElse found Is GetType(Double)) AndAlso (t Is GetType(Integer) OrElse t Is GetType(Long) OrElse t Is GetType(Double)) Then
                    found = GetType(Double)
                Else
                    Return GetType(Object)
                End If
            End If
        Next
        Return If(found, GetType(Object))
    End Function

    Public Overrides ReadOnly Property FieldCount As Integer
        Get
            Return mNames.Count
        End Get
    End Property

    Public Overrides ReadOnly Property HasRows As Boolean
        Get
            Return mRows.Count > 0
        End Get
    End Property

    Public Overrides ReadOnly Property IsClosed As Boolean
        Get
            Return mClosed
        End Get
    End Property

    Public Overrides ReadOnly Property RecordsAffected As Integer
        Get
            Return mRecordsAffected
        End Get
    End Property

    Public Overrides ReadOnly Property Depth As Integer
        Get
            Return 0
        End Get
    End Property

    ''' <summary>読み込んだ行の数</summary>
    Public ReadOnly Property RowCount As Integer
        Get
            Return mRows.Count
        End Get
    End Property

    ''' <summary>読み込んだ行（値の配列）</summary>
    Public ReadOnly Property Rows As List(Of Object())
        Get
            Return mRows
        End Get
    End Property

    ''' <summary>
    ''' Read keeps advancing even after Close, whereas OleDbDataReader throws
    ''' InvalidOperationException on Read once it is closed.
    ''' </summary>
    Public Overrides Function Read() As Boolean
        If mPos < mRows.Count Then mPos += 1
        Return mPos < mRows.Count
    End Function

    Public Overrides Function NextResult() As Boolean
        Return False
    End Function

    Public Overrides Sub Close()
        ' This only sets the flag. The rows stay readable through Read and GetValue afterwards,
        ' unlike OleDbDataReader, which refuses access after Close.
        mClosed = True
    End Sub

    Public Overrides Function GetName(ByVal ordinal As Integer) As String
        Return mNames(ordinal)
    End Function

    Public Overrides Function GetOrdinal(ByVal name As String) As Integer
        Dim key As String = JetEngine.NormalizeName(name)
        For i As Integer = 0 To mNames.Count - 1
            If JetEngine.NormalizeName(mNames(i)) = key Then Return i
        Next
        Throw New IndexOutOfRangeException(name)
    End Function

    Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
        Return mTypes(ordinal)
    End Function

    Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
        ' This gives the .NET type name, such as Int32 or Decimal, taken from mTypes.
        ' OleDbDataReader gives the provider type name instead, such as DBTYPE_I4.
        Return mTypes(ordinal).Name
    End Function

    ''' <summary>列の型（Jet の型）</summary>
    Public Function GetKind(ByVal ordinal As Integer) As JetKind
        Return mKinds(ordinal)
    End Function

    Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
        ' Before the first Read, or after Read has returned False, mPos falls outside mRows. The
        ' list then throws ArgumentOutOfRangeException, where OleDbDataReader throws
        ' InvalidOperationException for no current row.
        Return mRows(mPos)(ordinal)
    End Function

    Public Overrides Function GetValues(ByVal values() As Object) As Integer
        Dim n As Integer = Math.Min(values.Length, mNames.Count)
        Array.Copy(mRows(mPos), values, n)
        Return n
    End Function

    Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
        Return TypeOf GetValue(ordinal) Is DBNull
    End Function

    Default Public Overloads Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
        Get
            Return GetValue(ordinal)
        End Get
    End Property

    Default Public Overloads Overrides ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return GetValue(GetOrdinal(name))
        End Get
    End Property

    Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
        ' This getter and the typed getters below convert through Convert. GetInt32 on a Double or
        ' numeric String value therefore succeeds here, while OleDbDataReader throws
        ' InvalidCastException when the stored type differs from the one asked for.
        Return Convert.ToBoolean(GetValue(ordinal))
    End Function

    Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
        Return Convert.ToByte(GetValue(ordinal))
    End Function

    Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
        ' Binary reads always fail in this stub, while OleDbDataReader copies the column's bytes
        ' into the buffer.
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
        Return Convert.ToChar(GetValue(ordinal))
    End Function

    Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
        ' Character reads always fail here too, while OleDbDataReader copies the column's
        ' characters into the buffer.
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
        Return Convert.ToDateTime(GetValue(ordinal))
    End Function

    Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
        Return Convert.ToDecimal(GetValue(ordinal))
    End Function

    Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
        Return Convert.ToDouble(GetValue(ordinal))
    End Function

    Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
        Return Convert.ToSingle(GetValue(ordinal))
    End Function

    Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
        Return New Guid(GetString(ordinal))
    End Function

    Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
        Return Convert.ToInt16(GetValue(ordinal))
    End Function

    Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
        Return Convert.ToInt32(GetValue(ordinal))
    End Function

    Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
        Return Convert.ToInt64(GetValue(ordinal))
    End Function

    Public Overrides Function GetString(ByVal ordinal As Integer) As String
        Return Convert.ToString(GetValue(ordinal))
    End Function

    Public Overrides Function GetEnumerator() As IEnumerator
        Return New DbEnumerator(Me)
    End Function

    Public Overrides Function GetSchemaTable() As DataTable
        Dim t As New DataTable("SchemaTable")
        t.Columns.Add("ColumnName", GetType(String))
        t.Columns.Add("ColumnOrdinal", GetType(Integer))
        t.Columns.Add("ColumnSize", GetType(Integer))
        t.Columns.Add("DataType", GetType(Type))
        t.Columns.Add("AllowDBNull", GetType(Boolean))
        t.Columns.Add("IsKey", GetType(Boolean))
        t.Columns.Add("IsUnique", GetType(Boolean))
        t.Columns.Add("IsAutoIncrement", GetType(Boolean))
        t.Columns.Add("IsReadOnly", GetType(Boolean))
        t.Columns.Add("IsLong", GetType(Boolean))
        For i As Integer = 0 To mNames.Count - 1
            ' Every column gets the same fixed values whatever the schema says: size -1, nullable,
            ' not a key, not unique, not auto-increment, not read-only and not long.
            ' OleDbDataReader fills these from the provider.
            t.Rows.Add(mNames(i), i, -1, mTypes(i), True, False, False, False, False, False)
        Next
        Return t
    End Function
End Class
