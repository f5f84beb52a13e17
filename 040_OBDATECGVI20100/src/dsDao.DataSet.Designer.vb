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

    Private table支払案内ヘダー_法人 As 支払案内ヘダー_法人DataTable

    Private table支払案内明細 As 支払案内明細DataTable

    Private table支払案内照会Csv As 支払案内照会CsvDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 支払案内ヘダー_法人() As 支払案内ヘダー_法人DataTable
        Get
            Return Me.table支払案内ヘダー_法人
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 支払案内明細() As 支払案内明細DataTable
        Get
            Return Me.table支払案内明細
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 支払案内照会Csv() As 支払案内照会CsvDataTable
        Get
            Return Me.table支払案内照会Csv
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
        Me.table支払案内ヘダー_法人 = CType(MyBase.Tables("支払案内ヘダー_法人"),支払案内ヘダー_法人DataTable)
        If (Not (Me.table支払案内ヘダー_法人) Is Nothing) Then
            Me.table支払案内ヘダー_法人.InitVars
        End If
        Me.table支払案内明細 = CType(MyBase.Tables("支払案内明細"),支払案内明細DataTable)
        If (Not (Me.table支払案内明細) Is Nothing) Then
            Me.table支払案内明細.InitVars
        End If
        Me.table支払案内照会Csv = CType(MyBase.Tables("支払案内照会Csv"),支払案内照会CsvDataTable)
        If (Not (Me.table支払案内照会Csv) Is Nothing) Then
            Me.table支払案内照会Csv.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table支払案内ヘダー_法人 = New 支払案内ヘダー_法人DataTable()
        MyBase.Tables.Add(Me.table支払案内ヘダー_法人)
        Me.table支払案内明細 = New 支払案内明細DataTable()
        MyBase.Tables.Add(Me.table支払案内明細)
        Me.table支払案内照会Csv = New 支払案内照会CsvDataTable()
        MyBase.Tables.Add(Me.table支払案内照会Csv)
    End Sub

    Public Delegate Sub 支払案内ヘダー_法人RowChangeEventHandler(ByVal sender As Object, ByVal e As 支払案内ヘダー_法人RowChangeEvent)

    Public Delegate Sub 支払案内明細RowChangeEventHandler(ByVal sender As Object, ByVal e As 支払案内明細RowChangeEvent)

    Public Delegate Sub 支払案内照会CsvRowChangeEventHandler(ByVal sender As Object, ByVal e As 支払案内照会CsvRowChangeEvent)

    Partial Public Class 支払案内ヘダー_法人DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "支払案内ヘダー_法人"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払法人ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支払法人ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛締日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛締日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛金支払対象期間開始日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛金支払対象期間開始日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛金支払対象期間終了日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛金支払対象期間終了日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛金支払日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛金支払日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 今回支払高Column() As Global.System.Data.DataColumn
            Get
                Return Me.column今回支払高
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 対象期間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column対象期間
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 支払案内ヘダー_法人Row
            Get
                Return CType(Me.Rows(index),支払案内ヘダー_法人Row)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add支払案内ヘダー_法人Row(ByVal row As 支払案内ヘダー_法人Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add支払案内ヘダー_法人Row(ByVal 百貨店企業ＧＬＮ As String, ByVal 支払法人ＧＬＮ As String, ByVal 買掛締日 As Date, ByVal 買掛金支払対象期間開始日 As Date, ByVal 買掛金支払対象期間終了日 As Date, ByVal 買掛金支払日 As Date, ByVal 今回支払高 As Decimal, ByVal 対象期間 As String) As 支払案内ヘダー_法人Row
            Dim row支払案内ヘダー_法人Row As 支払案内ヘダー_法人Row = CType(Me.NewRow,支払案内ヘダー_法人Row)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 支払法人ＧＬＮ, 買掛締日, 買掛金支払対象期間開始日, 買掛金支払対象期間終了日, 買掛金支払日, 今回支払高, 対象期間}
            row支払案内ヘダー_法人Row.ItemArray = columnValuesArray
            Me.Rows.Add(row支払案内ヘダー_法人Row)
            Return row支払案内ヘダー_法人Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 支払案内ヘダー_法人DataTable = CType(MyBase.Clone,支払案内ヘダー_法人DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 支払案内ヘダー_法人DataTable()
        End Function

    End Class

    Partial Public Class 支払案内明細DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column支払法人ＧＬＮ = New Global.System.Data.DataColumn("支払法人ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払法人ＧＬＮ)
            Me.column買掛締日 = New Global.System.Data.DataColumn("買掛締日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛締日)
            Me.column計上店舗ＧＬＮ = New Global.System.Data.DataColumn("計上店舗ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計上店舗ＧＬＮ)
            Me.columnデータ処理番号 = New Global.System.Data.DataColumn("データ処理番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnデータ処理番号)
            Me.column仕入取引区分_コード = New Global.System.Data.DataColumn("仕入取引区分_コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入取引区分_コード)
            Me.column買掛計上日 = New Global.System.Data.DataColumn("買掛計上日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛計上日)
            Me.column店舗 = New Global.System.Data.DataColumn("店舗", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店舗)
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column仕入取引区分 = New Global.System.Data.DataColumn("仕入取引区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入取引区分)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column支払案内補助コード = New Global.System.Data.DataColumn("支払案内補助コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払案内補助コード)
            Me.column支払金額 = New Global.System.Data.DataColumn("支払金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払金額)
            Me.column確認 = New Global.System.Data.DataColumn("確認", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column確認)
            Me.column旧確認 = New Global.System.Data.DataColumn("旧確認", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column旧確認)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New支払案内明細Row() As 支払案内明細Row
            Return CType(Me.NewRow,支払案内明細Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 支払案内明細Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(支払案内明細Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 支払案内明細RowChanged(Me, New 支払案内明細RowChangeEvent(CType(e.Row,支払案内明細Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 支払案内明細RowChanging(Me, New 支払案内明細RowChangeEvent(CType(e.Row,支払案内明細Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 支払案内明細RowDeleted(Me, New 支払案内明細RowChangeEvent(CType(e.Row,支払案内明細Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 支払案内明細RowDeleting(Me, New 支払案内明細RowChangeEvent(CType(e.Row,支払案内明細Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove支払案内明細Row(ByVal row As 支払案内明細Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class 支払案内照会CsvDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "支払案内照会Csv"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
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
        Public ReadOnly Property 支払法人ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支払法人ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払法人名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払法人名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛金支払対象期間開始日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛金支払対象期間開始日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛金支払対象期間終了日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛金支払対象期間終了日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛金支払日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛金支払日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛締日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛締日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 前回繰越高Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前回繰越高
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 臨時払金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column臨時払金額
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入高合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入高合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 返品高合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column返品高合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property その他合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 今回支払高Column() As Global.System.Data.DataColumn
            Get
                Return Me.column今回支払高
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 次回繰越高Column() As Global.System.Data.DataColumn
            Get
                Return Me.column次回繰越高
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
        Public ReadOnly Property 計上店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column計上店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計上店舗名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計上店舗名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入高店舗合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入高店舗合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 返品高店舗合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column返品高店舗合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property その他店舗合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他店舗合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property データ処理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnデータ処理番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入取引区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入取引区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払案内形態区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払案内形態区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛計上日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛計上日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 伝票番号_仕入_返品Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号_仕入_返品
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
        Public ReadOnly Property 原価率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価率
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払案内補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支払案内補助コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払案内補助名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払案内補助名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払案内摘要１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払案内摘要１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払案内摘要２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払案内摘要２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払案内摘要３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払案内摘要３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 支払金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払金額
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛計上伝票消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛計上伝票消費税金額合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 買掛計上伝票売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛計上伝票売価金額合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 支払案内照会CsvRow
            Get
                Return CType(Me.Rows(index),支払案内照会CsvRow)
            End Get
        End Property

    End Class

    Partial Public Class 支払案内照会CsvRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set次回繰越高Null()
            Me(Me.table支払案内照会Csv.次回繰越高Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.仕入企業事業所ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所ＧＬＮNull()
            Me(Me.table支払案内照会Csv.仕入企業事業所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所コードNull() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.仕入企業事業所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所コードNull()
            Me(Me.table支払案内照会Csv.仕入企業事業所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is計上店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.計上店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set計上店舗ＧＬＮNull()
            Me(Me.table支払案内照会Csv.計上店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is計上店舗名Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.計上店舗名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set計上店舗名Null()
            Me(Me.table支払案内照会Csv.計上店舗名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入高店舗合計Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.仕入高店舗合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入高店舗合計Null()
            Me(Me.table支払案内照会Csv.仕入高店舗合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is返品高店舗合計Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.返品高店舗合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set返品高店舗合計Null()
            Me(Me.table支払案内照会Csv.返品高店舗合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isその他店舗合計Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.その他店舗合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setその他店舗合計Null()
            Me(Me.table支払案内照会Csv.その他店舗合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isデータ処理番号Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.データ処理番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setデータ処理番号Null()
            Me(Me.table支払案内照会Csv.データ処理番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入取引区分Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.仕入取引区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入取引区分Null()
            Me(Me.table支払案内照会Csv.仕入取引区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払案内形態区分Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.支払案内形態区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払案内形態区分Null()
            Me(Me.table支払案内照会Csv.支払案内形態区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is買掛計上日Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.買掛計上日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set買掛計上日Null()
            Me(Me.table支払案内照会Csv.買掛計上日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票番号_仕入_返品Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.伝票番号_仕入_返品Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票番号_仕入_返品Null()
            Me(Me.table支払案内照会Csv.伝票番号_仕入_返品Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号Null()
            Me(Me.table支払案内照会Csv.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table支払案内照会Csv.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.百貨店商品補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.table支払案内照会Csv.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件コードNull()
            Me(Me.table支払案内照会Csv.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原価率Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.原価率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原価率Null()
            Me(Me.table支払案内照会Csv.原価率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払案内補助コードNull() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.支払案内補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払案内補助コードNull()
            Me(Me.table支払案内照会Csv.支払案内補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払案内補助名Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.支払案内補助名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払案内補助名Null()
            Me(Me.table支払案内照会Csv.支払案内補助名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払案内摘要１Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.支払案内摘要１Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払案内摘要１Null()
            Me(Me.table支払案内照会Csv.支払案内摘要１Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払案内摘要２Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.支払案内摘要２Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払案内摘要２Null()
            Me(Me.table支払案内照会Csv.支払案内摘要２Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払案内摘要３Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.支払案内摘要３Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払案内摘要３Null()
            Me(Me.table支払案内照会Csv.支払案内摘要３Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払金額Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.支払金額Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払金額Null()
            Me(Me.table支払案内照会Csv.支払金額Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is買掛計上伝票消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.買掛計上伝票消費税金額合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set買掛計上伝票消費税金額合計Null()
            Me(Me.table支払案内照会Csv.買掛計上伝票消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is買掛計上伝票売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table支払案内照会Csv.買掛計上伝票売価金額合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set買掛計上伝票売価金額合計Null()
            Me(Me.table支払案内照会Csv.買掛計上伝票売価金額合計Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class 支払案内ヘダー_法人RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 支払案内ヘダー_法人Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 支払案内ヘダー_法人Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 支払案内ヘダー_法人Row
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class 支払案内明細RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 支払案内明細Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 支払案内明細Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 支払案内明細Row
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class 支払案内照会CsvRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 支払案内照会CsvRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 支払案内照会CsvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 支払案内照会CsvRow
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
