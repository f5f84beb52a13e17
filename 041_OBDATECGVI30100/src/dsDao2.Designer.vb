Option Strict Off
Option Explicit On

'''<summary>
'''日別売上レシート集計の照会用データセット（商品ごと・商品と売上日ごと）
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class dsDao2
    Inherits Global.System.Data.DataSet

    '''<summary>日別売上レシート集計_単品</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 日別売上レシート集計_単品DataTable
        Inherits Global.System.Data.TypedTableBase(Of 日別売上レシート集計_単品Row)

        '''<summary>コンストラクタ（列を作る）</summary>
        Public Sub New()
            MyBase.New()
            Me.TableName = "日別売上レシート集計_単品"
            Me.Columns.Add("百貨店企業名", GetType(String))
            Me.Columns.Add("百貨店店舗コード", GetType(String))
            Me.Columns.Add("百貨店店舗略称名", GetType(String))
            Me.Columns.Add("商品コード", GetType(String))
            Me.Columns.Add("計上店舗ＧＬＮ", GetType(String))
            Me.Columns.Add("品別番号", GetType(String))
            Me.Columns.Add("商品コード_ＧＴＩＮ", GetType(String))
            Me.Columns.Add("取引先型番", GetType(String))
            Me.Columns.Add("カラー名称", GetType(String))
            Me.Columns.Add("サイズ名称", GetType(String))
            Me.Columns.Add("百貨店商品コード", GetType(String))
            Me.Columns.Add("取引条件コード", GetType(String))
            Me.Columns.Add("実売単価税抜", GetType(Decimal))
            Me.Columns.Add("実売単価税込", GetType(Decimal))
            Me.Columns.Add("売上取引区分", GetType(String))
            Me.Columns.Add("取引区分_表示用", GetType(String))
            Me.Columns.Add("在庫日付", GetType(Date))
            Me.Columns.Add("帳簿在庫数量", GetType(Decimal))
        End Sub

        '''<summary>行</summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As 日別売上レシート集計_単品Row
            Get
                Return CType(Me.Rows(index), 日別売上レシート集計_単品Row)
            End Get
        End Property

        '''<summary>新しい表（Clone・Copy 用）</summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 日別売上レシート集計_単品DataTable()
        End Function

        '''<summary>型付きの行を作る</summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 日別売上レシート集計_単品Row(builder)
        End Function

        '''<summary>行の型</summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(日別売上レシート集計_単品Row)
        End Function

    End Class

    '''<summary>日別売上レシート集計_単品 の行</summary>
    Partial Public Class 日別売上レシート集計_単品Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class

    '''<summary>日別売上レシート集計_日別</summary>
    <Global.System.Serializable()>  _
    Partial Public Class 日別売上レシート集計_日別DataTable
        Inherits Global.System.Data.TypedTableBase(Of 日別売上レシート集計_日別Row)

        '''<summary>コンストラクタ（列を作る）</summary>
        Public Sub New()
            MyBase.New()
            Me.TableName = "日別売上レシート集計_日別"
            Me.Columns.Add("商品コード", GetType(String))
            Me.Columns.Add("計上店舗ＧＬＮ", GetType(String))
            Me.Columns.Add("品別番号", GetType(String))
            Me.Columns.Add("実売単価税抜", GetType(Decimal))
            Me.Columns.Add("実売単価税込", GetType(Decimal))
            Me.Columns.Add("売上取引区分", GetType(String))
            Me.Columns.Add("売上日", GetType(Date))
            Me.Columns.Add("合計売上数量", GetType(Decimal))
            Me.Columns.Add("合計実売金額税抜", GetType(Decimal))
            Me.Columns.Add("合計実売金額税込", GetType(Decimal))
        End Sub

        '''<summary>行</summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As 日別売上レシート集計_日別Row
            Get
                Return CType(Me.Rows(index), 日別売上レシート集計_日別Row)
            End Get
        End Property

        '''<summary>新しい表（Clone・Copy 用）</summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 日別売上レシート集計_日別DataTable()
        End Function

        '''<summary>型付きの行を作る</summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 日別売上レシート集計_日別Row(builder)
        End Function

        '''<summary>行の型</summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(日別売上レシート集計_日別Row)
        End Function

    End Class

    '''<summary>日別売上レシート集計_日別 の行</summary>
    Partial Public Class 日別売上レシート集計_日別Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        '''<summary>売上日</summary>
        Public Property 売上日() As Date
            Get
                Return CType(Me("売上日"), Date)
            End Get
            Set
                Me("売上日") = value
            End Set
        End Property

        '''<summary>合計売上数量</summary>
        Public Property 合計売上数量() As Decimal
            Get
                Return CType(Me("合計売上数量"), Decimal)
            End Get
            Set
                Me("合計売上数量") = value
            End Set
        End Property

        '''<summary>合計実売金額税抜</summary>
        Public Property 合計実売金額税抜() As Decimal
            Get
                Return CType(Me("合計実売金額税抜"), Decimal)
            End Get
            Set
                Me("合計実売金額税抜") = value
            End Set
        End Property

        '''<summary>合計実売金額税込</summary>
        Public Property 合計実売金額税込() As Decimal
            Get
                Return CType(Me("合計実売金額税込"), Decimal)
            End Get
            Set
                Me("合計実売金額税込") = value
            End Set
        End Property

    End Class

End Class
