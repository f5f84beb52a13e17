' Stand-in for the ADODB COM library (Microsoft ActiveX Data Objects), which does not exist here:
' Connection (transactions), Recordset (an updatable cursor over one table: AddNew, field edits,
' Update, Delete keyed on the table's key), Command with positional parameters, Field(s) and the
' enums the program uses, running on the Jet engine stand-in (stubs/Jet).
Imports System.Collections
Imports System.Data.Common
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Jet

#Region "列挙"

Public Enum CursorTypeEnum
    adOpenUnspecified = -1
    adOpenForwardOnly = 0
    adOpenKeyset = 1
    adOpenDynamic = 2
    adOpenStatic = 3
End Enum

Public Enum LockTypeEnum
    adLockUnspecified = -1
    adLockReadOnly = 1
    adLockPessimistic = 2
    adLockOptimistic = 3
    adLockBatchOptimistic = 4
End Enum

Public Enum DataTypeEnum
    adEmpty = 0
    adSmallInt = 2
    adInteger = 3
    adDouble = 5
    adCurrency = 6
    adDate = 7
    adBoolean = 11
    adVarWChar = 202
End Enum

Public Enum ParameterDirectionEnum
    adParamUnknown = 0
    adParamInput = 1
End Enum

Public Enum AffectEnum
    adAffectCurrent = 1
End Enum

Public Enum EditModeEnum
    adEditNone = 0
    adEditInProgress = 1
    adEditAdd = 2
    adEditDelete = 4
End Enum

Public Enum ObjectStateEnum
    adStateClosed = 0
    adStateOpen = 1
End Enum

#End Region

''' <summary>
''' 接続
''' </summary>
Public Class Connection

    Private mInner As DbConnection
    Private mTransaction As DbTransaction

    Public Property ConnectionString As String = ""

    Friend ReadOnly Property Inner As DbConnection
        Get
            If mInner Is Nothing Then Throw New InvalidOperationException("接続が閉じています。")
            Return mInner
        End Get
    End Property

    Friend ReadOnly Property InnerTransaction As DbTransaction
        Get
            Return mTransaction
        End Get
    End Property

    Public ReadOnly Property State As Integer
        Get
            Return If(mInner Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
        End Get
    End Property

    ''' <summary>
    ''' UserID, Password and Options are ignored here, and the connection is opened from the
    ''' connection string alone; ADO passes the user and password on to the provider.
    ''' </summary>
    Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "", Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
        If mInner IsNot Nothing Then Throw New InvalidOperationException("接続は既に開いています。")
        If Not String.IsNullOrEmpty(ConnectionString) Then Me.ConnectionString = ConnectionString
        mInner = JetEngine.OpenConnection(Me.ConnectionString)
    End Sub

    ''' <summary>
    ''' Closing while a transaction is pending silently rolls it back here, unlike ADO, which raises
    ''' an error when a connection is closed during a transaction.
    ''' </summary>
    Public Sub Close()
        If mInner Is Nothing Then Return
        If mTransaction IsNot Nothing Then
            mTransaction.Rollback()
            mTransaction = Nothing
        End If
        JetEngine.ReleaseConnection(mInner)
        mInner = Nothing
    End Sub

    Public Function BeginTrans() As Integer
        If mTransaction IsNot Nothing Then Throw New InvalidOperationException("トランザクションは既に開始されています。")
        mTransaction = JetEngine.BeginTransaction(Inner)
        Return 1
    End Function

    Public Sub CommitTrans()
        If mTransaction Is Nothing Then Throw New InvalidOperationException("トランザクションが開始されていません。")
        mTransaction.Commit()
        mTransaction = Nothing
    End Sub

    Public Sub RollbackTrans()
        If mTransaction Is Nothing Then Throw New InvalidOperationException("トランザクションが開始されていません。")
        mTransaction.Rollback()
        mTransaction = Nothing
    End Sub

    ''' <summary>
    ''' SQL を実行する（SELECT なら開いた Recordset、それ以外は閉じた Recordset を返す）
    ''' </summary>
    Public Function Execute(ByVal CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, Optional ByVal Options As Integer = -1) As Recordset
        Dim rs As New Recordset
        If CommandText.TrimStart().StartsWith("SELECT", StringComparison.OrdinalIgnoreCase) Then
            rs.Open(CommandText, Me, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
            Return rs
        End If
        Using cmd As DbCommand = JetEngine.CreateCommand(Inner, mTransaction, CommandText, Nothing)
            RecordsAffected = cmd.ExecuteNonQuery()
        End Using
        Return rs
    End Function
End Class

''' <summary>
''' コマンド（? は Parameters と位置順に結び付く）
''' </summary>
Public Class Command

    Private ReadOnly mParameters As New Parameters

    Public Property ActiveConnection As Connection
    Public Property CommandText As String = ""

    Public ReadOnly Property Parameters As Parameters
        Get
            Return mParameters
        End Get
    End Property

    ''' <summary>
    ''' Size and Direction are kept on the parameter, but nothing here reads them; ADO uses them
    ''' when it binds the parameter.
    ''' </summary>
    Public Function CreateParameter(Optional ByVal Name As String = "", Optional ByVal Type As DataTypeEnum = DataTypeEnum.adEmpty, Optional ByVal Direction As ParameterDirectionEnum = ParameterDirectionEnum.adParamInput, Optional ByVal Size As Integer = 0, Optional ByVal Value As Object = Nothing) As Parameter
        Return New Parameter With {.Name = Name, .Type = Type, .Direction = Direction, .Size = Size, .Value = Value}
    End Function
End Class

''' <summary>
''' コマンドのパラメータ
''' </summary>
Public Class Parameter
    Public Property Name As String = ""
    Public Property Type As DataTypeEnum
    Public Property Direction As ParameterDirectionEnum = ParameterDirectionEnum.adParamInput
    Public Property Size As Integer
    Public Property Value As Object

    ''' <summary>型に合わせた値（文字列で渡された日付・数値を型にする）</summary>
    Friend Function TypedValue() As Object
        ' Only string values are converted, and only to dates or numbers. Anything else, such as a
        ' Date given with adVarWChar, is passed through unchanged, whereas ADO converts the value
        ' to the parameter's declared type.
        If Value Is Nothing OrElse TypeOf Value Is DBNull OrElse Not TypeOf Value Is String Then Return Value
        Dim s As String = CStr(Value)
        Select Case Type
            Case DataTypeEnum.adDate
                Dim d As Date
                If s.Trim() = "" Then Return DBNull.Value
                If Date.TryParseExact(s.Trim(), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse JetEngine.TryParseDate(s, d) Then Return d
            Case DataTypeEnum.adDouble, DataTypeEnum.adCurrency, DataTypeEnum.adInteger, DataTypeEnum.adSmallInt
                Return JetEngine.ConvertValue(JetKind.Currency, s)
        End Select
        Return Value
    End Function
End Class

''' <summary>
''' パラメータの集まり
''' </summary>
Public Class Parameters
    Implements IEnumerable

    Private ReadOnly mList As New List(Of Parameter)

    Public Sub Append(ByVal Object_ As Object)
        mList.Add(CType(Object_, Parameter))
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return mList.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal Index As Object) As Parameter
        Get
            ' A name that matches no parameter gives Nothing here, unlike ADO, which raises an
            ' error for an unknown name.
            If TypeOf Index Is String Then Return mList.Find(Function(p) String.Equals(p.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
            Return mList(Convert.ToInt32(Index))
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return mList.GetEnumerator()
    End Function
End Class

''' <summary>
''' 列の値
''' </summary>
Public Class Field
    Private ReadOnly mRs As Recordset
    Private ReadOnly mIndex As Integer

    Friend Sub New(ByVal rs As Recordset, ByVal index As Integer)
        mRs = rs
        mIndex = index
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return mRs.FieldName(mIndex)
        End Get
    End Property

    Public Property Value As Object
        Get
            Return mRs.GetFieldValue(mIndex)
        End Get
        Set(ByVal v As Object)
            mRs.SetFieldValue(mIndex, v)
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return Convert.ToString(Value)
    End Function
End Class

''' <summary>
''' 列の集まり（名前は全角・半角を問わない）
''' </summary>
Public Class Fields
    Implements IEnumerable

    Private ReadOnly mRs As Recordset

    Friend Sub New(ByVal rs As Recordset)
        mRs = rs
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return mRs.FieldCount
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            If TypeOf Index Is String Then Return New Field(mRs, mRs.FieldIndex(CStr(Index)))
            Dim i As Integer = Convert.ToInt32(Index)
            ' An index out of range throws IndexOutOfRangeException here, not the error ADO raises
            ' for an unknown item.
            If i < 0 OrElse i >= Count Then Throw New IndexOutOfRangeException("項目が見つかりません: " & i.ToString())
            Return New Field(mRs, i)
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Dim l As New List(Of Field)
        For i As Integer = 0 To Count - 1
            l.Add(New Field(mRs, i))
        Next
        Return l.GetEnumerator()
    End Function
End Class

''' <summary>
''' レコードセット（開いたときに行をすべて読み込み、編集は一つの表の主キーで書き戻す）
''' </summary>
Public Class Recordset

    Private Class RsRow
        Public Original As Object()
        Public Values As Object()
        Public Dirty As Boolean()
        Public IsNew As Boolean
        Public Deleted As Boolean
    End Class

    Private mCn As Connection
    Private mOwnConnection As Boolean
    Private mNames As New List(Of String)
    Private mKinds As New List(Of JetKind)
    Private ReadOnly mRows As New List(Of RsRow)
    Private mPos As Integer
    Private mTable As JetTableInfo
    Private mOpen As Boolean
    Private ReadOnly mFields As Fields

    Public Sub New()
        mFields = New Fields(Me)
    End Sub

    ''' <summary>
    ''' EditMode can be set from outside here; in ADO it is read-only.
    ''' </summary>
    Public Property EditMode As EditModeEnum = EditModeEnum.adEditNone

    Public ReadOnly Property State As Integer
        Get
            Return If(mOpen, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
        End Get
    End Property

    Public ReadOnly Property Fields As Fields
        Get
            CheckOpen()
            Return mFields
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            CheckOpen()
            Return mPos >= mRows.Count
        End Get
    End Property

    Public ReadOnly Property BOF As Boolean
        Get
            CheckOpen()
            Return mPos < 0 OrElse mRows.Count = 0
        End Get
    End Property

    ''' <summary>
    ''' This counts the rows not deleted, whatever the cursor type; ADO returns -1 for a
    ''' forward-only cursor.
    ''' </summary>
    Public ReadOnly Property RecordCount As Integer
        Get
            CheckOpen()
            Return mRows.FindAll(Function(r) Not r.Deleted).Count
        End Get
    End Property

    ''' <summary>
    ''' 開く
    ''' </summary>
    ''' <param name="Source">SQL か Command</param>
    ''' <param name="ActiveConnection">Connection か接続文字列（Source が Command なら省略可）</param>
    Public Sub Open(Optional ByVal Source As Object = Nothing, Optional ByVal ActiveConnection As Object = Nothing, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified, Optional ByVal Options As Integer = -1)
        If mOpen Then Throw New InvalidOperationException("オブジェクトが開いている場合は、操作は許可されません。")
        Dim sql As String
        Dim values As New List(Of Object)
        Dim cn As Connection = TryCast(ActiveConnection, Connection)
        If TypeOf Source Is Command Then
            Dim cmd As Command = CType(Source, Command)
            sql = cmd.CommandText
            For Each p As Parameter In cmd.Parameters
                values.Add(p.TypedValue())
            Next
            If cn Is Nothing Then cn = cmd.ActiveConnection
        Else
            sql = CStr(Source)
        End If
        mOwnConnection = False
        If cn Is Nothing AndAlso TypeOf ActiveConnection Is String Then
            cn = New Connection
            cn.Open(CStr(ActiveConnection))
            mOwnConnection = True
        End If
        If cn Is Nothing Then Throw New InvalidOperationException("接続が指定されていません。")
        Dim reader As JetDataReader
        Using dbCmd As DbCommand = JetEngine.CreateCommand(cn.Inner, cn.InnerTransaction, sql, values)
            reader = JetEngine.ExecuteReader(dbCmd)
        End Using
        mCn = cn
        mNames = New List(Of String)
        mKinds = New List(Of JetKind)
        For i As Integer = 0 To reader.FieldCount - 1
            mNames.Add(reader.GetName(i))
            mKinds.Add(reader.GetKind(i))
        Next
        mRows.Clear()
        For Each v As Object() In reader.Rows
            mRows.Add(New RsRow With {.Original = CType(v.Clone(), Object()), .Values = v, .Dirty = New Boolean(v.Length - 1) {}})
        Next
        mTable = Nothing
        Dim m As Match = Regex.Match(sql, "\bFROM\s*\(?\s*(\[[^\]]+\]|[^\s,();\[\]]+)", RegexOptions.IgnoreCase)
        If m.Success AndAlso Not Regex.IsMatch(sql, "\bJOIN\b", RegexOptions.IgnoreCase) Then
            mTable = JetEngine.GetTableInfo(cn.Inner, m.Groups(1).Value.Trim("["c, "]"c))
        End If
        mPos = 0
        EditMode = EditModeEnum.adEditNone
        mOpen = True
    End Sub

    ''' <summary>
    ''' A pending AddNew or field edit is dropped here without being written, unlike ADO, which
    ''' raises an error if Close is called while an edit is in progress.
    ''' </summary>
    Public Sub Close()
        CheckOpen()
        mOpen = False
        mRows.Clear()
        EditMode = EditModeEnum.adEditNone
        If mOwnConnection Then mCn.Close()
        mCn = Nothing
    End Sub

    Public Sub MoveNext()
        CheckOpen()
        If EOF Then Throw New InvalidOperationException("BOF と EOF のいずれかが True になっているか、または現在のレコードが削除されています。")
        SaveIfEdited()
        Do
            mPos += 1
        Loop While mPos < mRows.Count AndAlso mRows(mPos).Deleted
    End Sub

    Public Sub MoveFirst()
        CheckOpen()
        SaveIfEdited()
        mPos = 0
        While mPos < mRows.Count AndAlso mRows(mPos).Deleted
            mPos += 1
        End While
    End Sub

    Public Sub AddNew()
        CheckOpen()
        CheckUpdatable()
        SaveIfEdited()
        Dim n As Integer = mNames.Count
        Dim v(n - 1) As Object
        For i As Integer = 0 To n - 1
            v(i) = DBNull.Value
        Next
        mRows.Add(New RsRow With {.Original = CType(v.Clone(), Object()), .Values = v, .Dirty = New Boolean(n - 1) {}, .IsNew = True})
        mPos = mRows.Count - 1
        EditMode = EditModeEnum.adEditAdd
    End Sub

    ''' <summary>
    ''' 追加・変更した行を表に書き込む
    ''' </summary>
    Public Sub Update()
        Dim row As RsRow = CurrentRow()
        CheckUpdatable()
        Dim cols As New List(Of Integer)
        For i As Integer = 0 To mNames.Count - 1
            If row.Dirty(i) AndAlso mTable.FindColumn(mNames(i)) IsNot Nothing Then cols.Add(i)
        Next
        Dim sql As New StringBuilder
        Dim values As New List(Of Object)
        If row.IsNew Then
            sql.Append("INSERT INTO [").Append(mTable.Name).Append("] (")
            For k As Integer = 0 To cols.Count - 1
                sql.Append(If(k > 0, ", ", "")).Append("[").Append(mTable.FindColumn(mNames(cols(k))).Name).Append("]")
                values.Add(row.Values(cols(k)))
            Next
            sql.Append(") VALUES (").Append(String.Join(", ", Enumerable.Repeat("?", cols.Count))).Append(")")
            If cols.Count = 0 Then sql.Length = 0 : sql.Append("INSERT INTO [").Append(mTable.Name).Append("] DEFAULT VALUES")
        ElseIf cols.Count > 0 Then
            sql.Append("UPDATE [").Append(mTable.Name).Append("] SET ")
            For k As Integer = 0 To cols.Count - 1
                sql.Append(If(k > 0, ", ", "")).Append("[").Append(mTable.FindColumn(mNames(cols(k))).Name).Append("] = ?")
                values.Add(row.Values(cols(k)))
            Next
            AppendKeyCondition(sql, values, row)
        End If
        If sql.Length > 0 Then
            Using cmd As DbCommand = JetEngine.CreateCommand(mCn.Inner, mCn.InnerTransaction, sql.ToString(), values)
                ' テキストの列には日付の形の文字列も書いたとおりに置く（Jet と同じ）
                For k As Integer = 0 To cols.Count - 1
                    If mTable.FindColumn(mNames(cols(k))).Kind = JetKind.Text AndAlso TypeOf row.Values(cols(k)) Is String Then cmd.Parameters(k).Value = row.Values(cols(k))
                Next
                If cmd.ExecuteNonQuery() = 0 Then Throw New InvalidOperationException("更新する行が見つかりません。別のユーザーが変更した可能性があります。")
            End Using
        End If
        row.IsNew = False
        row.Original = CType(row.Values.Clone(), Object())
        row.Dirty = New Boolean(mNames.Count - 1) {}
        EditMode = EditModeEnum.adEditNone
    End Sub

    ''' <summary>
    ''' 追加・変更の途中の行を書き込まずに元へ戻す
    ''' </summary>
    Public Sub CancelUpdate()
        Dim row As RsRow = CurrentRow()
        If row.IsNew Then
            mRows.RemoveAt(mPos)
        Else
            row.Values = CType(row.Original.Clone(), Object())
            row.Dirty = New Boolean(mNames.Count - 1) {}
        End If
        EditMode = EditModeEnum.adEditNone
    End Sub

    ''' <summary>
    ''' 今の行を表から削除する
    ''' </summary>
    Public Sub Delete(Optional ByVal AffectRecords As AffectEnum = AffectEnum.adAffectCurrent)
        Dim row As RsRow = CurrentRow()
        CheckUpdatable()
        If Not row.IsNew Then
            Dim sql As New StringBuilder("DELETE FROM [" & mTable.Name & "]")
            Dim values As New List(Of Object)
            AppendKeyCondition(sql, values, row)
            Using cmd As DbCommand = JetEngine.CreateCommand(mCn.Inner, mCn.InnerTransaction, sql.ToString(), values)
                cmd.ExecuteNonQuery()
            End Using
        End If
        row.Deleted = True
        EditMode = EditModeEnum.adEditNone
    End Sub

    ''' <summary>WHERE 主キー = 読んだときの値（主キーの無い表はすべての列）</summary>
    Private Sub AppendKeyCondition(ByVal sql As StringBuilder, ByVal values As List(Of Object), ByVal row As RsRow)
        Dim keys As New List(Of Integer)
        For i As Integer = 0 To mNames.Count - 1
            Dim c As JetColumn = mTable.FindColumn(mNames(i))
            If c IsNot Nothing AndAlso c.KeyOrder > 0 Then keys.Add(i)
        Next
        If keys.Count = 0 Then
            For i As Integer = 0 To mNames.Count - 1
                If mTable.FindColumn(mNames(i)) IsNot Nothing Then keys.Add(i)
            Next
        End If
        sql.Append(" WHERE ")
        For k As Integer = 0 To keys.Count - 1
            If k > 0 Then sql.Append(" AND ")
            sql.Append("[").Append(mTable.FindColumn(mNames(keys(k))).Name).Append("]")
            Dim v As Object = row.Original(keys(k))
            If v Is Nothing OrElse TypeOf v Is DBNull Then
                sql.Append(" IS NULL")
            Else
                sql.Append(" = ?")
                values.Add(v)
            End If
        Next
    End Sub

    Private Sub SaveIfEdited()
        If mPos < 0 OrElse mPos >= mRows.Count Then Return
        Dim row As RsRow = mRows(mPos)
        If row.Deleted Then Return
        If row.IsNew OrElse Array.IndexOf(row.Dirty, True) >= 0 Then Update()
    End Sub

    Private Sub CheckOpen()
        If Not mOpen Then Throw New InvalidOperationException("オブジェクトが閉じている場合は、操作は許可されません。")
    End Sub

    Private Sub CheckUpdatable()
        If mTable Is Nothing Then Throw New InvalidOperationException("このレコードセットは更新できません（一つの表の SELECT ではありません）。")
    End Sub

    Private Function CurrentRow() As RsRow
        CheckOpen()
        If mPos < 0 OrElse mPos >= mRows.Count OrElse mRows(mPos).Deleted Then
            Throw New InvalidOperationException("BOF と EOF のいずれかが True になっているか、または現在のレコードが削除されています。")
        End If
        Return mRows(mPos)
    End Function

#Region "Field から呼ぶもの"

    Friend ReadOnly Property FieldCount As Integer
        Get
            Return mNames.Count
        End Get
    End Property

    Friend Function FieldName(ByVal index As Integer) As String
        Return mNames(index)
    End Function

    Friend Function FieldIndex(ByVal name As String) As Integer
        Dim key As String = JetEngine.NormalizeName(name)
        For i As Integer = 0 To mNames.Count - 1
            If JetEngine.NormalizeName(mNames(i)) = key Then Return i
        Next
        Throw New IndexOutOfRangeException("要求された名前または序数に対応する項目がコレクションで見つかりません: " & name)
    End Function

    Friend Function GetFieldValue(ByVal index As Integer) As Object
        Return CurrentRow().Values(index)
    End Function

    Friend Sub SetFieldValue(ByVal index As Integer, ByVal value As Object)
        Dim row As RsRow = CurrentRow()
        Dim kind As JetKind = mKinds(index)
        If mTable IsNot Nothing Then
            Dim c As JetColumn = mTable.FindColumn(mNames(index))
            If c IsNot Nothing Then kind = c.Kind
        End If
        row.Values(index) = JetEngine.ConvertValue(kind, value)
        row.Dirty(index) = True
        If Not row.IsNew Then EditMode = EditModeEnum.adEditInProgress
    End Sub

#End Region

End Class
