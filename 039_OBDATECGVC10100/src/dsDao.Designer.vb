Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDao")>  _
Partial Public Class dsDao
    Inherits Global.System.Data.DataSet

    Private table商品選択 As 商品選択DataTable

    Private tableSQLArgument As SQLArgumentDataTable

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
    Public ReadOnly Property 商品選択() As 商品選択DataTable
        Get
            Return Me.table商品選択
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property SQLArgument() As SQLArgumentDataTable
        Get
            Return Me.tableSQLArgument
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDao = CType(MyBase.Clone, dsDao)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.table商品選択 = CType(MyBase.Tables("商品選択"), 商品選択DataTable)
        If (Not (Me.table商品選択) Is Nothing) Then
            Me.table商品選択.InitVars
        End If
        Me.tableSQLArgument = CType(MyBase.Tables("SQLArgument"), SQLArgumentDataTable)
        If (Not (Me.tableSQLArgument) Is Nothing) Then
            Me.tableSQLArgument.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Namespace = "http://tempuri.org/dsDao.xsd"
        Me.EnforceConstraints = true
        Me.table商品選択 = New 商品選択DataTable()
        MyBase.Tables.Add(Me.table商品選択)
        Me.tableSQLArgument = New SQLArgumentDataTable()
        MyBase.Tables.Add(Me.tableSQLArgument)
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub 商品選択RowChangeEventHandler(ByVal sender As Object, ByVal e As 商品選択RowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SQLArgumentRowChangeEventHandler(ByVal sender As Object, ByVal e As SQLArgumentRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 商品選択DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品選択Row)

        Private column選択 As Global.System.Data.DataColumn

        Private column取引先型番 As Global.System.Data.DataColumn

        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column品別番号 As Global.System.Data.DataColumn

        Private columnMX_有効日 As Global.System.Data.DataColumn

        Private column百貨店商品コード As Global.System.Data.DataColumn

        Private column百貨店補助コード As Global.System.Data.DataColumn

        Private column取引条件コード As Global.System.Data.DataColumn

        Private column仕入区分 As Global.System.Data.DataColumn

        Private columnメーカーカラーコード As Global.System.Data.DataColumn

        Private columnメーカーサイズコード As Global.System.Data.DataColumn

        Private column取引先型番補助 As Global.System.Data.DataColumn

        Private column原単価 As Global.System.Data.DataColumn

        Private column売単価 As Global.System.Data.DataColumn

        Private column原価入力区分 As Global.System.Data.DataColumn

        Private column原価率 As Global.System.Data.DataColumn

        Private column型番コード As Global.System.Data.DataColumn

        Private column標準カラーコード As Global.System.Data.DataColumn

        Private columnカラー名称 As Global.System.Data.DataColumn

        Private columnカラー名称半角カナ As Global.System.Data.DataColumn

        Private column共通サイズコード As Global.System.Data.DataColumn

        Private columnサイズ名称 As Global.System.Data.DataColumn

        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn

        Private columnカラー_サイズ As Global.System.Data.DataColumn

        Private column発注単位数 As Global.System.Data.DataColumn

        Private column税区分 As Global.System.Data.DataColumn

        Private column税率 As Global.System.Data.DataColumn

        Private column納入形態 As Global.System.Data.DataColumn

        Private column原価算出区分 As Global.System.Data.DataColumn

        Private column商品名称 As Global.System.Data.DataColumn

        Private column商品名称半角カナ As Global.System.Data.DataColumn

        Private column発注単位入数 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "商品選択"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 選択Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択
            End Get
        End Property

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
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MX_有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMX_有効日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店補助コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 取引条件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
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
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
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
        Public ReadOnly Property 原単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原単価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 売単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売単価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 原価入力区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価入力区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 原価率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価率
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 型番コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column型番コード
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
        Public ReadOnly Property 共通サイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column共通サイズコード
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
        Public ReadOnly Property カラー_サイズColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー_サイズ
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
        Public ReadOnly Property 納入形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入形態
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 原価算出区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価算出区分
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
        Public ReadOnly Property 発注単位入数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位入数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 商品選択Row
            Get
                Return CType(Me.Rows(index), 商品選択Row)
            End Get
        End Property

        Public Event 商品選択RowChanging As 商品選択RowChangeEventHandler

        Public Event 商品選択RowChanged As 商品選択RowChangeEventHandler

        Public Event 商品選択RowDeleting As 商品選択RowChangeEventHandler

        Public Event 商品選択RowDeleted As 商品選択RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add商品選択Row(ByVal row As 商品選択Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 商品選択DataTable = CType(MyBase.Clone, 商品選択DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 商品選択DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column選択 = MyBase.Columns("選択")
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.columnMX_有効日 = MyBase.Columns("MX_有効日")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店補助コード = MyBase.Columns("百貨店補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
            Me.column原単価 = MyBase.Columns("原単価")
            Me.column売単価 = MyBase.Columns("売単価")
            Me.column原価入力区分 = MyBase.Columns("原価入力区分")
            Me.column原価率 = MyBase.Columns("原価率")
            Me.column型番コード = MyBase.Columns("型番コード")
            Me.column標準カラーコード = MyBase.Columns("標準カラーコード")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.column共通サイズコード = MyBase.Columns("共通サイズコード")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.columnカラー_サイズ = MyBase.Columns("カラー_サイズ")
            Me.column発注単位数 = MyBase.Columns("発注単位数")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column税率 = MyBase.Columns("税率")
            Me.column納入形態 = MyBase.Columns("納入形態")
            Me.column原価算出区分 = MyBase.Columns("原価算出区分")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column商品名称半角カナ = MyBase.Columns("商品名称半角カナ")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.columnMX_有効日 = New Global.System.Data.DataColumn("MX_有効日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMX_有効日)
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店補助コード = New Global.System.Data.DataColumn("百貨店補助コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店補助コード)
            Me.column取引条件コード = New Global.System.Data.DataColumn("取引条件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.column取引先型番補助 = New Global.System.Data.DataColumn("取引先型番補助", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番補助)
            Me.column原単価 = New Global.System.Data.DataColumn("原単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原単価)
            Me.column売単価 = New Global.System.Data.DataColumn("売単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売単価)
            Me.column原価入力区分 = New Global.System.Data.DataColumn("原価入力区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価入力区分)
            Me.column原価率 = New Global.System.Data.DataColumn("原価率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価率)
            Me.column型番コード = New Global.System.Data.DataColumn("型番コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column型番コード)
            Me.column標準カラーコード = New Global.System.Data.DataColumn("標準カラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準カラーコード)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.columnカラー名称半角カナ = New Global.System.Data.DataColumn("カラー名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称半角カナ)
            Me.column共通サイズコード = New Global.System.Data.DataColumn("共通サイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共通サイズコード)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.columnサイズ名称半角カナ = New Global.System.Data.DataColumn("サイズ名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称半角カナ)
            Me.columnカラー_サイズ = New Global.System.Data.DataColumn("カラー_サイズ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー_サイズ)
            Me.column発注単位数 = New Global.System.Data.DataColumn("発注単位数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位数)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.column税率 = New Global.System.Data.DataColumn("税率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率)
            Me.column納入形態 = New Global.System.Data.DataColumn("納入形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入形態)
            Me.column原価算出区分 = New Global.System.Data.DataColumn("原価算出区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価算出区分)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.column商品名称半角カナ = New Global.System.Data.DataColumn("商品名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称半角カナ)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.column選択.DefaultValue = CType(false, Boolean)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New商品選択Row() As 商品選択Row
            Return CType(Me.NewRow, 商品選択Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 商品選択Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(商品選択Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 商品選択RowChanged(Me, New 商品選択RowChangeEvent(CType(e.Row, 商品選択Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 商品選択RowChanging(Me, New 商品選択RowChangeEvent(CType(e.Row, 商品選択Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 商品選択RowDeleted(Me, New 商品選択RowChangeEvent(CType(e.Row, 商品選択Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 商品選択RowDeleting(Me, New 商品選択RowChangeEvent(CType(e.Row, 商品選択Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove商品選択Row(ByVal row As 商品選択Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 商品選択Row
        Inherits Global.System.Data.DataRow

        Private table商品選択 As 商品選択DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table商品選択 = CType(Me.Table, 商品選択DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 選択() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table商品選択.選択Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '選択' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.table商品選択.選択Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.取引先型番Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.商品コード_ＧＴＩＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '商品コード_ＧＴＩＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.百貨店企業ＧＬＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '百貨店企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.百貨店店舗ＧＬＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '百貨店店舗ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 品別番号() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.品別番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '品別番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MX_有効日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品選択.MX_有効日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 'MX_有効日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.table商品選択.MX_有効日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.百貨店商品コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.百貨店商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店補助コード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.百貨店補助コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '百貨店補助コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.百貨店補助コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引条件コード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.取引条件コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.取引条件コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入区分() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.仕入区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.メーカーカラーコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.メーカーカラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.メーカーサイズコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番補助() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.取引先型番補助Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '取引先型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.取引先型番補助Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品選択.原単価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '原単価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table商品選択.原単価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 売単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品選択.売単価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '売単価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table商品選択.売単価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原価入力区分() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.原価入力区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '原価入力区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.原価入力区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原価率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品選択.原価率Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '原価率' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table商品選択.原価率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 型番コード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.型番コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '型番コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.型番コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準カラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.標準カラーコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '標準カラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.標準カラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.カラー名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.カラー名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.カラー名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.カラー名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.共通サイズコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '共通サイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.共通サイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.サイズ名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.サイズ名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.サイズ名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー_サイズ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.カラー_サイズColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 'カラー_サイズ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.カラー_サイズColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table商品選択.発注単位数Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '発注単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.table商品選択.発注単位数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税区分() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.税区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.税区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品選択.税率Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '税率' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table商品選択.税率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入形態() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.納入形態Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '納入形態' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.納入形態Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原価算出区分() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.原価算出区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '原価算出区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.原価算出区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.商品名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.商品名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品選択.商品名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '商品名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table商品選択.商品名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位入数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table商品選択.発注単位入数Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品選択' にある列 '発注単位入数' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.table商品選択.発注単位入数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.table商品選択.選択Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set選択Null()
            Me(Me.table商品選択.選択Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table商品選択.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番Null()
            Me(Me.table商品選択.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table商品選択.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table商品選択.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table商品選択.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table商品選択.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table商品選択.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.table商品選択.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table商品選択.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set品別番号Null()
            Me(Me.table商品選択.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMX_有効日Null() As Boolean
            Return Me.IsNull(Me.table商品選択.MX_有効日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMX_有効日Null()
            Me(Me.table商品選択.MX_有効日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table商品選択.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table商品選択.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店補助コードNull() As Boolean
            Return Me.IsNull(Me.table商品選択.百貨店補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店補助コードNull()
            Me(Me.table商品選択.百貨店補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table商品選択.取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引条件コードNull()
            Me(Me.table商品選択.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table商品選択.仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入区分Null()
            Me(Me.table商品選択.仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table商品選択.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table商品選択.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table商品選択.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table商品選択.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番補助Null() As Boolean
            Return Me.IsNull(Me.table商品選択.取引先型番補助Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番補助Null()
            Me(Me.table商品選択.取引先型番補助Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原単価Null() As Boolean
            Return Me.IsNull(Me.table商品選択.原単価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原単価Null()
            Me(Me.table商品選択.原単価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is売単価Null() As Boolean
            Return Me.IsNull(Me.table商品選択.売単価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set売単価Null()
            Me(Me.table商品選択.売単価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原価入力区分Null() As Boolean
            Return Me.IsNull(Me.table商品選択.原価入力区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原価入力区分Null()
            Me(Me.table商品選択.原価入力区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原価率Null() As Boolean
            Return Me.IsNull(Me.table商品選択.原価率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原価率Null()
            Me(Me.table商品選択.原価率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is型番コードNull() As Boolean
            Return Me.IsNull(Me.table商品選択.型番コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set型番コードNull()
            Me(Me.table商品選択.型番コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is標準カラーコードNull() As Boolean
            Return Me.IsNull(Me.table商品選択.標準カラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set標準カラーコードNull()
            Me(Me.table商品選択.標準カラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table商品選択.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称Null()
            Me(Me.table商品選択.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table商品選択.カラー名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.table商品選択.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is共通サイズコードNull() As Boolean
            Return Me.IsNull(Me.table商品選択.共通サイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set共通サイズコードNull()
            Me(Me.table商品選択.共通サイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table商品選択.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称Null()
            Me(Me.table商品選択.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table商品選択.サイズ名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.table商品選択.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー_サイズNull() As Boolean
            Return Me.IsNull(Me.table商品選択.カラー_サイズColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー_サイズNull()
            Me(Me.table商品選択.カラー_サイズColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位数Null() As Boolean
            Return Me.IsNull(Me.table商品選択.発注単位数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位数Null()
            Me(Me.table商品選択.発注単位数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table商品選択.税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税区分Null()
            Me(Me.table商品選択.税区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税率Null() As Boolean
            Return Me.IsNull(Me.table商品選択.税率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税率Null()
            Me(Me.table商品選択.税率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納入形態Null() As Boolean
            Return Me.IsNull(Me.table商品選択.納入形態Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納入形態Null()
            Me(Me.table商品選択.納入形態Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原価算出区分Null() As Boolean
            Return Me.IsNull(Me.table商品選択.原価算出区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原価算出区分Null()
            Me(Me.table商品選択.原価算出区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table商品選択.商品名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品名称Null()
            Me(Me.table商品選択.商品名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table商品選択.商品名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品名称半角カナNull()
            Me(Me.table商品選択.商品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位入数Null() As Boolean
            Return Me.IsNull(Me.table商品選択.発注単位入数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位入数Null()
            Me(Me.table商品選択.発注単位入数Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class 商品選択RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 商品選択Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 商品選択Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As 商品選択Row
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class SQLArgumentDataTable
        Inherits Global.System.Data.TypedTableBase(Of SQLArgumentRow)

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column品番コード As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SQLArgument"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 品番コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column品番コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SQLArgumentRow
            Get
                Return CType(Me.Rows(index), SQLArgumentRow)
            End Get
        End Property

        Public Event SQLArgumentRowChanging As SQLArgumentRowChangeEventHandler

        Public Event SQLArgumentRowChanged As SQLArgumentRowChangeEventHandler

        Public Event SQLArgumentRowDeleting As SQLArgumentRowChangeEventHandler

        Public Event SQLArgumentRowDeleted As SQLArgumentRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSQLArgumentRow(ByVal row As SQLArgumentRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SQLArgumentDataTable = CType(MyBase.Clone, SQLArgumentDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SQLArgumentDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column品番コード = MyBase.Columns("品番コード")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column品番コード = New Global.System.Data.DataColumn("品番コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品番コード)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSQLArgumentRow() As SQLArgumentRow
            Return CType(Me.NewRow, SQLArgumentRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SQLArgumentRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SQLArgumentRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SQLArgumentRowChanged(Me, New SQLArgumentRowChangeEvent(CType(e.Row, SQLArgumentRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SQLArgumentRowChanging(Me, New SQLArgumentRowChangeEvent(CType(e.Row, SQLArgumentRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SQLArgumentRowDeleted(Me, New SQLArgumentRowChangeEvent(CType(e.Row, SQLArgumentRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SQLArgumentRowDeleting(Me, New SQLArgumentRowChangeEvent(CType(e.Row, SQLArgumentRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSQLArgumentRow(ByVal row As SQLArgumentRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SQLArgumentRow
        Inherits Global.System.Data.DataRow

        Private tableSQLArgument As SQLArgumentDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSQLArgument = CType(Me.Table, SQLArgumentDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSQLArgument.百貨店店舗ＧＬＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SQLArgument' にある列 '百貨店店舗ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSQLArgument.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 品番コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableSQLArgument.品番コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SQLArgument' にある列 '品番コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSQLArgument.品番コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.tableSQLArgument.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.tableSQLArgument.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is品番コードNull() As Boolean
            Return Me.IsNull(Me.tableSQLArgument.品番コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set品番コードNull()
            Me(Me.tableSQLArgument.品番コードColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SQLArgumentRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SQLArgumentRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SQLArgumentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SQLArgumentRow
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
