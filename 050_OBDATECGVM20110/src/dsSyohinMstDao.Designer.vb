Partial Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 単品_型番DataTable
        Inherits Global.System.Data.TypedTableBase(Of 単品_型番Row)
        
        Private column選択 As Global.System.Data.DataColumn
        
        Private column取引先型番 As Global.System.Data.DataColumn
        
        Private column取引先型番補助 As Global.System.Data.DataColumn
        
        Private columnグループ As Global.System.Data.DataColumn
        
        Private columnレシート商品名 As Global.System.Data.DataColumn
        
        Private columnメーカーカラーコード As Global.System.Data.DataColumn
        
        Private columnカラー名称 As Global.System.Data.DataColumn
        
        Private columnカラー表示用 As Global.System.Data.DataColumn
        
        Private columnメーカーサイズコード As Global.System.Data.DataColumn
        
        Private columnサイズ名称 As Global.System.Data.DataColumn
        
        Private columnサイズ表示用 As Global.System.Data.DataColumn
        
        Private column小売指示売単価税抜 As Global.System.Data.DataColumn
        
        Private column展開予定開始日 As Global.System.Data.DataColumn
        
        Private column展開予定終了日 As Global.System.Data.DataColumn
        
        Private column有効日 As Global.System.Data.DataColumn
        
        Private column商品名称 As Global.System.Data.DataColumn
        
        Private columnシーズンコード As Global.System.Data.DataColumn
        
        Private columnメーカーブランド As Global.System.Data.DataColumn
        
        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn
        
        Private column製造元企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column税区分 As Global.System.Data.DataColumn
        
        Private column発注単位入数 As Global.System.Data.DataColumn
        
        Private columnメーカー希望小売価格税抜_スタイル As Global.System.Data.DataColumn
        
        Private columnメーカー希望小売価格税込_スタイル As Global.System.Data.DataColumn
        
        Private column小売指示売単価税込 As Global.System.Data.DataColumn
        
        Private column商品標準分類コード As Global.System.Data.DataColumn
        
        Private columnJAN売価 As Global.System.Data.DataColumn
        
        Private column型番売価 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ表示用Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ表示用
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
        Public ReadOnly Property 展開予定開始日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column展開予定開始日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 展開予定終了日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column展開予定終了日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 有効日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column有効日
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
        Public ReadOnly Property シーズンコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnシーズンコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーブランドColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーブランド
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
        Public ReadOnly Property 製造元企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column製造元企業ＧＬＮ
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
        Public ReadOnly Property 発注単位入数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注単位入数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカー希望小売価格税抜_スタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税抜_スタイル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカー希望小売価格税込_スタイルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税込_スタイル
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
        Public ReadOnly Property 商品標準分類コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品標準分類コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JAN売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAN売価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 型番売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column型番売価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 単品_型番Row
            Get
                Return CType(Me.Rows(index),単品_型番Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 単品_型番RowChanging As 単品_型番RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 単品_型番RowChanged As 単品_型番RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 単品_型番RowDeleting As 単品_型番RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 単品_型番RowDeleted As 単品_型番RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add単品_型番Row(ByVal row As 単品_型番Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add単品_型番Row( _
                    ByVal 選択 As Boolean,  _
                    ByVal 取引先型番 As String,  _
                    ByVal 取引先型番補助 As String,  _
                    ByVal グループ As String,  _
                    ByVal レシート商品名 As String,  _
                    ByVal メーカーカラーコード As String,  _
                    ByVal カラー名称 As String,  _
                    ByVal カラー表示用 As String,  _
                    ByVal メーカーサイズコード As String,  _
                    ByVal サイズ名称 As String,  _
                    ByVal サイズ表示用 As String,  _
                    ByVal 小売指示売単価税抜 As Decimal,  _
                    ByVal 展開予定開始日 As Date,  _
                    ByVal 展開予定終了日 As Date,  _
                    ByVal 有効日 As Date,  _
                    ByVal 商品名称 As String,  _
                    ByVal シーズンコード As String,  _
                    ByVal メーカーブランド As String,  _
                    ByVal 商品コード_ＧＴＩＮ As String,  _
                    ByVal 製造元企業ＧＬＮ As String,  _
                    ByVal 税区分 As String,  _
                    ByVal 発注単位入数 As Integer,  _
                    ByVal メーカー希望小売価格税抜_スタイル As Decimal,  _
                    ByVal メーカー希望小売価格税込_スタイル As Decimal,  _
                    ByVal 小売指示売単価税込 As Decimal,  _
                    ByVal 商品標準分類コード As String,  _
                    ByVal JAN売価 As Decimal,  _
                    ByVal 型番売価 As Decimal) As 単品_型番Row
            Dim row単品_型番Row As 単品_型番Row = CType(Me.NewRow,単品_型番Row)
            Dim columnValuesArray() As Object = New Object() {選択, 取引先型番, 取引先型番補助, グループ, レシート商品名, メーカーカラーコード, カラー名称, カラー表示用, メーカーサイズコード, サイズ名称, サイズ表示用, 小売指示売単価税抜, 展開予定開始日, 展開予定終了日, 有効日, 商品名称, シーズンコード, メーカーブランド, 商品コード_ＧＴＩＮ, 製造元企業ＧＬＮ, 税区分, 発注単位入数, メーカー希望小売価格税抜_スタイル, メーカー希望小売価格税込_スタイル, 小売指示売単価税込, 商品標準分類コード, JAN売価, 型番売価}
            row単品_型番Row.ItemArray = columnValuesArray
            Me.Rows.Add(row単品_型番Row)
            Return row単品_型番Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 単品_型番DataTable = CType(MyBase.Clone,単品_型番DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 単品_型番DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column選択 = MyBase.Columns("選択")
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
            Me.columnグループ = MyBase.Columns("グループ")
            Me.columnレシート商品名 = MyBase.Columns("レシート商品名")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnカラー表示用 = MyBase.Columns("カラー表示用")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.columnサイズ表示用 = MyBase.Columns("サイズ表示用")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column展開予定開始日 = MyBase.Columns("展開予定開始日")
            Me.column展開予定終了日 = MyBase.Columns("展開予定終了日")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.columnシーズンコード = MyBase.Columns("シーズンコード")
            Me.columnメーカーブランド = MyBase.Columns("メーカーブランド")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.column製造元企業ＧＬＮ = MyBase.Columns("製造元企業ＧＬＮ")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
            Me.columnメーカー希望小売価格税抜_スタイル = MyBase.Columns("メーカー希望小売価格税抜_スタイル")
            Me.columnメーカー希望小売価格税込_スタイル = MyBase.Columns("メーカー希望小売価格税込_スタイル")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.column商品標準分類コード = MyBase.Columns("商品標準分類コード")
            Me.columnJAN売価 = MyBase.Columns("JAN売価")
            Me.column型番売価 = MyBase.Columns("型番売価")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column取引先型番補助 = New Global.System.Data.DataColumn("取引先型番補助", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番補助)
            Me.columnグループ = New Global.System.Data.DataColumn("グループ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグループ)
            Me.columnレシート商品名 = New Global.System.Data.DataColumn("レシート商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレシート商品名)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.columnカラー表示用 = New Global.System.Data.DataColumn("カラー表示用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー表示用)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.columnサイズ表示用 = New Global.System.Data.DataColumn("サイズ表示用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ表示用)
            Me.column小売指示売単価税抜 = New Global.System.Data.DataColumn("小売指示売単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税抜)
            Me.column展開予定開始日 = New Global.System.Data.DataColumn("展開予定開始日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定開始日)
            Me.column展開予定終了日 = New Global.System.Data.DataColumn("展開予定終了日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定終了日)
            Me.column有効日 = New Global.System.Data.DataColumn("有効日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効日)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.columnシーズンコード = New Global.System.Data.DataColumn("シーズンコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシーズンコード)
            Me.columnメーカーブランド = New Global.System.Data.DataColumn("メーカーブランド", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーブランド)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.column製造元企業ＧＬＮ = New Global.System.Data.DataColumn("製造元企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製造元企業ＧＬＮ)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.columnメーカー希望小売価格税抜_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税抜_スタイル", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税抜_スタイル)
            Me.columnメーカー希望小売価格税込_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税込_スタイル", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税込_スタイル)
            Me.column小売指示売単価税込 = New Global.System.Data.DataColumn("小売指示売単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税込)
            Me.column商品標準分類コード = New Global.System.Data.DataColumn("商品標準分類コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品標準分類コード)
            Me.columnJAN売価 = New Global.System.Data.DataColumn("JAN売価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAN売価)
            Me.column型番売価 = New Global.System.Data.DataColumn("型番売価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column型番売価)
            Me.column選択.DefaultValue = CType(true,Boolean)
            Me.column取引先型番.MaxLength = 30
            Me.column取引先型番補助.MaxLength = 10
            Me.columnグループ.MaxLength = 6
            Me.columnレシート商品名.MaxLength = 20
            Me.columnメーカーカラーコード.MaxLength = 50
            Me.columnカラー名称.MaxLength = 20
            Me.columnカラー表示用.ReadOnly = true
            Me.columnカラー表示用.Caption = "Expr1"
            Me.columnカラー表示用.MaxLength = 255
            Me.columnメーカーサイズコード.MaxLength = 50
            Me.columnサイズ名称.MaxLength = 30
            Me.columnサイズ表示用.ReadOnly = true
            Me.columnサイズ表示用.Caption = "Expr2"
            Me.columnサイズ表示用.MaxLength = 255
            Me.column商品名称.MaxLength = 50
            Me.columnシーズンコード.MaxLength = 2
            Me.columnメーカーブランド.MaxLength = 6
            Me.column商品コード_ＧＴＩＮ.MaxLength = 14
            Me.column製造元企業ＧＬＮ.MaxLength = 13
            Me.column税区分.MaxLength = 1
            Me.column商品標準分類コード.MaxLength = 6
            Me.columnJAN売価.ReadOnly = true
            Me.columnJAN売価.Caption = "Expr3"
            Me.column型番売価.ReadOnly = true
            Me.column型番売価.Caption = "Expr4"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New単品_型番Row() As 単品_型番Row
            Return CType(Me.NewRow,単品_型番Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 単品_型番Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(単品_型番Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.単品_型番RowChangedEvent) Is Nothing) Then
                RaiseEvent 単品_型番RowChanged(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.単品_型番RowChangingEvent) Is Nothing) Then
                RaiseEvent 単品_型番RowChanging(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.単品_型番RowDeletedEvent) Is Nothing) Then
                RaiseEvent 単品_型番RowDeleted(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.単品_型番RowDeletingEvent) Is Nothing) Then
                RaiseEvent 単品_型番RowDeleting(Me, New 単品_型番RowChangeEvent(CType(e.Row,単品_型番Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove単品_型番Row(ByVal row As 単品_型番Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
