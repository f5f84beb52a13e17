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

    Private table提案入力 As 提案入力DataTable

    Private table実績ヘダー As 実績ヘダーDataTable

    Private table実績明細 As 実績明細DataTable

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
    Public ReadOnly Property 提案入力() As 提案入力DataTable
        Get
            Return Me.table提案入力
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property 実績ヘダー() As 実績ヘダーDataTable
        Get
            Return Me.table実績ヘダー
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property 実績明細() As 実績明細DataTable
        Get
            Return Me.table実績明細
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
        Me.table提案入力 = CType(MyBase.Tables("提案入力"), 提案入力DataTable)
        If (Not (Me.table提案入力) Is Nothing) Then
            Me.table提案入力.InitVars
        End If
        Me.table実績ヘダー = CType(MyBase.Tables("実績ヘダー"), 実績ヘダーDataTable)
        If (Not (Me.table実績ヘダー) Is Nothing) Then
            Me.table実績ヘダー.InitVars
        End If
        Me.table実績明細 = CType(MyBase.Tables("実績明細"), 実績明細DataTable)
        If (Not (Me.table実績明細) Is Nothing) Then
            Me.table実績明細.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Namespace = "http://tempuri.org/dsDao.xsd"
        Me.EnforceConstraints = true
        Me.table提案入力 = New 提案入力DataTable()
        MyBase.Tables.Add(Me.table提案入力)
        Me.table実績ヘダー = New 実績ヘダーDataTable()
        MyBase.Tables.Add(Me.table実績ヘダー)
        Me.table実績明細 = New 実績明細DataTable()
        MyBase.Tables.Add(Me.table実績明細)
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub 提案入力RowChangeEventHandler(ByVal sender As Object, ByVal e As 提案入力RowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub 実績ヘダーRowChangeEventHandler(ByVal sender As Object, ByVal e As 実績ヘダーRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub 実績明細RowChangeEventHandler(ByVal sender As Object, ByVal e As 実績明細RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 提案入力DataTable
        Inherits Global.System.Data.TypedTableBase(Of 提案入力Row)

        Private column選択 As Global.System.Data.DataColumn

        Private column行 As Global.System.Data.DataColumn

        Private column型番 As Global.System.Data.DataColumn

        Private column型番補助 As Global.System.Data.DataColumn

        Private column表示用_型番 As Global.System.Data.DataColumn

        Private columnカラーサイズ As Global.System.Data.DataColumn

        Private columnＪＡＮ As Global.System.Data.DataColumn

        Private column商品名称 As Global.System.Data.DataColumn

        Private column商品名称半角カナ As Global.System.Data.DataColumn

        Private column標準カラーコード As Global.System.Data.DataColumn

        Private columnメーカーカラーコード As Global.System.Data.DataColumn

        Private columnカラー名称 As Global.System.Data.DataColumn

        Private columnカラー名称半角カナ As Global.System.Data.DataColumn

        Private column共通サイズコード As Global.System.Data.DataColumn

        Private columnメーカーサイズコード As Global.System.Data.DataColumn

        Private columnサイズ名称 As Global.System.Data.DataColumn

        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn

        Private column百貨店商品コード As Global.System.Data.DataColumn

        Private column百貨店商品補助コード As Global.System.Data.DataColumn

        Private column取引条件コード As Global.System.Data.DataColumn

        Private column発注単位数 As Global.System.Data.DataColumn

        Private column発注単位入数 As Global.System.Data.DataColumn

        Private column納品提案数量 As Global.System.Data.DataColumn

        Private column原単価 As Global.System.Data.DataColumn

        Private column売単価 As Global.System.Data.DataColumn

        Private column原価金額 As Global.System.Data.DataColumn

        Private column売価金額 As Global.System.Data.DataColumn

        Private column原価入力区分 As Global.System.Data.DataColumn

        Private column原価算出区分 As Global.System.Data.DataColumn

        Private column原価率 As Global.System.Data.DataColumn

        Private column入力状態区分 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "提案入力"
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
        Public ReadOnly Property 行Column() As Global.System.Data.DataColumn
            Get
                Return Me.column行
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 型番補助Column() As Global.System.Data.DataColumn
            Get
                Return Me.column型番補助
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 表示用_型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラーサイズColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラーサイズ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ＪＡＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnＪＡＮ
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
        Public ReadOnly Property 百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店商品補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品補助コード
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
        Public ReadOnly Property 発注単位数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位数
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
        Public ReadOnly Property 納品提案数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案数量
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
        Public ReadOnly Property 原価金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価金額
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 売価金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売価金額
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
        Public ReadOnly Property 原価算出区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価算出区分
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
        Public ReadOnly Property 入力状態区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力状態区分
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 提案入力Row
            Get
                Return CType(Me.Rows(index), 提案入力Row)
            End Get
        End Property

        Public Event 提案入力RowChanging As 提案入力RowChangeEventHandler

        Public Event 提案入力RowChanged As 提案入力RowChangeEventHandler

        Public Event 提案入力RowDeleting As 提案入力RowChangeEventHandler

        Public Event 提案入力RowDeleted As 提案入力RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add提案入力Row(ByVal row As 提案入力Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 提案入力DataTable = CType(MyBase.Clone, 提案入力DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 提案入力DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column選択 = MyBase.Columns("選択")
            Me.column行 = MyBase.Columns("行")
            Me.column型番 = MyBase.Columns("型番")
            Me.column型番補助 = MyBase.Columns("型番補助")
            Me.column表示用_型番 = MyBase.Columns("表示用_型番")
            Me.columnカラーサイズ = MyBase.Columns("カラーサイズ")
            Me.columnＪＡＮ = MyBase.Columns("ＪＡＮ")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column商品名称半角カナ = MyBase.Columns("商品名称半角カナ")
            Me.column標準カラーコード = MyBase.Columns("標準カラーコード")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.column共通サイズコード = MyBase.Columns("共通サイズコード")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品補助コード = MyBase.Columns("百貨店商品補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column発注単位数 = MyBase.Columns("発注単位数")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
            Me.column納品提案数量 = MyBase.Columns("納品提案数量")
            Me.column原単価 = MyBase.Columns("原単価")
            Me.column売単価 = MyBase.Columns("売単価")
            Me.column原価金額 = MyBase.Columns("原価金額")
            Me.column売価金額 = MyBase.Columns("売価金額")
            Me.column原価入力区分 = MyBase.Columns("原価入力区分")
            Me.column原価算出区分 = MyBase.Columns("原価算出区分")
            Me.column原価率 = MyBase.Columns("原価率")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column行 = New Global.System.Data.DataColumn("行", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column行)
            Me.column型番 = New Global.System.Data.DataColumn("型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column型番)
            Me.column型番補助 = New Global.System.Data.DataColumn("型番補助", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column型番補助)
            Me.column表示用_型番 = New Global.System.Data.DataColumn("表示用_型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示用_型番)
            Me.columnカラーサイズ = New Global.System.Data.DataColumn("カラーサイズ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラーサイズ)
            Me.columnＪＡＮ = New Global.System.Data.DataColumn("ＪＡＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＪＡＮ)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.column商品名称半角カナ = New Global.System.Data.DataColumn("商品名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称半角カナ)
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
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店商品補助コード = New Global.System.Data.DataColumn("百貨店商品補助コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード)
            Me.column取引条件コード = New Global.System.Data.DataColumn("取引条件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード)
            Me.column発注単位数 = New Global.System.Data.DataColumn("発注単位数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位数)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.column納品提案数量 = New Global.System.Data.DataColumn("納品提案数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案数量)
            Me.column原単価 = New Global.System.Data.DataColumn("原単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原単価)
            Me.column売単価 = New Global.System.Data.DataColumn("売単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売単価)
            Me.column原価金額 = New Global.System.Data.DataColumn("原価金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価金額)
            Me.column売価金額 = New Global.System.Data.DataColumn("売価金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売価金額)
            Me.column原価入力区分 = New Global.System.Data.DataColumn("原価入力区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価入力区分)
            Me.column原価算出区分 = New Global.System.Data.DataColumn("原価算出区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価算出区分)
            Me.column原価率 = New Global.System.Data.DataColumn("原価率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価率)
            Me.column入力状態区分 = New Global.System.Data.DataColumn("入力状態区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力状態区分)
            Me.column選択.DefaultValue = CType(false, Boolean)
            Me.column入力状態区分.DefaultValue = CType(1, Short)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New提案入力Row() As 提案入力Row
            Return CType(Me.NewRow, 提案入力Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 提案入力Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(提案入力Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 提案入力RowChanged(Me, New 提案入力RowChangeEvent(CType(e.Row, 提案入力Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 提案入力RowChanging(Me, New 提案入力RowChangeEvent(CType(e.Row, 提案入力Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 提案入力RowDeleted(Me, New 提案入力RowChangeEvent(CType(e.Row, 提案入力Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 提案入力RowDeleting(Me, New 提案入力RowChangeEvent(CType(e.Row, 提案入力Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove提案入力Row(ByVal row As 提案入力Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 提案入力Row
        Inherits Global.System.Data.DataRow

        Private table提案入力 As 提案入力DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table提案入力 = CType(Me.Table, 提案入力DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 選択() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table提案入力.選択Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '選択' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.table提案入力.選択Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 行() As Integer
            Get
                Try 
                    Return CType(Me(Me.table提案入力.行Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '行' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.table提案入力.行Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 型番() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.型番Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '型番' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 型番補助() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.型番補助Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.型番補助Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 表示用_型番() As String
            Get
                If Me.Is表示用_型番Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table提案入力.表示用_型番Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.表示用_型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラーサイズ() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.カラーサイズColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 'カラーサイズ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.カラーサイズColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ＪＡＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.ＪＡＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 'ＪＡＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.ＪＡＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.商品名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.商品名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.商品名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '商品名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.商品名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準カラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.標準カラーコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '標準カラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.標準カラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.メーカーカラーコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.メーカーカラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.カラー名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.カラー名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.カラー名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.カラー名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.共通サイズコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '共通サイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.共通サイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.メーカーサイズコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.サイズ名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.サイズ名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.サイズ名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.百貨店商品コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.百貨店商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品補助コード() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.百貨店商品補助コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '百貨店商品補助コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.百貨店商品補助コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引条件コード() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.取引条件コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.取引条件コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table提案入力.発注単位数Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '発注単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table提案入力.発注単位数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位入数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table提案入力.発注単位入数Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '発注単位入数' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table提案入力.発注単位入数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table提案入力.納品提案数量Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '納品提案数量' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table提案入力.納品提案数量Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table提案入力.原単価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '原単価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table提案入力.原単価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 売単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table提案入力.売単価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '売単価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table提案入力.売単価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原価金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table提案入力.原価金額Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '原価金額' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table提案入力.原価金額Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 売価金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table提案入力.売価金額Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '売価金額' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table提案入力.売価金額Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原価入力区分() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.原価入力区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '原価入力区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.原価入力区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原価算出区分() As String
            Get
                Try 
                    Return CType(Me(Me.table提案入力.原価算出区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '原価算出区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table提案入力.原価算出区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原価率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table提案入力.原価率Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '原価率' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table提案入力.原価率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table提案入力.入力状態区分Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '提案入力' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.table提案入力.入力状態区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.table提案入力.選択Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set選択Null()
            Me(Me.table提案入力.選択Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is行Null() As Boolean
            Return Me.IsNull(Me.table提案入力.行Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set行Null()
            Me(Me.table提案入力.行Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is型番Null() As Boolean
            Return Me.IsNull(Me.table提案入力.型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set型番Null()
            Me(Me.table提案入力.型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is型番補助Null() As Boolean
            Return Me.IsNull(Me.table提案入力.型番補助Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set型番補助Null()
            Me(Me.table提案入力.型番補助Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is表示用_型番Null() As Boolean
            Return Me.IsNull(Me.table提案入力.表示用_型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set表示用_型番Null()
            Me(Me.table提案入力.表示用_型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsカラーサイズNull() As Boolean
            Return Me.IsNull(Me.table提案入力.カラーサイズColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetカラーサイズNull()
            Me(Me.table提案入力.カラーサイズColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsＪＡＮNull() As Boolean
            Return Me.IsNull(Me.table提案入力.ＪＡＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetＪＡＮNull()
            Me(Me.table提案入力.ＪＡＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table提案入力.商品名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品名称Null()
            Me(Me.table提案入力.商品名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table提案入力.商品名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品名称半角カナNull()
            Me(Me.table提案入力.商品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is標準カラーコードNull() As Boolean
            Return Me.IsNull(Me.table提案入力.標準カラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set標準カラーコードNull()
            Me(Me.table提案入力.標準カラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table提案入力.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table提案入力.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table提案入力.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称Null()
            Me(Me.table提案入力.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table提案入力.カラー名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.table提案入力.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is共通サイズコードNull() As Boolean
            Return Me.IsNull(Me.table提案入力.共通サイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set共通サイズコードNull()
            Me(Me.table提案入力.共通サイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table提案入力.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table提案入力.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table提案入力.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称Null()
            Me(Me.table提案入力.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table提案入力.サイズ名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.table提案入力.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table提案入力.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table提案入力.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table提案入力.百貨店商品補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.table提案入力.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table提案入力.取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引条件コードNull()
            Me(Me.table提案入力.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位数Null() As Boolean
            Return Me.IsNull(Me.table提案入力.発注単位数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位数Null()
            Me(Me.table提案入力.発注単位数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位入数Null() As Boolean
            Return Me.IsNull(Me.table提案入力.発注単位入数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位入数Null()
            Me(Me.table提案入力.発注単位入数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案数量Null() As Boolean
            Return Me.IsNull(Me.table提案入力.納品提案数量Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案数量Null()
            Me(Me.table提案入力.納品提案数量Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原単価Null() As Boolean
            Return Me.IsNull(Me.table提案入力.原単価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原単価Null()
            Me(Me.table提案入力.原単価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is売単価Null() As Boolean
            Return Me.IsNull(Me.table提案入力.売単価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set売単価Null()
            Me(Me.table提案入力.売単価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原価金額Null() As Boolean
            Return Me.IsNull(Me.table提案入力.原価金額Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原価金額Null()
            Me(Me.table提案入力.原価金額Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is売価金額Null() As Boolean
            Return Me.IsNull(Me.table提案入力.売価金額Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set売価金額Null()
            Me(Me.table提案入力.売価金額Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原価入力区分Null() As Boolean
            Return Me.IsNull(Me.table提案入力.原価入力区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原価入力区分Null()
            Me(Me.table提案入力.原価入力区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原価算出区分Null() As Boolean
            Return Me.IsNull(Me.table提案入力.原価算出区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原価算出区分Null()
            Me(Me.table提案入力.原価算出区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原価率Null() As Boolean
            Return Me.IsNull(Me.table提案入力.原価率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原価率Null()
            Me(Me.table提案入力.原価率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table提案入力.入力状態区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set入力状態区分Null()
            Me(Me.table提案入力.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class 提案入力RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 提案入力Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 提案入力Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As 提案入力Row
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
    Partial Public Class 実績ヘダーDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績ヘダーRow)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn

        Private column伝票番号 As Global.System.Data.DataColumn

        Private column百貨店企業コード As Global.System.Data.DataColumn

        Private column百貨店企業名 As Global.System.Data.DataColumn

        Private column仕入企業コード As Global.System.Data.DataColumn

        Private column仕入企業名 As Global.System.Data.DataColumn

        Private column送受信ステータス As Global.System.Data.DataColumn

        Private columnダラー単品区分 As Global.System.Data.DataColumn

        Private column納品提案番号 As Global.System.Data.DataColumn

        Private column発注集約管理番号 As Global.System.Data.DataColumn

        Private column販売場所コード As Global.System.Data.DataColumn

        Private column品別番号 As Global.System.Data.DataColumn

        Private column売場名 As Global.System.Data.DataColumn

        Private column仕入区分 As Global.System.Data.DataColumn

        Private column仕入区分名称 As Global.System.Data.DataColumn

        Private column発注メモ As Global.System.Data.DataColumn

        Private column納入提案日 As Global.System.Data.DataColumn

        Private column発注希望日 As Global.System.Data.DataColumn

        Private column発注形態 As Global.System.Data.DataColumn

        Private column仕入企業事業所ＧＬＮ As Global.System.Data.DataColumn

        Private column仕入企業事業所コード As Global.System.Data.DataColumn

        Private column販売場所区分 As Global.System.Data.DataColumn

        Private column店出場所コード As Global.System.Data.DataColumn

        Private column店出場所名 As Global.System.Data.DataColumn

        Private column直接納品先ＧＬＮ As Global.System.Data.DataColumn

        Private column直接納品場所名 As Global.System.Data.DataColumn

        Private column納入先ＧＬＮ As Global.System.Data.DataColumn

        Private column納入先名称 As Global.System.Data.DataColumn

        Private column商品出荷元ＧＬＮ As Global.System.Data.DataColumn

        Private column税区分 As Global.System.Data.DataColumn

        Private column税率 As Global.System.Data.DataColumn

        Private column納品提案売価金額合計 As Global.System.Data.DataColumn

        Private column納品提案原価金額合計 As Global.System.Data.DataColumn

        Private column納品提案発注数量合計 As Global.System.Data.DataColumn

        Private column納品提案原価消費税金額合計 As Global.System.Data.DataColumn

        Private column入力状態区分 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "実績ヘダー"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 送受信ステータスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送受信ステータス
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ダラー単品区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnダラー単品区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納品提案番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 発注集約管理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注集約管理番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 販売場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所コード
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
        Public ReadOnly Property 売場名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売場名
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
        Public ReadOnly Property 仕入区分名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 発注メモColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column発注メモ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納入提案日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入提案日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 発注希望日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注希望日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 発注形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注形態
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業事業所ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業事業所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 販売場所区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 店出場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column店出場所コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 店出場所名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店出場所名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 直接納品先ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column直接納品先ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 直接納品場所名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column直接納品場所名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納入先ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column納入先ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納入先名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入先名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品出荷元ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品出荷元ＧＬＮ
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
        Public ReadOnly Property 納品提案売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案売価金額合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納品提案原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案原価金額合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納品提案発注数量合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案発注数量合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納品提案原価消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案原価消費税金額合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 入力状態区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力状態区分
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 実績ヘダーRow
            Get
                Return CType(Me.Rows(index), 実績ヘダーRow)
            End Get
        End Property

        Public Event 実績ヘダーRowChanging As 実績ヘダーRowChangeEventHandler

        Public Event 実績ヘダーRowChanged As 実績ヘダーRowChangeEventHandler

        Public Event 実績ヘダーRowDeleting As 実績ヘダーRowChangeEventHandler

        Public Event 実績ヘダーRowDeleted As 実績ヘダーRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add実績ヘダーRow(ByVal row As 実績ヘダーRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 実績ヘダーDataTable = CType(MyBase.Clone, 実績ヘダーDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 実績ヘダーDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column百貨店企業コード = MyBase.Columns("百貨店企業コード")
            Me.column百貨店企業名 = MyBase.Columns("百貨店企業名")
            Me.column仕入企業コード = MyBase.Columns("仕入企業コード")
            Me.column仕入企業名 = MyBase.Columns("仕入企業名")
            Me.column送受信ステータス = MyBase.Columns("送受信ステータス")
            Me.columnダラー単品区分 = MyBase.Columns("ダラー単品区分")
            Me.column納品提案番号 = MyBase.Columns("納品提案番号")
            Me.column発注集約管理番号 = MyBase.Columns("発注集約管理番号")
            Me.column販売場所コード = MyBase.Columns("販売場所コード")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column売場名 = MyBase.Columns("売場名")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column仕入区分名称 = MyBase.Columns("仕入区分名称")
            Me.column発注メモ = MyBase.Columns("発注メモ")
            Me.column納入提案日 = MyBase.Columns("納入提案日")
            Me.column発注希望日 = MyBase.Columns("発注希望日")
            Me.column発注形態 = MyBase.Columns("発注形態")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.column販売場所区分 = MyBase.Columns("販売場所区分")
            Me.column店出場所コード = MyBase.Columns("店出場所コード")
            Me.column店出場所名 = MyBase.Columns("店出場所名")
            Me.column直接納品先ＧＬＮ = MyBase.Columns("直接納品先ＧＬＮ")
            Me.column直接納品場所名 = MyBase.Columns("直接納品場所名")
            Me.column納入先ＧＬＮ = MyBase.Columns("納入先ＧＬＮ")
            Me.column納入先名称 = MyBase.Columns("納入先名称")
            Me.column商品出荷元ＧＬＮ = MyBase.Columns("商品出荷元ＧＬＮ")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column税率 = MyBase.Columns("税率")
            Me.column納品提案売価金額合計 = MyBase.Columns("納品提案売価金額合計")
            Me.column納品提案原価金額合計 = MyBase.Columns("納品提案原価金額合計")
            Me.column納品提案発注数量合計 = MyBase.Columns("納品提案発注数量合計")
            Me.column納品提案原価消費税金額合計 = MyBase.Columns("納品提案原価消費税金額合計")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column百貨店企業コード = New Global.System.Data.DataColumn("百貨店企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業コード)
            Me.column百貨店企業名 = New Global.System.Data.DataColumn("百貨店企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業名)
            Me.column仕入企業コード = New Global.System.Data.DataColumn("仕入企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業コード)
            Me.column仕入企業名 = New Global.System.Data.DataColumn("仕入企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業名)
            Me.column送受信ステータス = New Global.System.Data.DataColumn("送受信ステータス", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送受信ステータス)
            Me.columnダラー単品区分 = New Global.System.Data.DataColumn("ダラー単品区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnダラー単品区分)
            Me.column納品提案番号 = New Global.System.Data.DataColumn("納品提案番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案番号)
            Me.column発注集約管理番号 = New Global.System.Data.DataColumn("発注集約管理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注集約管理番号)
            Me.column販売場所コード = New Global.System.Data.DataColumn("販売場所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所コード)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column売場名 = New Global.System.Data.DataColumn("売場名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売場名)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.column仕入区分名称 = New Global.System.Data.DataColumn("仕入区分名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分名称)
            Me.column発注メモ = New Global.System.Data.DataColumn("発注メモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注メモ)
            Me.column納入提案日 = New Global.System.Data.DataColumn("納入提案日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入提案日)
            Me.column発注希望日 = New Global.System.Data.DataColumn("発注希望日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注希望日)
            Me.column発注形態 = New Global.System.Data.DataColumn("発注形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注形態)
            Me.column仕入企業事業所ＧＬＮ = New Global.System.Data.DataColumn("仕入企業事業所ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所ＧＬＮ)
            Me.column仕入企業事業所コード = New Global.System.Data.DataColumn("仕入企業事業所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所コード)
            Me.column販売場所区分 = New Global.System.Data.DataColumn("販売場所区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所区分)
            Me.column店出場所コード = New Global.System.Data.DataColumn("店出場所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出場所コード)
            Me.column店出場所名 = New Global.System.Data.DataColumn("店出場所名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出場所名)
            Me.column直接納品先ＧＬＮ = New Global.System.Data.DataColumn("直接納品先ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column直接納品先ＧＬＮ)
            Me.column直接納品場所名 = New Global.System.Data.DataColumn("直接納品場所名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column直接納品場所名)
            Me.column納入先ＧＬＮ = New Global.System.Data.DataColumn("納入先ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入先ＧＬＮ)
            Me.column納入先名称 = New Global.System.Data.DataColumn("納入先名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入先名称)
            Me.column商品出荷元ＧＬＮ = New Global.System.Data.DataColumn("商品出荷元ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品出荷元ＧＬＮ)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.column税率 = New Global.System.Data.DataColumn("税率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率)
            Me.column納品提案売価金額合計 = New Global.System.Data.DataColumn("納品提案売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案売価金額合計)
            Me.column納品提案原価金額合計 = New Global.System.Data.DataColumn("納品提案原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案原価金額合計)
            Me.column納品提案発注数量合計 = New Global.System.Data.DataColumn("納品提案発注数量合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案発注数量合計)
            Me.column納品提案原価消費税金額合計 = New Global.System.Data.DataColumn("納品提案原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案原価消費税金額合計)
            Me.column入力状態区分 = New Global.System.Data.DataColumn("入力状態区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力状態区分)
            Me.column入力状態区分.DefaultValue = CType(0, Short)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New実績ヘダーRow() As 実績ヘダーRow
            Return CType(Me.NewRow, 実績ヘダーRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 実績ヘダーRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(実績ヘダーRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 実績ヘダーRowChanged(Me, New 実績ヘダーRowChangeEvent(CType(e.Row, 実績ヘダーRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 実績ヘダーRowChanging(Me, New 実績ヘダーRowChangeEvent(CType(e.Row, 実績ヘダーRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 実績ヘダーRowDeleted(Me, New 実績ヘダーRowChangeEvent(CType(e.Row, 実績ヘダーRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 実績ヘダーRowDeleting(Me, New 実績ヘダーRowChangeEvent(CType(e.Row, 実績ヘダーRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove実績ヘダーRow(ByVal row As 実績ヘダーRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 実績ヘダーRow
        Inherits Global.System.Data.DataRow

        Private table実績ヘダー As 実績ヘダーDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table実績ヘダー = CType(Me.Table, 実績ヘダーDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.百貨店企業ＧＬＮColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                If Me.Is仕入企業ＧＬＮNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.仕入企業ＧＬＮColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.仕入企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                If Me.Is伝票番号Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.伝票番号Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.伝票番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業コード() As String
            Get
                If Me.Is百貨店企業コードNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.百貨店企業コードColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.百貨店企業コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業名() As String
            Get
                If Me.Is百貨店企業名Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.百貨店企業名Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.百貨店企業名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業コード() As String
            Get
                If Me.Is仕入企業コードNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.仕入企業コードColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.仕入企業コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業名() As String
            Get
                If Me.Is仕入企業名Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.仕入企業名Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.仕入企業名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 送受信ステータス() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.送受信ステータスColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '送受信ステータス' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.table実績ヘダー.送受信ステータスColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ダラー単品区分() As String
            Get
                If Me.Isダラー単品区分Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.ダラー単品区分Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.ダラー単品区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案番号() As String
            Get
                If Me.Is納品提案番号Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.納品提案番号Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.納品提案番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注集約管理番号() As String
            Get
                If Me.Is発注集約管理番号Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.発注集約管理番号Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.発注集約管理番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 販売場所コード() As String
            Get
                If Me.Is販売場所コードNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.販売場所コードColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.販売場所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 品別番号() As String
            Get
                If Me.Is品別番号Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.品別番号Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 売場名() As String
            Get
                If Me.Is売場名Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.売場名Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.売場名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入区分() As String
            Get
                If Me.Is仕入区分Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.仕入区分Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入区分名称() As String
            Get
                If Me.Is仕入区分名称Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.仕入区分名称Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.仕入区分名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注メモ() As String
            Get
                If Me.Is発注メモNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.発注メモColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.発注メモColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入提案日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納入提案日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納入提案日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.table実績ヘダー.納入提案日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注希望日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.発注希望日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注希望日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.table実績ヘダー.発注希望日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注形態() As String
            Get
                If Me.Is発注形態Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.発注形態Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.発注形態Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所ＧＬＮ() As String
            Get
                If Me.Is仕入企業事業所ＧＬＮNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所コード() As String
            Get
                If Me.Is仕入企業事業所コードNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.仕入企業事業所コードColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.仕入企業事業所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 販売場所区分() As String
            Get
                If Me.Is販売場所区分Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.販売場所区分Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.販売場所区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 店出場所コード() As String
            Get
                If Me.Is店出場所コードNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.店出場所コードColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.店出場所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 店出場所名() As String
            Get
                If Me.Is店出場所名Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.店出場所名Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.店出場所名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 直接納品先ＧＬＮ() As String
            Get
                If Me.Is直接納品先ＧＬＮNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.直接納品先ＧＬＮColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.直接納品先ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 直接納品場所名() As String
            Get
                If Me.Is直接納品場所名Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.直接納品場所名Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.直接納品場所名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入先ＧＬＮ() As String
            Get
                If Me.Is納入先ＧＬＮNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.納入先ＧＬＮColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.納入先ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入先名称() As String
            Get
                If Me.Is納入先名称Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.納入先名称Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.納入先名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品出荷元ＧＬＮ() As String
            Get
                If Me.Is商品出荷元ＧＬＮNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.商品出荷元ＧＬＮColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.商品出荷元ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税区分() As String
            Get
                If Me.Is税区分Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績ヘダー.税区分Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績ヘダー.税区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.税率Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '税率' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績ヘダー.税率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案売価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品提案売価金額合計Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品提案売価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績ヘダー.納品提案売価金額合計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案原価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品提案原価金額合計Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品提案原価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績ヘダー.納品提案原価金額合計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案発注数量合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品提案発注数量合計Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品提案発注数量合計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績ヘダー.納品提案発注数量合計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案原価消費税金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品提案原価消費税金額合計Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品提案原価消費税金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績ヘダー.納品提案原価消費税金額合計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.入力状態区分Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.table実績ヘダー.入力状態区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table実績ヘダー.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table実績ヘダー.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.伝票番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set伝票番号Null()
            Me(Me.table実績ヘダー.伝票番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店企業コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.百貨店企業コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店企業コードNull()
            Me(Me.table実績ヘダー.百貨店企業コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店企業名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.百貨店企業名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店企業名Null()
            Me(Me.table実績ヘダー.百貨店企業名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業コードNull()
            Me(Me.table実績ヘダー.仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業名Null()
            Me(Me.table実績ヘダー.仕入企業名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is送受信ステータスNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.送受信ステータスColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set送受信ステータスNull()
            Me(Me.table実績ヘダー.送受信ステータスColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isダラー単品区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.ダラー単品区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setダラー単品区分Null()
            Me(Me.table実績ヘダー.ダラー単品区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案番号Null()
            Me(Me.table実績ヘダー.納品提案番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注集約管理番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注集約管理番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注集約管理番号Null()
            Me(Me.table実績ヘダー.発注集約管理番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is販売場所コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.販売場所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set販売場所コードNull()
            Me(Me.table実績ヘダー.販売場所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set品別番号Null()
            Me(Me.table実績ヘダー.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is売場名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.売場名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set売場名Null()
            Me(Me.table実績ヘダー.売場名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入区分Null()
            Me(Me.table実績ヘダー.仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入区分名称Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入区分名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入区分名称Null()
            Me(Me.table実績ヘダー.仕入区分名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注メモNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注メモColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注メモNull()
            Me(Me.table実績ヘダー.発注メモColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納入提案日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納入提案日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納入提案日Null()
            Me(Me.table実績ヘダー.納入提案日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注希望日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注希望日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注希望日Null()
            Me(Me.table実績ヘダー.発注希望日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注形態Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注形態Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注形態Null()
            Me(Me.table実績ヘダー.発注形態Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業事業所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業事業所ＧＬＮNull()
            Me(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業事業所コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業事業所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業事業所コードNull()
            Me(Me.table実績ヘダー.仕入企業事業所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is販売場所区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.販売場所区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set販売場所区分Null()
            Me(Me.table実績ヘダー.販売場所区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is店出場所コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.店出場所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set店出場所コードNull()
            Me(Me.table実績ヘダー.店出場所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is店出場所名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.店出場所名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set店出場所名Null()
            Me(Me.table実績ヘダー.店出場所名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is直接納品先ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.直接納品先ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set直接納品先ＧＬＮNull()
            Me(Me.table実績ヘダー.直接納品先ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is直接納品場所名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.直接納品場所名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set直接納品場所名Null()
            Me(Me.table実績ヘダー.直接納品場所名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納入先ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納入先ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納入先ＧＬＮNull()
            Me(Me.table実績ヘダー.納入先ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納入先名称Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納入先名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納入先名称Null()
            Me(Me.table実績ヘダー.納入先名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品出荷元ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.商品出荷元ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品出荷元ＧＬＮNull()
            Me(Me.table実績ヘダー.商品出荷元ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税区分Null()
            Me(Me.table実績ヘダー.税区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is税率Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.税率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set税率Null()
            Me(Me.table実績ヘダー.税率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案売価金額合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案売価金額合計Null()
            Me(Me.table実績ヘダー.納品提案売価金額合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案原価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案原価金額合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案原価金額合計Null()
            Me(Me.table実績ヘダー.納品提案原価金額合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案発注数量合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案発注数量合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案発注数量合計Null()
            Me(Me.table実績ヘダー.納品提案発注数量合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案原価消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案原価消費税金額合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案原価消費税金額合計Null()
            Me(Me.table実績ヘダー.納品提案原価消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.入力状態区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set入力状態区分Null()
            Me(Me.table実績ヘダー.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class 実績ヘダーRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 実績ヘダーRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 実績ヘダーRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As 実績ヘダーRow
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
    Partial Public Class 実績明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績明細Row)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn

        Private column伝票番号 As Global.System.Data.DataColumn

        Private column伝票行番号 As Global.System.Data.DataColumn

        Private column仕入伝票番号 As Global.System.Data.DataColumn

        Private column仕入伝票行番号 As Global.System.Data.DataColumn

        Private column百貨店商品コード As Global.System.Data.DataColumn

        Private column百貨店商品補助コード As Global.System.Data.DataColumn

        Private column取引条件コード As Global.System.Data.DataColumn

        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn

        Private column取引先型番 As Global.System.Data.DataColumn

        Private column取引先型番補助 As Global.System.Data.DataColumn

        Private column表示用_型番 As Global.System.Data.DataColumn

        Private columnカラーサイズ As Global.System.Data.DataColumn

        Private column商品名称 As Global.System.Data.DataColumn

        Private column商品名称半角カナ As Global.System.Data.DataColumn

        Private column標準カラーコード As Global.System.Data.DataColumn

        Private columnメーカーカラーコード As Global.System.Data.DataColumn

        Private columnカラー名称半角カナ As Global.System.Data.DataColumn

        Private columnカラー名称 As Global.System.Data.DataColumn

        Private column共通サイズコード As Global.System.Data.DataColumn

        Private columnメーカーサイズコード As Global.System.Data.DataColumn

        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn

        Private columnサイズ名称 As Global.System.Data.DataColumn

        Private column小売指示売単価税抜 As Global.System.Data.DataColumn

        Private column小売指示売単価税込 As Global.System.Data.DataColumn

        Private column原単価税抜 As Global.System.Data.DataColumn

        Private column原単価税込 As Global.System.Data.DataColumn

        Private column納品提案数量 As Global.System.Data.DataColumn

        Private column発注単位数 As Global.System.Data.DataColumn

        Private column発注単位入数 As Global.System.Data.DataColumn

        Private column入力状態区分 As Global.System.Data.DataColumn

        Private columnダラー単品区分 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "実績明細"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 伝票行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票行番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入伝票番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入伝票行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入伝票行番号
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
        Public ReadOnly Property 百貨店商品補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品補助コード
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
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_ＧＴＩＮ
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
        Public ReadOnly Property 取引先型番補助Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番補助
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 表示用_型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラーサイズColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラーサイズ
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
        Public ReadOnly Property カラー名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称半角カナ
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
        Public ReadOnly Property サイズ名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称半角カナ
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
        Public ReadOnly Property 原単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原単価税抜
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 原単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原単価税込
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納品提案数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案数量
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
        Public ReadOnly Property 発注単位入数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位入数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 入力状態区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力状態区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ダラー単品区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnダラー単品区分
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 実績明細Row
            Get
                Return CType(Me.Rows(index), 実績明細Row)
            End Get
        End Property

        Public Event 実績明細RowChanging As 実績明細RowChangeEventHandler

        Public Event 実績明細RowChanged As 実績明細RowChangeEventHandler

        Public Event 実績明細RowDeleting As 実績明細RowChangeEventHandler

        Public Event 実績明細RowDeleted As 実績明細RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add実績明細Row(ByVal row As 実績明細Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 実績明細DataTable = CType(MyBase.Clone, 実績明細DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 実績明細DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column伝票行番号 = MyBase.Columns("伝票行番号")
            Me.column仕入伝票番号 = MyBase.Columns("仕入伝票番号")
            Me.column仕入伝票行番号 = MyBase.Columns("仕入伝票行番号")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品補助コード = MyBase.Columns("百貨店商品補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
            Me.column表示用_型番 = MyBase.Columns("表示用_型番")
            Me.columnカラーサイズ = MyBase.Columns("カラーサイズ")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column商品名称半角カナ = MyBase.Columns("商品名称半角カナ")
            Me.column標準カラーコード = MyBase.Columns("標準カラーコード")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.column共通サイズコード = MyBase.Columns("共通サイズコード")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.column原単価税抜 = MyBase.Columns("原単価税抜")
            Me.column原単価税込 = MyBase.Columns("原単価税込")
            Me.column納品提案数量 = MyBase.Columns("納品提案数量")
            Me.column発注単位数 = MyBase.Columns("発注単位数")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
            Me.columnダラー単品区分 = MyBase.Columns("ダラー単品区分")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column伝票行番号 = New Global.System.Data.DataColumn("伝票行番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票行番号)
            Me.column仕入伝票番号 = New Global.System.Data.DataColumn("仕入伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入伝票番号)
            Me.column仕入伝票行番号 = New Global.System.Data.DataColumn("仕入伝票行番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入伝票行番号)
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店商品補助コード = New Global.System.Data.DataColumn("百貨店商品補助コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード)
            Me.column取引条件コード = New Global.System.Data.DataColumn("取引条件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column取引先型番補助 = New Global.System.Data.DataColumn("取引先型番補助", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番補助)
            Me.column表示用_型番 = New Global.System.Data.DataColumn("表示用_型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示用_型番)
            Me.columnカラーサイズ = New Global.System.Data.DataColumn("カラーサイズ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラーサイズ)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.column商品名称半角カナ = New Global.System.Data.DataColumn("商品名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称半角カナ)
            Me.column標準カラーコード = New Global.System.Data.DataColumn("標準カラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準カラーコード)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.columnカラー名称半角カナ = New Global.System.Data.DataColumn("カラー名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称半角カナ)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.column共通サイズコード = New Global.System.Data.DataColumn("共通サイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共通サイズコード)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.columnサイズ名称半角カナ = New Global.System.Data.DataColumn("サイズ名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称半角カナ)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.column小売指示売単価税抜 = New Global.System.Data.DataColumn("小売指示売単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税抜)
            Me.column小売指示売単価税込 = New Global.System.Data.DataColumn("小売指示売単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税込)
            Me.column原単価税抜 = New Global.System.Data.DataColumn("原単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原単価税抜)
            Me.column原単価税込 = New Global.System.Data.DataColumn("原単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原単価税込)
            Me.column納品提案数量 = New Global.System.Data.DataColumn("納品提案数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案数量)
            Me.column発注単位数 = New Global.System.Data.DataColumn("発注単位数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位数)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.column入力状態区分 = New Global.System.Data.DataColumn("入力状態区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力状態区分)
            Me.columnダラー単品区分 = New Global.System.Data.DataColumn("ダラー単品区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnダラー単品区分)
            Me.column入力状態区分.DefaultValue = CType(0, Short)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New実績明細Row() As 実績明細Row
            Return CType(Me.NewRow, 実績明細Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 実績明細Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(実績明細Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 実績明細RowChanged(Me, New 実績明細RowChangeEvent(CType(e.Row, 実績明細Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 実績明細RowChanging(Me, New 実績明細RowChangeEvent(CType(e.Row, 実績明細Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 実績明細RowDeleted(Me, New 実績明細RowChangeEvent(CType(e.Row, 実績明細Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 実績明細RowDeleting(Me, New 実績明細RowChangeEvent(CType(e.Row, 実績明細Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove実績明細Row(ByVal row As 実績明細Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 実績明細Row
        Inherits Global.System.Data.DataRow

        Private table実績明細 As 実績明細DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table実績明細 = CType(Me.Table, 実績明細DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.百貨店企業ＧＬＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '百貨店企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.仕入企業ＧＬＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '仕入企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.仕入企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.伝票番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.伝票番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票行番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績明細.伝票行番号Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.table実績明細.伝票行番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.仕入伝票番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '仕入伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.仕入伝票番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入伝票行番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績明細.仕入伝票行番号Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '仕入伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.table実績明細.仕入伝票行番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.百貨店商品コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.百貨店商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品補助コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.百貨店商品補助コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '百貨店商品補助コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.百貨店商品補助コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引条件コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.取引条件コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.取引条件コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.商品コード_ＧＴＩＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '商品コード_ＧＴＩＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.取引先型番Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番補助() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.取引先型番補助Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '取引先型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.取引先型番補助Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 表示用_型番() As String
            Get
                If Me.Is表示用_型番Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table実績明細.表示用_型番Column), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.表示用_型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラーサイズ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.カラーサイズColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'カラーサイズ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.カラーサイズColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.商品名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.商品名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.商品名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '商品名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.商品名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準カラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.標準カラーコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '標準カラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.標準カラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.メーカーカラーコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.メーカーカラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.カラー名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.カラー名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.カラー名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.カラー名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.共通サイズコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '共通サイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.共通サイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.メーカーサイズコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.サイズ名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.サイズ名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.サイズ名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.小売指示売単価税抜Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績明細.小売指示売単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.小売指示売単価税込Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '小売指示売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績明細.小売指示売単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.原単価税抜Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '原単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績明細.原単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.原単価税込Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '原単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績明細.原単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.納品提案数量Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '納品提案数量' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績明細.納品提案数量Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注単位数Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '発注単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.table実績明細.発注単位数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位入数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注単位入数Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '発注単位入数' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.table実績明細.発注単位入数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績明細.入力状態区分Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.table実績明細.入力状態区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ダラー単品区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.ダラー単品区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'ダラー単品区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績明細.ダラー単品区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績明細.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table実績明細.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績明細.仕入企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table実績明細.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.伝票番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set伝票番号Null()
            Me(Me.table実績明細.伝票番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.伝票行番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set伝票行番号Null()
            Me(Me.table実績明細.伝票行番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.仕入伝票番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入伝票番号Null()
            Me(Me.table実績明細.仕入伝票番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.仕入伝票行番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入伝票行番号Null()
            Me(Me.table実績明細.仕入伝票行番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table実績明細.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.百貨店商品補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.table実績明細.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引条件コードNull()
            Me(Me.table実績明細.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table実績明細.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table実績明細.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table実績明細.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番Null()
            Me(Me.table実績明細.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is取引先型番補助Null() As Boolean
            Return Me.IsNull(Me.table実績明細.取引先型番補助Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set取引先型番補助Null()
            Me(Me.table実績明細.取引先型番補助Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is表示用_型番Null() As Boolean
            Return Me.IsNull(Me.table実績明細.表示用_型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set表示用_型番Null()
            Me(Me.table実績明細.表示用_型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsカラーサイズNull() As Boolean
            Return Me.IsNull(Me.table実績明細.カラーサイズColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetカラーサイズNull()
            Me(Me.table実績明細.カラーサイズColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table実績明細.商品名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品名称Null()
            Me(Me.table実績明細.商品名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table実績明細.商品名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品名称半角カナNull()
            Me(Me.table実績明細.商品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is標準カラーコードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.標準カラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set標準カラーコードNull()
            Me(Me.table実績明細.標準カラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table実績明細.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table実績明細.カラー名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.table実績明細.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table実績明細.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setカラー名称Null()
            Me(Me.table実績明細.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is共通サイズコードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.共通サイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set共通サイズコードNull()
            Me(Me.table実績明細.共通サイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table実績明細.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table実績明細.サイズ名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.table実績明細.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table実績明細.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setサイズ名称Null()
            Me(Me.table実績明細.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table実績明細.小売指示売単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table実績明細.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is小売指示売単価税込Null() As Boolean
            Return Me.IsNull(Me.table実績明細.小売指示売単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set小売指示売単価税込Null()
            Me(Me.table実績明細.小売指示売単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原単価税抜Null() As Boolean
            Return Me.IsNull(Me.table実績明細.原単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原単価税抜Null()
            Me(Me.table実績明細.原単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原単価税込Null() As Boolean
            Return Me.IsNull(Me.table実績明細.原単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原単価税込Null()
            Me(Me.table実績明細.原単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.納品提案数量Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案数量Null()
            Me(Me.table実績明細.納品提案数量Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位数Null() As Boolean
            Return Me.IsNull(Me.table実績明細.発注単位数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位数Null()
            Me(Me.table実績明細.発注単位数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位入数Null() As Boolean
            Return Me.IsNull(Me.table実績明細.発注単位入数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位入数Null()
            Me(Me.table実績明細.発注単位入数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table実績明細.入力状態区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set入力状態区分Null()
            Me(Me.table実績明細.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isダラー単品区分Null() As Boolean
            Return Me.IsNull(Me.table実績明細.ダラー単品区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setダラー単品区分Null()
            Me(Me.table実績明細.ダラー単品区分Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class 実績明細RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 実績明細Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As 実績明細Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As 実績明細Row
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
