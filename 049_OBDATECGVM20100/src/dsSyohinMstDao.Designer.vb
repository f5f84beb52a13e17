Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet

    Private table単品_型番 As 単品_型番DataTable

    Private tableプロファイル情報 As プロファイル情報DataTable

    Private table商品マスタ_プロファイル As 商品マスタ_プロファイルDataTable

    Private table企業情報マスタ As 企業情報マスタDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 単品_型番() As 単品_型番DataTable
        Get
            Return Me.table単品_型番
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property プロファイル情報() As プロファイル情報DataTable
        Get
            Return Me.tableプロファイル情報
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 商品マスタ_プロファイル() As 商品マスタ_プロファイルDataTable
        Get
            Return Me.table商品マスタ_プロファイル
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 企業情報マスタ() As 企業情報マスタDataTable
        Get
            Return Me.table企業情報マスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSyohinMstDao = CType(MyBase.Clone,dsSyohinMstDao)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.table単品_型番 = CType(MyBase.Tables("単品_型番"),単品_型番DataTable)
        If (Not (Me.table単品_型番) Is Nothing) Then
            Me.table単品_型番.InitVars
        End If
        Me.tableプロファイル情報 = CType(MyBase.Tables("プロファイル情報"),プロファイル情報DataTable)
        If (Not (Me.tableプロファイル情報) Is Nothing) Then
            Me.tableプロファイル情報.InitVars
        End If
        Me.table商品マスタ_プロファイル = CType(MyBase.Tables("商品マスタ_プロファイル"),商品マスタ_プロファイルDataTable)
        If (Not (Me.table商品マスタ_プロファイル) Is Nothing) Then
            Me.table商品マスタ_プロファイル.InitVars
        End If
        Me.table企業情報マスタ = CType(MyBase.Tables("企業情報マスタ"),企業情報マスタDataTable)
        If (Not (Me.table企業情報マスタ) Is Nothing) Then
            Me.table企業情報マスタ.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dsSyohinMstDao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSyohinMstDao.xsd"
        Me.EnforceConstraints = true
        Me.table単品_型番 = New 単品_型番DataTable()
        MyBase.Tables.Add(Me.table単品_型番)
        Me.tableプロファイル情報 = New プロファイル情報DataTable()
        MyBase.Tables.Add(Me.tableプロファイル情報)
        Me.table商品マスタ_プロファイル = New 商品マスタ_プロファイルDataTable()
        MyBase.Tables.Add(Me.table商品マスタ_プロファイル)
        Me.table企業情報マスタ = New 企業情報マスタDataTable()
        MyBase.Tables.Add(Me.table企業情報マスタ)
    End Sub

    Public Delegate Sub 単品_型番RowChangeEventHandler(ByVal sender As Object, ByVal e As 単品_型番RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class 単品_型番DataTable
        Inherits Global.System.Data.TypedTableBase(Of 単品_型番Row)

        Private column選択 As Global.System.Data.DataColumn

        Private column取引先型番 As Global.System.Data.DataColumn

        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn

        Private columnレシート商品名 As Global.System.Data.DataColumn

        Private columnメーカーカラーコード As Global.System.Data.DataColumn

        Private columnカラー名称 As Global.System.Data.DataColumn

        Private columnメーカーサイズコード As Global.System.Data.DataColumn

        Private columnサイズ名称 As Global.System.Data.DataColumn

        Private columnカラーサイズ表示用 As Global.System.Data.DataColumn

        Private column小売指示売単価税抜 As Global.System.Data.DataColumn

        Private column小売指示売単価税込 As Global.System.Data.DataColumn

        Private columnJAN売価 As Global.System.Data.DataColumn

        Private column型番売価 As Global.System.Data.DataColumn

        Private columnメーカー希望小売価格税抜_スタイル As Global.System.Data.DataColumn

        Private columnメーカー希望小売価格税込_スタイル As Global.System.Data.DataColumn

        Private column展開予定開始日 As Global.System.Data.DataColumn

        Private column展開予定終了日 As Global.System.Data.DataColumn

        Private column有効日 As Global.System.Data.DataColumn

        Private column商品名称 As Global.System.Data.DataColumn

        Private column製造元企業ＧＬＮ As Global.System.Data.DataColumn

        Private columnシーズンコード As Global.System.Data.DataColumn

        Private columnメーカーブランド As Global.System.Data.DataColumn

        Private column発注単位入数 As Global.System.Data.DataColumn

        Private column税区分 As Global.System.Data.DataColumn

        Private column商品標準分類コード As Global.System.Data.DataColumn

        Private column商品管理区分 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "単品_型番"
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
        Public ReadOnly Property 取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_ＧＴＩＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property レシート商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnレシート商品名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーカラーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property カラー名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property カラーサイズ表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラーサイズ表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 小売指示売単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税抜
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 小売指示売単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税込
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JAN売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAN売価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 型番売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column型番売価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property メーカー希望小売価格税抜_スタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税抜_スタイル
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property メーカー希望小売価格税込_スタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税込_スタイル
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 展開予定開始日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column展開予定開始日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 展開予定終了日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column展開予定終了日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 商品名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 製造元企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column製造元企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property シーズンコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnシーズンコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property メーカーブランドColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーブランド
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 発注単位入数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位入数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 商品標準分類コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品標準分類コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 商品管理区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品管理区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 単品_型番Row
            Get
                Return CType(Me.Rows(index),単品_型番Row)
            End Get
        End Property

        Public Event 単品_型番RowChanging As 単品_型番RowChangeEventHandler

        Public Event 単品_型番RowChanged As 単品_型番RowChangeEventHandler

        Public Event 単品_型番RowDeleting As 単品_型番RowChangeEventHandler

        Public Event 単品_型番RowDeleted As 単品_型番RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Add単品_型番Row(ByVal row As 単品_型番Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Add単品_型番Row(ByVal 選択 As Boolean, ByVal 取引先型番 As String, ByVal 商品コード_ＧＴＩＮ As String, ByVal レシート商品名 As String, ByVal メーカーカラーコード As String, ByVal カラー名称 As String, ByVal メーカーサイズコード As String, ByVal サイズ名称 As String, ByVal カラーサイズ表示用 As String, ByVal 小売指示売単価税抜 As Decimal, ByVal 小売指示売単価税込 As Decimal, ByVal JAN売価 As Decimal, ByVal 型番売価 As Decimal, ByVal メーカー希望小売価格税抜_スタイル As Decimal, ByVal メーカー希望小売価格税込_スタイル As Decimal, ByVal 展開予定開始日 As Date, ByVal 展開予定終了日 As Date, ByVal 有効日 As Date, ByVal 商品名称 As String, ByVal 製造元企業ＧＬＮ As String, ByVal シーズンコード As String, ByVal メーカーブランド As String, ByVal 発注単位入数 As Integer, ByVal 税区分 As String, ByVal 商品標準分類コード As String, ByVal 商品管理区分 As String) As 単品_型番Row
            Dim row単品_型番 As 単品_型番Row = CType(Me.NewRow,単品_型番Row)
            Dim columnValuesArray() As Object = New Object() {選択, 取引先型番, 商品コード_ＧＴＩＮ, レシート商品名, メーカーカラーコード, カラー名称, メーカーサイズコード, サイズ名称, カラーサイズ表示用, 小売指示売単価税抜, 小売指示売単価税込, JAN売価, 型番売価, メーカー希望小売価格税抜_スタイル, メーカー希望小売価格税込_スタイル, 展開予定開始日, 展開予定終了日, 有効日, 商品名称, 製造元企業ＧＬＮ, シーズンコード, メーカーブランド, 発注単位入数, 税区分, 商品標準分類コード, 商品管理区分}
            row単品_型番.ItemArray = columnValuesArray
            Me.Rows.Add(row単品_型番)
            Return row単品_型番
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBy取引先型番商品コード_ＧＴＩＮ(ByVal 取引先型番 As String, ByVal 商品コード_ＧＴＩＮ As String) As 単品_型番Row
            Return CType(Me.Rows.Find(New Object() {取引先型番, 商品コード_ＧＴＩＮ}),単品_型番Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 単品_型番DataTable = CType(MyBase.Clone,単品_型番DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 単品_型番DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.column選択 = MyBase.Columns("選択")
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.columnレシート商品名 = MyBase.Columns("レシート商品名")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.columnカラーサイズ表示用 = MyBase.Columns("カラーサイズ表示用")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.columnJAN売価 = MyBase.Columns("JAN売価")
            Me.column型番売価 = MyBase.Columns("型番売価")
            Me.columnメーカー希望小売価格税抜_スタイル = MyBase.Columns("メーカー希望小売価格税抜_スタイル")
            Me.columnメーカー希望小売価格税込_スタイル = MyBase.Columns("メーカー希望小売価格税込_スタイル")
            Me.column展開予定開始日 = MyBase.Columns("展開予定開始日")
            Me.column展開予定終了日 = MyBase.Columns("展開予定終了日")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column製造元企業ＧＬＮ = MyBase.Columns("製造元企業ＧＬＮ")
            Me.columnシーズンコード = MyBase.Columns("シーズンコード")
            Me.columnメーカーブランド = MyBase.Columns("メーカーブランド")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column商品標準分類コード = MyBase.Columns("商品標準分類コード")
            Me.column商品管理区分 = MyBase.Columns("商品管理区分")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.columnレシート商品名 = New Global.System.Data.DataColumn("レシート商品名", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレシート商品名)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.columnカラーサイズ表示用 = New Global.System.Data.DataColumn("カラーサイズ表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラーサイズ表示用)
            Me.column小売指示売単価税抜 = New Global.System.Data.DataColumn("小売指示売単価税抜", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税抜)
            Me.column小売指示売単価税込 = New Global.System.Data.DataColumn("小売指示売単価税込", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税込)
            Me.columnJAN売価 = New Global.System.Data.DataColumn("JAN売価", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAN売価)
            Me.column型番売価 = New Global.System.Data.DataColumn("型番売価", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column型番売価)
            Me.columnメーカー希望小売価格税抜_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税抜_スタイル", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税抜_スタイル)
            Me.columnメーカー希望小売価格税込_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税込_スタイル", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税込_スタイル)
            Me.column展開予定開始日 = New Global.System.Data.DataColumn("展開予定開始日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定開始日)
            Me.column展開予定終了日 = New Global.System.Data.DataColumn("展開予定終了日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定終了日)
            Me.column有効日 = New Global.System.Data.DataColumn("有効日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効日)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.column製造元企業ＧＬＮ = New Global.System.Data.DataColumn("製造元企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製造元企業ＧＬＮ)
            Me.columnシーズンコード = New Global.System.Data.DataColumn("シーズンコード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシーズンコード)
            Me.columnメーカーブランド = New Global.System.Data.DataColumn("メーカーブランド", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーブランド)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.column商品標準分類コード = New Global.System.Data.DataColumn("商品標準分類コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品標準分類コード)
            Me.column商品管理区分 = New Global.System.Data.DataColumn("商品管理区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品管理区分)
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.column取引先型番, Me.column商品コード_ＧＴＩＮ}
            Me.column取引先型番.AllowDBNull = false
            Me.column商品コード_ＧＴＩＮ.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function New単品_型番Row() As 単品_型番Row
            Return CType(Me.NewRow,単品_型番Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 単品_型番Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(単品_型番Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 単品_型番RowChanged(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 単品_型番RowChanging(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 単品_型番RowDeleted(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 単品_型番RowDeleting(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Remove単品_型番Row(ByVal row As 単品_型番Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 単品_型番Row
        Inherits Global.System.Data.DataRow

        Private table単品_型番 As 単品_型番DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table単品_型番 = CType(Me.Table,単品_型番DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 選択() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.選択Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '選択' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.選択Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 取引先型番() As String
            Get
                If Me.Is取引先型番Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.取引先型番Column),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                If Me.Is商品コード_ＧＴＩＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.商品コード_ＧＴＩＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property レシート商品名() As String
            Get
                If Me.Isレシート商品名Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.レシート商品名Column),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.レシート商品名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property メーカーカラーコード() As String
            Get
                If Me.IsメーカーカラーコードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.メーカーカラーコードColumn),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.メーカーカラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property カラー名称() As String
            Get
                If Me.Isカラー名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.カラー名称Column),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.カラー名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property メーカーサイズコード() As String
            Get
                If Me.IsメーカーサイズコードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.メーカーサイズコードColumn),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property サイズ名称() As String
            Get
                If Me.Isサイズ名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.サイズ名称Column),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property カラーサイズ表示用() As String
            Get
                If Me.Isカラーサイズ表示用Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.カラーサイズ表示用Column),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.カラーサイズ表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.小売指示売単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '小売指示売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.小売指示売単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JAN売価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.JAN売価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'JAN売価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.JAN売価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 型番売価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.型番売価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '型番売価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.型番売価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property メーカー希望小売価格税抜_スタイル() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.メーカー希望小売価格税抜_スタイルColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'メーカー希望小売価格税抜_スタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.メーカー希望小売価格税抜_スタイルColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property メーカー希望小売価格税込_スタイル() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.メーカー希望小売価格税込_スタイルColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 'メーカー希望小売価格税込_スタイル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.メーカー希望小売価格税込_スタイルColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 商品名称() As String
            Get
                If Me.Is商品名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.商品名称Column),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.商品名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 製造元企業ＧＬＮ() As String
            Get
                If Me.Is製造元企業ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.製造元企業ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.製造元企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property シーズンコード() As String
            Get
                If Me.IsシーズンコードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.シーズンコードColumn),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.シーズンコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property メーカーブランド() As String
            Get
                If Me.IsメーカーブランドNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.メーカーブランドColumn),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.メーカーブランドColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 発注単位入数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table単品_型番.発注単位入数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '単品_型番' にある列 '発注単位入数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table単品_型番.発注単位入数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 税区分() As String
            Get
                If Me.Is税区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.税区分Column),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.税区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 商品標準分類コード() As String
            Get
                If Me.Is商品標準分類コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.商品標準分類コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.商品標準分類コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 商品管理区分() As String
            Get
                If Me.Is商品管理区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table単品_型番.商品管理区分Column),String)
                End If
            End Get
            Set
                Me(Me.table単品_型番.商品管理区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.選択Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選択Null()
            Me(Me.table単品_型番.選択Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set取引先型番Null()
            Me(Me.table単品_型番.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table単品_型番.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isレシート商品名Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.レシート商品名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setレシート商品名Null()
            Me(Me.table単品_型番.レシート商品名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table単品_型番.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setカラー名称Null()
            Me(Me.table単品_型番.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table単品_型番.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setサイズ名称Null()
            Me(Me.table単品_型番.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isカラーサイズ表示用Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.カラーサイズ表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setカラーサイズ表示用Null()
            Me(Me.table単品_型番.カラーサイズ表示用Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.小売指示売単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table単品_型番.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is小売指示売単価税込Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.小売指示売単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set小売指示売単価税込Null()
            Me(Me.table単品_型番.小売指示売単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJAN売価Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.JAN売価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJAN売価Null()
            Me(Me.table単品_型番.JAN売価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is型番売価Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.型番売価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set型番売価Null()
            Me(Me.table単品_型番.型番売価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isメーカー希望小売価格税抜_スタイルNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.メーカー希望小売価格税抜_スタイルColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setメーカー希望小売価格税抜_スタイルNull()
            Me(Me.table単品_型番.メーカー希望小売価格税抜_スタイルColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isメーカー希望小売価格税込_スタイルNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.メーカー希望小売価格税込_スタイルColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setメーカー希望小売価格税込_スタイルNull()
            Me(Me.table単品_型番.メーカー希望小売価格税込_スタイルColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is展開予定開始日Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.展開予定開始日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set展開予定開始日Null()
            Me(Me.table単品_型番.展開予定開始日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is展開予定終了日Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.展開予定終了日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set展開予定終了日Null()
            Me(Me.table単品_型番.展開予定終了日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is有効日Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.有効日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set有効日Null()
            Me(Me.table単品_型番.有効日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.商品名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品名称Null()
            Me(Me.table単品_型番.商品名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is製造元企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.製造元企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set製造元企業ＧＬＮNull()
            Me(Me.table単品_型番.製造元企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsシーズンコードNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.シーズンコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetシーズンコードNull()
            Me(Me.table単品_型番.シーズンコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsメーカーブランドNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.メーカーブランドColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetメーカーブランドNull()
            Me(Me.table単品_型番.メーカーブランドColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is発注単位入数Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.発注単位入数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set発注単位入数Null()
            Me(Me.table単品_型番.発注単位入数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set税区分Null()
            Me(Me.table単品_型番.税区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is商品標準分類コードNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.商品標準分類コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品標準分類コードNull()
            Me(Me.table単品_型番.商品標準分類コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is商品管理区分Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.商品管理区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品管理区分Null()
            Me(Me.table単品_型番.商品管理区分Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class 単品_型番RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 単品_型番Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 単品_型番Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 単品_型番Row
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

    Public Delegate Sub プロファイル情報RowChangeEventHandler(ByVal sender As Object, ByVal e As プロファイル情報RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class プロファイル情報DataTable
        Inherits Global.System.Data.TypedTableBase(Of プロファイル情報Row)
        Implements OBDATEC.FW.CommonProc.IDtNullCheckable

        Private column選択 As Global.System.Data.DataColumn

        Private column店舗GLN As Global.System.Data.DataColumn

        Private column店舗コード As Global.System.Data.DataColumn

        Private column店舗名称 As Global.System.Data.DataColumn

        Private column品別番号 As Global.System.Data.DataColumn

        Private column有効日 As Global.System.Data.DataColumn

        Private column百貨店商品コード As Global.System.Data.DataColumn

        Private column百貨店商品補助コード As Global.System.Data.DataColumn

        Private column取引条件コード As Global.System.Data.DataColumn

        Private column仕入区分 As Global.System.Data.DataColumn

        Private column原価入力区分 As Global.System.Data.DataColumn

        Private column原価算出区分 As Global.System.Data.DataColumn

        Private column原価 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "プロファイル情報"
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
        Public ReadOnly Property 店舗GLNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column店舗GLN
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
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 百貨店商品補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品補助コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 取引条件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 原価入力区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価入力区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 原価算出区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価算出区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 原価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As プロファイル情報Row
            Get
                Return CType(Me.Rows(index),プロファイル情報Row)
            End Get
        End Property

        Public Event プロファイル情報RowChanging As プロファイル情報RowChangeEventHandler

        Public Event プロファイル情報RowChanged As プロファイル情報RowChangeEventHandler

        Public Event プロファイル情報RowDeleting As プロファイル情報RowChangeEventHandler

        Public Event プロファイル情報RowDeleted As プロファイル情報RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addプロファイル情報Row(ByVal row As プロファイル情報Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addプロファイル情報Row(ByVal 選択 As Boolean, ByVal 店舗GLN As String, ByVal 店舗コード As String, ByVal 店舗名称 As String, ByVal 品別番号 As String, ByVal 有効日 As String, ByVal 百貨店商品コード As String, ByVal 百貨店商品補助コード As String, ByVal 取引条件コード As String, ByVal 仕入区分 As String, ByVal 原価入力区分 As String, ByVal 原価算出区分 As String, ByVal 原価 As Decimal) As プロファイル情報Row
            Dim rowプロファイル情報 As プロファイル情報Row = CType(Me.NewRow,プロファイル情報Row)
            Dim columnValuesArray() As Object = New Object() {選択, 店舗GLN, 店舗コード, 店舗名称, 品別番号, 有効日, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, 仕入区分, 原価入力区分, 原価算出区分, 原価}
            rowプロファイル情報.ItemArray = columnValuesArray
            Me.Rows.Add(rowプロファイル情報)
            Return rowプロファイル情報
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As プロファイル情報DataTable = CType(MyBase.Clone,プロファイル情報DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New プロファイル情報DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.column選択 = MyBase.Columns("選択")
            Me.column店舗GLN = MyBase.Columns("店舗GLN")
            Me.column店舗コード = MyBase.Columns("店舗コード")
            Me.column店舗名称 = MyBase.Columns("店舗名称")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品補助コード = MyBase.Columns("百貨店商品補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column原価入力区分 = MyBase.Columns("原価入力区分")
            Me.column原価算出区分 = MyBase.Columns("原価算出区分")
            Me.column原価 = MyBase.Columns("原価")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column店舗GLN = New Global.System.Data.DataColumn("店舗GLN", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店舗GLN)
            Me.column店舗コード = New Global.System.Data.DataColumn("店舗コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店舗コード)
            Me.column店舗名称 = New Global.System.Data.DataColumn("店舗名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店舗名称)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column有効日 = New Global.System.Data.DataColumn("有効日", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効日)
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店商品補助コード = New Global.System.Data.DataColumn("百貨店商品補助コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード)
            Me.column取引条件コード = New Global.System.Data.DataColumn("取引条件コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.column原価入力区分 = New Global.System.Data.DataColumn("原価入力区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価入力区分)
            Me.column原価算出区分 = New Global.System.Data.DataColumn("原価算出区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価算出区分)
            Me.column原価 = New Global.System.Data.DataColumn("原価", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newプロファイル情報Row() As プロファイル情報Row
            Return CType(Me.NewRow,プロファイル情報Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New プロファイル情報Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(プロファイル情報Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent プロファイル情報RowChanged(Me, New プロファイル情報RowChangeEvent(CType(e.Row,プロファイル情報Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent プロファイル情報RowChanging(Me, New プロファイル情報RowChangeEvent(CType(e.Row,プロファイル情報Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent プロファイル情報RowDeleted(Me, New プロファイル情報RowChangeEvent(CType(e.Row,プロファイル情報Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent プロファイル情報RowDeleting(Me, New プロファイル情報RowChangeEvent(CType(e.Row,プロファイル情報Row), e.Action))
        End Sub

        '''<summary>入力必須の列（品別番号・有効日・百貨店商品コード・取引条件コード・原価）</summary>
        Public Function GetNoNullColumns() As List(Of System.Data.DataColumn) Implements OBDATEC.FW.CommonProc.IDtNullCheckable.GetNoNullColumns
            Return New List(Of System.Data.DataColumn)(New System.Data.DataColumn() {Me.品別番号Column, Me.有効日Column, Me.百貨店商品コードColumn, Me.取引条件コードColumn, Me.原価Column})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removeプロファイル情報Row(ByVal row As プロファイル情報Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class プロファイル情報Row
        Inherits Global.System.Data.DataRow

        Private tableプロファイル情報 As プロファイル情報DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableプロファイル情報 = CType(Me.Table,プロファイル情報DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 選択() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル情報.選択Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル情報' にある列 '選択' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル情報.選択Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店舗GLN() As String
            Get
                If Me.Is店舗GLNNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.店舗GLNColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.店舗GLNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店舗コード() As String
            Get
                If Me.Is店舗コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.店舗コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.店舗コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店舗名称() As String
            Get
                If Me.Is店舗名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.店舗名称Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.店舗名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 品別番号() As String
            Get
                If Me.Is品別番号Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.品別番号Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 有効日() As String
            Get
                If Me.Is有効日Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.有効日Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.有効日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店商品コード() As String
            Get
                If Me.Is百貨店商品コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.百貨店商品コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.百貨店商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店商品補助コード() As String
            Get
                If Me.Is百貨店商品補助コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.百貨店商品補助コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.百貨店商品補助コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 取引条件コード() As String
            Get
                If Me.Is取引条件コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.取引条件コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.取引条件コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入区分() As String
            Get
                If Me.Is仕入区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.仕入区分Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 原価入力区分() As String
            Get
                If Me.Is原価入力区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.原価入力区分Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.原価入力区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 原価算出区分() As String
            Get
                If Me.Is原価算出区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.原価算出区分Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.原価算出区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 原価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル情報.原価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル情報' にある列 '原価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル情報.原価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.選択Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選択Null()
            Me(Me.tableプロファイル情報.選択Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗GLNNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.店舗GLNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗GLNNull()
            Me(Me.tableプロファイル情報.店舗GLNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗コードNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.店舗コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗コードNull()
            Me(Me.tableプロファイル情報.店舗コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗名称Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.店舗名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗名称Null()
            Me(Me.tableプロファイル情報.店舗名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set品別番号Null()
            Me(Me.tableプロファイル情報.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is有効日Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.有効日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set有効日Null()
            Me(Me.tableプロファイル情報.有効日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店商品コードNull()
            Me(Me.tableプロファイル情報.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.百貨店商品補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.tableプロファイル情報.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set取引条件コードNull()
            Me(Me.tableプロファイル情報.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入区分Null()
            Me(Me.tableプロファイル情報.仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is原価入力区分Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.原価入力区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価入力区分Null()
            Me(Me.tableプロファイル情報.原価入力区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is原価算出区分Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.原価算出区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価算出区分Null()
            Me(Me.tableプロファイル情報.原価算出区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is原価Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.原価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価Null()
            Me(Me.tableプロファイル情報.原価Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class プロファイル情報RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As プロファイル情報Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As プロファイル情報Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As プロファイル情報Row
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

    Public Delegate Sub 商品マスタ_プロファイルRowChangeEventHandler(ByVal sender As Object, ByVal e As 商品マスタ_プロファイルRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class 商品マスタ_プロファイルDataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_プロファイルRow)

        Private column取引先型番 As Global.System.Data.DataColumn

        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column品別番号 As Global.System.Data.DataColumn

        Private column有効日 As Global.System.Data.DataColumn

        Private column百貨店商品コード As Global.System.Data.DataColumn

        Private column百貨店補助コード As Global.System.Data.DataColumn

        Private column取引条件コード As Global.System.Data.DataColumn

        Private column仕入区分 As Global.System.Data.DataColumn

        Private column仕入企業事業所ＧＬＮ As Global.System.Data.DataColumn

        Private column仕入企業事業所コード As Global.System.Data.DataColumn

        Private column店別原単価税抜 As Global.System.Data.DataColumn

        Private column店別原単価税込 As Global.System.Data.DataColumn

        Private column原価率 As Global.System.Data.DataColumn

        Private column原価算出区分 As Global.System.Data.DataColumn

        Private column送信ステータス As Global.System.Data.DataColumn

        Private column店舗コード As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "商品マスタ_プロファイル"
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
        Public ReadOnly Property 取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_ＧＴＩＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 百貨店補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店補助コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 取引条件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 仕入企業事業所ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 仕入企業事業所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 店別原単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店別原単価税抜
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 店別原単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店別原単価税込
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 原価率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価率
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 原価算出区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価算出区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 送信ステータスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送信ステータス
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 店舗コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column店舗コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 商品マスタ_プロファイルRow
            Get
                Return CType(Me.Rows(index),商品マスタ_プロファイルRow)
            End Get
        End Property

        Public Event 商品マスタ_プロファイルRowChanging As 商品マスタ_プロファイルRowChangeEventHandler

        Public Event 商品マスタ_プロファイルRowChanged As 商品マスタ_プロファイルRowChangeEventHandler

        Public Event 商品マスタ_プロファイルRowDeleting As 商品マスタ_プロファイルRowChangeEventHandler

        Public Event 商品マスタ_プロファイルRowDeleted As 商品マスタ_プロファイルRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Add商品マスタ_プロファイルRow(ByVal row As 商品マスタ_プロファイルRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Add商品マスタ_プロファイルRow(ByVal 取引先型番 As String, ByVal 商品コード_ＧＴＩＮ As String, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String, ByVal 有効日 As Date, ByVal 百貨店商品コード As String, ByVal 百貨店補助コード As String, ByVal 取引条件コード As String, ByVal 仕入区分 As String, ByVal 仕入企業事業所ＧＬＮ As String, ByVal 仕入企業事業所コード As String, ByVal 店別原単価税抜 As Decimal, ByVal 店別原単価税込 As Decimal, ByVal 原価率 As Decimal, ByVal 原価算出区分 As String, ByVal 送信ステータス As Short, ByVal 店舗コード As String) As 商品マスタ_プロファイルRow
            Dim row商品マスタ_プロファイル As 商品マスタ_プロファイルRow = CType(Me.NewRow,商品マスタ_プロファイルRow)
            Dim columnValuesArray() As Object = New Object() {取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日, 百貨店商品コード, 百貨店補助コード, 取引条件コード, 仕入区分, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 店別原単価税抜, 店別原単価税込, 原価率, 原価算出区分, 送信ステータス, 店舗コード}
            row商品マスタ_プロファイル.ItemArray = columnValuesArray
            Me.Rows.Add(row商品マスタ_プロファイル)
            Return row商品マスタ_プロファイル
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBy取引先型番商品コード_ＧＴＩＮ百貨店企業ＧＬＮ百貨店店舗ＧＬＮ品別番号有効日(ByVal 取引先型番 As String, ByVal 商品コード_ＧＴＩＮ As String, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 品別番号 As String, ByVal 有効日 As Date) As 商品マスタ_プロファイルRow
            Return CType(Me.Rows.Find(New Object() {取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日}),商品マスタ_プロファイルRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 商品マスタ_プロファイルDataTable = CType(MyBase.Clone,商品マスタ_プロファイルDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 商品マスタ_プロファイルDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店補助コード = MyBase.Columns("百貨店補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.column店別原単価税抜 = MyBase.Columns("店別原単価税抜")
            Me.column店別原単価税込 = MyBase.Columns("店別原単価税込")
            Me.column原価率 = MyBase.Columns("原価率")
            Me.column原価算出区分 = MyBase.Columns("原価算出区分")
            Me.column送信ステータス = MyBase.Columns("送信ステータス")
            Me.column店舗コード = MyBase.Columns("店舗コード")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column有効日 = New Global.System.Data.DataColumn("有効日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効日)
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店補助コード = New Global.System.Data.DataColumn("百貨店補助コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店補助コード)
            Me.column取引条件コード = New Global.System.Data.DataColumn("取引条件コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.column仕入企業事業所ＧＬＮ = New Global.System.Data.DataColumn("仕入企業事業所ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所ＧＬＮ)
            Me.column仕入企業事業所コード = New Global.System.Data.DataColumn("仕入企業事業所コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所コード)
            Me.column店別原単価税抜 = New Global.System.Data.DataColumn("店別原単価税抜", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店別原単価税抜)
            Me.column店別原単価税込 = New Global.System.Data.DataColumn("店別原単価税込", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店別原単価税込)
            Me.column原価率 = New Global.System.Data.DataColumn("原価率", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価率)
            Me.column原価算出区分 = New Global.System.Data.DataColumn("原価算出区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価算出区分)
            Me.column送信ステータス = New Global.System.Data.DataColumn("送信ステータス", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送信ステータス)
            Me.column店舗コード = New Global.System.Data.DataColumn("店舗コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店舗コード)
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.column取引先型番, Me.column商品コード_ＧＴＩＮ, Me.column百貨店企業ＧＬＮ, Me.column百貨店店舗ＧＬＮ, Me.column品別番号, Me.column有効日}
            Me.column取引先型番.AllowDBNull = false
            Me.column商品コード_ＧＴＩＮ.AllowDBNull = false
            Me.column百貨店企業ＧＬＮ.AllowDBNull = false
            Me.column百貨店店舗ＧＬＮ.AllowDBNull = false
            Me.column品別番号.AllowDBNull = false
            Me.column有効日.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function New商品マスタ_プロファイルRow() As 商品マスタ_プロファイルRow
            Return CType(Me.NewRow,商品マスタ_プロファイルRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 商品マスタ_プロファイルRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(商品マスタ_プロファイルRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 商品マスタ_プロファイルRowChanged(Me, New 商品マスタ_プロファイルRowChangeEvent(CType(e.Row,商品マスタ_プロファイルRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 商品マスタ_プロファイルRowChanging(Me, New 商品マスタ_プロファイルRowChangeEvent(CType(e.Row,商品マスタ_プロファイルRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 商品マスタ_プロファイルRowDeleted(Me, New 商品マスタ_プロファイルRowChangeEvent(CType(e.Row,商品マスタ_プロファイルRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 商品マスタ_プロファイルRowDeleting(Me, New 商品マスタ_プロファイルRowChangeEvent(CType(e.Row,商品マスタ_プロファイルRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Remove商品マスタ_プロファイルRow(ByVal row As 商品マスタ_プロファイルRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 商品マスタ_プロファイルRow
        Inherits Global.System.Data.DataRow

        Private table商品マスタ_プロファイル As 商品マスタ_プロファイルDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table商品マスタ_プロファイル = CType(Me.Table,商品マスタ_プロファイルDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 取引先型番() As String
            Get
                If Me.Is取引先型番Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.取引先型番Column),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                If Me.Is商品コード_ＧＴＩＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.商品コード_ＧＴＩＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.百貨店企業ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                If Me.Is百貨店店舗ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.百貨店店舗ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 品別番号() As String
            Get
                If Me.Is品別番号Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.品別番号Column),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 有効日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.有効日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 '有効日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.有効日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店商品コード() As String
            Get
                If Me.Is百貨店商品コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.百貨店商品コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.百貨店商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店補助コード() As String
            Get
                If Me.Is百貨店補助コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.百貨店補助コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.百貨店補助コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 取引条件コード() As String
            Get
                If Me.Is取引条件コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.取引条件コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.取引条件コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入区分() As String
            Get
                If Me.Is仕入区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.仕入区分Column),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入企業事業所ＧＬＮ() As String
            Get
                If Me.Is仕入企業事業所ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.仕入企業事業所ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.仕入企業事業所ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入企業事業所コード() As String
            Get
                If Me.Is仕入企業事業所コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.仕入企業事業所コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.仕入企業事業所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店別原単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.店別原単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 '店別原単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.店別原単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店別原単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.店別原単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 '店別原単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.店別原単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 原価率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.原価率Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 '原価率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.原価率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 原価算出区分() As String
            Get
                If Me.Is原価算出区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.原価算出区分Column),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.原価算出区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 送信ステータス() As Short
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.送信ステータスColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 '送信ステータス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.送信ステータスColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店舗コード() As String
            Get
                If Me.Is店舗コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.店舗コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.店舗コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set取引先型番Null()
            Me(Me.table商品マスタ_プロファイル.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table商品マスタ_プロファイル.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table商品マスタ_プロファイル.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.table商品マスタ_プロファイル.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set品別番号Null()
            Me(Me.table商品マスタ_プロファイル.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is有効日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.有効日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set有効日Null()
            Me(Me.table商品マスタ_プロファイル.有効日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table商品マスタ_プロファイル.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店補助コードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.百貨店補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店補助コードNull()
            Me(Me.table商品マスタ_プロファイル.百貨店補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set取引条件コードNull()
            Me(Me.table商品マスタ_プロファイル.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入区分Null()
            Me(Me.table商品マスタ_プロファイル.仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入企業事業所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.仕入企業事業所ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入企業事業所ＧＬＮNull()
            Me(Me.table商品マスタ_プロファイル.仕入企業事業所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入企業事業所コードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.仕入企業事業所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入企業事業所コードNull()
            Me(Me.table商品マスタ_プロファイル.仕入企業事業所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店別原単価税抜Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.店別原単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店別原単価税抜Null()
            Me(Me.table商品マスタ_プロファイル.店別原単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店別原単価税込Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.店別原単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店別原単価税込Null()
            Me(Me.table商品マスタ_プロファイル.店別原単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is原価率Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.原価率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価率Null()
            Me(Me.table商品マスタ_プロファイル.原価率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is原価算出区分Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.原価算出区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価算出区分Null()
            Me(Me.table商品マスタ_プロファイル.原価算出区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is送信ステータスNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.送信ステータスColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set送信ステータスNull()
            Me(Me.table商品マスタ_プロファイル.送信ステータスColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗コードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.店舗コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗コードNull()
            Me(Me.table商品マスタ_プロファイル.店舗コードColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class 商品マスタ_プロファイルRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 商品マスタ_プロファイルRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 商品マスタ_プロファイルRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 商品マスタ_プロファイルRow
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

    Public Delegate Sub 企業情報マスタRowChangeEventHandler(ByVal sender As Object, ByVal e As 企業情報マスタRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class 企業情報マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 企業情報マスタRow)

        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn

        Private column仕入企業事業所ＧＬＮ As Global.System.Data.DataColumn

        Private column仕入企業コード As Global.System.Data.DataColumn

        Private column仕入企業名称 As Global.System.Data.DataColumn

        Private column仕入企業事業所名称 As Global.System.Data.DataColumn

        Private column仕入企業事業所コード As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "企業情報マスタ"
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
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 仕入企業事業所ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 仕入企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 仕入企業名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 仕入企業事業所名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 仕入企業事業所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 企業情報マスタRow
            Get
                Return CType(Me.Rows(index),企業情報マスタRow)
            End Get
        End Property

        Public Event 企業情報マスタRowChanging As 企業情報マスタRowChangeEventHandler

        Public Event 企業情報マスタRowChanged As 企業情報マスタRowChangeEventHandler

        Public Event 企業情報マスタRowDeleting As 企業情報マスタRowChangeEventHandler

        Public Event 企業情報マスタRowDeleted As 企業情報マスタRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Add企業情報マスタRow(ByVal row As 企業情報マスタRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Add企業情報マスタRow(ByVal 仕入企業ＧＬＮ As String, ByVal 仕入企業事業所ＧＬＮ As String, ByVal 仕入企業コード As String, ByVal 仕入企業名称 As String, ByVal 仕入企業事業所名称 As String, ByVal 仕入企業事業所コード As String) As 企業情報マスタRow
            Dim row企業情報マスタ As 企業情報マスタRow = CType(Me.NewRow,企業情報マスタRow)
            Dim columnValuesArray() As Object = New Object() {仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業コード, 仕入企業名称, 仕入企業事業所名称, 仕入企業事業所コード}
            row企業情報マスタ.ItemArray = columnValuesArray
            Me.Rows.Add(row企業情報マスタ)
            Return row企業情報マスタ
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBy仕入企業ＧＬＮ仕入企業事業所ＧＬＮ(ByVal 仕入企業ＧＬＮ As String, ByVal 仕入企業事業所ＧＬＮ As String) As 企業情報マスタRow
            Return CType(Me.Rows.Find(New Object() {仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ}),企業情報マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 企業情報マスタDataTable = CType(MyBase.Clone,企業情報マスタDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 企業情報マスタDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業コード = MyBase.Columns("仕入企業コード")
            Me.column仕入企業名称 = MyBase.Columns("仕入企業名称")
            Me.column仕入企業事業所名称 = MyBase.Columns("仕入企業事業所名称")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column仕入企業事業所ＧＬＮ = New Global.System.Data.DataColumn("仕入企業事業所ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所ＧＬＮ)
            Me.column仕入企業コード = New Global.System.Data.DataColumn("仕入企業コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業コード)
            Me.column仕入企業名称 = New Global.System.Data.DataColumn("仕入企業名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業名称)
            Me.column仕入企業事業所名称 = New Global.System.Data.DataColumn("仕入企業事業所名称", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所名称)
            Me.column仕入企業事業所コード = New Global.System.Data.DataColumn("仕入企業事業所コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所コード)
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.column仕入企業ＧＬＮ, Me.column仕入企業事業所ＧＬＮ}
            Me.column仕入企業ＧＬＮ.AllowDBNull = false
            Me.column仕入企業事業所ＧＬＮ.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function New企業情報マスタRow() As 企業情報マスタRow
            Return CType(Me.NewRow,企業情報マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 企業情報マスタRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(企業情報マスタRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 企業情報マスタRowChanged(Me, New 企業情報マスタRowChangeEvent(CType(e.Row,企業情報マスタRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 企業情報マスタRowChanging(Me, New 企業情報マスタRowChangeEvent(CType(e.Row,企業情報マスタRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 企業情報マスタRowDeleted(Me, New 企業情報マスタRowChangeEvent(CType(e.Row,企業情報マスタRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 企業情報マスタRowDeleting(Me, New 企業情報マスタRowChangeEvent(CType(e.Row,企業情報マスタRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Remove企業情報マスタRow(ByVal row As 企業情報マスタRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 企業情報マスタRow
        Inherits Global.System.Data.DataRow

        Private table企業情報マスタ As 企業情報マスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table企業情報マスタ = CType(Me.Table,企業情報マスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                If Me.Is仕入企業ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table企業情報マスタ.仕入企業ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入企業事業所ＧＬＮ() As String
            Get
                If Me.Is仕入企業事業所ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table企業情報マスタ.仕入企業事業所ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業事業所ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入企業コード() As String
            Get
                If Me.Is仕入企業コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table企業情報マスタ.仕入企業コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入企業名称() As String
            Get
                If Me.Is仕入企業名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table企業情報マスタ.仕入企業名称Column),String)
                End If
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入企業事業所名称() As String
            Get
                If Me.Is仕入企業事業所名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table企業情報マスタ.仕入企業事業所名称Column),String)
                End If
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業事業所名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入企業事業所コード() As String
            Get
                If Me.Is仕入企業事業所コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table企業情報マスタ.仕入企業事業所コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業事業所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table企業情報マスタ.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入企業事業所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業事業所ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入企業事業所ＧＬＮNull()
            Me(Me.table企業情報マスタ.仕入企業事業所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入企業コードNull()
            Me(Me.table企業情報マスタ.仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入企業名称Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入企業名称Null()
            Me(Me.table企業情報マスタ.仕入企業名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入企業事業所名称Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業事業所名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入企業事業所名称Null()
            Me(Me.table企業情報マスタ.仕入企業事業所名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入企業事業所コードNull() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業事業所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入企業事業所コードNull()
            Me(Me.table企業情報マスタ.仕入企業事業所コードColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class 企業情報マスタRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 企業情報マスタRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 企業情報マスタRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 企業情報マスタRow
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
