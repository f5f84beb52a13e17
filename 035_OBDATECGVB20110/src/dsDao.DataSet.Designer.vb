Option Strict Off
Option Explicit On

'''<summary>
'''型付き DataSet の生成部分のうち欠けていたもの（DataSet 本体、テーブル・行の列メンバー、行変更イベントの型）
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDao")>  _
Partial Public Class dsDao
    Inherits Global.System.Data.DataSet

    Private table実績明細 As 実績明細DataTable

    Private table実績ヘダー As 実績ヘダーDataTable

    Private table明細表示用 As 明細表示用DataTable

    Private table上部ヘダー表示用 As 上部ヘダー表示用DataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 実績明細() As 実績明細DataTable
        Get
            Return Me.table実績明細
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 実績ヘダー() As 実績ヘダーDataTable
        Get
            Return Me.table実績ヘダー
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 明細表示用() As 明細表示用DataTable
        Get
            Return Me.table明細表示用
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 上部ヘダー表示用() As 上部ヘダー表示用DataTable
        Get
            Return Me.table上部ヘダー表示用
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDao = CType(MyBase.Clone,dsDao)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.table実績明細 = CType(MyBase.Tables("実績明細"),実績明細DataTable)
        If (Not (Me.table実績明細) Is Nothing) Then
            Me.table実績明細.InitVars
        End If
        Me.table実績ヘダー = CType(MyBase.Tables("実績ヘダー"),実績ヘダーDataTable)
        If (Not (Me.table実績ヘダー) Is Nothing) Then
            Me.table実績ヘダー.InitVars
        End If
        Me.table明細表示用 = CType(MyBase.Tables("明細表示用"),明細表示用DataTable)
        If (Not (Me.table明細表示用) Is Nothing) Then
            Me.table明細表示用.InitVars
        End If
        Me.table上部ヘダー表示用 = CType(MyBase.Tables("上部ヘダー表示用"),上部ヘダー表示用DataTable)
        If (Not (Me.table上部ヘダー表示用) Is Nothing) Then
            Me.table上部ヘダー表示用.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDao.xsd"
        Me.EnforceConstraints = true
        Me.table実績明細 = New 実績明細DataTable()
        MyBase.Tables.Add(Me.table実績明細)
        Me.table実績ヘダー = New 実績ヘダーDataTable()
        MyBase.Tables.Add(Me.table実績ヘダー)
        Me.table明細表示用 = New 明細表示用DataTable()
        MyBase.Tables.Add(Me.table明細表示用)
        Me.table上部ヘダー表示用 = New 上部ヘダー表示用DataTable()
        MyBase.Tables.Add(Me.table上部ヘダー表示用)
    End Sub

    Public Delegate Sub 実績明細RowChangeEventHandler(ByVal sender As Object, ByVal e As 実績明細RowChangeEvent)

    Public Delegate Sub 実績ヘダーRowChangeEventHandler(ByVal sender As Object, ByVal e As 実績ヘダーRowChangeEvent)

    Public Delegate Sub 明細表示用RowChangeEventHandler(ByVal sender As Object, ByVal e As 明細表示用RowChangeEvent)

    Public Delegate Sub 上部ヘダー表示用RowChangeEventHandler(ByVal sender As Object, ByVal e As 上部ヘダー表示用RowChangeEvent)

    '''<summary>
    '''「実績明細」のテーブル
    '''</summary>
    Partial Public Class 実績明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績明細Row)
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn
        Private column伝票番号 As Global.System.Data.DataColumn
        Private column梱包番号 As Global.System.Data.DataColumn
        Private column仕入伝票番号 As Global.System.Data.DataColumn
        Private column伝票行番号 As Global.System.Data.DataColumn
        Private column表示用_行番号 As Global.System.Data.DataColumn
        Private column納品提案行番号 As Global.System.Data.DataColumn
        Private column発注伝票行番号 As Global.System.Data.DataColumn
        Private column仕入伝票行番号 As Global.System.Data.DataColumn
        Private column出荷伝票行番号 As Global.System.Data.DataColumn
        Private column百貨店商品コード As Global.System.Data.DataColumn
        Private column百貨店商品補助コード As Global.System.Data.DataColumn
        Private column取引条件コード As Global.System.Data.DataColumn
        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn
        Private column取引先型番 As Global.System.Data.DataColumn
        Private column取引先型番補助 As Global.System.Data.DataColumn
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
        Private column値札種別 As Global.System.Data.DataColumn
        Private column小売指示売単価税抜 As Global.System.Data.DataColumn
        Private column小売指示売単価税込 As Global.System.Data.DataColumn
        Private column表示用_売単価 As Global.System.Data.DataColumn
        Private columnマークダウン後売単価税抜 As Global.System.Data.DataColumn
        Private columnマークダウン後売単価税込 As Global.System.Data.DataColumn
        Private column表示用_原単価 As Global.System.Data.DataColumn
        Private column数量 As Global.System.Data.DataColumn
        Private column納品提案数量 As Global.System.Data.DataColumn
        Private column取引先在庫数量 As Global.System.Data.DataColumn
        Private column発注数量 As Global.System.Data.DataColumn
        Private column出荷数量 As Global.System.Data.DataColumn
        Private column発注単位数 As Global.System.Data.DataColumn
        Private column発注単位入数 As Global.System.Data.DataColumn
        Private column納品実検品数量 As Global.System.Data.DataColumn
        Private column納品受入確定数量 As Global.System.Data.DataColumn
        Private column訂正後数量 As Global.System.Data.DataColumn
        Private columnスキャン指定区分 As Global.System.Data.DataColumn
        Private column欠品区分 As Global.System.Data.DataColumn
        Private column欠品数量 As Global.System.Data.DataColumn
        Private column仕入区分 As Global.System.Data.DataColumn
        Private column初回作成日 As Global.System.Data.DataColumn
        Private column最終更新日 As Global.System.Data.DataColumn
        Private column表示用_カラーサイズ As Global.System.Data.DataColumn
        Private column送受信ステータス As Global.System.Data.DataColumn
        Private column入力状態区分 As Global.System.Data.DataColumn
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "実績明細"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 梱包番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column梱包番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 伝票行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票行番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_行番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品提案行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案行番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注伝票行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票行番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入伝票行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入伝票行番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷伝票行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票行番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店商品補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品補助コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 取引条件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_ＧＴＩＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 取引先型番補助Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番補助
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 商品名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 商品名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称半角カナ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 標準カラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column標準カラーコード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーカラーコード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property カラー名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称半角カナ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property カラー名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 共通サイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column共通サイズコード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サイズ名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称半角カナ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 値札種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column値札種別
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 小売指示売単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税抜
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 小売指示売単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税込
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_売単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_売単価
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property マークダウン後売単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnマークダウン後売単価税抜
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property マークダウン後売単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnマークダウン後売単価税込
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_原単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_原単価
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品提案数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 取引先在庫数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先在庫数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注単位数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位数
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注単位入数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位入数
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品実検品数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品実検品数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品受入確定数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品受入確定数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 訂正後数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訂正後数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property スキャン指定区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnスキャン指定区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 欠品区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column欠品区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 欠品数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column欠品数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 初回作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初回作成日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 最終更新日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_カラーサイズColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_カラーサイズ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送受信ステータスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送受信ステータス
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 入力状態区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力状態区分
            End Get
        End Property
        Public Event 実績明細RowChanging As 実績明細RowChangeEventHandler
        Public Event 実績明細RowChanged As 実績明細RowChangeEventHandler
        Public Event 実績明細RowDeleting As 実績明細RowChangeEventHandler
        Public Event 実績明細RowDeleted As 実績明細RowChangeEventHandler
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 実績明細Row
            Get
                Return CType(Me.Rows(index),実績明細Row)
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add実績明細Row(ByVal row As 実績明細Row)
            Me.Rows.Add(row)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 実績明細DataTable = CType(MyBase.Clone,実績明細DataTable)
            cln.InitVars
            Return cln
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 実績明細DataTable()
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column梱包番号 = MyBase.Columns("梱包番号")
            Me.column仕入伝票番号 = MyBase.Columns("仕入伝票番号")
            Me.column伝票行番号 = MyBase.Columns("伝票行番号")
            Me.column表示用_行番号 = MyBase.Columns("表示用_行番号")
            Me.column納品提案行番号 = MyBase.Columns("納品提案行番号")
            Me.column発注伝票行番号 = MyBase.Columns("発注伝票行番号")
            Me.column仕入伝票行番号 = MyBase.Columns("仕入伝票行番号")
            Me.column出荷伝票行番号 = MyBase.Columns("出荷伝票行番号")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品補助コード = MyBase.Columns("百貨店商品補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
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
            Me.column値札種別 = MyBase.Columns("値札種別")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.column表示用_売単価 = MyBase.Columns("表示用_売単価")
            Me.columnマークダウン後売単価税抜 = MyBase.Columns("マークダウン後売単価税抜")
            Me.columnマークダウン後売単価税込 = MyBase.Columns("マークダウン後売単価税込")
            Me.column表示用_原単価 = MyBase.Columns("表示用_原単価")
            Me.column数量 = MyBase.Columns("数量")
            Me.column納品提案数量 = MyBase.Columns("納品提案数量")
            Me.column取引先在庫数量 = MyBase.Columns("取引先在庫数量")
            Me.column発注数量 = MyBase.Columns("発注数量")
            Me.column出荷数量 = MyBase.Columns("出荷数量")
            Me.column発注単位数 = MyBase.Columns("発注単位数")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
            Me.column納品実検品数量 = MyBase.Columns("納品実検品数量")
            Me.column納品受入確定数量 = MyBase.Columns("納品受入確定数量")
            Me.column訂正後数量 = MyBase.Columns("訂正後数量")
            Me.columnスキャン指定区分 = MyBase.Columns("スキャン指定区分")
            Me.column欠品区分 = MyBase.Columns("欠品区分")
            Me.column欠品数量 = MyBase.Columns("欠品数量")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
            Me.column表示用_カラーサイズ = MyBase.Columns("表示用_カラーサイズ")
            Me.column送受信ステータス = MyBase.Columns("送受信ステータス")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
        End Sub
    End Class

    '''<summary>
    '''「実績明細」の行
    '''</summary>
    Partial Public Class 実績明細Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績明細.百貨店企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table実績明細.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績明細.仕入企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table実績明細.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票番号Null()
            Me(Me.table実績明細.伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.伝票行番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票行番号Null()
            Me(Me.table実績明細.伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票行番号Null()
            Me(Me.table実績明細.出荷伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.百貨店商品コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table実績明細.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.百貨店商品補助コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.table実績明細.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.取引条件コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件コードNull()
            Me(Me.table実績明細.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table実績明細.商品コード_ＧＴＩＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table実績明細.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table実績明細.取引先型番Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引先型番Null()
            Me(Me.table実績明細.取引先型番Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引先型番補助Null() As Boolean
            Return Me.IsNull(Me.table実績明細.取引先型番補助Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引先型番補助Null()
            Me(Me.table実績明細.取引先型番補助Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table実績明細.商品名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名称Null()
            Me(Me.table実績明細.商品名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table実績明細.商品名称半角カナColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名称半角カナNull()
            Me(Me.table実績明細.商品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is標準カラーコードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.標準カラーコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set標準カラーコードNull()
            Me(Me.table実績明細.標準カラーコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.メーカーカラーコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table実績明細.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table実績明細.カラー名称半角カナColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.table実績明細.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table実績明細.カラー名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称Null()
            Me(Me.table実績明細.カラー名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is共通サイズコードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.共通サイズコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set共通サイズコードNull()
            Me(Me.table実績明細.共通サイズコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table実績明細.メーカーサイズコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table実績明細.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table実績明細.サイズ名称半角カナColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.table実績明細.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table実績明細.サイズ名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称Null()
            Me(Me.table実績明細.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is値札種別Null() As Boolean
            Return Me.IsNull(Me.table実績明細.値札種別Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set値札種別Null()
            Me(Me.table実績明細.値札種別Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table実績明細.小売指示売単価税抜Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table実績明細.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小売指示売単価税込Null() As Boolean
            Return Me.IsNull(Me.table実績明細.小売指示売単価税込Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小売指示売単価税込Null()
            Me(Me.table実績明細.小売指示売単価税込Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_売単価Null() As Boolean
            Return Me.IsNull(Me.table実績明細.表示用_売単価Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_売単価Null()
            Me(Me.table実績明細.表示用_売単価Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isマークダウン後売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table実績明細.マークダウン後売単価税抜Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setマークダウン後売単価税抜Null()
            Me(Me.table実績明細.マークダウン後売単価税抜Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isマークダウン後売単価税込Null() As Boolean
            Return Me.IsNull(Me.table実績明細.マークダウン後売単価税込Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setマークダウン後売単価税込Null()
            Me(Me.table実績明細.マークダウン後売単価税込Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_原単価Null() As Boolean
            Return Me.IsNull(Me.table実績明細.表示用_原単価Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_原単価Null()
            Me(Me.table実績明細.表示用_原単価Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量Null()
            Me(Me.table実績明細.数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品提案数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.納品提案数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案数量Null()
            Me(Me.table実績明細.納品提案数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引先在庫数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.取引先在庫数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引先在庫数量Null()
            Me(Me.table実績明細.取引先在庫数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.発注数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注数量Null()
            Me(Me.table実績明細.発注数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.出荷数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷数量Null()
            Me(Me.table実績明細.出荷数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注単位数Null() As Boolean
            Return Me.IsNull(Me.table実績明細.発注単位数Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注単位数Null()
            Me(Me.table実績明細.発注単位数Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注単位入数Null() As Boolean
            Return Me.IsNull(Me.table実績明細.発注単位入数Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注単位入数Null()
            Me(Me.table実績明細.発注単位入数Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品実検品数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.納品実検品数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品実検品数量Null()
            Me(Me.table実績明細.納品実検品数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品受入確定数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.納品受入確定数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品受入確定数量Null()
            Me(Me.table実績明細.納品受入確定数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is訂正後数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.訂正後数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set訂正後数量Null()
            Me(Me.table実績明細.訂正後数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isスキャン指定区分Null() As Boolean
            Return Me.IsNull(Me.table実績明細.スキャン指定区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setスキャン指定区分Null()
            Me(Me.table実績明細.スキャン指定区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is欠品区分Null() As Boolean
            Return Me.IsNull(Me.table実績明細.欠品区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set欠品区分Null()
            Me(Me.table実績明細.欠品区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is欠品数量Null() As Boolean
            Return Me.IsNull(Me.table実績明細.欠品数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set欠品数量Null()
            Me(Me.table実績明細.欠品数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table実績明細.仕入区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入区分Null()
            Me(Me.table実績明細.仕入区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is初回作成日Null() As Boolean
            Return Me.IsNull(Me.table実績明細.初回作成日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set初回作成日Null()
            Me(Me.table実績明細.初回作成日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is最終更新日Null() As Boolean
            Return Me.IsNull(Me.table実績明細.最終更新日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set最終更新日Null()
            Me(Me.table実績明細.最終更新日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_カラーサイズNull() As Boolean
            Return Me.IsNull(Me.table実績明細.表示用_カラーサイズColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_カラーサイズNull()
            Me(Me.table実績明細.表示用_カラーサイズColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送受信ステータスNull() As Boolean
            Return Me.IsNull(Me.table実績明細.送受信ステータスColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送受信ステータスNull()
            Me(Me.table実績明細.送受信ステータスColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table実績明細.入力状態区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set入力状態区分Null()
            Me(Me.table実績明細.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''「実績明細」の行変更イベント
    '''</summary>
    Public Class 実績明細RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 実績明細Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 実績明細Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 実績明細Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''「実績ヘダー」のテーブル
    '''</summary>
    Partial Public Class 実績ヘダーDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績ヘダーRow)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品提案番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注集約管理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注集約管理番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 販売場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_販売場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_販売場所
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_品別番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入区分名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分名称
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_仕入区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納入提案日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入提案日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注希望日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注希望日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 店出予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店出予定日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷予定日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品予定日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品検品日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品検品日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_日付1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_日付1
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_日付2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_日付2
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注形態
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_発注形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_発注形態
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注メモColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column発注メモ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入企業事業所ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入企業事業所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 販売場所区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 店出場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column店出場所コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 店出場所名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店出場所名
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_店出場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_店出場所
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 売場名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売場名
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 代行ＡＳＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column代行ＡＳＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ＡＳＮ作成者指示Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnＡＳＮ作成者指示
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納入形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入形態
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 値札発行区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column値札発行区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 値札方法Column() As Global.System.Data.DataColumn
            Get
                Return Me.column値札方法
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 直接納品先ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column直接納品先ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 直接納品場所名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column直接納品場所名
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_納品場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_納品場所
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納入先ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column納入先ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納入先名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入先名称
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_納入先Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_納入先
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 商品出荷元ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品出荷元ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注担当者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column発注担当者コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注担当者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注担当者名
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注担当電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注担当電話番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注承認者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column発注承認者コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 表示用_税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_税区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 検品条件Column() As Global.System.Data.DataColumn
            Get
                Return Me.column検品条件
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品提案売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案売価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品提案原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案原価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品提案原価消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案原価消費税金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品提案発注数量合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案発注数量合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注伝票売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票売価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注伝票原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票原価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注伝票原価消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票原価消費税金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注伝票発注数量合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票発注数量合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷伝票売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票売価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷伝票原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票原価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷伝票発注数量合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票発注数量合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 検品受領伝票売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column検品受領伝票売価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 検品受領伝票原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column検品受領伝票原価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 検品受領伝票原価消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column検品受領伝票原価消費税金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品実検品数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品実検品数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品受入確定数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品受入確定数量
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 訂正後売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訂正後売価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 訂正後原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訂正後原価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 訂正後数量合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訂正後数量合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 訂正後消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訂正後消費税金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 初回作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初回作成日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 最終更新日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 入力状態区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力状態区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納入指定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入指定日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷伝票原価消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票原価消費税金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 実績ヘダーRow
            Get
                Return CType(Me.Rows(index),実績ヘダーRow)
            End Get
        End Property
    End Class

    '''<summary>
    '''「実績ヘダー」の行
    '''</summary>
    Partial Public Class 実績ヘダーRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table実績ヘダー = CType(Me.Table,実績ヘダーDataTable)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.百貨店企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '百貨店企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.百貨店企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '百貨店企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.百貨店企業コードColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品受入確定数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品受入確定数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品受入確定数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.納品受入確定数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 訂正後売価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.訂正後売価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '訂正後売価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.訂正後売価金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 訂正後原価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.訂正後原価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '訂正後原価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.訂正後原価金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 訂正後数量合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.訂正後数量合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '訂正後数量合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.訂正後数量合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 訂正後消費税金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.訂正後消費税金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '訂正後消費税金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.訂正後消費税金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 初回作成日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.初回作成日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '初回作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.初回作成日Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 最終更新日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.最終更新日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '最終更新日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.最終更新日Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.入力状態区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.入力状態区分Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納入指定日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納入指定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納入指定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.納入指定日Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出荷伝票原価消費税金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.出荷伝票原価消費税金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '出荷伝票原価消費税金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.出荷伝票原価消費税金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.百貨店企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table実績ヘダー.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.百貨店企業コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業コードNull()
            Me(Me.table実績ヘダー.百貨店企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.百貨店企業名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業名Null()
            Me(Me.table実績ヘダー.百貨店企業名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_百貨店企業Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_百貨店企業Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_百貨店企業Null()
            Me(Me.table実績ヘダー.表示用_百貨店企業Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table実績ヘダー.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業コードNull()
            Me(Me.table実績ヘダー.仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業名Null()
            Me(Me.table実績ヘダー.仕入企業名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送受信ステータスNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.送受信ステータスColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送受信ステータスNull()
            Me(Me.table実績ヘダー.送受信ステータスColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isダラー単品区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.ダラー単品区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setダラー単品区分Null()
            Me(Me.table実績ヘダー.ダラー単品区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票番号Null()
            Me(Me.table実績ヘダー.伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票番号Null()
            Me(Me.table実績ヘダー.発注伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品提案番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案番号Null()
            Me(Me.table実績ヘダー.納品提案番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注集約管理番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注集約管理番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注集約管理番号Null()
            Me(Me.table実績ヘダー.発注集約管理番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.出荷伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票番号Null()
            Me(Me.table実績ヘダー.出荷伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_伝票番号Null()
            Me(Me.table実績ヘダー.表示用_伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売場所コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.販売場所コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所コードNull()
            Me(Me.table実績ヘダー.販売場所コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_販売場所Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_販売場所Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_販売場所Null()
            Me(Me.table実績ヘダー.表示用_販売場所Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.品別番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号Null()
            Me(Me.table実績ヘダー.品別番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_品別番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_品別番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_品別番号Null()
            Me(Me.table実績ヘダー.表示用_品別番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入区分Null()
            Me(Me.table実績ヘダー.仕入区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入区分名称Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入区分名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入区分名称Null()
            Me(Me.table実績ヘダー.仕入区分名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_仕入区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_仕入区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_仕入区分Null()
            Me(Me.table実績ヘダー.表示用_仕入区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入提案日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納入提案日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入提案日Null()
            Me(Me.table実績ヘダー.納入提案日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注希望日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注希望日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注希望日Null()
            Me(Me.table実績ヘダー.発注希望日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is店出予定日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.店出予定日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set店出予定日Null()
            Me(Me.table実績ヘダー.店出予定日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷予定日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.出荷予定日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷予定日Null()
            Me(Me.table実績ヘダー.出荷予定日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品予定日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品予定日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品予定日Null()
            Me(Me.table実績ヘダー.納品予定日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注日Null()
            Me(Me.table実績ヘダー.発注日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品検品日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品検品日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品検品日Null()
            Me(Me.table実績ヘダー.納品検品日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_日付1Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_日付1Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_日付1Null()
            Me(Me.table実績ヘダー.表示用_日付1Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_日付2Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_日付2Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_日付2Null()
            Me(Me.table実績ヘダー.表示用_日付2Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注形態Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注形態Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注形態Null()
            Me(Me.table実績ヘダー.発注形態Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_発注形態Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_発注形態Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_発注形態Null()
            Me(Me.table実績ヘダー.表示用_発注形態Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注メモNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注メモColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注メモNull()
            Me(Me.table実績ヘダー.発注メモColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所ＧＬＮNull()
            Me(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入企業事業所コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所コードNull()
            Me(Me.table実績ヘダー.仕入企業事業所コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売場所区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.販売場所区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所区分Null()
            Me(Me.table実績ヘダー.販売場所区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is店出場所コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.店出場所コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set店出場所コードNull()
            Me(Me.table実績ヘダー.店出場所コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is店出場所名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.店出場所名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set店出場所名Null()
            Me(Me.table実績ヘダー.店出場所名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_店出場所Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_店出場所Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_店出場所Null()
            Me(Me.table実績ヘダー.表示用_店出場所Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is売場名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.売場名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set売場名Null()
            Me(Me.table実績ヘダー.売場名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is代行ＡＳＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.代行ＡＳＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set代行ＡＳＮNull()
            Me(Me.table実績ヘダー.代行ＡＳＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsＡＳＮ作成者指示Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.ＡＳＮ作成者指示Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetＡＳＮ作成者指示Null()
            Me(Me.table実績ヘダー.ＡＳＮ作成者指示Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入形態Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納入形態Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入形態Null()
            Me(Me.table実績ヘダー.納入形態Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is値札発行区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.値札発行区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set値札発行区分Null()
            Me(Me.table実績ヘダー.値札発行区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is値札方法Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.値札方法Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set値札方法Null()
            Me(Me.table実績ヘダー.値札方法Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is直接納品先ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.直接納品先ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set直接納品先ＧＬＮNull()
            Me(Me.table実績ヘダー.直接納品先ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is直接納品場所名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.直接納品場所名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set直接納品場所名Null()
            Me(Me.table実績ヘダー.直接納品場所名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_納品場所Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_納品場所Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_納品場所Null()
            Me(Me.table実績ヘダー.表示用_納品場所Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入先ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納入先ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入先ＧＬＮNull()
            Me(Me.table実績ヘダー.納入先ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入先名称Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納入先名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入先名称Null()
            Me(Me.table実績ヘダー.納入先名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_納入先Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_納入先Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_納入先Null()
            Me(Me.table実績ヘダー.表示用_納入先Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品出荷元ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.商品出荷元ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品出荷元ＧＬＮNull()
            Me(Me.table実績ヘダー.商品出荷元ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注担当者コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注担当者コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注担当者コードNull()
            Me(Me.table実績ヘダー.発注担当者コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注担当者名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注担当者名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注担当者名Null()
            Me(Me.table実績ヘダー.発注担当者名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注担当電話番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注担当電話番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注担当電話番号Null()
            Me(Me.table実績ヘダー.発注担当電話番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注承認者コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注承認者コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注承認者コードNull()
            Me(Me.table実績ヘダー.発注承認者コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.税区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税区分Null()
            Me(Me.table実績ヘダー.税区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is表示用_税区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.表示用_税区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set表示用_税区分Null()
            Me(Me.table実績ヘダー.表示用_税区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税率Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.税率Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税率Null()
            Me(Me.table実績ヘダー.税率Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is検品条件Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.検品条件Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set検品条件Null()
            Me(Me.table実績ヘダー.検品条件Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品提案売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案売価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案売価金額合計Null()
            Me(Me.table実績ヘダー.納品提案売価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品提案原価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案原価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案原価金額合計Null()
            Me(Me.table実績ヘダー.納品提案原価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品提案原価消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案原価消費税金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案原価消費税金額合計Null()
            Me(Me.table実績ヘダー.納品提案原価消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品提案発注数量合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案発注数量合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案発注数量合計Null()
            Me(Me.table実績ヘダー.納品提案発注数量合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注伝票売価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票売価金額合計Null()
            Me(Me.table実績ヘダー.発注伝票売価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票原価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注伝票原価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票原価金額合計Null()
            Me(Me.table実績ヘダー.発注伝票原価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票原価消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注伝票原価消費税金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票原価消費税金額合計Null()
            Me(Me.table実績ヘダー.発注伝票原価消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票発注数量合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注伝票発注数量合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票発注数量合計Null()
            Me(Me.table実績ヘダー.発注伝票発注数量合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷伝票売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.出荷伝票売価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票売価金額合計Null()
            Me(Me.table実績ヘダー.出荷伝票売価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷伝票原価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.出荷伝票原価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票原価金額合計Null()
            Me(Me.table実績ヘダー.出荷伝票原価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷伝票発注数量合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.出荷伝票発注数量合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票発注数量合計Null()
            Me(Me.table実績ヘダー.出荷伝票発注数量合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is検品受領伝票売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.検品受領伝票売価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set検品受領伝票売価金額合計Null()
            Me(Me.table実績ヘダー.検品受領伝票売価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is検品受領伝票原価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.検品受領伝票原価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set検品受領伝票原価金額合計Null()
            Me(Me.table実績ヘダー.検品受領伝票原価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is検品受領伝票原価消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.検品受領伝票原価消費税金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set検品受領伝票原価消費税金額合計Null()
            Me(Me.table実績ヘダー.検品受領伝票原価消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品実検品数量Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品実検品数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品実検品数量Null()
            Me(Me.table実績ヘダー.納品実検品数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品受入確定数量Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品受入確定数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品受入確定数量Null()
            Me(Me.table実績ヘダー.納品受入確定数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is訂正後売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.訂正後売価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set訂正後売価金額合計Null()
            Me(Me.table実績ヘダー.訂正後売価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is訂正後原価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.訂正後原価金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set訂正後原価金額合計Null()
            Me(Me.table実績ヘダー.訂正後原価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is訂正後数量合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.訂正後数量合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set訂正後数量合計Null()
            Me(Me.table実績ヘダー.訂正後数量合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is訂正後消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.訂正後消費税金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set訂正後消費税金額合計Null()
            Me(Me.table実績ヘダー.訂正後消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is初回作成日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.初回作成日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set初回作成日Null()
            Me(Me.table実績ヘダー.初回作成日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is最終更新日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.最終更新日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set最終更新日Null()
            Me(Me.table実績ヘダー.最終更新日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.入力状態区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set入力状態区分Null()
            Me(Me.table実績ヘダー.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入指定日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納入指定日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入指定日Null()
            Me(Me.table実績ヘダー.納入指定日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷伝票原価消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.出荷伝票原価消費税金額合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票原価消費税金額合計Null()
            Me(Me.table実績ヘダー.出荷伝票原価消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''「実績ヘダー」の行変更イベント
    '''</summary>
    Public Class 実績ヘダーRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 実績ヘダーRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 実績ヘダーRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 実績ヘダーRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''「明細表示用」の行
    '''</summary>
    Partial Public Class 明細表示用Row
        Inherits Global.System.Data.DataRow

        Private table明細表示用 As 明細表示用DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table明細表示用 = CType(Me.Table,明細表示用DataTable)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 伝票行番号() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.伝票行番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.伝票行番号Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.百貨店商品コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.百貨店商品コードColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店商品補助コード() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.百貨店商品補助コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '百貨店商品補助コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.百貨店商品補助コードColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 型番商品名() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.型番商品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '型番商品名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.型番商品名Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品提案数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.納品提案数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '納品提案数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.納品提案数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 訂正数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.訂正数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '訂正数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.訂正数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.原単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '原単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.原単価Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.原価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '原価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.原価Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 売価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.売価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '売価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.売価Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.小売指示売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.小売指示売単価税抜Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選択() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.選択Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '選択' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.選択Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.百貨店企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '百貨店企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.仕入企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '仕入企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.仕入企業ＧＬＮColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納入先GLN() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.納入先GLNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '納入先GLN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.納入先GLNColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.伝票番号Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 取引条件コード() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.取引条件コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.取引条件コードColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 入力状態区分() As String
            Get
                Try 
                    Return CType(Me(Me.table明細表示用.入力状態区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '明細表示用' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table明細表示用.入力状態区分Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.伝票行番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票行番号Null()
            Me(Me.table明細表示用.伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table明細表示用.百貨店商品コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table明細表示用.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table明細表示用.百貨店商品補助コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.table明細表示用.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is型番商品名Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.型番商品名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set型番商品名Null()
            Me(Me.table明細表示用.型番商品名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品提案数量Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.納品提案数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案数量Null()
            Me(Me.table明細表示用.納品提案数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is訂正数量Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.訂正数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set訂正数量Null()
            Me(Me.table明細表示用.訂正数量Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原単価Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.原単価Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原単価Null()
            Me(Me.table明細表示用.原単価Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原価Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.原価Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原価Null()
            Me(Me.table明細表示用.原価Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is売価Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.売価Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set売価Null()
            Me(Me.table明細表示用.売価Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.小売指示売単価税抜Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table明細表示用.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.選択Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択Null()
            Me(Me.table明細表示用.選択Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table明細表示用.百貨店企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table明細表示用.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table明細表示用.仕入企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table明細表示用.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入先GLNNull() As Boolean
            Return Me.IsNull(Me.table明細表示用.納入先GLNColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入先GLNNull()
            Me(Me.table明細表示用.納入先GLNColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票番号Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票番号Null()
            Me(Me.table明細表示用.伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table明細表示用.取引条件コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件コードNull()
            Me(Me.table明細表示用.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table明細表示用.入力状態区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set入力状態区分Null()
            Me(Me.table明細表示用.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''「明細表示用」の行変更イベント
    '''</summary>
    Public Class 明細表示用RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 明細表示用Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 明細表示用Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 明細表示用Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''「上部ヘダー表示用」の行
    '''</summary>
    Partial Public Class 上部ヘダー表示用Row
        Inherits Global.System.Data.DataRow

        Private table上部ヘダー表示用 As 上部ヘダー表示用DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table上部ヘダー表示用 = CType(Me.Table,上部ヘダー表示用DataTable)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table上部ヘダー表示用.伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '上部ヘダー表示用' にある列 '伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table上部ヘダー表示用.伝票番号Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日付1() As String
            Get
                Try 
                    Return CType(Me(Me.table上部ヘダー表示用.日付1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '上部ヘダー表示用' にある列 '日付1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table上部ヘダー表示用.日付1Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 日付2() As String
            Get
                Try 
                    Return CType(Me(Me.table上部ヘダー表示用.日付2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '上部ヘダー表示用' にある列 '日付2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table上部ヘダー表示用.日付2Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票番号Null() As Boolean
            Return Me.IsNull(Me.table上部ヘダー表示用.伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票番号Null()
            Me(Me.table上部ヘダー表示用.伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is日付1Null() As Boolean
            Return Me.IsNull(Me.table上部ヘダー表示用.日付1Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set日付1Null()
            Me(Me.table上部ヘダー表示用.日付1Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is日付2Null() As Boolean
            Return Me.IsNull(Me.table上部ヘダー表示用.日付2Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set日付2Null()
            Me(Me.table上部ヘダー表示用.日付2Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''「上部ヘダー表示用」の行変更イベント
    '''</summary>
    Public Class 上部ヘダー表示用RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 上部ヘダー表示用Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 上部ヘダー表示用Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 上部ヘダー表示用Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
