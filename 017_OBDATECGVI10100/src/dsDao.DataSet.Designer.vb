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

    Private table仕入計上照会_伝票一覧 As 仕入計上照会_伝票一覧DataTable

    Private table仕入計上照会Csv As 仕入計上照会CsvDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 仕入計上照会_伝票一覧() As 仕入計上照会_伝票一覧DataTable
        Get
            Return Me.table仕入計上照会_伝票一覧
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property 仕入計上照会Csv() As 仕入計上照会CsvDataTable
        Get
            Return Me.table仕入計上照会Csv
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
        Me.table仕入計上照会_伝票一覧 = CType(MyBase.Tables("仕入計上照会_伝票一覧"),仕入計上照会_伝票一覧DataTable)
        If (Not (Me.table仕入計上照会_伝票一覧) Is Nothing) Then
            Me.table仕入計上照会_伝票一覧.InitVars
        End If
        Me.table仕入計上照会Csv = CType(MyBase.Tables("仕入計上照会Csv"),仕入計上照会CsvDataTable)
        If (Not (Me.table仕入計上照会Csv) Is Nothing) Then
            Me.table仕入計上照会Csv.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table仕入計上照会_伝票一覧 = New 仕入計上照会_伝票一覧DataTable()
        MyBase.Tables.Add(Me.table仕入計上照会_伝票一覧)
        Me.table仕入計上照会Csv = New 仕入計上照会CsvDataTable()
        MyBase.Tables.Add(Me.table仕入計上照会Csv)
    End Sub

    Public Delegate Sub 仕入計上照会_伝票一覧RowChangeEventHandler(ByVal sender As Object, ByVal e As 仕入計上照会_伝票一覧RowChangeEvent)

    Public Delegate Sub 仕入計上照会CsvRowChangeEventHandler(ByVal sender As Object, ByVal e As 仕入計上照会CsvRowChangeEvent)

    Partial Public Class 仕入計上照会_伝票一覧DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "仕入計上照会_伝票一覧"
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
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計上店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column計上店舗ＧＬＮ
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
        Public ReadOnly Property 買掛計上日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛計上日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 発注伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 店舗名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店舗名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 販売場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価金額合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売価金額合計
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 元伝票番号_仕入_返品Column() As Global.System.Data.DataColumn
            Get
                Return Me.column元伝票番号_仕入_返品
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入取引区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入取引区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仕入取引区分CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入取引区分C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選択1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 仕入計上照会_伝票一覧Row
            Get
                Return CType(Me.Rows(index),仕入計上照会_伝票一覧Row)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add仕入計上照会_伝票一覧Row(ByVal row As 仕入計上照会_伝票一覧Row)
            Me.Rows.Add(row)
        End Sub

    End Class

    Partial Public Class 仕入計上照会CsvRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.サイズ名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.サイズ名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.サイズ名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.小売指示売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.小売指示売単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.小売指示売単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '小売指示売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.小売指示売単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 実売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.実売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '実売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.実売単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 実売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.実売単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '実売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.実売単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.原単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '原単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.原単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 原単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.原単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '原単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.原単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量_仕入_返品() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.数量_仕入_返品Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '数量_仕入_返品' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.数量_仕入_返品Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 譲渡年月１() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.譲渡年月１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '譲渡年月１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.譲渡年月１Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 譲渡年月２() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.譲渡年月２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '譲渡年月２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.譲渡年月２Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table仕入計上照会Csv.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業コードNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.百貨店企業コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業コードNull()
            Me(Me.table仕入計上照会Csv.百貨店企業コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店企業名Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.百貨店企業名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店企業名Null()
            Me(Me.table仕入計上照会Csv.百貨店企業名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table仕入計上照会Csv.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入企業コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業コードNull()
            Me(Me.table仕入計上照会Csv.仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業名Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入企業名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業名Null()
            Me(Me.table仕入計上照会Csv.仕入企業名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払法人ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.支払法人ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払法人ＧＬＮNull()
            Me(Me.table仕入計上照会Csv.支払法人ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is支払法人名Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.支払法人名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set支払法人名Null()
            Me(Me.table仕入計上照会Csv.支払法人名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is計上店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.計上店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set計上店舗ＧＬＮNull()
            Me(Me.table仕入計上照会Csv.計上店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is計上店舗名Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.計上店舗名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set計上店舗名Null()
            Me(Me.table仕入計上照会Csv.計上店舗名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入企業事業所ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所ＧＬＮNull()
            Me(Me.table仕入計上照会Csv.仕入企業事業所ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入企業事業所コードNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入企業事業所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入企業事業所コードNull()
            Me(Me.table仕入計上照会Csv.仕入企業事業所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入取引区分Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入取引区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入取引区分Null()
            Me(Me.table仕入計上照会Csv.仕入取引区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入区分Null()
            Me(Me.table仕入計上照会Csv.仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票番号_仕入_返品Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.伝票番号_仕入_返品Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票番号_仕入_返品Null()
            Me(Me.table仕入計上照会Csv.伝票番号_仕入_返品Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is元伝票番号_仕入_返品Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.元伝票番号_仕入_返品Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set元伝票番号_仕入_返品Null()
            Me(Me.table仕入計上照会Csv.元伝票番号_仕入_返品Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is発注伝票番号Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.発注伝票番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set発注伝票番号Null()
            Me(Me.table仕入計上照会Csv.発注伝票番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売場所コードNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.販売場所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所コードNull()
            Me(Me.table仕入計上照会Csv.販売場所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set品別番号Null()
            Me(Me.table仕入計上照会Csv.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is買掛計上日Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.買掛計上日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set買掛計上日Null()
            Me(Me.table仕入計上照会Csv.買掛計上日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is返品メモNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.返品メモColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set返品メモNull()
            Me(Me.table仕入計上照会Csv.返品メモColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税区分Null()
            Me(Me.table仕入計上照会Csv.税区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is税率Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.税率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set税率Null()
            Me(Me.table仕入計上照会Csv.税率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入返品伝票売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入返品伝票売価金額合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入返品伝票売価金額合計Null()
            Me(Me.table仕入計上照会Csv.仕入返品伝票売価金額合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入返品伝票原価金額合計Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入返品伝票原価金額合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入返品伝票原価金額合計Null()
            Me(Me.table仕入計上照会Csv.仕入返品伝票原価金額合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入返品伝票消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入返品伝票消費税金額合計Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入返品伝票消費税金額合計Null()
            Me(Me.table仕入計上照会Csv.仕入返品伝票消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is伝票行番号_仕入_返品Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.伝票行番号_仕入_返品Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set伝票行番号_仕入_返品Null()
            Me(Me.table仕入計上照会Csv.伝票行番号_仕入_返品Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is返品理由Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.返品理由Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set返品理由Null()
            Me(Me.table仕入計上照会Csv.返品理由Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table仕入計上照会Csv.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.百貨店商品補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.table仕入計上照会Csv.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引条件コードNull()
            Me(Me.table仕入計上照会Csv.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入返品伝票行売価金額Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入返品伝票行売価金額Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入返品伝票行売価金額Null()
            Me(Me.table仕入計上照会Csv.仕入返品伝票行売価金額Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入返品伝票行原価金額Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入返品伝票行原価金額Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入返品伝票行原価金額Null()
            Me(Me.table仕入計上照会Csv.仕入返品伝票行原価金額Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仕入返品伝票行消費税金額Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.仕入返品伝票行消費税金額Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仕入返品伝票行消費税金額Null()
            Me(Me.table仕入計上照会Csv.仕入返品伝票行消費税金額Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原価率Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.原価率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原価率Null()
            Me(Me.table仕入計上照会Csv.原価率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is販売場所区分Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.販売場所区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set販売場所区分Null()
            Me(Me.table仕入計上照会Csv.販売場所区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isプロパー_セール区分Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.プロパー_セール区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setプロパー_セール区分Null()
            Me(Me.table仕入計上照会Csv.プロパー_セール区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isデータ処理番号Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.データ処理番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setデータ処理番号Null()
            Me(Me.table仕入計上照会Csv.データ処理番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOS番号Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.POS番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOS番号Null()
            Me(Me.table仕入計上照会Csv.POS番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSレシート番号Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.POSレシート番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSレシート番号Null()
            Me(Me.table仕入計上照会Csv.POSレシート番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品コード_GTINNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.商品コード_GTINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品コード_GTINNull()
            Me(Me.table仕入計上照会Csv.商品コード_GTINColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is百貨店商品補助コード_単品Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.百貨店商品補助コード_単品Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set百貨店商品補助コード_単品Null()
            Me(Me.table仕入計上照会Csv.百貨店商品補助コード_単品Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set取引先型番Null()
            Me(Me.table仕入計上照会Csv.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.商品名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名称Null()
            Me(Me.table仕入計上照会Csv.商品名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is商品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.商品名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set商品名称半角カナNull()
            Me(Me.table仕入計上照会Csv.商品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table仕入計上照会Csv.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.カラー名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.table仕入計上照会Csv.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setカラー名称Null()
            Me(Me.table仕入計上照会Csv.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table仕入計上照会Csv.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.サイズ名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.table仕入計上照会Csv.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setサイズ名称Null()
            Me(Me.table仕入計上照会Csv.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.小売指示売単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table仕入計上照会Csv.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小売指示売単価税込Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.小売指示売単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小売指示売単価税込Null()
            Me(Me.table仕入計上照会Csv.小売指示売単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is実売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.実売単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set実売単価税抜Null()
            Me(Me.table仕入計上照会Csv.実売単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is実売単価税込Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.実売単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set実売単価税込Null()
            Me(Me.table仕入計上照会Csv.実売単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原単価税抜Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.原単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原単価税抜Null()
            Me(Me.table仕入計上照会Csv.原単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is原単価税込Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.原単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set原単価税込Null()
            Me(Me.table仕入計上照会Csv.原単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量_仕入_返品Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.数量_仕入_返品Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量_仕入_返品Null()
            Me(Me.table仕入計上照会Csv.数量_仕入_返品Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is譲渡年月１Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.譲渡年月１Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set譲渡年月１Null()
            Me(Me.table仕入計上照会Csv.譲渡年月１Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is譲渡年月２Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会Csv.譲渡年月２Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set譲渡年月２Null()
            Me(Me.table仕入計上照会Csv.譲渡年月２Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class 仕入計上照会_伝票一覧RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 仕入計上照会_伝票一覧Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 仕入計上照会_伝票一覧Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 仕入計上照会_伝票一覧Row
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
    Public Class 仕入計上照会CsvRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 仕入計上照会CsvRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As 仕入計上照会CsvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As 仕入計上照会CsvRow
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
