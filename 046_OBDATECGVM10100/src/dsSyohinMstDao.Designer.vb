Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSyohinMstDao")>  _
Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet

    Private tableJAN情報 As JAN情報DataTable

    Private table単品_型番 As 単品_型番DataTable

    Private table商品マスタ_カタログ_型番 As 商品マスタ_カタログ_型番DataTable

    Private table商品マスタ_カタログ_単品 As 商品マスタ_カタログ_単品DataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property JAN情報() As JAN情報DataTable
        Get
            Return Me.tableJAN情報
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property 単品_型番() As 単品_型番DataTable
        Get
            Return Me.table単品_型番
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property 商品マスタ_カタログ_型番() As 商品マスタ_カタログ_型番DataTable
        Get
            Return Me.table商品マスタ_カタログ_型番
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property 商品マスタ_カタログ_単品() As 商品マスタ_カタログ_単品DataTable
        Get
            Return Me.table商品マスタ_カタログ_単品
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSyohinMstDao = CType(MyBase.Clone,dsSyohinMstDao)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.tableJAN情報 = CType(MyBase.Tables("JAN情報"),JAN情報DataTable)
        If (Not (Me.tableJAN情報) Is Nothing) Then
            Me.tableJAN情報.InitVars
        End If
        Me.table単品_型番 = CType(MyBase.Tables("単品_型番"),単品_型番DataTable)
        If (Not (Me.table単品_型番) Is Nothing) Then
            Me.table単品_型番.InitVars
        End If
        Me.table商品マスタ_カタログ_型番 = CType(MyBase.Tables("商品マスタ_カタログ_型番"),商品マスタ_カタログ_型番DataTable)
        If (Not (Me.table商品マスタ_カタログ_型番) Is Nothing) Then
            Me.table商品マスタ_カタログ_型番.InitVars
        End If
        Me.table商品マスタ_カタログ_単品 = CType(MyBase.Tables("商品マスタ_カタログ_単品"),商品マスタ_カタログ_単品DataTable)
        If (Not (Me.table商品マスタ_カタログ_単品) Is Nothing) Then
            Me.table商品マスタ_カタログ_単品.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSyohinMstDao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSyohinMstDao.xsd"
        Me.EnforceConstraints = true
        Me.tableJAN情報 = New JAN情報DataTable()
        MyBase.Tables.Add(Me.tableJAN情報)
        Me.table単品_型番 = New 単品_型番DataTable()
        MyBase.Tables.Add(Me.table単品_型番)
        Me.table商品マスタ_カタログ_型番 = New 商品マスタ_カタログ_型番DataTable()
        MyBase.Tables.Add(Me.table商品マスタ_カタログ_型番)
        Me.table商品マスタ_カタログ_単品 = New 商品マスタ_カタログ_単品DataTable()
        MyBase.Tables.Add(Me.table商品マスタ_カタログ_単品)
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub JAN情報RowChangeEventHandler(ByVal sender As Object, ByVal e As JAN情報RowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub 単品_型番RowChangeEventHandler(ByVal sender As Object, ByVal e As 単品_型番RowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub 商品マスタ_カタログ_型番RowChangeEventHandler(ByVal sender As Object, ByVal e As 商品マスタ_カタログ_型番RowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub 商品マスタ_カタログ_単品RowChangeEventHandler(ByVal sender As Object, ByVal e As 商品マスタ_カタログ_単品RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JAN情報DataTable
        Inherits Global.System.Data.TypedTableBase(Of JAN情報Row)

        ''' <summary>JANオプション（JANオプション画面で入力する。商品マスタ_カタログ_単品の同名の列に登録する）</summary>
        Public Shared ReadOnly JANオプション列() As String = {"レシート商品名半角カナ", "商品単品名称", "商品単品名称半角カナ", _
            "商品属性_単品_００", "商品属性_単品_０１", "商品属性_単品_０２", "商品属性_単品_０３", "商品属性_単品_０４", "商品属性_単品_０５", "商品属性_単品_０６", _
            "商品属性_単品_０７", "商品属性_単品_０８", "商品属性_単品_０９", "商品属性_単品_１０", "商品属性_単品_１１", "商品属性_単品_１２", "商品属性_単品_１３", _
            "商品属性_単品_１４", "商品属性_単品_１５", "商品属性_単品_１６", "商品属性_単品_１７", "商品属性_単品_１８", "商品属性_単品_１９"}

        Private columnJANメーカーコード As Global.System.Data.DataColumn

        Private columnJANアイテムコード As Global.System.Data.DataColumn

        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn

        Private columnレシート商品名 As Global.System.Data.DataColumn

        Private columnメーカーカラーコード As Global.System.Data.DataColumn

        Private column標準カラーコード As Global.System.Data.DataColumn

        Private columnカラー名称 As Global.System.Data.DataColumn

        Private columnカラー名称半角カナ As Global.System.Data.DataColumn

        Private column細分類メーカーサイズコード As Global.System.Data.DataColumn

        Private column共通サイズコード As Global.System.Data.DataColumn

        Private columnメーカーサイズコード As Global.System.Data.DataColumn

        Private columnサイズ名称 As Global.System.Data.DataColumn

        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn

        Private columnJAN売価 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JAN情報"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JANメーカーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJANメーカーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JANアイテムコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJANアイテムコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_ＧＴＩＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property レシート商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnレシート商品名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーカラーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 標準カラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column標準カラーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 細分類メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column細分類メーカーサイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 共通サイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column共通サイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JAN売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAN売価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JAN情報Row
            Get
                Return CType(Me.Rows(index),JAN情報Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JAN情報RowChanging As JAN情報RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JAN情報RowChanged As JAN情報RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JAN情報RowDeleting As JAN情報RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JAN情報RowDeleted As JAN情報RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJAN情報Row(ByVal row As JAN情報Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JAN情報DataTable = CType(MyBase.Clone,JAN情報DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JAN情報DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJANメーカーコード = MyBase.Columns("JANメーカーコード")
            Me.columnJANアイテムコード = MyBase.Columns("JANアイテムコード")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.columnレシート商品名 = MyBase.Columns("レシート商品名")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.column標準カラーコード = MyBase.Columns("標準カラーコード")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.column細分類メーカーサイズコード = MyBase.Columns("細分類メーカーサイズコード")
            Me.column共通サイズコード = MyBase.Columns("共通サイズコード")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.columnJAN売価 = MyBase.Columns("JAN売価")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJANメーカーコード = New Global.System.Data.DataColumn("JANメーカーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJANメーカーコード)
            Me.columnJANアイテムコード = New Global.System.Data.DataColumn("JANアイテムコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJANアイテムコード)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.columnレシート商品名 = New Global.System.Data.DataColumn("レシート商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレシート商品名)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.column標準カラーコード = New Global.System.Data.DataColumn("標準カラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準カラーコード)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.columnカラー名称半角カナ = New Global.System.Data.DataColumn("カラー名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称半角カナ)
            Me.column細分類メーカーサイズコード = New Global.System.Data.DataColumn("細分類メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column細分類メーカーサイズコード)
            Me.column共通サイズコード = New Global.System.Data.DataColumn("共通サイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共通サイズコード)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.columnサイズ名称半角カナ = New Global.System.Data.DataColumn("サイズ名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称半角カナ)
            Me.columnJAN売価 = New Global.System.Data.DataColumn("JAN売価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAN売価)
            For Each strCol As String In JANオプション列
                MyBase.Columns.Add(strCol, GetType(String))
            Next
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJAN情報Row() As JAN情報Row
            Return CType(Me.NewRow,JAN情報Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JAN情報Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JAN情報Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JAN情報RowChanged(Me, New JAN情報RowChangeEvent(CType(e.Row,JAN情報Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JAN情報RowChanging(Me, New JAN情報RowChangeEvent(CType(e.Row,JAN情報Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JAN情報RowDeleted(Me, New JAN情報RowChangeEvent(CType(e.Row,JAN情報Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JAN情報RowDeleting(Me, New JAN情報RowChangeEvent(CType(e.Row,JAN情報Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJAN情報Row(ByVal row As JAN情報Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 単品_型番DataTable
        Inherits Global.System.Data.TypedTableBase(Of 単品_型番Row)

        Private column取引先型番 As Global.System.Data.DataColumn

        Private column商品コード_GTIN_ As Global.System.Data.DataColumn

        Private columnレシート商品名 As Global.System.Data.DataColumn

        Private columnメーカーカラーコード As Global.System.Data.DataColumn

        Private columnカラー名称 As Global.System.Data.DataColumn

        Private columnカラー表示用 As Global.System.Data.DataColumn

        Private columnメーカーサイズコード As Global.System.Data.DataColumn

        Private columnサイズ名称 As Global.System.Data.DataColumn

        Private columnサイズ表示用 As Global.System.Data.DataColumn

        Private column小売指示売単価税抜 As Global.System.Data.DataColumn

        Private column展開予定開始日 As Global.System.Data.DataColumn

        Private column展開予定終了日 As Global.System.Data.DataColumn

        Private column有効日 As Global.System.Data.DataColumn

        Private column商品名称 As Global.System.Data.DataColumn

        Private column製造元企業GLN As Global.System.Data.DataColumn

        Private columnシーズンコード As Global.System.Data.DataColumn

        Private columnメーカーブランド As Global.System.Data.DataColumn

        Private column商品管理区分 As Global.System.Data.DataColumn

        Private column取引先型番補助 As Global.System.Data.DataColumn

        Private columnグループ As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "単品_型番"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品コード_GTIN_Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_GTIN_
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property レシート商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnレシート商品名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーカラーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 小売指示売単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税抜
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 展開予定開始日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column展開予定開始日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 展開予定終了日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column展開予定終了日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 製造元企業GLNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column製造元企業GLN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property シーズンコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnシーズンコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーブランドColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーブランド
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品管理区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品管理区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 取引先型番補助Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番補助
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property グループColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnグループ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 単品_型番Row
            Get
                Return CType(Me.Rows(index),単品_型番Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 単品_型番RowChanging As 単品_型番RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 単品_型番RowChanged As 単品_型番RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 単品_型番RowDeleting As 単品_型番RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 単品_型番RowDeleted As 単品_型番RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add単品_型番Row(ByVal row As 単品_型番Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 単品_型番DataTable = CType(MyBase.Clone,単品_型番DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 単品_型番DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column商品コード_GTIN_ = MyBase.Columns("商品コード（GTIN）")
            Me.columnレシート商品名 = MyBase.Columns("レシート商品名")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnカラー表示用 = MyBase.Columns("カラー表示用")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.columnサイズ表示用 = MyBase.Columns("サイズ表示用")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column展開予定開始日 = MyBase.Columns("展開予定開始日")
            Me.column展開予定終了日 = MyBase.Columns("展開予定終了日")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column製造元企業GLN = MyBase.Columns("製造元企業GLN")
            Me.columnシーズンコード = MyBase.Columns("シーズンコード")
            Me.columnメーカーブランド = MyBase.Columns("メーカーブランド")
            Me.column商品管理区分 = MyBase.Columns("商品管理区分")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
            Me.columnグループ = MyBase.Columns("グループ")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column商品コード_GTIN_ = New Global.System.Data.DataColumn("商品コード（GTIN）", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_GTIN_)
            Me.columnレシート商品名 = New Global.System.Data.DataColumn("レシート商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレシート商品名)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.columnカラー表示用 = New Global.System.Data.DataColumn("カラー表示用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー表示用)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.columnサイズ表示用 = New Global.System.Data.DataColumn("サイズ表示用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ表示用)
            Me.column小売指示売単価税抜 = New Global.System.Data.DataColumn("小売指示売単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税抜)
            Me.column展開予定開始日 = New Global.System.Data.DataColumn("展開予定開始日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定開始日)
            Me.column展開予定終了日 = New Global.System.Data.DataColumn("展開予定終了日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定終了日)
            Me.column有効日 = New Global.System.Data.DataColumn("有効日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効日)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.column製造元企業GLN = New Global.System.Data.DataColumn("製造元企業GLN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製造元企業GLN)
            Me.columnシーズンコード = New Global.System.Data.DataColumn("シーズンコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシーズンコード)
            Me.columnメーカーブランド = New Global.System.Data.DataColumn("メーカーブランド", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーブランド)
            Me.column商品管理区分 = New Global.System.Data.DataColumn("商品管理区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品管理区分)
            Me.column取引先型番補助 = New Global.System.Data.DataColumn("取引先型番補助", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番補助)
            Me.columnグループ = New Global.System.Data.DataColumn("グループ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグループ)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New単品_型番Row() As 単品_型番Row
            Return CType(Me.NewRow,単品_型番Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 単品_型番Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(単品_型番Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 単品_型番RowChanged(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 単品_型番RowChanging(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 単品_型番RowDeleted(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 単品_型番RowDeleting(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove単品_型番Row(ByVal row As 単品_型番Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 商品マスタ_カタログ_型番DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_型番Row)

        Private column取引先型番 As Global.System.Data.DataColumn

        Private column取引先型番補助 As Global.System.Data.DataColumn

        Private columnグループ As Global.System.Data.DataColumn

        Private column商品名称 As Global.System.Data.DataColumn

        Private column商品名称半角カナ As Global.System.Data.DataColumn

        Private column取引先型番名称 As Global.System.Data.DataColumn

        Private column製造元企業ＧＬＮ As Global.System.Data.DataColumn

        Private column商品管理区分 As Global.System.Data.DataColumn

        Private columnプロパー_セール区分 As Global.System.Data.DataColumn

        Private column展開予定開始日 As Global.System.Data.DataColumn

        Private column展開予定終了日 As Global.System.Data.DataColumn

        Private column展開年度 As Global.System.Data.DataColumn

        Private columnメーカー希望小売価格税抜_スタイル As Global.System.Data.DataColumn

        Private columnメーカー希望小売価格税込_スタイル As Global.System.Data.DataColumn

        Private columnシーズンコード As Global.System.Data.DataColumn

        Private columnメーカーブランド As Global.System.Data.DataColumn

        Private column商品カテゴリー As Global.System.Data.DataColumn

        Private column商品標準分類コード As Global.System.Data.DataColumn

        Private column素材１ As Global.System.Data.DataColumn

        Private column素材２ As Global.System.Data.DataColumn

        Private column原産国 As Global.System.Data.DataColumn

        Private column商品属性_スタイル_００ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_０１ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_０２ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_０３ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_０４ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_０５ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_０６ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_０７ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_０８ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_０９ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１０ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１１ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１２ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１３ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１４ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１５ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１６ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１７ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１８ As Global.System.Data.DataColumn

        Private column商品属性_スタイル_１９ As Global.System.Data.DataColumn

        Private column税区分 As Global.System.Data.DataColumn

        Private column税率 As Global.System.Data.DataColumn

        Private column有効日 As Global.System.Data.DataColumn

        Private column削除予定日 As Global.System.Data.DataColumn

        Private column発注単位入数 As Global.System.Data.DataColumn

        Private column発注単位数 As Global.System.Data.DataColumn

        Private column最小発注単位 As Global.System.Data.DataColumn

        Private column納入形態 As Global.System.Data.DataColumn

        Private column初回作成日 As Global.System.Data.DataColumn

        Private column最終更新日 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "商品マスタ_カタログ_型番"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 取引先型番補助Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番補助
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property グループColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnグループ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 取引先型番名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 製造元企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column製造元企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品管理区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品管理区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property プロパー_セール区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnプロパー_セール区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 展開予定開始日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column展開予定開始日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 展開予定終了日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column展開予定終了日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 展開年度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column展開年度
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカー希望小売価格税抜_スタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税抜_スタイル
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカー希望小売価格税込_スタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税込_スタイル
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property シーズンコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnシーズンコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーブランドColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーブランド
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品カテゴリーColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品カテゴリー
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品標準分類コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品標準分類コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 素材１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column素材１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 素材２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column素材２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 原産国Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原産国
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_００Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_００
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_０１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_０２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_０３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_０４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_０５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_０６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_０７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_０８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_０９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_スタイル_１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 削除予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column削除予定日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 発注単位入数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位入数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 発注単位数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最小発注単位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最小発注単位
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納入形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入形態
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 初回作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初回作成日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最終更新日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 商品マスタ_カタログ_型番Row
            Get
                Return CType(Me.Rows(index),商品マスタ_カタログ_型番Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_型番RowChanging As 商品マスタ_カタログ_型番RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_型番RowChanged As 商品マスタ_カタログ_型番RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_型番RowDeleting As 商品マスタ_カタログ_型番RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_型番RowDeleted As 商品マスタ_カタログ_型番RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add商品マスタ_カタログ_型番Row(ByVal row As 商品マスタ_カタログ_型番Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 商品マスタ_カタログ_型番DataTable = CType(MyBase.Clone,商品マスタ_カタログ_型番DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 商品マスタ_カタログ_型番DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
            Me.columnグループ = MyBase.Columns("グループ")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column商品名称半角カナ = MyBase.Columns("商品名称半角カナ")
            Me.column取引先型番名称 = MyBase.Columns("取引先型番名称")
            Me.column製造元企業ＧＬＮ = MyBase.Columns("製造元企業ＧＬＮ")
            Me.column商品管理区分 = MyBase.Columns("商品管理区分")
            Me.columnプロパー_セール区分 = MyBase.Columns("プロパー_セール区分")
            Me.column展開予定開始日 = MyBase.Columns("展開予定開始日")
            Me.column展開予定終了日 = MyBase.Columns("展開予定終了日")
            Me.column展開年度 = MyBase.Columns("展開年度")
            Me.columnメーカー希望小売価格税抜_スタイル = MyBase.Columns("メーカー希望小売価格税抜_スタイル")
            Me.columnメーカー希望小売価格税込_スタイル = MyBase.Columns("メーカー希望小売価格税込_スタイル")
            Me.columnシーズンコード = MyBase.Columns("シーズンコード")
            Me.columnメーカーブランド = MyBase.Columns("メーカーブランド")
            Me.column商品カテゴリー = MyBase.Columns("商品カテゴリー")
            Me.column商品標準分類コード = MyBase.Columns("商品標準分類コード")
            Me.column素材１ = MyBase.Columns("素材１")
            Me.column素材２ = MyBase.Columns("素材２")
            Me.column原産国 = MyBase.Columns("原産国")
            Me.column商品属性_スタイル_００ = MyBase.Columns("商品属性_スタイル_００")
            Me.column商品属性_スタイル_０１ = MyBase.Columns("商品属性_スタイル_０１")
            Me.column商品属性_スタイル_０２ = MyBase.Columns("商品属性_スタイル_０２")
            Me.column商品属性_スタイル_０３ = MyBase.Columns("商品属性_スタイル_０３")
            Me.column商品属性_スタイル_０４ = MyBase.Columns("商品属性_スタイル_０４")
            Me.column商品属性_スタイル_０５ = MyBase.Columns("商品属性_スタイル_０５")
            Me.column商品属性_スタイル_０６ = MyBase.Columns("商品属性_スタイル_０６")
            Me.column商品属性_スタイル_０７ = MyBase.Columns("商品属性_スタイル_０７")
            Me.column商品属性_スタイル_０８ = MyBase.Columns("商品属性_スタイル_０８")
            Me.column商品属性_スタイル_０９ = MyBase.Columns("商品属性_スタイル_０９")
            Me.column商品属性_スタイル_１０ = MyBase.Columns("商品属性_スタイル_１０")
            Me.column商品属性_スタイル_１１ = MyBase.Columns("商品属性_スタイル_１１")
            Me.column商品属性_スタイル_１２ = MyBase.Columns("商品属性_スタイル_１２")
            Me.column商品属性_スタイル_１３ = MyBase.Columns("商品属性_スタイル_１３")
            Me.column商品属性_スタイル_１４ = MyBase.Columns("商品属性_スタイル_１４")
            Me.column商品属性_スタイル_１５ = MyBase.Columns("商品属性_スタイル_１５")
            Me.column商品属性_スタイル_１６ = MyBase.Columns("商品属性_スタイル_１６")
            Me.column商品属性_スタイル_１７ = MyBase.Columns("商品属性_スタイル_１７")
            Me.column商品属性_スタイル_１８ = MyBase.Columns("商品属性_スタイル_１８")
            Me.column商品属性_スタイル_１９ = MyBase.Columns("商品属性_スタイル_１９")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column税率 = MyBase.Columns("税率")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column削除予定日 = MyBase.Columns("削除予定日")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
            Me.column発注単位数 = MyBase.Columns("発注単位数")
            Me.column最小発注単位 = MyBase.Columns("最小発注単位")
            Me.column納入形態 = MyBase.Columns("納入形態")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column取引先型番補助 = New Global.System.Data.DataColumn("取引先型番補助", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番補助)
            Me.columnグループ = New Global.System.Data.DataColumn("グループ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグループ)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.column商品名称半角カナ = New Global.System.Data.DataColumn("商品名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称半角カナ)
            Me.column取引先型番名称 = New Global.System.Data.DataColumn("取引先型番名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番名称)
            Me.column製造元企業ＧＬＮ = New Global.System.Data.DataColumn("製造元企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製造元企業ＧＬＮ)
            Me.column商品管理区分 = New Global.System.Data.DataColumn("商品管理区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品管理区分)
            Me.columnプロパー_セール区分 = New Global.System.Data.DataColumn("プロパー_セール区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnプロパー_セール区分)
            Me.column展開予定開始日 = New Global.System.Data.DataColumn("展開予定開始日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定開始日)
            Me.column展開予定終了日 = New Global.System.Data.DataColumn("展開予定終了日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定終了日)
            Me.column展開年度 = New Global.System.Data.DataColumn("展開年度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開年度)
            Me.columnメーカー希望小売価格税抜_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税抜_スタイル", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税抜_スタイル)
            Me.columnメーカー希望小売価格税込_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税込_スタイル", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税込_スタイル)
            Me.columnシーズンコード = New Global.System.Data.DataColumn("シーズンコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシーズンコード)
            Me.columnメーカーブランド = New Global.System.Data.DataColumn("メーカーブランド", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーブランド)
            Me.column商品カテゴリー = New Global.System.Data.DataColumn("商品カテゴリー", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品カテゴリー)
            Me.column商品標準分類コード = New Global.System.Data.DataColumn("商品標準分類コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品標準分類コード)
            Me.column素材１ = New Global.System.Data.DataColumn("素材１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column素材１)
            Me.column素材２ = New Global.System.Data.DataColumn("素材２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column素材２)
            Me.column原産国 = New Global.System.Data.DataColumn("原産国", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原産国)
            Me.column商品属性_スタイル_００ = New Global.System.Data.DataColumn("商品属性_スタイル_００", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_００)
            Me.column商品属性_スタイル_０１ = New Global.System.Data.DataColumn("商品属性_スタイル_０１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０１)
            Me.column商品属性_スタイル_０２ = New Global.System.Data.DataColumn("商品属性_スタイル_０２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０２)
            Me.column商品属性_スタイル_０３ = New Global.System.Data.DataColumn("商品属性_スタイル_０３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０３)
            Me.column商品属性_スタイル_０４ = New Global.System.Data.DataColumn("商品属性_スタイル_０４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０４)
            Me.column商品属性_スタイル_０５ = New Global.System.Data.DataColumn("商品属性_スタイル_０５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０５)
            Me.column商品属性_スタイル_０６ = New Global.System.Data.DataColumn("商品属性_スタイル_０６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０６)
            Me.column商品属性_スタイル_０７ = New Global.System.Data.DataColumn("商品属性_スタイル_０７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０７)
            Me.column商品属性_スタイル_０８ = New Global.System.Data.DataColumn("商品属性_スタイル_０８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０８)
            Me.column商品属性_スタイル_０９ = New Global.System.Data.DataColumn("商品属性_スタイル_０９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０９)
            Me.column商品属性_スタイル_１０ = New Global.System.Data.DataColumn("商品属性_スタイル_１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１０)
            Me.column商品属性_スタイル_１１ = New Global.System.Data.DataColumn("商品属性_スタイル_１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１１)
            Me.column商品属性_スタイル_１２ = New Global.System.Data.DataColumn("商品属性_スタイル_１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１２)
            Me.column商品属性_スタイル_１３ = New Global.System.Data.DataColumn("商品属性_スタイル_１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１３)
            Me.column商品属性_スタイル_１４ = New Global.System.Data.DataColumn("商品属性_スタイル_１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１４)
            Me.column商品属性_スタイル_１５ = New Global.System.Data.DataColumn("商品属性_スタイル_１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１５)
            Me.column商品属性_スタイル_１６ = New Global.System.Data.DataColumn("商品属性_スタイル_１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１６)
            Me.column商品属性_スタイル_１７ = New Global.System.Data.DataColumn("商品属性_スタイル_１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１７)
            Me.column商品属性_スタイル_１８ = New Global.System.Data.DataColumn("商品属性_スタイル_１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１８)
            Me.column商品属性_スタイル_１９ = New Global.System.Data.DataColumn("商品属性_スタイル_１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１９)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.column税率 = New Global.System.Data.DataColumn("税率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率)
            Me.column有効日 = New Global.System.Data.DataColumn("有効日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効日)
            Me.column削除予定日 = New Global.System.Data.DataColumn("削除予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column削除予定日)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.column発注単位数 = New Global.System.Data.DataColumn("発注単位数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位数)
            Me.column最小発注単位 = New Global.System.Data.DataColumn("最小発注単位", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最小発注単位)
            Me.column納入形態 = New Global.System.Data.DataColumn("納入形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入形態)
            Me.column初回作成日 = New Global.System.Data.DataColumn("初回作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初回作成日)
            Me.column最終更新日 = New Global.System.Data.DataColumn("最終更新日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column取引先型番}, true))
            Me.column取引先型番.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New商品マスタ_カタログ_型番Row() As 商品マスタ_カタログ_型番Row
            Return CType(Me.NewRow,商品マスタ_カタログ_型番Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 商品マスタ_カタログ_型番Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(商品マスタ_カタログ_型番Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 商品マスタ_カタログ_型番RowChanged(Me, New 商品マスタ_カタログ_型番RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 商品マスタ_カタログ_型番RowChanging(Me, New 商品マスタ_カタログ_型番RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 商品マスタ_カタログ_型番RowDeleted(Me, New 商品マスタ_カタログ_型番RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 商品マスタ_カタログ_型番RowDeleting(Me, New 商品マスタ_カタログ_型番RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove商品マスタ_カタログ_型番Row(ByVal row As 商品マスタ_カタログ_型番Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 商品マスタ_カタログ_単品DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_単品Row)

        Private column取引先型番 As Global.System.Data.DataColumn

        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn

        Private columnレシート商品名 As Global.System.Data.DataColumn

        Private columnレシート商品名半角カナ As Global.System.Data.DataColumn

        Private column商品単品名称 As Global.System.Data.DataColumn

        Private column商品単品名称半角カナ As Global.System.Data.DataColumn

        Private column標準カラーコード As Global.System.Data.DataColumn

        Private columnメーカーカラーコード As Global.System.Data.DataColumn

        Private columnカラー名称 As Global.System.Data.DataColumn

        Private columnカラー名称半角カナ As Global.System.Data.DataColumn

        Private column共通サイズコード As Global.System.Data.DataColumn

        Private columnメーカーサイズコード As Global.System.Data.DataColumn

        Private columnサイズ名称 As Global.System.Data.DataColumn

        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn

        Private column小売指示売単価税抜 As Global.System.Data.DataColumn

        Private column小売指示売単価税込 As Global.System.Data.DataColumn

        Private columnメーカー希望小売価格税抜_GTIN As Global.System.Data.DataColumn

        Private columnメーカー希望小売価格税込_GTIN As Global.System.Data.DataColumn

        Private columnＧＴＩＮ原価税抜 As Global.System.Data.DataColumn

        Private columnＧＴＩＮ原価税込 As Global.System.Data.DataColumn

        Private column商品属性_単品_００ As Global.System.Data.DataColumn

        Private column商品属性_単品_０１ As Global.System.Data.DataColumn

        Private column商品属性_単品_０２ As Global.System.Data.DataColumn

        Private column商品属性_単品_０３ As Global.System.Data.DataColumn

        Private column商品属性_単品_０４ As Global.System.Data.DataColumn

        Private column商品属性_単品_０５ As Global.System.Data.DataColumn

        Private column商品属性_単品_０６ As Global.System.Data.DataColumn

        Private column商品属性_単品_０７ As Global.System.Data.DataColumn

        Private column商品属性_単品_０８ As Global.System.Data.DataColumn

        Private column商品属性_単品_０９ As Global.System.Data.DataColumn

        Private column商品属性_単品_１０ As Global.System.Data.DataColumn

        Private column商品属性_単品_１１ As Global.System.Data.DataColumn

        Private column商品属性_単品_１２ As Global.System.Data.DataColumn

        Private column商品属性_単品_１３ As Global.System.Data.DataColumn

        Private column商品属性_単品_１４ As Global.System.Data.DataColumn

        Private column商品属性_単品_１５ As Global.System.Data.DataColumn

        Private column商品属性_単品_１６ As Global.System.Data.DataColumn

        Private column商品属性_単品_１７ As Global.System.Data.DataColumn

        Private column商品属性_単品_１８ As Global.System.Data.DataColumn

        Private column商品属性_単品_１９ As Global.System.Data.DataColumn

        Private column初回作成日 As Global.System.Data.DataColumn

        Private column最終更新日 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "商品マスタ_カタログ_単品"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_ＧＴＩＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property レシート商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnレシート商品名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property レシート商品名半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnレシート商品名半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品単品名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品単品名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品単品名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品単品名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 標準カラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column標準カラーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーカラーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 共通サイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column共通サイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 小売指示売単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税抜
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 小売指示売単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税込
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカー希望小売価格税抜_GTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税抜_GTIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカー希望小売価格税込_GTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税込_GTIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ＧＴＩＮ原価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnＧＴＩＮ原価税抜
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ＧＴＩＮ原価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnＧＴＩＮ原価税込
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_００Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_００
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 初回作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初回作成日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最終更新日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 商品マスタ_カタログ_単品Row
            Get
                Return CType(Me.Rows(index),商品マスタ_カタログ_単品Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_単品RowChanging As 商品マスタ_カタログ_単品RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_単品RowChanged As 商品マスタ_カタログ_単品RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_単品RowDeleting As 商品マスタ_カタログ_単品RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_単品RowDeleted As 商品マスタ_カタログ_単品RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add商品マスタ_カタログ_単品Row(ByVal row As 商品マスタ_カタログ_単品Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 商品マスタ_カタログ_単品DataTable = CType(MyBase.Clone,商品マスタ_カタログ_単品DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 商品マスタ_カタログ_単品DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.columnレシート商品名 = MyBase.Columns("レシート商品名")
            Me.columnレシート商品名半角カナ = MyBase.Columns("レシート商品名半角カナ")
            Me.column商品単品名称 = MyBase.Columns("商品単品名称")
            Me.column商品単品名称半角カナ = MyBase.Columns("商品単品名称半角カナ")
            Me.column標準カラーコード = MyBase.Columns("標準カラーコード")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.column共通サイズコード = MyBase.Columns("共通サイズコード")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.columnメーカー希望小売価格税抜_GTIN = MyBase.Columns("メーカー希望小売価格税抜_GTIN")
            Me.columnメーカー希望小売価格税込_GTIN = MyBase.Columns("メーカー希望小売価格税込_GTIN")
            Me.columnＧＴＩＮ原価税抜 = MyBase.Columns("ＧＴＩＮ原価税抜")
            Me.columnＧＴＩＮ原価税込 = MyBase.Columns("ＧＴＩＮ原価税込")
            Me.column商品属性_単品_００ = MyBase.Columns("商品属性_単品_００")
            Me.column商品属性_単品_０１ = MyBase.Columns("商品属性_単品_０１")
            Me.column商品属性_単品_０２ = MyBase.Columns("商品属性_単品_０２")
            Me.column商品属性_単品_０３ = MyBase.Columns("商品属性_単品_０３")
            Me.column商品属性_単品_０４ = MyBase.Columns("商品属性_単品_０４")
            Me.column商品属性_単品_０５ = MyBase.Columns("商品属性_単品_０５")
            Me.column商品属性_単品_０６ = MyBase.Columns("商品属性_単品_０６")
            Me.column商品属性_単品_０７ = MyBase.Columns("商品属性_単品_０７")
            Me.column商品属性_単品_０８ = MyBase.Columns("商品属性_単品_０８")
            Me.column商品属性_単品_０９ = MyBase.Columns("商品属性_単品_０９")
            Me.column商品属性_単品_１０ = MyBase.Columns("商品属性_単品_１０")
            Me.column商品属性_単品_１１ = MyBase.Columns("商品属性_単品_１１")
            Me.column商品属性_単品_１２ = MyBase.Columns("商品属性_単品_１２")
            Me.column商品属性_単品_１３ = MyBase.Columns("商品属性_単品_１３")
            Me.column商品属性_単品_１４ = MyBase.Columns("商品属性_単品_１４")
            Me.column商品属性_単品_１５ = MyBase.Columns("商品属性_単品_１５")
            Me.column商品属性_単品_１６ = MyBase.Columns("商品属性_単品_１６")
            Me.column商品属性_単品_１７ = MyBase.Columns("商品属性_単品_１７")
            Me.column商品属性_単品_１８ = MyBase.Columns("商品属性_単品_１８")
            Me.column商品属性_単品_１９ = MyBase.Columns("商品属性_単品_１９")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.columnレシート商品名 = New Global.System.Data.DataColumn("レシート商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレシート商品名)
            Me.columnレシート商品名半角カナ = New Global.System.Data.DataColumn("レシート商品名半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレシート商品名半角カナ)
            Me.column商品単品名称 = New Global.System.Data.DataColumn("商品単品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品単品名称)
            Me.column商品単品名称半角カナ = New Global.System.Data.DataColumn("商品単品名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品単品名称半角カナ)
            Me.column標準カラーコード = New Global.System.Data.DataColumn("標準カラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準カラーコード)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.columnカラー名称半角カナ = New Global.System.Data.DataColumn("カラー名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称半角カナ)
            Me.column共通サイズコード = New Global.System.Data.DataColumn("共通サイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共通サイズコード)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.columnサイズ名称半角カナ = New Global.System.Data.DataColumn("サイズ名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称半角カナ)
            Me.column小売指示売単価税抜 = New Global.System.Data.DataColumn("小売指示売単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税抜)
            Me.column小売指示売単価税込 = New Global.System.Data.DataColumn("小売指示売単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税込)
            Me.columnメーカー希望小売価格税抜_GTIN = New Global.System.Data.DataColumn("メーカー希望小売価格税抜_GTIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税抜_GTIN)
            Me.columnメーカー希望小売価格税込_GTIN = New Global.System.Data.DataColumn("メーカー希望小売価格税込_GTIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税込_GTIN)
            Me.columnＧＴＩＮ原価税抜 = New Global.System.Data.DataColumn("ＧＴＩＮ原価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＧＴＩＮ原価税抜)
            Me.columnＧＴＩＮ原価税込 = New Global.System.Data.DataColumn("ＧＴＩＮ原価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＧＴＩＮ原価税込)
            Me.column商品属性_単品_００ = New Global.System.Data.DataColumn("商品属性_単品_００", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_００)
            Me.column商品属性_単品_０１ = New Global.System.Data.DataColumn("商品属性_単品_０１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０１)
            Me.column商品属性_単品_０２ = New Global.System.Data.DataColumn("商品属性_単品_０２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０２)
            Me.column商品属性_単品_０３ = New Global.System.Data.DataColumn("商品属性_単品_０３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０３)
            Me.column商品属性_単品_０４ = New Global.System.Data.DataColumn("商品属性_単品_０４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０４)
            Me.column商品属性_単品_０５ = New Global.System.Data.DataColumn("商品属性_単品_０５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０５)
            Me.column商品属性_単品_０６ = New Global.System.Data.DataColumn("商品属性_単品_０６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０６)
            Me.column商品属性_単品_０７ = New Global.System.Data.DataColumn("商品属性_単品_０７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０７)
            Me.column商品属性_単品_０８ = New Global.System.Data.DataColumn("商品属性_単品_０８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０８)
            Me.column商品属性_単品_０９ = New Global.System.Data.DataColumn("商品属性_単品_０９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０９)
            Me.column商品属性_単品_１０ = New Global.System.Data.DataColumn("商品属性_単品_１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１０)
            Me.column商品属性_単品_１１ = New Global.System.Data.DataColumn("商品属性_単品_１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１１)
            Me.column商品属性_単品_１２ = New Global.System.Data.DataColumn("商品属性_単品_１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１２)
            Me.column商品属性_単品_１３ = New Global.System.Data.DataColumn("商品属性_単品_１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１３)
            Me.column商品属性_単品_１４ = New Global.System.Data.DataColumn("商品属性_単品_１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１４)
            Me.column商品属性_単品_１５ = New Global.System.Data.DataColumn("商品属性_単品_１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１５)
            Me.column商品属性_単品_１６ = New Global.System.Data.DataColumn("商品属性_単品_１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１６)
            Me.column商品属性_単品_１７ = New Global.System.Data.DataColumn("商品属性_単品_１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１７)
            Me.column商品属性_単品_１８ = New Global.System.Data.DataColumn("商品属性_単品_１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１８)
            Me.column商品属性_単品_１９ = New Global.System.Data.DataColumn("商品属性_単品_１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１９)
            Me.column初回作成日 = New Global.System.Data.DataColumn("初回作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初回作成日)
            Me.column最終更新日 = New Global.System.Data.DataColumn("最終更新日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column取引先型番, Me.column商品コード_ＧＴＩＮ}, true))
            Me.column取引先型番.AllowDBNull = false
            Me.column商品コード_ＧＴＩＮ.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New商品マスタ_カタログ_単品Row() As 商品マスタ_カタログ_単品Row
            Return CType(Me.NewRow,商品マスタ_カタログ_単品Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 商品マスタ_カタログ_単品Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(商品マスタ_カタログ_単品Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 商品マスタ_カタログ_単品RowChanged(Me, New 商品マスタ_カタログ_単品RowChangeEvent(CType(e.Row,商品マスタ_カタログ_単品Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 商品マスタ_カタログ_単品RowChanging(Me, New 商品マスタ_カタログ_単品RowChangeEvent(CType(e.Row,商品マスタ_カタログ_単品Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 商品マスタ_カタログ_単品RowDeleted(Me, New 商品マスタ_カタログ_単品RowChangeEvent(CType(e.Row,商品マスタ_カタログ_単品Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 商品マスタ_カタログ_単品RowDeleting(Me, New 商品マスタ_カタログ_単品RowChangeEvent(CType(e.Row,商品マスタ_カタログ_単品Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove商品マスタ_カタログ_単品Row(ByVal row As 商品マスタ_カタログ_単品Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JAN情報Row
        Inherits Global.System.Data.DataRow

        Private tableJAN情報 As JAN情報DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJAN情報 = CType(Me.Table,JAN情報DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JANメーカーコード() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.JANメーカーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'JANメーカーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.JANメーカーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JANアイテムコード() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.JANアイテムコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'JANアイテムコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.JANアイテムコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.商品コード_ＧＴＩＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 '商品コード_ＧＴＩＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property レシート商品名() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.レシート商品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'レシート商品名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.レシート商品名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.メーカーカラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準カラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.標準カラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 '標準カラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.標準カラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.カラー名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.カラー名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.カラー名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.カラー名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 細分類メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.細分類メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 '細分類メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.細分類メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.共通サイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 '共通サイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.共通サイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.サイズ名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.サイズ名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.サイズ名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JAN売価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJAN情報.JAN売価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JAN情報' にある列 'JAN売価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJAN情報.JAN売価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJANメーカーコードNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.JANメーカーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJANメーカーコードNull()
            Me(Me.tableJAN情報.JANメーカーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJANアイテムコードNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.JANアイテムコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJANアイテムコードNull()
            Me(Me.tableJAN情報.JANアイテムコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.tableJAN情報.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isレシート商品名Null() As Boolean
            Return Me.IsNull(Me.tableJAN情報.レシート商品名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setレシート商品名Null()
            Me(Me.tableJAN情報.レシート商品名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.tableJAN情報.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is標準カラーコードNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.標準カラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set標準カラーコードNull()
            Me(Me.tableJAN情報.標準カラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.tableJAN情報.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称Null()
            Me(Me.tableJAN情報.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.カラー名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.tableJAN情報.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is細分類メーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.細分類メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set細分類メーカーサイズコードNull()
            Me(Me.tableJAN情報.細分類メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is共通サイズコードNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.共通サイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set共通サイズコードNull()
            Me(Me.tableJAN情報.共通サイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.tableJAN情報.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.tableJAN情報.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称Null()
            Me(Me.tableJAN情報.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.tableJAN情報.サイズ名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.tableJAN情報.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJAN売価Null() As Boolean
            Return Me.IsNull(Me.tableJAN情報.JAN売価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJAN売価Null()
            Me(Me.tableJAN情報.JAN売価Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 単品_型番Row
        Inherits Global.System.Data.DataRow

        Private table単品_型番 As 単品_型番DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table単品_型番 = CType(Me.Table,単品_型番DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.取引先型番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品コード_GTIN_() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.商品コード_GTIN_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '商品コード（GTIN）' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.商品コード_GTIN_Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property レシート商品名() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.レシート商品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'レシート商品名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.レシート商品名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.メーカーカラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.カラー名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.カラー名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー表示用() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.カラー表示用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'カラー表示用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.カラー表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.サイズ名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ表示用() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.サイズ表示用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'サイズ表示用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.サイズ表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.小売指示売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.小売指示売単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 展開予定開始日() As Date
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.展開予定開始日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '展開予定開始日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.展開予定開始日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 展開予定終了日() As Date
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.展開予定終了日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '展開予定終了日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.展開予定終了日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 有効日() As Date
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.有効日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '有効日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.有効日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.商品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.商品名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 製造元企業GLN() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.製造元企業GLNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '製造元企業GLN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.製造元企業GLNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property シーズンコード() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.シーズンコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'シーズンコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.シーズンコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーブランド() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.メーカーブランドColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'メーカーブランド' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.メーカーブランドColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品管理区分() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.商品管理区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '商品管理区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.商品管理区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番補助() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.取引先型番補助Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '取引先型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.取引先型番補助Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property グループ() As String
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.グループColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'グループ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.グループColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番Null()
            Me(Me.table単品_型番.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品コード_GTIN_Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.商品コード_GTIN_Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品コード_GTIN_Null()
            Me(Me.table単品_型番.商品コード_GTIN_Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isレシート商品名Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.レシート商品名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setレシート商品名Null()
            Me(Me.table単品_型番.レシート商品名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table単品_型番.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称Null()
            Me(Me.table単品_型番.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー表示用Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.カラー表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー表示用Null()
            Me(Me.table単品_型番.カラー表示用Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table単品_型番.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称Null()
            Me(Me.table単品_型番.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ表示用Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.サイズ表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ表示用Null()
            Me(Me.table単品_型番.サイズ表示用Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.小売指示売単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table単品_型番.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is展開予定開始日Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.展開予定開始日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set展開予定開始日Null()
            Me(Me.table単品_型番.展開予定開始日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is展開予定終了日Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.展開予定終了日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set展開予定終了日Null()
            Me(Me.table単品_型番.展開予定終了日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is有効日Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.有効日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set有効日Null()
            Me(Me.table単品_型番.有効日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.商品名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品名称Null()
            Me(Me.table単品_型番.商品名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is製造元企業GLNNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.製造元企業GLNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set製造元企業GLNNull()
            Me(Me.table単品_型番.製造元企業GLNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsシーズンコードNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.シーズンコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetシーズンコードNull()
            Me(Me.table単品_型番.シーズンコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーブランドNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.メーカーブランドColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーブランドNull()
            Me(Me.table単品_型番.メーカーブランドColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品管理区分Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.商品管理区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品管理区分Null()
            Me(Me.table単品_型番.商品管理区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番補助Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.取引先型番補助Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番補助Null()
            Me(Me.table単品_型番.取引先型番補助Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsグループNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.グループColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetグループNull()
            Me(Me.table単品_型番.グループColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 商品マスタ_カタログ_型番Row
        Inherits Global.System.Data.DataRow

        Private table商品マスタ_カタログ_型番 As 商品マスタ_カタログ_型番DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table商品マスタ_カタログ_型番 = CType(Me.Table,商品マスタ_カタログ_型番DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.取引先型番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番補助() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.取引先型番補助Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '取引先型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.取引先型番補助Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property グループ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.グループColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 'グループ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.グループColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.取引先型番名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '取引先型番名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.取引先型番名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 製造元企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.製造元企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '製造元企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.製造元企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品管理区分() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品管理区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品管理区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品管理区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property プロパー_セール区分() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.プロパー_セール区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 'プロパー_セール区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.プロパー_セール区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 展開予定開始日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.展開予定開始日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '展開予定開始日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.展開予定開始日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 展開予定終了日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.展開予定終了日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '展開予定終了日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.展開予定終了日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 展開年度() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.展開年度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '展開年度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.展開年度Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカー希望小売価格税抜_スタイル() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.メーカー希望小売価格税抜_スタイルColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 'メーカー希望小売価格税抜_スタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.メーカー希望小売価格税抜_スタイルColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカー希望小売価格税込_スタイル() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.メーカー希望小売価格税込_スタイルColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 'メーカー希望小売価格税込_スタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.メーカー希望小売価格税込_スタイルColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property シーズンコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.シーズンコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 'シーズンコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.シーズンコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーブランド() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.メーカーブランドColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 'メーカーブランド' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.メーカーブランドColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品カテゴリー() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品カテゴリーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品カテゴリー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品カテゴリーColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品標準分類コード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品標準分類コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品標準分類コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品標準分類コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 素材１() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.素材１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '素材１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.素材１Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 素材２() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.素材２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '素材２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.素材２Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原産国() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.原産国Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '原産国' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.原産国Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_００() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_００Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_００' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_００Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０１() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_０１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０１Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０２() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_０２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０２Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０３() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_０３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０３Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０４() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_０４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０４Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０５() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_０５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０５Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０６() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_０６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０６Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０７() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_０７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０７Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０８() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_０８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０８Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０９() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_０９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０９Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１０() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１０Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１１() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１１Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１２() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１２Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１３() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１３Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１４() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１４Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１５() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１５Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１６() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１６Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１７() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１７Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１８() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１８Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_１９() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '商品属性_スタイル_１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１９Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税区分() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.税区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.税区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.税率Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.税率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 有効日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.有効日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '有効日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.有効日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 削除予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.削除予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '削除予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.削除予定日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位入数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.発注単位入数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '発注単位入数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.発注単位入数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.発注単位数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '発注単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.発注単位数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 最小発注単位() As Integer
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.最小発注単位Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '最小発注単位' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.最小発注単位Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入形態() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.納入形態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '納入形態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.納入形態Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初回作成日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.初回作成日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '初回作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.初回作成日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 最終更新日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番.最終更新日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番' にある列 '最終更新日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番.最終更新日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番Null()
            Me(Me.table商品マスタ_カタログ_型番.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番補助Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.取引先型番補助Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番補助Null()
            Me(Me.table商品マスタ_カタログ_型番.取引先型番補助Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsグループNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.グループColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetグループNull()
            Me(Me.table商品マスタ_カタログ_型番.グループColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品名称Null()
            Me(Me.table商品マスタ_カタログ_型番.商品名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品名称半角カナNull()
            Me(Me.table商品マスタ_カタログ_型番.商品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番名称Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.取引先型番名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番名称Null()
            Me(Me.table商品マスタ_カタログ_型番.取引先型番名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is製造元企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.製造元企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set製造元企業ＧＬＮNull()
            Me(Me.table商品マスタ_カタログ_型番.製造元企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品管理区分Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品管理区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品管理区分Null()
            Me(Me.table商品マスタ_カタログ_型番.商品管理区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isプロパー_セール区分Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.プロパー_セール区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setプロパー_セール区分Null()
            Me(Me.table商品マスタ_カタログ_型番.プロパー_セール区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is展開予定開始日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.展開予定開始日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set展開予定開始日Null()
            Me(Me.table商品マスタ_カタログ_型番.展開予定開始日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is展開予定終了日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.展開予定終了日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set展開予定終了日Null()
            Me(Me.table商品マスタ_カタログ_型番.展開予定終了日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is展開年度Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.展開年度Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set展開年度Null()
            Me(Me.table商品マスタ_カタログ_型番.展開年度Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isメーカー希望小売価格税抜_スタイルNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.メーカー希望小売価格税抜_スタイルColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setメーカー希望小売価格税抜_スタイルNull()
            Me(Me.table商品マスタ_カタログ_型番.メーカー希望小売価格税抜_スタイルColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isメーカー希望小売価格税込_スタイルNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.メーカー希望小売価格税込_スタイルColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setメーカー希望小売価格税込_スタイルNull()
            Me(Me.table商品マスタ_カタログ_型番.メーカー希望小売価格税込_スタイルColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsシーズンコードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.シーズンコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetシーズンコードNull()
            Me(Me.table商品マスタ_カタログ_型番.シーズンコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーブランドNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.メーカーブランドColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーブランドNull()
            Me(Me.table商品マスタ_カタログ_型番.メーカーブランドColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品カテゴリーNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品カテゴリーColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品カテゴリーNull()
            Me(Me.table商品マスタ_カタログ_型番.商品カテゴリーColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品標準分類コードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品標準分類コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品標準分類コードNull()
            Me(Me.table商品マスタ_カタログ_型番.商品標準分類コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is素材１Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.素材１Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set素材１Null()
            Me(Me.table商品マスタ_カタログ_型番.素材１Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is素材２Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.素材２Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set素材２Null()
            Me(Me.table商品マスタ_カタログ_型番.素材２Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原産国Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.原産国Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原産国Null()
            Me(Me.table商品マスタ_カタログ_型番.原産国Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_００Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_００Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_００Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_００Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_０１Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０１Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_０１Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０１Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_０２Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０２Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_０２Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０２Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_０３Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０３Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_０３Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０３Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_０４Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０４Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_０４Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０４Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_０５Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０５Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_０５Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０５Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_０６Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０６Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_０６Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０６Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_０７Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０７Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_０７Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０７Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_０８Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０８Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_０８Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０８Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_０９Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０９Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_０９Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_０９Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１０Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１０Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１０Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１０Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１１Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１１Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１１Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１１Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１２Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１２Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１２Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１２Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１３Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１３Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１３Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１３Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１４Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１４Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１４Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１４Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１５Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１５Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１５Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１５Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１６Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１６Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１６Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１６Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１７Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１７Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１７Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１７Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１８Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１８Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１８Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１８Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_スタイル_１９Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１９Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_スタイル_１９Null()
            Me(Me.table商品マスタ_カタログ_型番.商品属性_スタイル_１９Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税区分Null()
            Me(Me.table商品マスタ_カタログ_型番.税区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税率Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.税率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税率Null()
            Me(Me.table商品マスタ_カタログ_型番.税率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is有効日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.有効日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set有効日Null()
            Me(Me.table商品マスタ_カタログ_型番.有効日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is削除予定日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.削除予定日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set削除予定日Null()
            Me(Me.table商品マスタ_カタログ_型番.削除予定日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位入数Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.発注単位入数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位入数Null()
            Me(Me.table商品マスタ_カタログ_型番.発注単位入数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位数Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.発注単位数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位数Null()
            Me(Me.table商品マスタ_カタログ_型番.発注単位数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is最小発注単位Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.最小発注単位Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set最小発注単位Null()
            Me(Me.table商品マスタ_カタログ_型番.最小発注単位Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納入形態Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.納入形態Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納入形態Null()
            Me(Me.table商品マスタ_カタログ_型番.納入形態Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is初回作成日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.初回作成日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set初回作成日Null()
            Me(Me.table商品マスタ_カタログ_型番.初回作成日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is最終更新日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_型番.最終更新日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set最終更新日Null()
            Me(Me.table商品マスタ_カタログ_型番.最終更新日Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 商品マスタ_カタログ_単品Row
        Inherits Global.System.Data.DataRow

        Private table商品マスタ_カタログ_単品 As 商品マスタ_カタログ_単品DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table商品マスタ_カタログ_単品 = CType(Me.Table,商品マスタ_カタログ_単品DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.取引先型番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品コード_ＧＴＩＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品コード_ＧＴＩＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property レシート商品名() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.レシート商品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'レシート商品名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.レシート商品名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property レシート商品名半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.レシート商品名半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'レシート商品名半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.レシート商品名半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品単品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品単品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品単品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品単品名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品単品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品単品名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品単品名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品単品名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準カラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.標準カラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '標準カラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.標準カラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.メーカーカラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.カラー名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.カラー名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.カラー名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.カラー名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.共通サイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '共通サイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.共通サイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.サイズ名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.サイズ名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.サイズ名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '小売指示売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカー希望小売価格税抜_GTIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税抜_GTINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'メーカー希望小売価格税抜_GTIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税抜_GTINColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカー希望小売価格税込_GTIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税込_GTINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'メーカー希望小売価格税込_GTIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税込_GTINColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ＧＴＩＮ原価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'ＧＴＩＮ原価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ＧＴＩＮ原価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'ＧＴＩＮ原価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_００() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_００Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_００' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_００Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０１() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０１Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０２() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０２Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０３() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０３Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０４() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０４Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０５() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０５Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０６() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０６Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０７() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０７Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０８() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０８Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０９() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０９Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１０() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１０Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１１() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１１Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１２() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１２Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１３() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１３Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１４() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１４Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１５() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１５Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１６() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１６Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１７() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１７Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１８() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１８Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１９() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１９Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初回作成日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.初回作成日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '初回作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.初回作成日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 最終更新日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.最終更新日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '最終更新日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.最終更新日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番Null()
            Me(Me.table商品マスタ_カタログ_単品.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table商品マスタ_カタログ_単品.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isレシート商品名Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.レシート商品名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setレシート商品名Null()
            Me(Me.table商品マスタ_カタログ_単品.レシート商品名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isレシート商品名半角カナNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.レシート商品名半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setレシート商品名半角カナNull()
            Me(Me.table商品マスタ_カタログ_単品.レシート商品名半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品単品名称Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品単品名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品単品名称Null()
            Me(Me.table商品マスタ_カタログ_単品.商品単品名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品単品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品単品名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品単品名称半角カナNull()
            Me(Me.table商品マスタ_カタログ_単品.商品単品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is標準カラーコードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.標準カラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set標準カラーコードNull()
            Me(Me.table商品マスタ_カタログ_単品.標準カラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table商品マスタ_カタログ_単品.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称Null()
            Me(Me.table商品マスタ_カタログ_単品.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.カラー名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.table商品マスタ_カタログ_単品.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is共通サイズコードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.共通サイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set共通サイズコードNull()
            Me(Me.table商品マスタ_カタログ_単品.共通サイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table商品マスタ_カタログ_単品.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称Null()
            Me(Me.table商品マスタ_カタログ_単品.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.サイズ名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.table商品マスタ_カタログ_単品.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.小売指示売単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is小売指示売単価税込Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.小売指示売単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set小売指示売単価税込Null()
            Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isメーカー希望小売価格税抜_GTINNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税抜_GTINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setメーカー希望小売価格税抜_GTINNull()
            Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税抜_GTINColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isメーカー希望小売価格税込_GTINNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税込_GTINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setメーカー希望小売価格税込_GTINNull()
            Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税込_GTINColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsＧＴＩＮ原価税抜Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetＧＴＩＮ原価税抜Null()
            Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsＧＴＩＮ原価税込Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetＧＴＩＮ原価税込Null()
            Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_００Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_００Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_００Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_００Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_０１Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_０１Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_０１Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０１Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_０２Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_０２Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_０２Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０２Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_０３Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_０３Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_０３Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０３Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_０４Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_０４Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_０４Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０４Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_０５Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_０５Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_０５Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０５Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_０６Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_０６Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_０６Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０６Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_０７Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_０７Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_０７Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０７Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_０８Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_０８Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_０８Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０８Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_０９Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_０９Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_０９Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０９Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１０Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１０Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１０Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１０Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１１Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１１Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１１Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１１Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１２Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１２Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１２Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１２Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１３Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１３Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１３Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１３Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１４Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１４Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１４Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１４Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１５Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１５Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１５Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１５Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１６Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１６Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１６Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１６Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１７Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１７Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１７Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１７Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１８Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１８Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１８Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１８Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１９Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１９Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１９Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１９Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is初回作成日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.初回作成日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set初回作成日Null()
            Me(Me.table商品マスタ_カタログ_単品.初回作成日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is最終更新日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.最終更新日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set最終更新日Null()
            Me(Me.table商品マスタ_カタログ_単品.最終更新日Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JAN情報RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As JAN情報Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JAN情報Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JAN情報Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class 単品_型番RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 単品_型番Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 単品_型番Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As 単品_型番Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class 商品マスタ_カタログ_型番RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 商品マスタ_カタログ_型番Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 商品マスタ_カタログ_型番Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As 商品マスタ_カタログ_型番Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class 商品マスタ_カタログ_単品RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 商品マスタ_カタログ_単品Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 商品マスタ_カタログ_単品Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As 商品マスタ_カタログ_単品Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
