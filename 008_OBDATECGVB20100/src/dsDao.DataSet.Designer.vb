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

    Private table実績ヘダー As 実績ヘダーDataTable

    Private table実績明細 As 実績明細DataTable

    Private table実績Csv As 実績CsvDataTable

    Private table値札Csv As 値札CsvDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 実績ヘダー() As 実績ヘダーDataTable
        Get
            Return Me.table実績ヘダー
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 実績明細() As 実績明細DataTable
        Get
            Return Me.table実績明細
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 実績Csv() As 実績CsvDataTable
        Get
            Return Me.table実績Csv
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 値札Csv() As 値札CsvDataTable
        Get
            Return Me.table値札Csv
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
        Me.table実績ヘダー = CType(MyBase.Tables("実績ヘダー"),実績ヘダーDataTable)
        If (Not (Me.table実績ヘダー) Is Nothing) Then
            Me.table実績ヘダー.InitVars
        End If
        Me.table実績明細 = CType(MyBase.Tables("実績明細"),実績明細DataTable)
        If (Not (Me.table実績明細) Is Nothing) Then
            Me.table実績明細.InitVars
        End If
        Me.table実績Csv = CType(MyBase.Tables("実績Csv"),実績CsvDataTable)
        If (Not (Me.table実績Csv) Is Nothing) Then
            Me.table実績Csv.InitVars
        End If
        Me.table値札Csv = CType(MyBase.Tables("値札Csv"),値札CsvDataTable)
        If (Not (Me.table値札Csv) Is Nothing) Then
            Me.table値札Csv.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDao.xsd"
        Me.EnforceConstraints = true
        Me.table実績ヘダー = New 実績ヘダーDataTable()
        MyBase.Tables.Add(Me.table実績ヘダー)
        Me.table実績明細 = New 実績明細DataTable()
        MyBase.Tables.Add(Me.table実績明細)
        Me.table実績Csv = New 実績CsvDataTable()
        MyBase.Tables.Add(Me.table実績Csv)
        Me.table値札Csv = New 値札CsvDataTable()
        MyBase.Tables.Add(Me.table値札Csv)
    End Sub

    Public Delegate Sub 実績ヘダーRowChangeEventHandler(ByVal sender As Object, ByVal e As 実績ヘダーRowChangeEvent)

    Public Delegate Sub 実績明細RowChangeEventHandler(ByVal sender As Object, ByVal e As 実績明細RowChangeEvent)

    Public Delegate Sub 実績CsvRowChangeEventHandler(ByVal sender As Object, ByVal e As 実績CsvRowChangeEvent)

    Public Delegate Sub 値札CsvRowChangeEventHandler(ByVal sender As Object, ByVal e As 値札CsvRowChangeEvent)

    '''<summary>
    '''「実績ヘダー」のテーブル
    '''</summary>
    Partial Public Class 実績ヘダーDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績ヘダーRow)
        Private column伝票番号 As Global.System.Data.DataColumn
        Private column発注伝票番号 As Global.System.Data.DataColumn
        Private column仕入伝票番号 As Global.System.Data.DataColumn
        Private column納品提案番号 As Global.System.Data.DataColumn
        Private column発注集約管理番号 As Global.System.Data.DataColumn
        Private column出荷伝票番号 As Global.System.Data.DataColumn
        Private column販売場所コード As Global.System.Data.DataColumn
        Private column品別番号 As Global.System.Data.DataColumn
        Private column仕入区分 As Global.System.Data.DataColumn
        Private column仕入区分名称 As Global.System.Data.DataColumn
        Private column納入提案日 As Global.System.Data.DataColumn
        Private column発注希望日 As Global.System.Data.DataColumn
        Private column店出予定日 As Global.System.Data.DataColumn
        Private column出荷予定日 As Global.System.Data.DataColumn
        Private column納品予定日 As Global.System.Data.DataColumn
        Private column発注日 As Global.System.Data.DataColumn
        Private column納品検品日 As Global.System.Data.DataColumn
        Private column発注形態 As Global.System.Data.DataColumn
        Private column発注メモ As Global.System.Data.DataColumn
        Private column仕入企業事業所ＧＬＮ As Global.System.Data.DataColumn
        Private column仕入企業事業所コード As Global.System.Data.DataColumn
        Private column販売場所区分 As Global.System.Data.DataColumn
        Private column店出場所コード As Global.System.Data.DataColumn
        Private column店出場所名 As Global.System.Data.DataColumn
        Private column売場名 As Global.System.Data.DataColumn
        Private column納入先ＧＬＮ As Global.System.Data.DataColumn
        Private column納入先名称 As Global.System.Data.DataColumn
        Private column商品出荷元ＧＬＮ As Global.System.Data.DataColumn
        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        Private column納品提案売価金額合計 As Global.System.Data.DataColumn
        Private column納品提案発注数量合計 As Global.System.Data.DataColumn
        Private column発注伝票売価金額合計 As Global.System.Data.DataColumn
        Private column発注伝票発注数量合計 As Global.System.Data.DataColumn
        Private column出荷伝票売価金額合計 As Global.System.Data.DataColumn
        Private column出荷伝票発注数量合計 As Global.System.Data.DataColumn
        Private column百貨店企業名 As Global.System.Data.DataColumn
        Private column納品実検品数量 As Global.System.Data.DataColumn
        Private column納品受入確定数量 As Global.System.Data.DataColumn
        Private column百貨店企業コード As Global.System.Data.DataColumn
        Private column選択 As Global.System.Data.DataColumn
        Private column仕入企業コード As Global.System.Data.DataColumn
        Private column仕入企業名 As Global.System.Data.DataColumn
        Private column送受信ステータス As Global.System.Data.DataColumn
        Private columnダラー単品区分 As Global.System.Data.DataColumn
        Private column代行ＡＳＮ As Global.System.Data.DataColumn
        Private columnＡＳＮ作成者指示 As Global.System.Data.DataColumn
        Private column納入形態 As Global.System.Data.DataColumn
        Private column値札発行区分 As Global.System.Data.DataColumn
        Private column値札方法 As Global.System.Data.DataColumn
        Private column直接納品先ＧＬＮ As Global.System.Data.DataColumn
        Private column直接納品場所名 As Global.System.Data.DataColumn
        Private column発注担当者コード As Global.System.Data.DataColumn
        Private column発注担当者名 As Global.System.Data.DataColumn
        Private column発注担当電話番号 As Global.System.Data.DataColumn
        Private column発注承認者コード As Global.System.Data.DataColumn
        Private column税区分 As Global.System.Data.DataColumn
        Private column税率 As Global.System.Data.DataColumn
        Private column検品条件 As Global.System.Data.DataColumn
        Private column納品提案原価金額合計 As Global.System.Data.DataColumn
        Private column納品提案原価消費税金額合計 As Global.System.Data.DataColumn
        Private column納品提案発注数量合計1 As Global.System.Data.DataColumn
        Private column発注伝票原価金額合計 As Global.System.Data.DataColumn
        Private column発注伝票原価消費税金額合計 As Global.System.Data.DataColumn
        Private column発注伝票発注数量合計1 As Global.System.Data.DataColumn
        Private column出荷伝票原価金額合計 As Global.System.Data.DataColumn
        Private column出荷伝票発注数量合計1 As Global.System.Data.DataColumn
        Private column検品受領伝票売価金額合計 As Global.System.Data.DataColumn
        Private column検品受領伝票原価金額合計 As Global.System.Data.DataColumn
        Private column検品受領伝票原価消費税金額合計 As Global.System.Data.DataColumn
        Private column初回作成日 As Global.System.Data.DataColumn
        Private column最終更新日 As Global.System.Data.DataColumn
        Private column入力状態区分 As Global.System.Data.DataColumn
        Private column納入指定日 As Global.System.Data.DataColumn
        Private column出荷伝票原価消費税金額合計 As Global.System.Data.DataColumn
        Private column仕入伝票 As Global.System.Data.DataColumn
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "実績ヘダー"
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
        Public ReadOnly Property 伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入伝票番号
            End Get
        End Property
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
        Public ReadOnly Property 販売場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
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
        Public ReadOnly Property 発注形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注形態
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
        Public ReadOnly Property 売場名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売場名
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
        Public ReadOnly Property 商品出荷元ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品出荷元ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品提案売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案売価金額合計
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
        Public ReadOnly Property 出荷伝票発注数量合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票発注数量合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業名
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
        Public ReadOnly Property 百貨店企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業名
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送受信ステータスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送受信ステータス
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ダラー単品区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnダラー単品区分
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
        Public ReadOnly Property 納品提案発注数量合計1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案発注数量合計1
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
        Public ReadOnly Property 発注伝票発注数量合計1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票発注数量合計1
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷伝票原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票原価金額合計
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷伝票発注数量合計1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票発注数量合計1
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
        Public ReadOnly Property 仕入伝票Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入伝票
            End Get
        End Property
        Public Event 実績ヘダーRowChanging As 実績ヘダーRowChangeEventHandler
        Public Event 実績ヘダーRowChanged As 実績ヘダーRowChangeEventHandler
        Public Event 実績ヘダーRowDeleting As 実績ヘダーRowChangeEventHandler
        Public Event 実績ヘダーRowDeleted As 実績ヘダーRowChangeEventHandler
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add実績ヘダーRow(ByVal row As 実績ヘダーRow)
            Me.Rows.Add(row)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 実績ヘダーDataTable = CType(MyBase.Clone,実績ヘダーDataTable)
            cln.InitVars
            Return cln
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 実績ヘダーDataTable()
        End Function
    End Class

    '''<summary>
    '''「実績ヘダー」の行
    '''</summary>
    Partial Public Class 実績ヘダーRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 税区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.税区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.税区分Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 税率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.税率Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.税率Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 検品条件() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.検品条件Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '検品条件' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.検品条件Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品提案原価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品提案原価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品提案原価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.納品提案原価金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品提案原価消費税金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品提案原価消費税金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品提案原価消費税金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.納品提案原価消費税金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品提案発注数量合計1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品提案発注数量合計1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品提案発注数量合計1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.納品提案発注数量合計1Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注伝票原価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.発注伝票原価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注伝票原価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.発注伝票原価金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注伝票原価消費税金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.発注伝票原価消費税金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注伝票原価消費税金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.発注伝票原価消費税金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注伝票発注数量合計1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.発注伝票発注数量合計1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注伝票発注数量合計1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.発注伝票発注数量合計1Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出荷伝票原価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.出荷伝票原価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '出荷伝票原価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.出荷伝票原価金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出荷伝票発注数量合計1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.出荷伝票発注数量合計1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '出荷伝票発注数量合計1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.出荷伝票発注数量合計1Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 検品受領伝票売価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.検品受領伝票売価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '検品受領伝票売価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.検品受領伝票売価金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 検品受領伝票原価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.検品受領伝票原価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '検品受領伝票原価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.検品受領伝票原価金額合計Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 検品受領伝票原価消費税金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.検品受領伝票原価消費税金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '検品受領伝票原価消費税金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.検品受領伝票原価消費税金額合計Column) = value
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
        Public Property 仕入伝票() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.仕入伝票Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '仕入伝票' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.仕入伝票Column) = value
            End Set
        End Property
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
        Public Function Is仕入伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入伝票番号Null()
            Me(Me.table実績ヘダー.仕入伝票番号Column) = Global.System.Convert.DBNull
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
        Public Function Is販売場所コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.販売場所コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所コードNull()
            Me(Me.table実績ヘダー.販売場所コードColumn) = Global.System.Convert.DBNull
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
        Public Function Is発注形態Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注形態Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注形態Null()
            Me(Me.table実績ヘダー.発注形態Column) = Global.System.Convert.DBNull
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
        Public Function Is売場名Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.売場名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set売場名Null()
            Me(Me.table実績ヘダー.売場名Column) = Global.System.Convert.DBNull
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
        Public Function Is商品出荷元ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.商品出荷元ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品出荷元ＧＬＮNull()
            Me(Me.table実績ヘダー.商品出荷元ＧＬＮColumn) = Global.System.Convert.DBNull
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
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.百貨店企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table実績ヘダー.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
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
        Public Function Is出荷伝票発注数量合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.出荷伝票発注数量合計Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票発注数量合計Null()
            Me(Me.table実績ヘダー.出荷伝票発注数量合計Column) = Global.System.Convert.DBNull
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
        Public Function Is百貨店企業コードNull() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.百貨店企業コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業コードNull()
            Me(Me.table実績ヘダー.百貨店企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.選択Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選択Null()
            Me(Me.table実績ヘダー.選択Column) = Global.System.Convert.DBNull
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
        Public Function Is納品提案発注数量合計1Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納品提案発注数量合計1Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案発注数量合計1Null()
            Me(Me.table実績ヘダー.納品提案発注数量合計1Column) = Global.System.Convert.DBNull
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
        Public Function Is発注伝票発注数量合計1Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.発注伝票発注数量合計1Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票発注数量合計1Null()
            Me(Me.table実績ヘダー.発注伝票発注数量合計1Column) = Global.System.Convert.DBNull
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
        Public Function Is出荷伝票発注数量合計1Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.出荷伝票発注数量合計1Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票発注数量合計1Null()
            Me(Me.table実績ヘダー.出荷伝票発注数量合計1Column) = Global.System.Convert.DBNull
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
        Private columnマークダウン後売単価税抜 As Global.System.Data.DataColumn
        Private columnマークダウン後売単価税込 As Global.System.Data.DataColumn
        Private column原単価税抜 As Global.System.Data.DataColumn
        Private column原単価税込 As Global.System.Data.DataColumn
        Private column納品提案数量 As Global.System.Data.DataColumn
        Private column取引先在庫数量 As Global.System.Data.DataColumn
        Private column発注数量 As Global.System.Data.DataColumn
        Private column出荷数量 As Global.System.Data.DataColumn
        Private column発注単位数 As Global.System.Data.DataColumn
        Private column発注単位入数 As Global.System.Data.DataColumn
        Private column納品実検品数量 As Global.System.Data.DataColumn
        Private column納品受入確定数量 As Global.System.Data.DataColumn
        Private columnスキャン指定区分 As Global.System.Data.DataColumn
        Private column欠品区分 As Global.System.Data.DataColumn
        Private column欠品数量 As Global.System.Data.DataColumn
        Private column仕入区分 As Global.System.Data.DataColumn
        Private column初回作成日 As Global.System.Data.DataColumn
        Private column最終更新日 As Global.System.Data.DataColumn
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
        Public ReadOnly Property 原単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原単価税抜
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 原単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原単価税込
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
    End Class

    '''<summary>
    '''「実績明細」の行
    '''</summary>
    Partial Public Class 実績明細Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.原単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '原単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.原単価税抜Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.原単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '原単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.原単価税込Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品提案数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.納品提案数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '納品提案数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.納品提案数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 取引先在庫数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.取引先在庫数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '取引先在庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.取引先在庫数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '発注数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.発注数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出荷数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.出荷数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '出荷数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.出荷数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注単位数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注単位数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '発注単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.発注単位数Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注単位入数() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注単位入数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '発注単位入数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.発注単位入数Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品実検品数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.納品実検品数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '納品実検品数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.納品実検品数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品受入確定数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.納品受入確定数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '納品受入確定数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.納品受入確定数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property スキャン指定区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.スキャン指定区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'スキャン指定区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.スキャン指定区分Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 欠品区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.欠品区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '欠品区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.欠品区分Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 欠品数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.欠品数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '欠品数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.欠品数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 仕入区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.仕入区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.仕入区分Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 初回作成日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績明細.初回作成日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '初回作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.初回作成日Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 最終更新日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績明細.最終更新日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '最終更新日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.最終更新日Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績明細.入力状態区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.入力状態区分Column) = value
            End Set
        End Property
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
        Public Function Is梱包番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.梱包番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set梱包番号Null()
            Me(Me.table実績明細.梱包番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.仕入伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入伝票番号Null()
            Me(Me.table実績明細.仕入伝票番号Column) = Global.System.Convert.DBNull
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
        Public Function Is納品提案行番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.納品提案行番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案行番号Null()
            Me(Me.table実績明細.納品提案行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.発注伝票行番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票行番号Null()
            Me(Me.table実績明細.発注伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.仕入伝票行番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入伝票行番号Null()
            Me(Me.table実績明細.仕入伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.出荷伝票行番号Column)
        End Function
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
        Public Function Isマークダウン後売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table実績明細.マークダウン後売単価税抜Column)
        End Function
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
    '''「実績Csv」のテーブル
    '''</summary>
    Partial Public Class 実績CsvDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績CsvRow)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注集約管理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注集約管理番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 販売場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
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
        Public ReadOnly Property 発注日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納入指定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入指定日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 店出予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店出予定日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品予定日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出荷予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出荷予定日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納品検品日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品検品日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注形態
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
        Public ReadOnly Property 売場名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売場名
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
        Public ReadOnly Property 税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property データ処理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnデータ処理番号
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
        Public ReadOnly Property 原単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原単価税抜
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 原単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原単価税込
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
        Public ReadOnly Property 納品提案数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品提案数量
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
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 実績CsvRow
            Get
                Return CType(Me.Rows(index),実績CsvRow)
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove実績CsvRow(ByVal row As 実績CsvRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''「実績Csv」の行
    '''</summary>
    Partial Public Class 実績CsvRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.カラー名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.カラー名称半角カナColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.カラー名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.カラー名称Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.共通サイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '共通サイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.共通サイズコードColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.メーカーサイズコードColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.サイズ名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.サイズ名称半角カナColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.サイズ名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.サイズ名称Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 値札種別() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.値札種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '値札種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.値札種別Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.小売指示売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.小売指示売単価税抜Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.小売指示売単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '小売指示売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.小売指示売単価税込Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.原単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '原単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.原単価税抜Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.原単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '原単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.原単価税込Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注単位数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注単位数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注単位数Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注単位入数() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注単位入数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注単位入数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注単位入数Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品提案数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.納品提案数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '納品提案数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.納品提案数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出荷数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.出荷数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '出荷数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.出荷数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 欠品区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.欠品区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '欠品区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.欠品区分Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 欠品数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.欠品数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '欠品数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.欠品数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品実検品数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.納品実検品数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '納品実検品数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.納品実検品数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 納品受入確定数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.納品受入確定数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '納品受入確定数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.納品受入確定数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsステータスNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.ステータスColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetステータスNull()
            Me(Me.table実績Csv.ステータスColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.百貨店企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table実績Csv.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.百貨店企業コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業コードNull()
            Me(Me.table実績Csv.百貨店企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業名Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.百貨店企業名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業名Null()
            Me(Me.table実績Csv.百貨店企業名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.仕入企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table実績Csv.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.仕入企業コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業コードNull()
            Me(Me.table実績Csv.仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業名Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.仕入企業名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業名Null()
            Me(Me.table実績Csv.仕入企業名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品提案番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納品提案番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品提案番号Null()
            Me(Me.table実績Csv.納品提案番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票番号Null()
            Me(Me.table実績Csv.発注伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注集約管理番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注集約管理番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注集約管理番号Null()
            Me(Me.table実績Csv.発注集約管理番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.仕入伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入伝票番号Null()
            Me(Me.table実績Csv.仕入伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.出荷伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票番号Null()
            Me(Me.table実績Csv.出荷伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売場所コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.販売場所コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所コードNull()
            Me(Me.table実績Csv.販売場所コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.品別番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号Null()
            Me(Me.table実績Csv.品別番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.仕入区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入区分Null()
            Me(Me.table実績Csv.仕入区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入区分名称Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.仕入区分名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入区分名称Null()
            Me(Me.table実績Csv.仕入区分名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入提案日Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納入提案日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入提案日Null()
            Me(Me.table実績Csv.納入提案日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注希望日Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注希望日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注希望日Null()
            Me(Me.table実績Csv.発注希望日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注日Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注日Null()
            Me(Me.table実績Csv.発注日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入指定日Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納入指定日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入指定日Null()
            Me(Me.table実績Csv.納入指定日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is店出予定日Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.店出予定日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set店出予定日Null()
            Me(Me.table実績Csv.店出予定日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品予定日Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納品予定日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品予定日Null()
            Me(Me.table実績Csv.納品予定日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷予定日Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.出荷予定日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷予定日Null()
            Me(Me.table実績Csv.出荷予定日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納品検品日Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納品検品日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納品検品日Null()
            Me(Me.table実績Csv.納品検品日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注形態Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注形態Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注形態Null()
            Me(Me.table実績Csv.発注形態Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注メモNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注メモColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注メモNull()
            Me(Me.table実績Csv.発注メモColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.仕入企業事業所ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所ＧＬＮNull()
            Me(Me.table実績Csv.仕入企業事業所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.仕入企業事業所コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所コードNull()
            Me(Me.table実績Csv.仕入企業事業所コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売場所区分Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.販売場所区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所区分Null()
            Me(Me.table実績Csv.販売場所区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is店出場所コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.店出場所コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set店出場所コードNull()
            Me(Me.table実績Csv.店出場所コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is店出場所名Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.店出場所名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set店出場所名Null()
            Me(Me.table実績Csv.店出場所名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is売場名Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.売場名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set売場名Null()
            Me(Me.table実績Csv.売場名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入形態Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納入形態Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入形態Null()
            Me(Me.table実績Csv.納入形態Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is値札発行区分Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.値札発行区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set値札発行区分Null()
            Me(Me.table実績Csv.値札発行区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is値札方法Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.値札方法Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set値札方法Null()
            Me(Me.table実績Csv.値札方法Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is直接納品先ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.直接納品先ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set直接納品先ＧＬＮNull()
            Me(Me.table実績Csv.直接納品先ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is直接納品場所名Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.直接納品場所名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set直接納品場所名Null()
            Me(Me.table実績Csv.直接納品場所名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入先ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.納入先ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入先ＧＬＮNull()
            Me(Me.table実績Csv.納入先ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入先名称Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納入先名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入先名称Null()
            Me(Me.table実績Csv.納入先名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品出荷元ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.商品出荷元ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品出荷元ＧＬＮNull()
            Me(Me.table実績Csv.商品出荷元ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注担当者コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注担当者コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注担当者コードNull()
            Me(Me.table実績Csv.発注担当者コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注担当者名Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注担当者名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注担当者名Null()
            Me(Me.table実績Csv.発注担当者名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注担当電話番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注担当電話番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注担当電話番号Null()
            Me(Me.table実績Csv.発注担当電話番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注承認者コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注承認者コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注承認者コードNull()
            Me(Me.table実績Csv.発注承認者コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.税区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税区分Null()
            Me(Me.table実績Csv.税区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税率Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.税率Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税率Null()
            Me(Me.table実績Csv.税率Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isデータ処理番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.データ処理番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setデータ処理番号Null()
            Me(Me.table実績Csv.データ処理番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注伝票行番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票行番号Null()
            Me(Me.table実績Csv.発注伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.仕入伝票行番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入伝票行番号Null()
            Me(Me.table実績Csv.仕入伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出荷伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.出荷伝票行番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出荷伝票行番号Null()
            Me(Me.table実績Csv.出荷伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.百貨店商品コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table実績Csv.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.百貨店商品補助コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.table実績Csv.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.取引条件コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件コードNull()
            Me(Me.table実績Csv.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.商品コード_ＧＴＩＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table実績Csv.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.取引先型番Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引先型番Null()
            Me(Me.table実績Csv.取引先型番Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引先型番補助Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.取引先型番補助Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引先型番補助Null()
            Me(Me.table実績Csv.取引先型番補助Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.商品名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名称Null()
            Me(Me.table実績Csv.商品名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.商品名称半角カナColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名称半角カナNull()
            Me(Me.table実績Csv.商品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is標準カラーコードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.標準カラーコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set標準カラーコードNull()
            Me(Me.table実績Csv.標準カラーコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.メーカーカラーコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table実績Csv.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.カラー名称半角カナColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.table実績Csv.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.カラー名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称Null()
            Me(Me.table実績Csv.カラー名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is共通サイズコードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.共通サイズコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set共通サイズコードNull()
            Me(Me.table実績Csv.共通サイズコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.メーカーサイズコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table実績Csv.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table実績Csv.サイズ名称半角カナColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.table実績Csv.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.サイズ名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称Null()
            Me(Me.table実績Csv.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is値札種別Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.値札種別Column)
        End Function
    End Class

    '''<summary>
    '''「実績Csv」の行変更イベント
    '''</summary>
    Public Class 実績CsvRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 実績CsvRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 実績CsvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 実績CsvRow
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
    '''「値札Csv」のテーブル
    '''</summary>
    Partial Public Class 値札CsvDataTable
        Inherits Global.System.Data.TypedTableBase(Of 値札CsvRow)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "値札Csv"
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
        Public ReadOnly Property ヘッダーバージョンColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnヘッダーバージョン
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送信者ＩＤColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送信者ＩＤ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送信者ＩＤ発行元Column() As Global.System.Data.DataColumn
            Get
                Return Me.column送信者ＩＤ発行元
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 受信者ＩＤColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column受信者ＩＤ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 受信者ＩＤ発行元Column() As Global.System.Data.DataColumn
            Get
                Return Me.column受信者ＩＤ発行元
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 標準名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標準名
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property バージョンColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnバージョン
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property インスタンスＩＤColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnインスタンスＩＤ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メッセージ種Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnメッセージ種
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 複数タイプColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column複数タイプ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 作成日時Column() As Global.System.Data.DataColumn
            Get
                Return Me.column作成日時
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property マニフェストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnマニフェスト
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property テスト区分ＩＤColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnテスト区分ＩＤ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 最終送信先ＩＤColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column最終送信先ＩＤ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property メッセージ識別ＩＤColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメッセージ識別ＩＤ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 送信者ステーションアドレスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送信者ステーションアドレス
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 最終受信者ステーションアドレスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column最終受信者ステーションアドレス
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 直接受信者ステーションアドレスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column直接受信者ステーションアドレス
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 取引数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引数
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ＸＭＬ内容バージョンColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnＸＭＬ内容バージョン
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ＸＭＬ構造バージョンColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnＸＭＬ構造バージョン
            End Get
        End Property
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
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業コード
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業名
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注有無Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注有無
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入伝票番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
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
        Public ReadOnly Property 発注日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注日
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 納入指定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入指定日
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
        Public ReadOnly Property 商品出荷元ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品出荷元ＧＬＮ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税区分
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 税区分名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税区分名
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property データ処理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnデータ処理番号
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注伝票行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票行番号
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
        Public ReadOnly Property プロパー_セール区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnプロパー_セール区分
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
    End Class

    '''<summary>
    '''「値札Csv」の行
    '''</summary>
    Partial Public Class 値札CsvRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.共通サイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '共通サイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.共通サイズコードColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.メーカーサイズコードColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.サイズ名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.サイズ名称半角カナColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.サイズ名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.サイズ名称Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 値札種別() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.値札種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '値札種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.値札種別Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 値札方法() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.値札方法Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '値札方法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.値札方法Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property バーコード１() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.バーコード１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'バーコード１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.バーコード１Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property バーコード２() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.バーコード２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'バーコード２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.バーコード２Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property バーコード３() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.バーコード３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'バーコード３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.バーコード３Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 販促情報() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.販促情報Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '販促情報' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.販促情報Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.小売指示売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.小売指示売単価税抜Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.小売指示売単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '小売指示売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.小売指示売単価税込Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 発注数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.発注数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '発注数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.発注数量Column) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsヘッダーバージョンNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.ヘッダーバージョンColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetヘッダーバージョンNull()
            Me(Me.table値札Csv.ヘッダーバージョンColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送信者ＩＤNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.送信者ＩＤColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送信者ＩＤNull()
            Me(Me.table値札Csv.送信者ＩＤColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送信者ＩＤ発行元Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.送信者ＩＤ発行元Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送信者ＩＤ発行元Null()
            Me(Me.table値札Csv.送信者ＩＤ発行元Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is受信者ＩＤNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.受信者ＩＤColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set受信者ＩＤNull()
            Me(Me.table値札Csv.受信者ＩＤColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is受信者ＩＤ発行元Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.受信者ＩＤ発行元Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set受信者ＩＤ発行元Null()
            Me(Me.table値札Csv.受信者ＩＤ発行元Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is標準名Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.標準名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set標準名Null()
            Me(Me.table値札Csv.標準名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsバージョンNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.バージョンColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetバージョンNull()
            Me(Me.table値札Csv.バージョンColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsインスタンスＩＤNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.インスタンスＩＤColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetインスタンスＩＤNull()
            Me(Me.table値札Csv.インスタンスＩＤColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isメッセージ種Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.メッセージ種Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setメッセージ種Null()
            Me(Me.table値札Csv.メッセージ種Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is複数タイプNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.複数タイプColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set複数タイプNull()
            Me(Me.table値札Csv.複数タイプColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is作成日時Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.作成日時Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set作成日時Null()
            Me(Me.table値札Csv.作成日時Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsマニフェストNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.マニフェストColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetマニフェストNull()
            Me(Me.table値札Csv.マニフェストColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isテスト区分ＩＤNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.テスト区分ＩＤColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setテスト区分ＩＤNull()
            Me(Me.table値札Csv.テスト区分ＩＤColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is最終送信先ＩＤNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.最終送信先ＩＤColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set最終送信先ＩＤNull()
            Me(Me.table値札Csv.最終送信先ＩＤColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isメッセージ識別ＩＤNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.メッセージ識別ＩＤColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setメッセージ識別ＩＤNull()
            Me(Me.table値札Csv.メッセージ識別ＩＤColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is送信者ステーションアドレスNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.送信者ステーションアドレスColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set送信者ステーションアドレスNull()
            Me(Me.table値札Csv.送信者ステーションアドレスColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is最終受信者ステーションアドレスNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.最終受信者ステーションアドレスColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set最終受信者ステーションアドレスNull()
            Me(Me.table値札Csv.最終受信者ステーションアドレスColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is直接受信者ステーションアドレスNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.直接受信者ステーションアドレスColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set直接受信者ステーションアドレスNull()
            Me(Me.table値札Csv.直接受信者ステーションアドレスColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引数Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.取引数Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引数Null()
            Me(Me.table値札Csv.取引数Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsＸＭＬ内容バージョンNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.ＸＭＬ内容バージョンColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetＸＭＬ内容バージョンNull()
            Me(Me.table値札Csv.ＸＭＬ内容バージョンColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsＸＭＬ構造バージョンNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.ＸＭＬ構造バージョンColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetＸＭＬ構造バージョンNull()
            Me(Me.table値札Csv.ＸＭＬ構造バージョンColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.百貨店企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table値札Csv.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業コードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.百貨店企業コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業コードNull()
            Me(Me.table値札Csv.百貨店企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業名Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.百貨店企業名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業名Null()
            Me(Me.table値札Csv.百貨店企業名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.仕入企業ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table値札Csv.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.仕入企業コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業コードNull()
            Me(Me.table値札Csv.仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業名Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.仕入企業名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業名Null()
            Me(Me.table値札Csv.仕入企業名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注有無Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.発注有無Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注有無Null()
            Me(Me.table値札Csv.発注有無Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票番号Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.発注伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票番号Null()
            Me(Me.table値札Csv.発注伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入伝票番号Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.仕入伝票番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入伝票番号Null()
            Me(Me.table値札Csv.仕入伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.品別番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号Null()
            Me(Me.table値札Csv.品別番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.仕入区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入区分Null()
            Me(Me.table値札Csv.仕入区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入区分名称Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.仕入区分名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入区分名称Null()
            Me(Me.table値札Csv.仕入区分名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注日Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.発注日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注日Null()
            Me(Me.table値札Csv.発注日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入指定日Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.納入指定日Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入指定日Null()
            Me(Me.table値札Csv.納入指定日Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注メモNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.発注メモColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注メモNull()
            Me(Me.table値札Csv.発注メモColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.仕入企業事業所ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所ＧＬＮNull()
            Me(Me.table値札Csv.仕入企業事業所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所コードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.仕入企業事業所コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所コードNull()
            Me(Me.table値札Csv.仕入企業事業所コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is代行ＡＳＮNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.代行ＡＳＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set代行ＡＳＮNull()
            Me(Me.table値札Csv.代行ＡＳＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsＡＳＮ作成者指示Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.ＡＳＮ作成者指示Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetＡＳＮ作成者指示Null()
            Me(Me.table値札Csv.ＡＳＮ作成者指示Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is直接納品先ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.直接納品先ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set直接納品先ＧＬＮNull()
            Me(Me.table値札Csv.直接納品先ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is直接納品場所名Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.直接納品場所名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set直接納品場所名Null()
            Me(Me.table値札Csv.直接納品場所名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入先ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.納入先ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入先ＧＬＮNull()
            Me(Me.table値札Csv.納入先ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is納入先名称Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.納入先名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set納入先名称Null()
            Me(Me.table値札Csv.納入先名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品出荷元ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.商品出荷元ＧＬＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品出荷元ＧＬＮNull()
            Me(Me.table値札Csv.商品出荷元ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.税区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税区分Null()
            Me(Me.table値札Csv.税区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税区分名Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.税区分名Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税区分名Null()
            Me(Me.table値札Csv.税区分名Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税率Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.税率Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税率Null()
            Me(Me.table値札Csv.税率Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isデータ処理番号Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.データ処理番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setデータ処理番号Null()
            Me(Me.table値札Csv.データ処理番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票行番号Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.発注伝票行番号Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票行番号Null()
            Me(Me.table値札Csv.発注伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.百貨店商品コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table値札Csv.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.百貨店商品補助コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.table値札Csv.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.取引条件コードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件コードNull()
            Me(Me.table値札Csv.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isプロパー_セール区分Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.プロパー_セール区分Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setプロパー_セール区分Null()
            Me(Me.table値札Csv.プロパー_セール区分Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.商品コード_ＧＴＩＮColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table値札Csv.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.取引先型番Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引先型番Null()
            Me(Me.table値札Csv.取引先型番Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引先型番補助Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.取引先型番補助Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引先型番補助Null()
            Me(Me.table値札Csv.取引先型番補助Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.商品名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名称Null()
            Me(Me.table値札Csv.商品名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.商品名称半角カナColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名称半角カナNull()
            Me(Me.table値札Csv.商品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is標準カラーコードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.標準カラーコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set標準カラーコードNull()
            Me(Me.table値札Csv.標準カラーコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.メーカーカラーコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table値札Csv.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.カラー名称半角カナColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.table値札Csv.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.カラー名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称Null()
            Me(Me.table値札Csv.カラー名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is共通サイズコードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.共通サイズコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set共通サイズコードNull()
            Me(Me.table値札Csv.共通サイズコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.メーカーサイズコードColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table値札Csv.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table値札Csv.サイズ名称半角カナColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.table値札Csv.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.サイズ名称Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称Null()
            Me(Me.table値札Csv.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is値札種別Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.値札種別Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set値札種別Null()
            Me(Me.table値札Csv.値札種別Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is値札方法Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.値札方法Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set値札方法Null()
            Me(Me.table値札Csv.値札方法Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isバーコード１Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.バーコード１Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setバーコード１Null()
            Me(Me.table値札Csv.バーコード１Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isバーコード２Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.バーコード２Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setバーコード２Null()
            Me(Me.table値札Csv.バーコード２Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isバーコード３Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.バーコード３Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setバーコード３Null()
            Me(Me.table値札Csv.バーコード３Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販促情報Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.販促情報Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販促情報Null()
            Me(Me.table値札Csv.販促情報Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.小売指示売単価税抜Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table値札Csv.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小売指示売単価税込Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.小売指示売単価税込Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小売指示売単価税込Null()
            Me(Me.table値札Csv.小売指示売単価税込Column) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注数量Null() As Boolean
            Return Me.IsNull(Me.table値札Csv.発注数量Column)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注数量Null()
            Me(Me.table値札Csv.発注数量Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''「値札Csv」の行変更イベント
    '''</summary>
    Public Class 値札CsvRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 値札CsvRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 値札CsvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 値札CsvRow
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
