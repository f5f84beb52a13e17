Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsDao
    Inherits Global.System.Data.DataSet

    Private tableプロファイル確認 As プロファイル確認DataTable

    Private tableValueMst As ValueMstDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property プロファイル確認() As プロファイル確認DataTable
        Get
            Return Me.tableプロファイル確認
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property ValueMst() As ValueMstDataTable
        Get
            Return Me.tableValueMst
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
        Me.tableプロファイル確認 = CType(MyBase.Tables("プロファイル確認"),プロファイル確認DataTable)
        If (Not (Me.tableプロファイル確認) Is Nothing) Then
            Me.tableプロファイル確認.InitVars
        End If
        Me.tableValueMst = CType(MyBase.Tables("ValueMst"),ValueMstDataTable)
        If (Not (Me.tableValueMst) Is Nothing) Then
            Me.tableValueMst.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDao.xsd"
        Me.EnforceConstraints = true
        Me.tableプロファイル確認 = New プロファイル確認DataTable()
        MyBase.Tables.Add(Me.tableプロファイル確認)
        Me.tableValueMst = New ValueMstDataTable()
        MyBase.Tables.Add(Me.tableValueMst)
    End Sub

    Public Delegate Sub プロファイル確認RowChangeEventHandler(ByVal sender As Object, ByVal e As プロファイル確認RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class プロファイル確認DataTable
        Inherits Global.System.Data.TypedTableBase(Of プロファイル確認Row)

        Private column取引先型番 As Global.System.Data.DataColumn

        Private columnレシート商品名 As Global.System.Data.DataColumn

        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn

        Private columnJAN売価 As Global.System.Data.DataColumn

        Private columnメーカーブランド As Global.System.Data.DataColumn

        Private columnグループ As Global.System.Data.DataColumn

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店店舗 As Global.System.Data.DataColumn

        Private column有効日 As Global.System.Data.DataColumn

        Private column品別番号 As Global.System.Data.DataColumn

        Private column百貨店商品コード As Global.System.Data.DataColumn

        Private column百貨店補助コード As Global.System.Data.DataColumn

        Private column取引条件コード As Global.System.Data.DataColumn

        Private column仕入区分 As Global.System.Data.DataColumn

        Private column出力用_仕入区分 As Global.System.Data.DataColumn

        Private column原価入力区分 As Global.System.Data.DataColumn

        Private column表示原価率 As Global.System.Data.DataColumn

        Private column表示原価 As Global.System.Data.DataColumn

        Private column初回作成日 As Global.System.Data.DataColumn

        Private column送信ステータス As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "プロファイル確認"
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
        Public ReadOnly Property レシート商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnレシート商品名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_ＧＴＩＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JAN売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAN売価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property メーカーブランドColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーブランド
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property グループColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnグループ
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
        Public ReadOnly Property 百貨店店舗Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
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
        Public ReadOnly Property 出力用_仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出力用_仕入区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 原価入力区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価入力区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 表示原価率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示原価率
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 表示原価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示原価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 初回作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初回作成日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 送信ステータスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送信ステータス
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As プロファイル確認Row
            Get
                Return CType(Me.Rows(index),プロファイル確認Row)
            End Get
        End Property

        Public Event プロファイル確認RowChanging As プロファイル確認RowChangeEventHandler

        Public Event プロファイル確認RowChanged As プロファイル確認RowChangeEventHandler

        Public Event プロファイル確認RowDeleting As プロファイル確認RowChangeEventHandler

        Public Event プロファイル確認RowDeleted As プロファイル確認RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addプロファイル確認Row(ByVal row As プロファイル確認Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addプロファイル確認Row(ByVal 取引先型番 As String, ByVal レシート商品名 As String, ByVal 商品コード_ＧＴＩＮ As String, ByVal JAN売価 As Decimal, ByVal メーカーブランド As String, ByVal グループ As String, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店店舗ＧＬＮ As String, ByVal 百貨店店舗 As String, ByVal 有効日 As Date, ByVal 品別番号 As String, ByVal 百貨店商品コード As String, ByVal 百貨店補助コード As String, ByVal 取引条件コード As String, ByVal 仕入区分 As String, ByVal 出力用_仕入区分 As String, ByVal 原価入力区分 As String, ByVal 表示原価率 As Decimal, ByVal 表示原価 As Decimal, ByVal 初回作成日 As Date, ByVal 送信ステータス As Short) As プロファイル確認Row
            Dim rowプロファイル確認 As プロファイル確認Row = CType(Me.NewRow,プロファイル確認Row)
            Dim columnValuesArray() As Object = New Object() {取引先型番, レシート商品名, 商品コード_ＧＴＩＮ, JAN売価, メーカーブランド, グループ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗, 有効日, 品別番号, 百貨店商品コード, 百貨店補助コード, 取引条件コード, 仕入区分, 出力用_仕入区分, 原価入力区分, 表示原価率, 表示原価, 初回作成日, 送信ステータス}
            rowプロファイル確認.ItemArray = columnValuesArray
            Me.Rows.Add(rowプロファイル確認)
            Return rowプロファイル確認
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As プロファイル確認DataTable = CType(MyBase.Clone,プロファイル確認DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New プロファイル確認DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.columnレシート商品名 = MyBase.Columns("レシート商品名")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.columnJAN売価 = MyBase.Columns("JAN売価")
            Me.columnメーカーブランド = MyBase.Columns("メーカーブランド")
            Me.columnグループ = MyBase.Columns("グループ")
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column百貨店店舗 = MyBase.Columns("百貨店店舗")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店補助コード = MyBase.Columns("百貨店補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column出力用_仕入区分 = MyBase.Columns("出力用_仕入区分")
            Me.column原価入力区分 = MyBase.Columns("原価入力区分")
            Me.column表示原価率 = MyBase.Columns("表示原価率")
            Me.column表示原価 = MyBase.Columns("表示原価")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column送信ステータス = MyBase.Columns("送信ステータス")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.columnレシート商品名 = New Global.System.Data.DataColumn("レシート商品名", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレシート商品名)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.columnJAN売価 = New Global.System.Data.DataColumn("JAN売価", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAN売価)
            Me.columnメーカーブランド = New Global.System.Data.DataColumn("メーカーブランド", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーブランド)
            Me.columnグループ = New Global.System.Data.DataColumn("グループ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグループ)
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店店舗ＧＬＮ = New Global.System.Data.DataColumn("百貨店店舗ＧＬＮ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗ＧＬＮ)
            Me.column百貨店店舗 = New Global.System.Data.DataColumn("百貨店店舗", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店店舗)
            Me.column有効日 = New Global.System.Data.DataColumn("有効日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効日)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店補助コード = New Global.System.Data.DataColumn("百貨店補助コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店補助コード)
            Me.column取引条件コード = New Global.System.Data.DataColumn("取引条件コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.column出力用_仕入区分 = New Global.System.Data.DataColumn("出力用_仕入区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出力用_仕入区分)
            Me.column原価入力区分 = New Global.System.Data.DataColumn("原価入力区分", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価入力区分)
            Me.column表示原価率 = New Global.System.Data.DataColumn("表示原価率", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示原価率)
            Me.column表示原価 = New Global.System.Data.DataColumn("表示原価", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示原価)
            Me.column初回作成日 = New Global.System.Data.DataColumn("初回作成日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初回作成日)
            Me.column送信ステータス = New Global.System.Data.DataColumn("送信ステータス", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送信ステータス)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newプロファイル確認Row() As プロファイル確認Row
            Return CType(Me.NewRow,プロファイル確認Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New プロファイル確認Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(プロファイル確認Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent プロファイル確認RowChanged(Me, New プロファイル確認RowChangeEvent(CType(e.Row,プロファイル確認Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent プロファイル確認RowChanging(Me, New プロファイル確認RowChangeEvent(CType(e.Row,プロファイル確認Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent プロファイル確認RowDeleted(Me, New プロファイル確認RowChangeEvent(CType(e.Row,プロファイル確認Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent プロファイル確認RowDeleting(Me, New プロファイル確認RowChangeEvent(CType(e.Row,プロファイル確認Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removeプロファイル確認Row(ByVal row As プロファイル確認Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class プロファイル確認Row
        Inherits Global.System.Data.DataRow

        Private tableプロファイル確認 As プロファイル確認DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableプロファイル確認 = CType(Me.Table,プロファイル確認DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 取引先型番() As String
            Get
                If Me.Is取引先型番Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.取引先型番Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property レシート商品名() As String
            Get
                If Me.Isレシート商品名Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.レシート商品名Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.レシート商品名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                If Me.Is商品コード_ＧＴＩＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.商品コード_ＧＴＩＮColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JAN売価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル確認.JAN売価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル確認' にある列 'JAN売価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル確認.JAN売価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property メーカーブランド() As String
            Get
                If Me.IsメーカーブランドNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.メーカーブランドColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.メーカーブランドColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property グループ() As String
            Get
                If Me.IsグループNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.グループColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.グループColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.百貨店企業ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                If Me.Is百貨店店舗ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.百貨店店舗ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店店舗() As String
            Get
                If Me.Is百貨店店舗Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.百貨店店舗Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.百貨店店舗Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 有効日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル確認.有効日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル確認' にある列 '有効日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル確認.有効日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 品別番号() As String
            Get
                If Me.Is品別番号Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.品別番号Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店商品コード() As String
            Get
                If Me.Is百貨店商品コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.百貨店商品コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.百貨店商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店補助コード() As String
            Get
                If Me.Is百貨店補助コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.百貨店補助コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.百貨店補助コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 取引条件コード() As String
            Get
                If Me.Is取引条件コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.取引条件コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.取引条件コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 仕入区分() As String
            Get
                If Me.Is仕入区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.仕入区分Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 出力用_仕入区分() As String
            Get
                If Me.Is出力用_仕入区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.出力用_仕入区分Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.出力用_仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 原価入力区分() As String
            Get
                If Me.Is原価入力区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル確認.原価入力区分Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル確認.原価入力区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 表示原価率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル確認.表示原価率Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル確認' にある列 '表示原価率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル確認.表示原価率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 表示原価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル確認.表示原価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル確認' にある列 '表示原価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル確認.表示原価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 初回作成日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル確認.初回作成日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル確認' にある列 '初回作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル確認.初回作成日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 送信ステータス() As Short
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル確認.送信ステータスColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル確認' にある列 '送信ステータス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル確認.送信ステータスColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set取引先型番Null()
            Me(Me.tableプロファイル確認.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isレシート商品名Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.レシート商品名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setレシート商品名Null()
            Me(Me.tableプロファイル確認.レシート商品名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.tableプロファイル確認.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJAN売価Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.JAN売価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJAN売価Null()
            Me(Me.tableプロファイル確認.JAN売価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsメーカーブランドNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.メーカーブランドColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetメーカーブランドNull()
            Me(Me.tableプロファイル確認.メーカーブランドColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsグループNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.グループColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetグループNull()
            Me(Me.tableプロファイル確認.グループColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.tableプロファイル確認.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.tableプロファイル確認.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店店舗Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.百貨店店舗Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店店舗Null()
            Me(Me.tableプロファイル確認.百貨店店舗Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is有効日Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.有効日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set有効日Null()
            Me(Me.tableプロファイル確認.有効日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set品別番号Null()
            Me(Me.tableプロファイル確認.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店商品コードNull()
            Me(Me.tableプロファイル確認.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店補助コードNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.百貨店補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店補助コードNull()
            Me(Me.tableプロファイル確認.百貨店補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set取引条件コードNull()
            Me(Me.tableプロファイル確認.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set仕入区分Null()
            Me(Me.tableプロファイル確認.仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is出力用_仕入区分Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.出力用_仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set出力用_仕入区分Null()
            Me(Me.tableプロファイル確認.出力用_仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is原価入力区分Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.原価入力区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価入力区分Null()
            Me(Me.tableプロファイル確認.原価入力区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is表示原価率Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.表示原価率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set表示原価率Null()
            Me(Me.tableプロファイル確認.表示原価率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is表示原価Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.表示原価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set表示原価Null()
            Me(Me.tableプロファイル確認.表示原価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is初回作成日Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.初回作成日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set初回作成日Null()
            Me(Me.tableプロファイル確認.初回作成日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is送信ステータスNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル確認.送信ステータスColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set送信ステータスNull()
            Me(Me.tableプロファイル確認.送信ステータスColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class プロファイル確認RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As プロファイル確認Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As プロファイル確認Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As プロファイル確認Row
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

    Public Delegate Sub ValueMstRowChangeEventHandler(ByVal sender As Object, ByVal e As ValueMstRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class ValueMstDataTable
        Inherits Global.System.Data.TypedTableBase(Of ValueMstRow)

        Private columnコード As Global.System.Data.DataColumn

        Private columnリスト表示用 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "ValueMst"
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
        Public ReadOnly Property コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property リスト表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnリスト表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ValueMstRow
            Get
                Return CType(Me.Rows(index),ValueMstRow)
            End Get
        End Property

        Public Event ValueMstRowChanging As ValueMstRowChangeEventHandler

        Public Event ValueMstRowChanged As ValueMstRowChangeEventHandler

        Public Event ValueMstRowDeleting As ValueMstRowChangeEventHandler

        Public Event ValueMstRowDeleted As ValueMstRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddValueMstRow(ByVal row As ValueMstRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddValueMstRow(ByVal コード As String, ByVal リスト表示用 As String) As ValueMstRow
            Dim rowValueMst As ValueMstRow = CType(Me.NewRow,ValueMstRow)
            Dim columnValuesArray() As Object = New Object() {コード, リスト表示用}
            rowValueMst.ItemArray = columnValuesArray
            Me.Rows.Add(rowValueMst)
            Return rowValueMst
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByコード(ByVal コード As String) As ValueMstRow
            Return CType(Me.Rows.Find(New Object() {コード}),ValueMstRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ValueMstDataTable = CType(MyBase.Clone,ValueMstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ValueMstDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnコード = MyBase.Columns("コード")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnコード = New Global.System.Data.DataColumn("コード", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnコード)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.columnコード}
            Me.columnコード.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewValueMstRow() As ValueMstRow
            Return CType(Me.NewRow,ValueMstRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ValueMstRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ValueMstRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ValueMstRowChanged(Me, New ValueMstRowChangeEvent(CType(e.Row,ValueMstRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ValueMstRowChanging(Me, New ValueMstRowChangeEvent(CType(e.Row,ValueMstRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ValueMstRowDeleted(Me, New ValueMstRowChangeEvent(CType(e.Row,ValueMstRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ValueMstRowDeleting(Me, New ValueMstRowChangeEvent(CType(e.Row,ValueMstRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveValueMstRow(ByVal row As ValueMstRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ValueMstRow
        Inherits Global.System.Data.DataRow

        Private tableValueMst As ValueMstDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableValueMst = CType(Me.Table,ValueMstDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property コード() As String
            Get
                If Me.IsコードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableValueMst.コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableValueMst.コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableValueMst.リスト表示用Column),String)
                End If
            End Get
            Set
                Me(Me.tableValueMst.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsコードNull() As Boolean
            Return Me.IsNull(Me.tableValueMst.コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetコードNull()
            Me(Me.tableValueMst.コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.tableValueMst.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setリスト表示用Null()
            Me(Me.tableValueMst.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ValueMstRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ValueMstRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ValueMstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ValueMstRow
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
