Option Strict Off
Option Explicit On

Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 商品マスタ_カタログ_型番_削除DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_型番_削除Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_０１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_０２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_０３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_０４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_０５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_０６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_０７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_０８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_０９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_０９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品属性_スタイル_１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_スタイル_１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 削除予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column削除予定日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 発注単位入数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位入数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 発注単位数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 最小発注単位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最小発注単位
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 納入形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納入形態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 初回作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初回作成日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 最終更新日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As 商品マスタ_カタログ_型番_削除Row
            Get
                Return CType(Me.Rows(index),商品マスタ_カタログ_型番_削除Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub Add商品マスタ_カタログ_型番_削除Row(ByVal row As 商品マスタ_カタログ_型番_削除Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function Add商品マスタ_カタログ_型番_削除Row( _
                    ByVal 取引先型番 As String,  _
                    ByVal 取引先型番補助 As String,  _
                    ByVal グループ As String,  _
                    ByVal 商品名称 As String,  _
                    ByVal 商品名称半角カナ As String,  _
                    ByVal 製造元企業ＧＬＮ As String,  _
                    ByVal 商品管理区分 As String,  _
                    ByVal プロパー_セール区分 As String,  _
                    ByVal 展開予定開始日 As Date,  _
                    ByVal 展開予定終了日 As Date,  _
                    ByVal 展開年度 As String,  _
                    ByVal メーカー希望小売価格税抜_スタイル As Decimal,  _
                    ByVal メーカー希望小売価格税込_スタイル As Decimal,  _
                    ByVal シーズンコード As String,  _
                    ByVal メーカーブランド As String,  _
                    ByVal 商品カテゴリー As String,  _
                    ByVal 商品標準分類コード As String,  _
                    ByVal 素材１ As String,  _
                    ByVal 素材２ As String,  _
                    ByVal 原産国 As String,  _
                    ByVal 商品属性_スタイル_００ As String,  _
                    ByVal 商品属性_スタイル_０１ As String,  _
                    ByVal 商品属性_スタイル_０２ As String,  _
                    ByVal 商品属性_スタイル_０３ As String,  _
                    ByVal 商品属性_スタイル_０４ As String,  _
                    ByVal 商品属性_スタイル_０５ As String,  _
                    ByVal 商品属性_スタイル_０６ As String,  _
                    ByVal 商品属性_スタイル_０７ As String,  _
                    ByVal 商品属性_スタイル_０８ As String,  _
                    ByVal 商品属性_スタイル_０９ As String,  _
                    ByVal 商品属性_スタイル_１０ As String,  _
                    ByVal 商品属性_スタイル_１１ As String,  _
                    ByVal 商品属性_スタイル_１２ As String,  _
                    ByVal 商品属性_スタイル_１３ As String,  _
                    ByVal 商品属性_スタイル_１４ As String,  _
                    ByVal 商品属性_スタイル_１５ As String,  _
                    ByVal 商品属性_スタイル_１６ As String,  _
                    ByVal 商品属性_スタイル_１７ As String,  _
                    ByVal 商品属性_スタイル_１８ As String,  _
                    ByVal 商品属性_スタイル_１９ As String,  _
                    ByVal 税区分 As String,  _
                    ByVal 税率 As Decimal,  _
                    ByVal 有効日 As Date,  _
                    ByVal 削除予定日 As Date,  _
                    ByVal 発注単位入数 As Integer,  _
                    ByVal 発注単位数 As Integer,  _
                    ByVal 最小発注単位 As Integer,  _
                    ByVal 納入形態 As String,  _
                    ByVal 初回作成日 As Date,  _
                    ByVal 最終更新日 As Date) As 商品マスタ_カタログ_型番_削除Row
            Dim row商品マスタ_カタログ_型番_削除Row As 商品マスタ_カタログ_型番_削除Row = CType(Me.NewRow,商品マスタ_カタログ_型番_削除Row)
            Dim columnValuesArray() As Object = New Object() {取引先型番, 取引先型番補助, グループ, 商品名称, 商品名称半角カナ, 製造元企業ＧＬＮ, 商品管理区分, プロパー_セール区分, 展開予定開始日, 展開予定終了日, 展開年度, メーカー希望小売価格税抜_スタイル, メーカー希望小売価格税込_スタイル, シーズンコード, メーカーブランド, 商品カテゴリー, 商品標準分類コード, 素材１, 素材２, 原産国, 商品属性_スタイル_００, 商品属性_スタイル_０１, 商品属性_スタイル_０２, 商品属性_スタイル_０３, 商品属性_スタイル_０４, 商品属性_スタイル_０５, 商品属性_スタイル_０６, 商品属性_スタイル_０７, 商品属性_スタイル_０８, 商品属性_スタイル_０９, 商品属性_スタイル_１０, 商品属性_スタイル_１１, 商品属性_スタイル_１２, 商品属性_スタイル_１３, 商品属性_スタイル_１４, 商品属性_スタイル_１５, 商品属性_スタイル_１６, 商品属性_スタイル_１７, 商品属性_スタイル_１８, 商品属性_スタイル_１９, 税区分, 税率, 有効日, 削除予定日, 発注単位入数, 発注単位数, 最小発注単位, 納入形態, 初回作成日, 最終更新日}
            row商品マスタ_カタログ_型番_削除Row.ItemArray = columnValuesArray
            Me.Rows.Add(row商品マスタ_カタログ_型番_削除Row)
            Return row商品マスタ_カタログ_型番_削除Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindBy取引先型番(ByVal 取引先型番 As String) As 商品マスタ_カタログ_型番_削除Row
            Return CType(Me.Rows.Find(New Object() {取引先型番}),商品マスタ_カタログ_型番_削除Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 商品マスタ_カタログ_型番_削除DataTable = CType(MyBase.Clone,商品マスタ_カタログ_型番_削除DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 商品マスタ_カタログ_型番_削除DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
            Me.columnグループ = MyBase.Columns("グループ")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column商品名称半角カナ = MyBase.Columns("商品名称半角カナ")
            Me.column製造元企業ＧＬＮ = MyBase.Columns("製造元企業ＧＬＮ")
            Me.column商品管理区分 = MyBase.Columns("商品管理区分")
            Me.columnプロパー_セール区分 = MyBase.Columns("プロパー_セール区分")
            Me.column展開予定開始日 = MyBase.Columns("展開予定開始日")
            Me.column展開予定終了日 = MyBase.Columns("展開予定終了日")
            Me.column展開年度 = MyBase.Columns("展開年度")
            Me.columnメーカー希望小売価格税抜_スタイル = MyBase.Columns("メーカー希望小売価格税抜_スタイル")
            Me.columnメーカー希望小売価格税込_スタイル = MyBase.Columns("メーカー希望小売価格税込_スタイル")
            Me.columnシーズンコード = MyBase.Columns("シーズンコード")
            Me.columnメーカーブランド = MyBase.Columns("メーカーブランド")
            Me.column商品カテゴリー = MyBase.Columns("商品カテゴリー")
            Me.column商品標準分類コード = MyBase.Columns("商品標準分類コード")
            Me.column素材１ = MyBase.Columns("素材１")
            Me.column素材２ = MyBase.Columns("素材２")
            Me.column原産国 = MyBase.Columns("原産国")
            Me.column商品属性_スタイル_００ = MyBase.Columns("商品属性_スタイル_００")
            Me.column商品属性_スタイル_０１ = MyBase.Columns("商品属性_スタイル_０１")
            Me.column商品属性_スタイル_０２ = MyBase.Columns("商品属性_スタイル_０２")
            Me.column商品属性_スタイル_０３ = MyBase.Columns("商品属性_スタイル_０３")
            Me.column商品属性_スタイル_０４ = MyBase.Columns("商品属性_スタイル_０４")
            Me.column商品属性_スタイル_０５ = MyBase.Columns("商品属性_スタイル_０５")
            Me.column商品属性_スタイル_０６ = MyBase.Columns("商品属性_スタイル_０６")
            Me.column商品属性_スタイル_０７ = MyBase.Columns("商品属性_スタイル_０７")
            Me.column商品属性_スタイル_０８ = MyBase.Columns("商品属性_スタイル_０８")
            Me.column商品属性_スタイル_０９ = MyBase.Columns("商品属性_スタイル_０９")
            Me.column商品属性_スタイル_１０ = MyBase.Columns("商品属性_スタイル_１０")
            Me.column商品属性_スタイル_１１ = MyBase.Columns("商品属性_スタイル_１１")
            Me.column商品属性_スタイル_１２ = MyBase.Columns("商品属性_スタイル_１２")
            Me.column商品属性_スタイル_１３ = MyBase.Columns("商品属性_スタイル_１３")
            Me.column商品属性_スタイル_１４ = MyBase.Columns("商品属性_スタイル_１４")
            Me.column商品属性_スタイル_１５ = MyBase.Columns("商品属性_スタイル_１５")
            Me.column商品属性_スタイル_１６ = MyBase.Columns("商品属性_スタイル_１６")
            Me.column商品属性_スタイル_１７ = MyBase.Columns("商品属性_スタイル_１７")
            Me.column商品属性_スタイル_１８ = MyBase.Columns("商品属性_スタイル_１８")
            Me.column商品属性_スタイル_１９ = MyBase.Columns("商品属性_スタイル_１９")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column税率 = MyBase.Columns("税率")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column削除予定日 = MyBase.Columns("削除予定日")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
            Me.column発注単位数 = MyBase.Columns("発注単位数")
            Me.column最小発注単位 = MyBase.Columns("最小発注単位")
            Me.column納入形態 = MyBase.Columns("納入形態")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
        End Sub
        
    End Class
    
End Class
