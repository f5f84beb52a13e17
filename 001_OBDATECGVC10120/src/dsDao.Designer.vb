Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsDao
    Inherits Global.System.Data.DataSet

    Private table店舗選択テーブル As 店舗選択テーブルDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 店舗選択テーブル() As 店舗選択テーブルDataTable
        Get
            Return Me.table店舗選択テーブル
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDao = CType(MyBase.Clone,dsDao)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.table店舗選択テーブル = CType(MyBase.Tables("店舗選択テーブル"),店舗選択テーブルDataTable)
        If (Not (Me.table店舗選択テーブル) Is Nothing) Then
            Me.table店舗選択テーブル.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDao.xsd"
        Me.EnforceConstraints = true
        Me.table店舗選択テーブル = New 店舗選択テーブルDataTable()
        MyBase.Tables.Add(Me.table店舗選択テーブル)
    End Sub

    Public Delegate Sub 店舗選択テーブルRowChangeEventHandler(ByVal sender As Object, ByVal e As 店舗選択テーブルRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class 店舗選択テーブルDataTable
        Inherits Global.System.Data.TypedTableBase(Of 店舗選択テーブルRow)

        Private column選択 As Global.System.Data.DataColumn

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column店舗コード As Global.System.Data.DataColumn

        Private column店舗名称 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "店舗選択テーブル"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 選択Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 店舗コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column店舗コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 店舗名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店舗名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 店舗選択テーブルRow
            Get
                Return CType(Me.Rows(index),店舗選択テーブルRow)
            End Get
        End Property

        Public Event 店舗選択テーブルRowChanging As 店舗選択テーブルRowChangeEventHandler

        Public Event 店舗選択テーブルRowChanged As 店舗選択テーブルRowChangeEventHandler

        Public Event 店舗選択テーブルRowDeleting As 店舗選択テーブルRowChangeEventHandler

        Public Event 店舗選択テーブルRowDeleted As 店舗選択テーブルRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Add店舗選択テーブルRow(ByVal row As 店舗選択テーブルRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Add店舗選択テーブルRow(ByVal 選択 As Boolean, ByVal 百貨店店舗ＧＬＮ As String, ByVal 店舗コード As String, ByVal 店舗名称 As String) As 店舗選択テーブルRow
            Dim row店舗選択テーブル As 店舗選択テーブルRow = CType(Me.NewRow,店舗選択テーブルRow)
            Dim columnValuesArray() As Object = New Object() {選択, 百貨店店舗ＧＬＮ, 店舗コード, 店舗名称}
            row店舗選択テーブル.ItemArray = columnValuesArray
            Me.Rows.Add(row店舗選択テーブル)
            Return row店舗選択テーブル
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBy百貨店店舗ＧＬＮ(ByVal 百貨店店舗ＧＬＮ As String) As 店舗選択テーブルRow
            Return CType(Me.Rows.Find(New Object() {百貨店店舗ＧＬＮ}),店舗選択テーブルRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 店舗選択テーブルDataTable = CType(MyBase.Clone,店舗選択テーブルDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 店舗選択テーブルDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.column選択 = MyBase.Columns("選択")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column店舗コード = MyBase.Columns("店舗コード")
            Me.column店舗名称 = MyBase.Columns("店舗名称")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column店舗コード = New Global.System.Data.DataColumn("店舗コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店舗コード)
            Me.column店舗名称 = New Global.System.Data.DataColumn("店舗名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店舗名称)
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.column百貨店店舗ＧＬＮ}
            Me.column百貨店店舗ＧＬＮ.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function New店舗選択テーブルRow() As 店舗選択テーブルRow
            Return CType(Me.NewRow,店舗選択テーブルRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 店舗選択テーブルRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(店舗選択テーブルRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 店舗選択テーブルRowChanged(Me, New 店舗選択テーブルRowChangeEvent(CType(e.Row,店舗選択テーブルRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 店舗選択テーブルRowChanging(Me, New 店舗選択テーブルRowChangeEvent(CType(e.Row,店舗選択テーブルRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 店舗選択テーブルRowDeleted(Me, New 店舗選択テーブルRowChangeEvent(CType(e.Row,店舗選択テーブルRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 店舗選択テーブルRowDeleting(Me, New 店舗選択テーブルRowChangeEvent(CType(e.Row,店舗選択テーブルRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Remove店舗選択テーブルRow(ByVal row As 店舗選択テーブルRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 店舗選択テーブルRow
        Inherits Global.System.Data.DataRow

        Private table店舗選択テーブル As 店舗選択テーブルDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table店舗選択テーブル = CType(Me.Table,店舗選択テーブルDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 選択() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table店舗選択テーブル.選択Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店舗選択テーブル' にある列 '選択' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table店舗選択テーブル.選択Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                If Me.Is百貨店店舗ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店舗選択テーブル.百貨店店舗ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table店舗選択テーブル.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店舗コード() As String
            Get
                If Me.Is店舗コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店舗選択テーブル.店舗コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table店舗選択テーブル.店舗コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店舗名称() As String
            Get
                If Me.Is店舗名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店舗選択テーブル.店舗名称Column),String)
                End If
            End Get
            Set
                Me(Me.table店舗選択テーブル.店舗名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.table店舗選択テーブル.選択Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選択Null()
            Me(Me.table店舗選択テーブル.選択Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table店舗選択テーブル.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.table店舗選択テーブル.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗コードNull() As Boolean
            Return Me.IsNull(Me.table店舗選択テーブル.店舗コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗コードNull()
            Me(Me.table店舗選択テーブル.店舗コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗名称Null() As Boolean
            Return Me.IsNull(Me.table店舗選択テーブル.店舗名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗名称Null()
            Me(Me.table店舗選択テーブル.店舗名称Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class 店舗選択テーブルRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 店舗選択テーブルRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 店舗選択テーブルRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 店舗選択テーブルRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
