Option Strict Off
Option Explicit On

Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet

    Private table単品_型番 As 単品_型番DataTable

    Private table商品マスタ_プロファイル As 商品マスタ_プロファイルDataTable

    Private table品別番号マスタ As 品別番号マスタDataTable

    Private table仕入取引区分 As 仕入取引区分DataTable

    Private table商品マスタ_カタログ_企業別 As 商品マスタ_カタログ_企業別DataTable

    Private table商品マスタ_プロファイル内店舗 As 商品マスタ_プロファイル内店舗DataTable

    Private tableプロファイル情報 As プロファイル情報DataTable

    Private table店別JANオプション As 店別JANオプションDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        Me.InitVars
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 単品_型番() As 単品_型番DataTable
        Get
            Return Me.table単品_型番
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 商品マスタ_プロファイル() As 商品マスタ_プロファイルDataTable
        Get
            Return Me.table商品マスタ_プロファイル
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 品別番号マスタ() As 品別番号マスタDataTable
        Get
            Return Me.table品別番号マスタ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 仕入取引区分() As 仕入取引区分DataTable
        Get
            Return Me.table仕入取引区分
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 商品マスタ_カタログ_企業別() As 商品マスタ_カタログ_企業別DataTable
        Get
            Return Me.table商品マスタ_カタログ_企業別
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 商品マスタ_プロファイル内店舗() As 商品マスタ_プロファイル内店舗DataTable
        Get
            Return Me.table商品マスタ_プロファイル内店舗
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property プロファイル情報() As プロファイル情報DataTable
        Get
            Return Me.tableプロファイル情報
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property 店別JANオプション() As 店別JANオプションDataTable
        Get
            Return Me.table店別JANオプション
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
        Me.table商品マスタ_プロファイル = CType(MyBase.Tables("商品マスタ_プロファイル"),商品マスタ_プロファイルDataTable)
        If (Not (Me.table商品マスタ_プロファイル) Is Nothing) Then
            Me.table商品マスタ_プロファイル.InitVars
        End If
        Me.table品別番号マスタ = CType(MyBase.Tables("品別番号マスタ"),品別番号マスタDataTable)
        If (Not (Me.table品別番号マスタ) Is Nothing) Then
            Me.table品別番号マスタ.InitVars
        End If
        Me.table仕入取引区分 = CType(MyBase.Tables("仕入取引区分"),仕入取引区分DataTable)
        If (Not (Me.table仕入取引区分) Is Nothing) Then
            Me.table仕入取引区分.InitVars
        End If
        Me.table商品マスタ_カタログ_企業別 = CType(MyBase.Tables("商品マスタ_カタログ_企業別"),商品マスタ_カタログ_企業別DataTable)
        If (Not (Me.table商品マスタ_カタログ_企業別) Is Nothing) Then
            Me.table商品マスタ_カタログ_企業別.InitVars
        End If
        Me.table商品マスタ_プロファイル内店舗 = CType(MyBase.Tables("商品マスタ_プロファイル内店舗"),商品マスタ_プロファイル内店舗DataTable)
        If (Not (Me.table商品マスタ_プロファイル内店舗) Is Nothing) Then
            Me.table商品マスタ_プロファイル内店舗.InitVars
        End If
        Me.tableプロファイル情報 = CType(MyBase.Tables("プロファイル情報"),プロファイル情報DataTable)
        If (Not (Me.tableプロファイル情報) Is Nothing) Then
            Me.tableプロファイル情報.InitVars
        End If
        Me.table店別JANオプション = CType(MyBase.Tables("店別JANオプション"),店別JANオプションDataTable)
        If (Not (Me.table店別JANオプション) Is Nothing) Then
            Me.table店別JANオプション.InitVars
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
        Me.table商品マスタ_プロファイル = New 商品マスタ_プロファイルDataTable()
        MyBase.Tables.Add(Me.table商品マスタ_プロファイル)
        Me.table品別番号マスタ = New 品別番号マスタDataTable()
        MyBase.Tables.Add(Me.table品別番号マスタ)
        Me.table仕入取引区分 = New 仕入取引区分DataTable()
        MyBase.Tables.Add(Me.table仕入取引区分)
        Me.table商品マスタ_カタログ_企業別 = New 商品マスタ_カタログ_企業別DataTable()
        MyBase.Tables.Add(Me.table商品マスタ_カタログ_企業別)
        Me.table商品マスタ_プロファイル内店舗 = New 商品マスタ_プロファイル内店舗DataTable()
        MyBase.Tables.Add(Me.table商品マスタ_プロファイル内店舗)
        Me.tableプロファイル情報 = New プロファイル情報DataTable()
        MyBase.Tables.Add(Me.tableプロファイル情報)
        Me.table店別JANオプション = New 店別JANオプションDataTable()
        MyBase.Tables.Add(Me.table店別JANオプション)
    End Sub

    Public Delegate Sub 単品_型番RowChangeEventHandler(ByVal sender As Object, ByVal e As 単品_型番RowChangeEvent)

    Partial Public Class 単品_型番DataTable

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
        Public ReadOnly Property 取引先型番補助Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番補助
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property グループColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnグループ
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
        Public ReadOnly Property カラー表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー表示用
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property

    End Class

    Partial Public Class 単品_型番Row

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
        Public Function Isカラー表示用Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.カラー表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setカラー表示用Null()
            Me(Me.table単品_型番.カラー表示用Column) = Global.System.Convert.DBNull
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
        Public Function Isサイズ表示用Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.サイズ表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setサイズ表示用Null()
            Me(Me.table単品_型番.サイズ表示用Column) = Global.System.Convert.DBNull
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
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table単品_型番.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table単品_型番.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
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
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set税区分Null()
            Me(Me.table単品_型番.税区分Column) = Global.System.Convert.DBNull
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
        Public Function Is小売指示売単価税込Null() As Boolean
            Return Me.IsNull(Me.table単品_型番.小売指示売単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set小売指示売単価税込Null()
            Me(Me.table単品_型番.小売指示売単価税込Column) = Global.System.Convert.DBNull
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

    Public Delegate Sub 商品マスタ_プロファイルRowChangeEventHandler(ByVal sender As Object, ByVal e As 商品マスタ_プロファイルRowChangeEvent)

    Partial Public Class 商品マスタ_プロファイルDataTable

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
        Public ReadOnly Property 原価率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価率
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 店別ＧＴＩＮ別計画数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店別ＧＴＩＮ別計画数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 基準在庫Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基準在庫
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 送信ステータスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送信ステータス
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
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_ＧＴＩＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 店舗コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column店舗コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 品別番号名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号名称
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
        Public ReadOnly Property 原価算出区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価算出区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 発注区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property リードタイムColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnリードタイム
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 入力状態区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力状態区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 変更前_有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変更前_有効日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 変更前_品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変更前_品別番号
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Add商品マスタ_プロファイルRow(ByVal row As 商品マスタ_プロファイルRow)
            Me.Rows.Add(row)
        End Sub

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
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column原価率 = MyBase.Columns("原価率")
            Me.column店別ＧＴＩＮ別計画数 = MyBase.Columns("店別ＧＴＩＮ別計画数")
            Me.column基準在庫 = MyBase.Columns("基準在庫")
            Me.column送信ステータス = MyBase.Columns("送信ステータス")
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = MyBase.Columns("百貨店店舗ＧＬＮ")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.column店舗コード = MyBase.Columns("店舗コード")
            Me.column品別番号名称 = MyBase.Columns("品別番号名称")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店補助コード = MyBase.Columns("百貨店補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.column店別原単価税抜 = MyBase.Columns("店別原単価税抜")
            Me.column店別原単価税込 = MyBase.Columns("店別原単価税込")
            Me.column原価算出区分 = MyBase.Columns("原価算出区分")
            Me.column発注区分 = MyBase.Columns("発注区分")
            Me.columnリードタイム = MyBase.Columns("リードタイム")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
            Me.column変更前_有効日 = MyBase.Columns("変更前_有効日")
            Me.column変更前_品別番号 = MyBase.Columns("変更前_品別番号")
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
        Public Property 店別ＧＴＩＮ別計画数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.店別ＧＴＩＮ別計画数Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 '店別ＧＴＩＮ別計画数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.店別ＧＴＩＮ別計画数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 基準在庫() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.基準在庫Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 '基準在庫' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.基準在庫Column) = value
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
        Public Property 品別番号名称() As String
            Get
                If Me.Is品別番号名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.品別番号名称Column),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.品別番号名称Column) = value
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
        Public Property 発注区分() As String
            Get
                If Me.Is発注区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.発注区分Column),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.発注区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property リードタイム() As Short
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.リードタイムColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 'リードタイム' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.リードタイムColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.入力状態区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.入力状態区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 変更前_有効日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_プロファイル.変更前_有効日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_プロファイル' にある列 '変更前_有効日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.変更前_有効日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 変更前_品別番号() As String
            Get
                If Me.Is変更前_品別番号Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table商品マスタ_プロファイル.変更前_品別番号Column),String)
                End If
            End Get
            Set
                Me(Me.table商品マスタ_プロファイル.変更前_品別番号Column) = value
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
        Public Function Is原価率Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.原価率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価率Null()
            Me(Me.table商品マスタ_プロファイル.原価率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店別ＧＴＩＮ別計画数Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.店別ＧＴＩＮ別計画数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店別ＧＴＩＮ別計画数Null()
            Me(Me.table商品マスタ_プロファイル.店別ＧＴＩＮ別計画数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is基準在庫Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.基準在庫Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set基準在庫Null()
            Me(Me.table商品マスタ_プロファイル.基準在庫Column) = Global.System.Convert.DBNull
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
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table商品マスタ_プロファイル.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗コードNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.店舗コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗コードNull()
            Me(Me.table商品マスタ_プロファイル.店舗コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is品別番号名称Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.品別番号名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set品別番号名称Null()
            Me(Me.table商品マスタ_プロファイル.品別番号名称Column) = Global.System.Convert.DBNull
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
        Public Function Is原価算出区分Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.原価算出区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価算出区分Null()
            Me(Me.table商品マスタ_プロファイル.原価算出区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is発注区分Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.発注区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set発注区分Null()
            Me(Me.table商品マスタ_プロファイル.発注区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsリードタイムNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.リードタイムColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetリードタイムNull()
            Me(Me.table商品マスタ_プロファイル.リードタイムColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.入力状態区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set入力状態区分Null()
            Me(Me.table商品マスタ_プロファイル.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is変更前_有効日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.変更前_有効日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set変更前_有効日Null()
            Me(Me.table商品マスタ_プロファイル.変更前_有効日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is変更前_品別番号Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_プロファイル.変更前_品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set変更前_品別番号Null()
            Me(Me.table商品マスタ_プロファイル.変更前_品別番号Column) = Global.System.Convert.DBNull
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

    Public Delegate Sub 品別番号マスタRowChangeEventHandler(ByVal sender As Object, ByVal e As 品別番号マスタRowChangeEvent)

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 品別番号マスタRow
        Inherits Global.System.Data.DataRow

        Private table品別番号マスタ As 品別番号マスタDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table品別番号マスタ = CType(Me.Table,品別番号マスタDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 品別番号() As String
            Get
                If Me.Is品別番号Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table品別番号マスタ.品別番号Column),String)
                End If
            End Get
            Set
                Me(Me.table品別番号マスタ.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 売場名称() As String
            Get
                If Me.Is売場名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table品別番号マスタ.売場名称Column),String)
                End If
            End Get
            Set
                Me(Me.table品別番号マスタ.売場名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 選択() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table品別番号マスタ.選択Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '品別番号マスタ' にある列 '選択' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table品別番号マスタ.選択Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table品別番号マスタ.入力状態区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '品別番号マスタ' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table品別番号マスタ.入力状態区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table品別番号マスタ.百貨店企業ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table品別番号マスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                If Me.Is百貨店店舗ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table品別番号マスタ.百貨店店舗ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table品別番号マスタ.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property リスト表示用() As String
            Get
                If Me.Isリスト表示用Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table品別番号マスタ.リスト表示用Column),String)
                End If
            End Get
            Set
                Me(Me.table品別番号マスタ.リスト表示用Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property リスト表示用２() As String
            Get
                If Me.Isリスト表示用２Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table品別番号マスタ.リスト表示用２Column),String)
                End If
            End Get
            Set
                Me(Me.table品別番号マスタ.リスト表示用２Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set品別番号Null()
            Me(Me.table品別番号マスタ.品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is売場名称Null() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.売場名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set売場名称Null()
            Me(Me.table品別番号マスタ.売場名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.選択Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選択Null()
            Me(Me.table品別番号マスタ.選択Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.入力状態区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set入力状態区分Null()
            Me(Me.table品別番号マスタ.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table品別番号マスタ.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.table品別番号マスタ.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.リスト表示用Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setリスト表示用Null()
            Me(Me.table品別番号マスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isリスト表示用２Null() As Boolean
            Return Me.IsNull(Me.table品別番号マスタ.リスト表示用２Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setリスト表示用２Null()
            Me(Me.table品別番号マスタ.リスト表示用２Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class 品別番号マスタRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 品別番号マスタRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 品別番号マスタRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 品別番号マスタRow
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

    Public Delegate Sub 仕入取引区分RowChangeEventHandler(ByVal sender As Object, ByVal e As 仕入取引区分RowChangeEvent)

    Partial Public Class 仕入取引区分Row

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table仕入取引区分 = CType(Me.Table,仕入取引区分DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table仕入取引区分.区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入取引区分' にある列 '区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入取引区分.区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is区分Null() As Boolean
            Return Me.IsNull(Me.table仕入取引区分.区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set区分Null()
            Me(Me.table仕入取引区分.区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is番号Null() As Boolean
            Return Me.IsNull(Me.table仕入取引区分.番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set番号Null()
            Me(Me.table仕入取引区分.番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsコードNull() As Boolean
            Return Me.IsNull(Me.table仕入取引区分.コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetコードNull()
            Me(Me.table仕入取引区分.コードColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class 仕入取引区分RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 仕入取引区分Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 仕入取引区分Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 仕入取引区分Row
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

    Public Delegate Sub 商品マスタ_カタログ_企業別RowChangeEventHandler(ByVal sender As Object, ByVal e As 商品マスタ_カタログ_企業別RowChangeEvent)

    Partial Public Class 商品マスタ_カタログ_企業別Row

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_企業別.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set取引先型番Null()
            Me(Me.table商品マスタ_カタログ_企業別.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_企業別.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table商品マスタ_カタログ_企業別.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class 商品マスタ_カタログ_企業別RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 商品マスタ_カタログ_企業別Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 商品マスタ_カタログ_企業別Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 商品マスタ_カタログ_企業別Row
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

    Public Delegate Sub 商品マスタ_プロファイル内店舗RowChangeEventHandler(ByVal sender As Object, ByVal e As 商品マスタ_プロファイル内店舗RowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class 商品マスタ_プロファイル内店舗RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 商品マスタ_プロファイル内店舗Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 商品マスタ_プロファイル内店舗Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 商品マスタ_プロファイル内店舗Row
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

    Partial Public Class プロファイル情報Row

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店別原単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル情報.店別原単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル情報' にある列 '店別原単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル情報.店別原単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店別原単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル情報.店別原単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル情報' にある列 '店別原単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル情報.店別原単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店店舗コード() As String
            Get
                If Me.Is百貨店店舗コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.百貨店店舗コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.百貨店店舗コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店店舗略称名() As String
            Get
                If Me.Is百貨店店舗略称名Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.百貨店店舗略称名Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.百貨店店舗略称名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店補助コード() As String
            Get
                If Me.Is百貨店補助コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.百貨店補助コードColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.百貨店補助コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property リードタイム() As String
            Get
                If Me.IsリードタイムNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.リードタイムColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.リードタイムColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 基準在庫() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル情報.基準在庫Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル情報' にある列 '基準在庫' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル情報.基準在庫Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店別ＧＴＩＮ別計画数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル情報.店別ＧＴＩＮ別計画数Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル情報' にある列 '店別ＧＴＩＮ別計画数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル情報.店別ＧＴＩＮ別計画数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 発注区分() As String
            Get
                If Me.Is発注区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.発注区分Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.発注区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店店舗名() As String
            Get
                If Me.Is百貨店店舗名Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.百貨店店舗名Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.百貨店店舗名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                If Me.Is百貨店企業ＧＬＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.百貨店企業ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 取引先型番() As String
            Get
                If Me.Is取引先型番Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.取引先型番Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                If Me.Is商品コード_ＧＴＩＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.商品コード_ＧＴＩＮColumn),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 税区分() As String
            Get
                If Me.Is税区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.税区分Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.税区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル情報.入力状態区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル情報' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル情報.入力状態区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 変更前_有効日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル情報.変更前_有効日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル情報' にある列 '変更前_有効日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル情報.変更前_有効日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 変更前_品別番号() As String
            Get
                If Me.Is変更前_品別番号Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableプロファイル情報.変更前_品別番号Column),String)
                End If
            End Get
            Set
                Me(Me.tableプロファイル情報.変更前_品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 売価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableプロファイル情報.売価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'プロファイル情報' にある列 '売価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableプロファイル情報.売価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.百貨店店舗ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店店舗ＧＬＮNull()
            Me(Me.tableプロファイル情報.百貨店店舗ＧＬＮColumn) = Global.System.Convert.DBNull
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
        Public Function Is原価Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.原価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価Null()
            Me(Me.tableプロファイル情報.原価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.選択Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選択Null()
            Me(Me.tableプロファイル情報.選択Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is品別番号名称Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.品別番号名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set品別番号名称Null()
            Me(Me.tableプロファイル情報.品別番号名称Column) = Global.System.Convert.DBNull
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
        Public Function Is原価率Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.原価率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set原価率Null()
            Me(Me.tableプロファイル情報.原価率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店別原単価税抜Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.店別原単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店別原単価税抜Null()
            Me(Me.tableプロファイル情報.店別原単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店別原単価税込Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.店別原単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店別原単価税込Null()
            Me(Me.tableプロファイル情報.店別原単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店店舗コードNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.百貨店店舗コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店店舗コードNull()
            Me(Me.tableプロファイル情報.百貨店店舗コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店店舗略称名Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.百貨店店舗略称名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店店舗略称名Null()
            Me(Me.tableプロファイル情報.百貨店店舗略称名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店補助コードNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.百貨店補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店補助コードNull()
            Me(Me.tableプロファイル情報.百貨店補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsリードタイムNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.リードタイムColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetリードタイムNull()
            Me(Me.tableプロファイル情報.リードタイムColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is基準在庫Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.基準在庫Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set基準在庫Null()
            Me(Me.tableプロファイル情報.基準在庫Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店別ＧＴＩＮ別計画数Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.店別ＧＴＩＮ別計画数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店別ＧＴＩＮ別計画数Null()
            Me(Me.tableプロファイル情報.店別ＧＴＩＮ別計画数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is発注区分Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.発注区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set発注区分Null()
            Me(Me.tableプロファイル情報.発注区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店店舗名Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.百貨店店舗名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店店舗名Null()
            Me(Me.tableプロファイル情報.百貨店店舗名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.tableプロファイル情報.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set取引先型番Null()
            Me(Me.tableプロファイル情報.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.tableプロファイル情報.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set税区分Null()
            Me(Me.tableプロファイル情報.税区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.入力状態区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set入力状態区分Null()
            Me(Me.tableプロファイル情報.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is変更前_有効日Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.変更前_有効日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set変更前_有効日Null()
            Me(Me.tableプロファイル情報.変更前_有効日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is変更前_品別番号Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.変更前_品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set変更前_品別番号Null()
            Me(Me.tableプロファイル情報.変更前_品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is売価Null() As Boolean
            Return Me.IsNull(Me.tableプロファイル情報.売価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set売価Null()
            Me(Me.tableプロファイル情報.売価Column) = Global.System.Convert.DBNull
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

    Public Delegate Sub 店別JANオプションRowChangeEventHandler(ByVal sender As Object, ByVal e As 店別JANオプションRowChangeEvent)

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 店別JANオプションRow
        Inherits Global.System.Data.DataRow

        Private table店別JANオプション As 店別JANオプションDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table店別JANオプション = CType(Me.Table,店別JANオプションDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 取引先型番() As String
            Get
                If Me.Is取引先型番Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店別JANオプション.取引先型番Column),String)
                End If
            End Get
            Set
                Me(Me.table店別JANオプション.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                If Me.Is商品コード_ＧＴＩＮNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店別JANオプション.商品コード_ＧＴＩＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table店別JANオプション.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店舗GLN() As String
            Get
                If Me.Is店舗GLNNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店別JANオプション.店舗GLNColumn),String)
                End If
            End Get
            Set
                Me(Me.table店別JANオプション.店舗GLNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店舗コード() As String
            Get
                If Me.Is店舗コードNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店別JANオプション.店舗コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table店別JANオプション.店舗コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店舗名称() As String
            Get
                If Me.Is店舗名称Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店別JANオプション.店舗名称Column),String)
                End If
            End Get
            Set
                Me(Me.table店別JANオプション.店舗名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 店別ＧＴＩＮ別計画数() As String
            Get
                If Me.Is店別ＧＴＩＮ別計画数Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店別JANオプション.店別ＧＴＩＮ別計画数Column),String)
                End If
            End Get
            Set
                Me(Me.table店別JANオプション.店別ＧＴＩＮ別計画数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 発注区分() As String
            Get
                If Me.Is発注区分Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店別JANオプション.発注区分Column),String)
                End If
            End Get
            Set
                Me(Me.table店別JANオプション.発注区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property リードタイム() As String
            Get
                If Me.IsリードタイムNull() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店別JANオプション.リードタイムColumn),String)
                End If
            End Get
            Set
                Me(Me.table店別JANオプション.リードタイムColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 基準在庫() As String
            Get
                If Me.Is基準在庫Null() Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table店別JANオプション.基準在庫Column),String)
                End If
            End Get
            Set
                Me(Me.table店別JANオプション.基準在庫Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table店別JANオプション.入力状態区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店別JANオプション' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table店別JANオプション.入力状態区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set取引先型番Null()
            Me(Me.table店別JANオプション.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table店別JANオプション.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗GLNNull() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.店舗GLNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗GLNNull()
            Me(Me.table店別JANオプション.店舗GLNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗コードNull() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.店舗コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗コードNull()
            Me(Me.table店別JANオプション.店舗コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店舗名称Null() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.店舗名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店舗名称Null()
            Me(Me.table店別JANオプション.店舗名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is店別ＧＴＩＮ別計画数Null() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.店別ＧＴＩＮ別計画数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set店別ＧＴＩＮ別計画数Null()
            Me(Me.table店別JANオプション.店別ＧＴＩＮ別計画数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is発注区分Null() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.発注区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set発注区分Null()
            Me(Me.table店別JANオプション.発注区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsリードタイムNull() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.リードタイムColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetリードタイムNull()
            Me(Me.table店別JANオプション.リードタイムColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is基準在庫Null() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.基準在庫Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set基準在庫Null()
            Me(Me.table店別JANオプション.基準在庫Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table店別JANオプション.入力状態区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set入力状態区分Null()
            Me(Me.table店別JANオプション.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class 店別JANオプションRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 店別JANオプションRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As 店別JANオプションRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As 店別JANオプションRow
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
