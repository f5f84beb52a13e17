'------------------------------------------------------------------------------
' 型付き DataSet dsDao（UserControll のコンボ・セルが一覧に使うマスタ）
' Typed DataSet dsDao: the master lists the UserControll combos and cells show.
'------------------------------------------------------------------------------
Option Strict Off
Option Explicit On

''' <summary>UserControll のマスタ一覧用 DataSet</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsDao
    Inherits Global.System.Data.DataSet

    Private tableコードリスト As コードリストDataTable

    Private table品別番号マスタ As 品別番号マスタDataTable

    Private table百貨店商品コードマスタ As 百貨店商品コードマスタDataTable

    Private tableカラーマスタ As カラーマスタDataTable

    Private table百貨店情報マスタ As 百貨店情報マスタDataTable

    Private table納品場所マスタ As 納品場所マスタDataTable

    Private table店出場所マスタ As 店出場所マスタDataTable

    Private table百貨店企業マスタ As 百貨店企業マスタDataTable

    Private table販売場所マスタ As 販売場所マスタDataTable

    Private table取引条件マスタ As 取引条件マスタDataTable

    Private tableサイズマスタ As サイズマスタDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsDao"
        Me.InitClass
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property コードリスト() As コードリストDataTable
        Get
            Return Me.tableコードリスト
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 品別番号マスタ() As 品別番号マスタDataTable
        Get
            Return Me.table品別番号マスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 百貨店商品コードマスタ() As 百貨店商品コードマスタDataTable
        Get
            Return Me.table百貨店商品コードマスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property カラーマスタ() As カラーマスタDataTable
        Get
            Return Me.tableカラーマスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 百貨店情報マスタ() As 百貨店情報マスタDataTable
        Get
            Return Me.table百貨店情報マスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 納品場所マスタ() As 納品場所マスタDataTable
        Get
            Return Me.table納品場所マスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 店出場所マスタ() As 店出場所マスタDataTable
        Get
            Return Me.table店出場所マスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 百貨店企業マスタ() As 百貨店企業マスタDataTable
        Get
            Return Me.table百貨店企業マスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 販売場所マスタ() As 販売場所マスタDataTable
        Get
            Return Me.table販売場所マスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 取引条件マスタ() As 取引条件マスタDataTable
        Get
            Return Me.table取引条件マスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property サイズマスタ() As サイズマスタDataTable
        Get
            Return Me.tableサイズマスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDao = CType(MyBase.Clone, dsDao)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableコードリスト = CType(MyBase.Tables("コードリスト"), コードリストDataTable)
        If (Not (Me.tableコードリスト) Is Nothing) Then
            Me.tableコードリスト.InitVars
        End If
        Me.table品別番号マスタ = CType(MyBase.Tables("品別番号マスタ"), 品別番号マスタDataTable)
        If (Not (Me.table品別番号マスタ) Is Nothing) Then
            Me.table品別番号マスタ.InitVars
        End If
        Me.table百貨店商品コードマスタ = CType(MyBase.Tables("百貨店商品コードマスタ"), 百貨店商品コードマスタDataTable)
        If (Not (Me.table百貨店商品コードマスタ) Is Nothing) Then
            Me.table百貨店商品コードマスタ.InitVars
        End If
        Me.tableカラーマスタ = CType(MyBase.Tables("カラーマスタ"), カラーマスタDataTable)
        If (Not (Me.tableカラーマスタ) Is Nothing) Then
            Me.tableカラーマスタ.InitVars
        End If
        Me.table百貨店情報マスタ = CType(MyBase.Tables("百貨店情報マスタ"), 百貨店情報マスタDataTable)
        If (Not (Me.table百貨店情報マスタ) Is Nothing) Then
            Me.table百貨店情報マスタ.InitVars
        End If
        Me.table納品場所マスタ = CType(MyBase.Tables("納品場所マスタ"), 納品場所マスタDataTable)
        If (Not (Me.table納品場所マスタ) Is Nothing) Then
            Me.table納品場所マスタ.InitVars
        End If
        Me.table店出場所マスタ = CType(MyBase.Tables("店出場所マスタ"), 店出場所マスタDataTable)
        If (Not (Me.table店出場所マスタ) Is Nothing) Then
            Me.table店出場所マスタ.InitVars
        End If
        Me.table百貨店企業マスタ = CType(MyBase.Tables("百貨店企業マスタ"), 百貨店企業マスタDataTable)
        If (Not (Me.table百貨店企業マスタ) Is Nothing) Then
            Me.table百貨店企業マスタ.InitVars
        End If
        Me.table販売場所マスタ = CType(MyBase.Tables("販売場所マスタ"), 販売場所マスタDataTable)
        If (Not (Me.table販売場所マスタ) Is Nothing) Then
            Me.table販売場所マスタ.InitVars
        End If
        Me.table取引条件マスタ = CType(MyBase.Tables("取引条件マスタ"), 取引条件マスタDataTable)
        If (Not (Me.table取引条件マスタ) Is Nothing) Then
            Me.table取引条件マスタ.InitVars
        End If
        Me.tableサイズマスタ = CType(MyBase.Tables("サイズマスタ"), サイズマスタDataTable)
        If (Not (Me.tableサイズマスタ) Is Nothing) Then
            Me.tableサイズマスタ.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.EnforceConstraints = false
        Me.tableコードリスト = New コードリストDataTable()
        MyBase.Tables.Add(Me.tableコードリスト)
        Me.table品別番号マスタ = New 品別番号マスタDataTable()
        MyBase.Tables.Add(Me.table品別番号マスタ)
        Me.table百貨店商品コードマスタ = New 百貨店商品コードマスタDataTable()
        MyBase.Tables.Add(Me.table百貨店商品コードマスタ)
        Me.tableカラーマスタ = New カラーマスタDataTable()
        MyBase.Tables.Add(Me.tableカラーマスタ)
        Me.table百貨店情報マスタ = New 百貨店情報マスタDataTable()
        MyBase.Tables.Add(Me.table百貨店情報マスタ)
        Me.table納品場所マスタ = New 納品場所マスタDataTable()
        MyBase.Tables.Add(Me.table納品場所マスタ)
        Me.table店出場所マスタ = New 店出場所マスタDataTable()
        MyBase.Tables.Add(Me.table店出場所マスタ)
        Me.table百貨店企業マスタ = New 百貨店企業マスタDataTable()
        MyBase.Tables.Add(Me.table百貨店企業マスタ)
        Me.table販売場所マスタ = New 販売場所マスタDataTable()
        MyBase.Tables.Add(Me.table販売場所マスタ)
        Me.table取引条件マスタ = New 取引条件マスタDataTable()
        MyBase.Tables.Add(Me.table取引条件マスタ)
        Me.tableサイズマスタ = New サイズマスタDataTable()
        MyBase.Tables.Add(Me.tableサイズマスタ)
    End Sub

    ''' <summary>コードリスト の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class コードリストDataTable
        Inherits Global.System.Data.TypedTableBase(Of コードリストRow)

        Private column区分 As Global.System.Data.DataColumn

        Private column番号 As Global.System.Data.DataColumn

        Private columnコード As Global.System.Data.DataColumn

        Private column内容 As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "コードリスト"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 内容Column() As Global.System.Data.DataColumn
            Get
                Return Me.column内容
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As コードリストRow
            Get
                Return CType(Me.Rows(index),コードリストRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddコードリストRow(ByVal row As コードリストRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As コードリストDataTable = CType(MyBase.Clone,コードリストDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New コードリストDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column区分 = MyBase.Columns("区分")
            Me.column番号 = MyBase.Columns("番号")
            Me.columnコード = MyBase.Columns("コード")
            Me.column内容 = MyBase.Columns("内容")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column区分 = New Global.System.Data.DataColumn("区分", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column区分)
            Me.column番号 = New Global.System.Data.DataColumn("番号", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column番号)
            Me.columnコード = New Global.System.Data.DataColumn("コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnコード)
            Me.column内容 = New Global.System.Data.DataColumn("内容", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column内容)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewコードリストRow() As コードリストRow
            Return CType(Me.NewRow,コードリストRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New コードリストRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(コードリストRow)
        End Function

    End Class

    ''' <summary>コードリスト の行</summary>
    Partial Public Class コードリストRow
        Inherits Global.System.Data.DataRow

        Private tableコードリスト As コードリストDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableコードリスト = CType(Me.Table,コードリストDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 区分() As Short
            Get
                If Me.Is区分Null Then
                    Return 0
                End If
                Return CType(Me(Me.tableコードリスト.区分Column),Short)
            End Get
            Set
                Me(Me.tableコードリスト.区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 番号() As Short
            Get
                If Me.Is番号Null Then
                    Return 0
                End If
                Return CType(Me(Me.tableコードリスト.番号Column),Short)
            End Get
            Set
                Me(Me.tableコードリスト.番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property コード() As String
            Get
                If Me.IsコードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableコードリスト.コードColumn),String)
            End Get
            Set
                Me(Me.tableコードリスト.コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 内容() As String
            Get
                If Me.Is内容Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableコードリスト.内容Column),String)
            End Get
            Set
                Me(Me.tableコードリスト.内容Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableコードリスト.リスト表示用Column),String)
            End Get
            Set
                Me(Me.tableコードリスト.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is区分Null() As Boolean
            Return Me.IsNull(Me.tableコードリスト.区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set区分Null()
            Me(Me.tableコードリスト.区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is番号Null() As Boolean
            Return Me.IsNull(Me.tableコードリスト.番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set番号Null()
            Me(Me.tableコードリスト.番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsコードNull() As Boolean
            Return Me.IsNull(Me.tableコードリスト.コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetコードNull()
            Me(Me.tableコードリスト.コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is内容Null() As Boolean
            Return Me.IsNull(Me.tableコードリスト.内容Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set内容Null()
            Me(Me.tableコードリスト.内容Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.tableコードリスト.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.tableコードリスト.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>品別番号マスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 品別番号マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 品別番号マスタRow)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column品別番号 As Global.System.Data.DataColumn

        Private column売場名称 As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "品別番号マスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 売場名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売場名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 品別番号マスタRow
            Get
                Return CType(Me.Rows(index),品別番号マスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add品別番号マスタRow(ByVal row As 品別番号マスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 品別番号マスタDataTable = CType(MyBase.Clone,品別番号マスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 品別番号マスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column売場名称 = MyBase.Columns("売場名称")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column売場名称 = New Global.System.Data.DataColumn("売場名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売場名称)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New品別番号マスタRow() As 品別番号マスタRow
            Return CType(Me.NewRow,品別番号マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 品別番号マスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(品別番号マスタRow)
        End Function

    End Class

    ''' <summary>品別番号マスタ の行</summary>
    Partial Public Class 品別番号マスタRow
        Inherits Global.System.Data.DataRow

        Private table品別番号マスタ As 品別番号マスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table品別番号マスタ = CType(Me.Table,品別番号マスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table品別番号マスタ.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table品別番号マスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                If Me.Is百貨店店舗ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table品別番号マスタ.百貨店店舗ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table品別番号マスタ.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品別番号() As String
            Get
                If Me.Is品別番号Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table品別番号マスタ.品別番号Column),String)
            End Get
            Set
                Me(Me.table品別番号マスタ.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 売場名称() As String
            Get
                If Me.Is売場名称Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table品別番号マスタ.売場名称Column),String)
            End Get
            Set
                Me(Me.table品別番号マスタ.売場名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table品別番号マスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.table品別番号マスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table品別番号マスタ.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.table品別番号マスタ.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号Null()
            Me(Me.table品別番号マスタ.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is売場名称Null() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.売場名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set売場名称Null()
            Me(Me.table品別番号マスタ.売場名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.table品別番号マスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>百貨店商品コードマスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 百貨店商品コードマスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 百貨店商品コードマスタRow)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column品別番号 As Global.System.Data.DataColumn

        Private column百貨店商品コード As Global.System.Data.DataColumn

        Private column百貨店商品コード名称 As Global.System.Data.DataColumn

        Private column税区分 As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "百貨店商品コードマスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店商品コード名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 百貨店商品コードマスタRow
            Get
                Return CType(Me.Rows(index),百貨店商品コードマスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add百貨店商品コードマスタRow(ByVal row As 百貨店商品コードマスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 百貨店商品コードマスタDataTable = CType(MyBase.Clone,百貨店商品コードマスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 百貨店商品コードマスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品コード名称 = MyBase.Columns("百貨店商品コード名称")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店商品コード名称 = New Global.System.Data.DataColumn("百貨店商品コード名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード名称)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New百貨店商品コードマスタRow() As 百貨店商品コードマスタRow
            Return CType(Me.NewRow,百貨店商品コードマスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 百貨店商品コードマスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(百貨店商品コードマスタRow)
        End Function

    End Class

    ''' <summary>百貨店商品コードマスタ の行</summary>
    Partial Public Class 百貨店商品コードマスタRow
        Inherits Global.System.Data.DataRow

        Private table百貨店商品コードマスタ As 百貨店商品コードマスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table百貨店商品コードマスタ = CType(Me.Table,百貨店商品コードマスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店商品コードマスタ.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table百貨店商品コードマスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                If Me.Is百貨店店舗ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店商品コードマスタ.百貨店店舗ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table百貨店商品コードマスタ.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品別番号() As String
            Get
                If Me.Is品別番号Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店商品コードマスタ.品別番号Column),String)
            End Get
            Set
                Me(Me.table百貨店商品コードマスタ.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店商品コード() As String
            Get
                If Me.Is百貨店商品コードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店商品コードマスタ.百貨店商品コードColumn),String)
            End Get
            Set
                Me(Me.table百貨店商品コードマスタ.百貨店商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店商品コード名称() As String
            Get
                If Me.Is百貨店商品コード名称Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店商品コードマスタ.百貨店商品コード名称Column),String)
            End Get
            Set
                Me(Me.table百貨店商品コードマスタ.百貨店商品コード名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 税区分() As String
            Get
                If Me.Is税区分Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店商品コードマスタ.税区分Column),String)
            End Get
            Set
                Me(Me.table百貨店商品コードマスタ.税区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店商品コードマスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.table百貨店商品コードマスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table百貨店商品コードマスタ.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table百貨店商品コードマスタ.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table百貨店商品コードマスタ.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.table百貨店商品コードマスタ.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table百貨店商品コードマスタ.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号Null()
            Me(Me.table百貨店商品コードマスタ.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table百貨店商品コードマスタ.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table百貨店商品コードマスタ.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コード名称Null() As Boolean
            Return Me.IsNull(Me.table百貨店商品コードマスタ.百貨店商品コード名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コード名称Null()
            Me(Me.table百貨店商品コードマスタ.百貨店商品コード名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table百貨店商品コードマスタ.税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税区分Null()
            Me(Me.table百貨店商品コードマスタ.税区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table百貨店商品コードマスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.table百貨店商品コードマスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>カラーマスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class カラーマスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of カラーマスタRow)

        Private columnメーカーカラーコード As Global.System.Data.DataColumn

        Private column標準カラーコード As Global.System.Data.DataColumn

        Private columnカラー名称 As Global.System.Data.DataColumn

        Private columnカラー名称半角カナ As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "カラーマスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーカラーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 標準カラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column標準カラーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property カラー名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property カラー名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As カラーマスタRow
            Get
                Return CType(Me.Rows(index),カラーマスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddカラーマスタRow(ByVal row As カラーマスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As カラーマスタDataTable = CType(MyBase.Clone,カラーマスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New カラーマスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.column標準カラーコード = MyBase.Columns("標準カラーコード")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.column標準カラーコード = New Global.System.Data.DataColumn("標準カラーコード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準カラーコード)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.columnカラー名称半角カナ = New Global.System.Data.DataColumn("カラー名称半角カナ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称半角カナ)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewカラーマスタRow() As カラーマスタRow
            Return CType(Me.NewRow,カラーマスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New カラーマスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(カラーマスタRow)
        End Function

    End Class

    ''' <summary>カラーマスタ の行</summary>
    Partial Public Class カラーマスタRow
        Inherits Global.System.Data.DataRow

        Private tableカラーマスタ As カラーマスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableカラーマスタ = CType(Me.Table,カラーマスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メーカーカラーコード() As String
            Get
                If Me.IsメーカーカラーコードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableカラーマスタ.メーカーカラーコードColumn),String)
            End Get
            Set
                Me(Me.tableカラーマスタ.メーカーカラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 標準カラーコード() As String
            Get
                If Me.Is標準カラーコードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableカラーマスタ.標準カラーコードColumn),String)
            End Get
            Set
                Me(Me.tableカラーマスタ.標準カラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カラー名称() As String
            Get
                If Me.Isカラー名称Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableカラーマスタ.カラー名称Column),String)
            End Get
            Set
                Me(Me.tableカラーマスタ.カラー名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カラー名称半角カナ() As String
            Get
                If Me.Isカラー名称半角カナNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableカラーマスタ.カラー名称半角カナColumn),String)
            End Get
            Set
                Me(Me.tableカラーマスタ.カラー名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableカラーマスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.tableカラーマスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.tableカラーマスタ.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.tableカラーマスタ.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is標準カラーコードNull() As Boolean
            Return Me.IsNull(Me.tableカラーマスタ.標準カラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set標準カラーコードNull()
            Me(Me.tableカラーマスタ.標準カラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.tableカラーマスタ.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称Null()
            Me(Me.tableカラーマスタ.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.tableカラーマスタ.カラー名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.tableカラーマスタ.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.tableカラーマスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.tableカラーマスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>百貨店情報マスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 百貨店情報マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 百貨店情報マスタRow)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗名 As Global.System.Data.DataColumn

        Private column百貨店店舗コード As Global.System.Data.DataColumn

        Private column百貨店店舗略称名 As Global.System.Data.DataColumn

        Private column納品場所ＧＬＮ As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "百貨店情報マスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店店舗名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店店舗コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店店舗略称名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗略称名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品場所ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column納品場所ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 百貨店情報マスタRow
            Get
                Return CType(Me.Rows(index),百貨店情報マスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add百貨店情報マスタRow(ByVal row As 百貨店情報マスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 百貨店情報マスタDataTable = CType(MyBase.Clone,百貨店情報マスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 百貨店情報マスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column百貨店店舗名 = MyBase.Columns("百貨店店舗名")
            Me.column百貨店店舗コード = MyBase.Columns("百貨店店舗コード")
            Me.column百貨店店舗略称名 = MyBase.Columns("百貨店店舗略称名")
            Me.column納品場所ＧＬＮ = MyBase.Columns("納品場所ＧＬＮ")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column百貨店店舗名 = New Global.System.Data.DataColumn("百貨店店舗名", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗名)
            Me.column百貨店店舗コード = New Global.System.Data.DataColumn("百貨店店舗コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗コード)
            Me.column百貨店店舗略称名 = New Global.System.Data.DataColumn("百貨店店舗略称名", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗略称名)
            Me.column納品場所ＧＬＮ = New Global.System.Data.DataColumn("納品場所ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品場所ＧＬＮ)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New百貨店情報マスタRow() As 百貨店情報マスタRow
            Return CType(Me.NewRow,百貨店情報マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 百貨店情報マスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(百貨店情報マスタRow)
        End Function

    End Class

    ''' <summary>百貨店情報マスタ の行</summary>
    Partial Public Class 百貨店情報マスタRow
        Inherits Global.System.Data.DataRow

        Private table百貨店情報マスタ As 百貨店情報マスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table百貨店情報マスタ = CType(Me.Table,百貨店情報マスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店情報マスタ.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table百貨店情報マスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                If Me.Is百貨店店舗ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店情報マスタ.百貨店店舗ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table百貨店情報マスタ.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店店舗名() As String
            Get
                If Me.Is百貨店店舗名Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店情報マスタ.百貨店店舗名Column),String)
            End Get
            Set
                Me(Me.table百貨店情報マスタ.百貨店店舗名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店店舗コード() As String
            Get
                If Me.Is百貨店店舗コードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店情報マスタ.百貨店店舗コードColumn),String)
            End Get
            Set
                Me(Me.table百貨店情報マスタ.百貨店店舗コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店店舗略称名() As String
            Get
                If Me.Is百貨店店舗略称名Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店情報マスタ.百貨店店舗略称名Column),String)
            End Get
            Set
                Me(Me.table百貨店情報マスタ.百貨店店舗略称名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品場所ＧＬＮ() As String
            Get
                If Me.Is納品場所ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店情報マスタ.納品場所ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table百貨店情報マスタ.納品場所ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店情報マスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.table百貨店情報マスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table百貨店情報マスタ.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table百貨店情報マスタ.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table百貨店情報マスタ.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.table百貨店情報マスタ.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店店舗名Null() As Boolean
            Return Me.IsNull(Me.table百貨店情報マスタ.百貨店店舗名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店店舗名Null()
            Me(Me.table百貨店情報マスタ.百貨店店舗名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店店舗コードNull() As Boolean
            Return Me.IsNull(Me.table百貨店情報マスタ.百貨店店舗コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店店舗コードNull()
            Me(Me.table百貨店情報マスタ.百貨店店舗コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店店舗略称名Null() As Boolean
            Return Me.IsNull(Me.table百貨店情報マスタ.百貨店店舗略称名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店店舗略称名Null()
            Me(Me.table百貨店情報マスタ.百貨店店舗略称名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品場所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table百貨店情報マスタ.納品場所ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品場所ＧＬＮNull()
            Me(Me.table百貨店情報マスタ.納品場所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table百貨店情報マスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.table百貨店情報マスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>納品場所マスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 納品場所マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 納品場所マスタRow)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column納品場所ＧＬＮ As Global.System.Data.DataColumn

        Private column納品場所名称 As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "納品場所マスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品場所ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column納品場所ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品場所名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品場所名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 納品場所マスタRow
            Get
                Return CType(Me.Rows(index),納品場所マスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add納品場所マスタRow(ByVal row As 納品場所マスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 納品場所マスタDataTable = CType(MyBase.Clone,納品場所マスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 納品場所マスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column納品場所ＧＬＮ = MyBase.Columns("納品場所ＧＬＮ")
            Me.column納品場所名称 = MyBase.Columns("納品場所名称")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column納品場所ＧＬＮ = New Global.System.Data.DataColumn("納品場所ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品場所ＧＬＮ)
            Me.column納品場所名称 = New Global.System.Data.DataColumn("納品場所名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品場所名称)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New納品場所マスタRow() As 納品場所マスタRow
            Return CType(Me.NewRow,納品場所マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 納品場所マスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(納品場所マスタRow)
        End Function

    End Class

    ''' <summary>納品場所マスタ の行</summary>
    Partial Public Class 納品場所マスタRow
        Inherits Global.System.Data.DataRow

        Private table納品場所マスタ As 納品場所マスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table納品場所マスタ = CType(Me.Table,納品場所マスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table納品場所マスタ.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table納品場所マスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品場所ＧＬＮ() As String
            Get
                If Me.Is納品場所ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table納品場所マスタ.納品場所ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table納品場所マスタ.納品場所ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品場所名称() As String
            Get
                If Me.Is納品場所名称Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table納品場所マスタ.納品場所名称Column),String)
            End Get
            Set
                Me(Me.table納品場所マスタ.納品場所名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table納品場所マスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.table納品場所マスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table納品場所マスタ.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table納品場所マスタ.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品場所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table納品場所マスタ.納品場所ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品場所ＧＬＮNull()
            Me(Me.table納品場所マスタ.納品場所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品場所名称Null() As Boolean
            Return Me.IsNull(Me.table納品場所マスタ.納品場所名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品場所名称Null()
            Me(Me.table納品場所マスタ.納品場所名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table納品場所マスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.table納品場所マスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>店出場所マスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 店出場所マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 店出場所マスタRow)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column店出場所コード As Global.System.Data.DataColumn

        Private column店出場所名称 As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "店出場所マスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 店出場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column店出場所コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 店出場所名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店出場所名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 店出場所マスタRow
            Get
                Return CType(Me.Rows(index),店出場所マスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add店出場所マスタRow(ByVal row As 店出場所マスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 店出場所マスタDataTable = CType(MyBase.Clone,店出場所マスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 店出場所マスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column店出場所コード = MyBase.Columns("店出場所コード")
            Me.column店出場所名称 = MyBase.Columns("店出場所名称")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column店出場所コード = New Global.System.Data.DataColumn("店出場所コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出場所コード)
            Me.column店出場所名称 = New Global.System.Data.DataColumn("店出場所名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出場所名称)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New店出場所マスタRow() As 店出場所マスタRow
            Return CType(Me.NewRow,店出場所マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 店出場所マスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(店出場所マスタRow)
        End Function

    End Class

    ''' <summary>店出場所マスタ の行</summary>
    Partial Public Class 店出場所マスタRow
        Inherits Global.System.Data.DataRow

        Private table店出場所マスタ As 店出場所マスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table店出場所マスタ = CType(Me.Table,店出場所マスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table店出場所マスタ.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table店出場所マスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                If Me.Is百貨店店舗ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table店出場所マスタ.百貨店店舗ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table店出場所マスタ.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 店出場所コード() As String
            Get
                If Me.Is店出場所コードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table店出場所マスタ.店出場所コードColumn),String)
            End Get
            Set
                Me(Me.table店出場所マスタ.店出場所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 店出場所名称() As String
            Get
                If Me.Is店出場所名称Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table店出場所マスタ.店出場所名称Column),String)
            End Get
            Set
                Me(Me.table店出場所マスタ.店出場所名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table店出場所マスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.table店出場所マスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table店出場所マスタ.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table店出場所マスタ.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table店出場所マスタ.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.table店出場所マスタ.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is店出場所コードNull() As Boolean
            Return Me.IsNull(Me.table店出場所マスタ.店出場所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set店出場所コードNull()
            Me(Me.table店出場所マスタ.店出場所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is店出場所名称Null() As Boolean
            Return Me.IsNull(Me.table店出場所マスタ.店出場所名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set店出場所名称Null()
            Me(Me.table店出場所マスタ.店出場所名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table店出場所マスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.table店出場所マスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>百貨店企業マスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 百貨店企業マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 百貨店企業マスタRow)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店企業コード As Global.System.Data.DataColumn

        Private column百貨店企業名 As Global.System.Data.DataColumn

        Private column品別番号桁数 As Global.System.Data.DataColumn

        Private column品別番号百貨店名 As Global.System.Data.DataColumn

        Private column販売場所コード桁数 As Global.System.Data.DataColumn

        Private column店出場所コード桁数 As Global.System.Data.DataColumn

        Private column百貨店商品コード桁数 As Global.System.Data.DataColumn

        Private column百貨店商品コード百貨店名 As Global.System.Data.DataColumn

        Private column百貨店商品補助コード桁数 As Global.System.Data.DataColumn

        Private column百貨店商品補助コード百貨店名 As Global.System.Data.DataColumn

        Private column取引条件コード桁数 As Global.System.Data.DataColumn

        Private column取引条件コード百貨店名 As Global.System.Data.DataColumn

        Private column伝票形式 As Global.System.Data.DataColumn

        Private column伝票最大行数 As Global.System.Data.DataColumn

        Private column伝票行集約方法 As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "百貨店企業マスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品別番号桁数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号桁数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品別番号百貨店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号百貨店名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 販売場所コード桁数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所コード桁数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 店出場所コード桁数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店出場所コード桁数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店商品コード桁数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード桁数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店商品コード百貨店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード百貨店名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店商品補助コード桁数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品補助コード桁数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店商品補助コード百貨店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品補助コード百貨店名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 取引条件コード桁数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件コード桁数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 取引条件コード百貨店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件コード百貨店名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 伝票形式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票形式
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 伝票最大行数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票最大行数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 伝票行集約方法Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票行集約方法
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 百貨店企業マスタRow
            Get
                Return CType(Me.Rows(index),百貨店企業マスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add百貨店企業マスタRow(ByVal row As 百貨店企業マスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 百貨店企業マスタDataTable = CType(MyBase.Clone,百貨店企業マスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 百貨店企業マスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店企業コード = MyBase.Columns("百貨店企業コード")
            Me.column百貨店企業名 = MyBase.Columns("百貨店企業名")
            Me.column品別番号桁数 = MyBase.Columns("品別番号桁数")
            Me.column品別番号百貨店名 = MyBase.Columns("品別番号百貨店名")
            Me.column販売場所コード桁数 = MyBase.Columns("販売場所コード桁数")
            Me.column店出場所コード桁数 = MyBase.Columns("店出場所コード桁数")
            Me.column百貨店商品コード桁数 = MyBase.Columns("百貨店商品コード桁数")
            Me.column百貨店商品コード百貨店名 = MyBase.Columns("百貨店商品コード百貨店名")
            Me.column百貨店商品補助コード桁数 = MyBase.Columns("百貨店商品補助コード桁数")
            Me.column百貨店商品補助コード百貨店名 = MyBase.Columns("百貨店商品補助コード百貨店名")
            Me.column取引条件コード桁数 = MyBase.Columns("取引条件コード桁数")
            Me.column取引条件コード百貨店名 = MyBase.Columns("取引条件コード百貨店名")
            Me.column伝票形式 = MyBase.Columns("伝票形式")
            Me.column伝票最大行数 = MyBase.Columns("伝票最大行数")
            Me.column伝票行集約方法 = MyBase.Columns("伝票行集約方法")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店企業コード = New Global.System.Data.DataColumn("百貨店企業コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業コード)
            Me.column百貨店企業名 = New Global.System.Data.DataColumn("百貨店企業名", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業名)
            Me.column品別番号桁数 = New Global.System.Data.DataColumn("品別番号桁数", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号桁数)
            Me.column品別番号百貨店名 = New Global.System.Data.DataColumn("品別番号百貨店名", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号百貨店名)
            Me.column販売場所コード桁数 = New Global.System.Data.DataColumn("販売場所コード桁数", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所コード桁数)
            Me.column店出場所コード桁数 = New Global.System.Data.DataColumn("店出場所コード桁数", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出場所コード桁数)
            Me.column百貨店商品コード桁数 = New Global.System.Data.DataColumn("百貨店商品コード桁数", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード桁数)
            Me.column百貨店商品コード百貨店名 = New Global.System.Data.DataColumn("百貨店商品コード百貨店名", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード百貨店名)
            Me.column百貨店商品補助コード桁数 = New Global.System.Data.DataColumn("百貨店商品補助コード桁数", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード桁数)
            Me.column百貨店商品補助コード百貨店名 = New Global.System.Data.DataColumn("百貨店商品補助コード百貨店名", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード百貨店名)
            Me.column取引条件コード桁数 = New Global.System.Data.DataColumn("取引条件コード桁数", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード桁数)
            Me.column取引条件コード百貨店名 = New Global.System.Data.DataColumn("取引条件コード百貨店名", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード百貨店名)
            Me.column伝票形式 = New Global.System.Data.DataColumn("伝票形式", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票形式)
            Me.column伝票最大行数 = New Global.System.Data.DataColumn("伝票最大行数", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票最大行数)
            Me.column伝票行集約方法 = New Global.System.Data.DataColumn("伝票行集約方法", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票行集約方法)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New百貨店企業マスタRow() As 百貨店企業マスタRow
            Return CType(Me.NewRow,百貨店企業マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 百貨店企業マスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(百貨店企業マスタRow)
        End Function

    End Class

    ''' <summary>百貨店企業マスタ の行</summary>
    Partial Public Class 百貨店企業マスタRow
        Inherits Global.System.Data.DataRow

        Private table百貨店企業マスタ As 百貨店企業マスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table百貨店企業マスタ = CType(Me.Table,百貨店企業マスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業コード() As String
            Get
                If Me.Is百貨店企業コードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.百貨店企業コードColumn),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店企業コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業名() As String
            Get
                If Me.Is百貨店企業名Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.百貨店企業名Column),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店企業名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品別番号桁数() As Integer
            Get
                If Me.Is品別番号桁数Null Then
                    Return 0
                End If
                Return CType(Me(Me.table百貨店企業マスタ.品別番号桁数Column),Integer)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.品別番号桁数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品別番号百貨店名() As String
            Get
                If Me.Is品別番号百貨店名Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.品別番号百貨店名Column),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.品別番号百貨店名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 販売場所コード桁数() As Integer
            Get
                If Me.Is販売場所コード桁数Null Then
                    Return 0
                End If
                Return CType(Me(Me.table百貨店企業マスタ.販売場所コード桁数Column),Integer)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.販売場所コード桁数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 店出場所コード桁数() As Integer
            Get
                If Me.Is店出場所コード桁数Null Then
                    Return 0
                End If
                Return CType(Me(Me.table百貨店企業マスタ.店出場所コード桁数Column),Integer)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.店出場所コード桁数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店商品コード桁数() As Integer
            Get
                If Me.Is百貨店商品コード桁数Null Then
                    Return 0
                End If
                Return CType(Me(Me.table百貨店企業マスタ.百貨店商品コード桁数Column),Integer)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店商品コード桁数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店商品コード百貨店名() As String
            Get
                If Me.Is百貨店商品コード百貨店名Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.百貨店商品コード百貨店名Column),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店商品コード百貨店名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店商品補助コード桁数() As Integer
            Get
                If Me.Is百貨店商品補助コード桁数Null Then
                    Return 0
                End If
                Return CType(Me(Me.table百貨店企業マスタ.百貨店商品補助コード桁数Column),Integer)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店商品補助コード桁数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店商品補助コード百貨店名() As String
            Get
                If Me.Is百貨店商品補助コード百貨店名Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.百貨店商品補助コード百貨店名Column),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店商品補助コード百貨店名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 取引条件コード桁数() As Integer
            Get
                If Me.Is取引条件コード桁数Null Then
                    Return 0
                End If
                Return CType(Me(Me.table百貨店企業マスタ.取引条件コード桁数Column),Integer)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.取引条件コード桁数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 取引条件コード百貨店名() As String
            Get
                If Me.Is取引条件コード百貨店名Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.取引条件コード百貨店名Column),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.取引条件コード百貨店名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 伝票形式() As String
            Get
                If Me.Is伝票形式Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.伝票形式Column),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.伝票形式Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 伝票最大行数() As Integer
            Get
                If Me.Is伝票最大行数Null Then
                    Return 0
                End If
                Return CType(Me(Me.table百貨店企業マスタ.伝票最大行数Column),Integer)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.伝票最大行数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 伝票行集約方法() As String
            Get
                If Me.Is伝票行集約方法Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.伝票行集約方法Column),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.伝票行集約方法Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table百貨店企業マスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table百貨店企業マスタ.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業コードNull() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.百貨店企業コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業コードNull()
            Me(Me.table百貨店企業マスタ.百貨店企業コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業名Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.百貨店企業名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業名Null()
            Me(Me.table百貨店企業マスタ.百貨店企業名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号桁数Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.品別番号桁数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号桁数Null()
            Me(Me.table百貨店企業マスタ.品別番号桁数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号百貨店名Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.品別番号百貨店名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号百貨店名Null()
            Me(Me.table百貨店企業マスタ.品別番号百貨店名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売場所コード桁数Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.販売場所コード桁数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所コード桁数Null()
            Me(Me.table百貨店企業マスタ.販売場所コード桁数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is店出場所コード桁数Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.店出場所コード桁数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set店出場所コード桁数Null()
            Me(Me.table百貨店企業マスタ.店出場所コード桁数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コード桁数Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.百貨店商品コード桁数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コード桁数Null()
            Me(Me.table百貨店企業マスタ.百貨店商品コード桁数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コード百貨店名Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.百貨店商品コード百貨店名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コード百貨店名Null()
            Me(Me.table百貨店企業マスタ.百貨店商品コード百貨店名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品補助コード桁数Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.百貨店商品補助コード桁数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品補助コード桁数Null()
            Me(Me.table百貨店企業マスタ.百貨店商品補助コード桁数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品補助コード百貨店名Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.百貨店商品補助コード百貨店名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品補助コード百貨店名Null()
            Me(Me.table百貨店企業マスタ.百貨店商品補助コード百貨店名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件コード桁数Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.取引条件コード桁数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件コード桁数Null()
            Me(Me.table百貨店企業マスタ.取引条件コード桁数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件コード百貨店名Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.取引条件コード百貨店名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件コード百貨店名Null()
            Me(Me.table百貨店企業マスタ.取引条件コード百貨店名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票形式Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.伝票形式Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票形式Null()
            Me(Me.table百貨店企業マスタ.伝票形式Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票最大行数Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.伝票最大行数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票最大行数Null()
            Me(Me.table百貨店企業マスタ.伝票最大行数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票行集約方法Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.伝票行集約方法Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票行集約方法Null()
            Me(Me.table百貨店企業マスタ.伝票行集約方法Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table百貨店企業マスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.table百貨店企業マスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>販売場所マスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 販売場所マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 販売場所マスタRow)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column販売場所コード As Global.System.Data.DataColumn

        Private column販売場所名称 As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "販売場所マスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 販売場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 販売場所名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 販売場所マスタRow
            Get
                Return CType(Me.Rows(index),販売場所マスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add販売場所マスタRow(ByVal row As 販売場所マスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 販売場所マスタDataTable = CType(MyBase.Clone,販売場所マスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 販売場所マスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column販売場所コード = MyBase.Columns("販売場所コード")
            Me.column販売場所名称 = MyBase.Columns("販売場所名称")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column販売場所コード = New Global.System.Data.DataColumn("販売場所コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所コード)
            Me.column販売場所名称 = New Global.System.Data.DataColumn("販売場所名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所名称)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New販売場所マスタRow() As 販売場所マスタRow
            Return CType(Me.NewRow,販売場所マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 販売場所マスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(販売場所マスタRow)
        End Function

    End Class

    ''' <summary>販売場所マスタ の行</summary>
    Partial Public Class 販売場所マスタRow
        Inherits Global.System.Data.DataRow

        Private table販売場所マスタ As 販売場所マスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table販売場所マスタ = CType(Me.Table,販売場所マスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table販売場所マスタ.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table販売場所マスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 販売場所コード() As String
            Get
                If Me.Is販売場所コードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table販売場所マスタ.販売場所コードColumn),String)
            End Get
            Set
                Me(Me.table販売場所マスタ.販売場所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 販売場所名称() As String
            Get
                If Me.Is販売場所名称Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table販売場所マスタ.販売場所名称Column),String)
            End Get
            Set
                Me(Me.table販売場所マスタ.販売場所名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table販売場所マスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.table販売場所マスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table販売場所マスタ.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table販売場所マスタ.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売場所コードNull() As Boolean
            Return Me.IsNull(Me.table販売場所マスタ.販売場所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所コードNull()
            Me(Me.table販売場所マスタ.販売場所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売場所名称Null() As Boolean
            Return Me.IsNull(Me.table販売場所マスタ.販売場所名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所名称Null()
            Me(Me.table販売場所マスタ.販売場所名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table販売場所マスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.table販売場所マスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>取引条件マスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 取引条件マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 取引条件マスタRow)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column品別番号 As Global.System.Data.DataColumn

        Private column取引条件 As Global.System.Data.DataColumn

        Private column取引条件名称 As Global.System.Data.DataColumn

        Private column仕入区分 As Global.System.Data.DataColumn

        Private column原価入力区分 As Global.System.Data.DataColumn

        Private column原価算出区分 As Global.System.Data.DataColumn

        Private column原価率 As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "取引条件マスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 取引条件Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 取引条件名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 原価入力区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価入力区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 原価算出区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価算出区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 原価率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価率
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 取引条件マスタRow
            Get
                Return CType(Me.Rows(index),取引条件マスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add取引条件マスタRow(ByVal row As 取引条件マスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 取引条件マスタDataTable = CType(MyBase.Clone,取引条件マスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 取引条件マスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column取引条件 = MyBase.Columns("取引条件")
            Me.column取引条件名称 = MyBase.Columns("取引条件名称")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column原価入力区分 = MyBase.Columns("原価入力区分")
            Me.column原価算出区分 = MyBase.Columns("原価算出区分")
            Me.column原価率 = MyBase.Columns("原価率")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column取引条件 = New Global.System.Data.DataColumn("取引条件", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件)
            Me.column取引条件名称 = New Global.System.Data.DataColumn("取引条件名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件名称)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.column原価入力区分 = New Global.System.Data.DataColumn("原価入力区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価入力区分)
            Me.column原価算出区分 = New Global.System.Data.DataColumn("原価算出区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価算出区分)
            Me.column原価率 = New Global.System.Data.DataColumn("原価率", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価率)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New取引条件マスタRow() As 取引条件マスタRow
            Return CType(Me.NewRow,取引条件マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 取引条件マスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(取引条件マスタRow)
        End Function

    End Class

    ''' <summary>取引条件マスタ の行</summary>
    Partial Public Class 取引条件マスタRow
        Inherits Global.System.Data.DataRow

        Private table取引条件マスタ As 取引条件マスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table取引条件マスタ = CType(Me.Table,取引条件マスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table取引条件マスタ.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table取引条件マスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                If Me.Is百貨店店舗ＧＬＮNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table取引条件マスタ.百貨店店舗ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table取引条件マスタ.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 品別番号() As String
            Get
                If Me.Is品別番号Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table取引条件マスタ.品別番号Column),String)
            End Get
            Set
                Me(Me.table取引条件マスタ.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 取引条件() As String
            Get
                If Me.Is取引条件Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table取引条件マスタ.取引条件Column),String)
            End Get
            Set
                Me(Me.table取引条件マスタ.取引条件Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 取引条件名称() As String
            Get
                If Me.Is取引条件名称Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table取引条件マスタ.取引条件名称Column),String)
            End Get
            Set
                Me(Me.table取引条件マスタ.取引条件名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 仕入区分() As String
            Get
                If Me.Is仕入区分Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table取引条件マスタ.仕入区分Column),String)
            End Get
            Set
                Me(Me.table取引条件マスタ.仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原価入力区分() As String
            Get
                If Me.Is原価入力区分Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table取引条件マスタ.原価入力区分Column),String)
            End Get
            Set
                Me(Me.table取引条件マスタ.原価入力区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原価算出区分() As String
            Get
                If Me.Is原価算出区分Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table取引条件マスタ.原価算出区分Column),String)
            End Get
            Set
                Me(Me.table取引条件マスタ.原価算出区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原価率() As Decimal
            Get
                If Me.Is原価率Null Then
                    Return 0D
                End If
                Return CType(Me(Me.table取引条件マスタ.原価率Column),Decimal)
            End Get
            Set
                Me(Me.table取引条件マスタ.原価率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.table取引条件マスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.table取引条件マスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table取引条件マスタ.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.table取引条件マスタ.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号Null()
            Me(Me.table取引条件マスタ.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件Null() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.取引条件Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件Null()
            Me(Me.table取引条件マスタ.取引条件Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件名称Null() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.取引条件名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件名称Null()
            Me(Me.table取引条件マスタ.取引条件名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入区分Null()
            Me(Me.table取引条件マスタ.仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原価入力区分Null() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.原価入力区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原価入力区分Null()
            Me(Me.table取引条件マスタ.原価入力区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原価算出区分Null() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.原価算出区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原価算出区分Null()
            Me(Me.table取引条件マスタ.原価算出区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原価率Null() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.原価率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原価率Null()
            Me(Me.table取引条件マスタ.原価率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table取引条件マスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.table取引条件マスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>サイズマスタ の DataTable</summary>
    <Global.System.Serializable()>  _
    Partial Public Class サイズマスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of サイズマスタRow)

        Private column細分類コード As Global.System.Data.DataColumn

        Private columnメーカーサイズコード As Global.System.Data.DataColumn

        Private column細分類メーカーサイズコード As Global.System.Data.DataColumn

        Private columnサイズ名称 As Global.System.Data.DataColumn

        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn

        Private column共通サイズコード As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "サイズマスタ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 細分類コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column細分類コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 細分類メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column細分類メーカーサイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サイズ名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 共通サイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column共通サイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As サイズマスタRow
            Get
                Return CType(Me.Rows(index),サイズマスタRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddサイズマスタRow(ByVal row As サイズマスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As サイズマスタDataTable = CType(MyBase.Clone,サイズマスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New サイズマスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column細分類コード = MyBase.Columns("細分類コード")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.column細分類メーカーサイズコード = MyBase.Columns("細分類メーカーサイズコード")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.column共通サイズコード = MyBase.Columns("共通サイズコード")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column細分類コード = New Global.System.Data.DataColumn("細分類コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column細分類コード)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.column細分類メーカーサイズコード = New Global.System.Data.DataColumn("細分類メーカーサイズコード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column細分類メーカーサイズコード)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.columnサイズ名称半角カナ = New Global.System.Data.DataColumn("サイズ名称半角カナ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称半角カナ)
            Me.column共通サイズコード = New Global.System.Data.DataColumn("共通サイズコード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共通サイズコード)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewサイズマスタRow() As サイズマスタRow
            Return CType(Me.NewRow,サイズマスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New サイズマスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(サイズマスタRow)
        End Function

    End Class

    ''' <summary>サイズマスタ の行</summary>
    Partial Public Class サイズマスタRow
        Inherits Global.System.Data.DataRow

        Private tableサイズマスタ As サイズマスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableサイズマスタ = CType(Me.Table,サイズマスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 細分類コード() As String
            Get
                If Me.Is細分類コードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableサイズマスタ.細分類コードColumn),String)
            End Get
            Set
                Me(Me.tableサイズマスタ.細分類コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メーカーサイズコード() As String
            Get
                If Me.IsメーカーサイズコードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableサイズマスタ.メーカーサイズコードColumn),String)
            End Get
            Set
                Me(Me.tableサイズマスタ.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 細分類メーカーサイズコード() As String
            Get
                If Me.Is細分類メーカーサイズコードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableサイズマスタ.細分類メーカーサイズコードColumn),String)
            End Get
            Set
                Me(Me.tableサイズマスタ.細分類メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サイズ名称() As String
            Get
                If Me.Isサイズ名称Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableサイズマスタ.サイズ名称Column),String)
            End Get
            Set
                Me(Me.tableサイズマスタ.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サイズ名称半角カナ() As String
            Get
                If Me.Isサイズ名称半角カナNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableサイズマスタ.サイズ名称半角カナColumn),String)
            End Get
            Set
                Me(Me.tableサイズマスタ.サイズ名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 共通サイズコード() As String
            Get
                If Me.Is共通サイズコードNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableサイズマスタ.共通サイズコードColumn),String)
            End Get
            Set
                Me(Me.tableサイズマスタ.共通サイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableサイズマスタ.リスト表示用Column),String)
            End Get
            Set
                Me(Me.tableサイズマスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is細分類コードNull() As Boolean
            Return Me.IsNull(Me.tableサイズマスタ.細分類コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set細分類コードNull()
            Me(Me.tableサイズマスタ.細分類コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.tableサイズマスタ.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.tableサイズマスタ.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is細分類メーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.tableサイズマスタ.細分類メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set細分類メーカーサイズコードNull()
            Me(Me.tableサイズマスタ.細分類メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.tableサイズマスタ.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称Null()
            Me(Me.tableサイズマスタ.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.tableサイズマスタ.サイズ名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.tableサイズマスタ.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is共通サイズコードNull() As Boolean
            Return Me.IsNull(Me.tableサイズマスタ.共通サイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set共通サイズコードNull()
            Me(Me.tableサイズマスタ.共通サイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.tableサイズマスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setリスト表示用Null()
            Me(Me.tableサイズマスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
