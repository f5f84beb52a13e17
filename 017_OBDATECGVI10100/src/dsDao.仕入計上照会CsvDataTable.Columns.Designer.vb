Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 仕入計上照会CsvDataTable
        Inherits Global.System.Data.TypedTableBase(Of 仕入計上照会CsvRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 取引条件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入返品伝票行売価金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入返品伝票行売価金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入返品伝票行原価金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入返品伝票行原価金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入返品伝票行消費税金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入返品伝票行消費税金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 原価率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 販売場所区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property プロパー_セール区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnプロパー_セール区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property データ処理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnデータ処理番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POS番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOS番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POSレシート番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSレシート番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品コード_GTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_GTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店商品補助コード_単品Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品補助コード_単品
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番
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
        Public ReadOnly Property 商品名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称半角カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーカラーコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称半角カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称半角カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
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
        Public ReadOnly Property 小売指示売単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税込
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 実売単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column実売単価税抜
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 実売単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column実売単価税込
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 原単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原単価税抜
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 原単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原単価税込
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 数量_仕入_返品Column() As Global.System.Data.DataColumn
            Get
                Return Me.column数量_仕入_返品
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 譲渡年月１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column譲渡年月１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 譲渡年月２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column譲渡年月２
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 仕入計上照会CsvRow
            Get
                Return CType(Me.Rows(index),仕入計上照会CsvRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add仕入計上照会CsvRow(ByVal row As 仕入計上照会CsvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add仕入計上照会CsvRow( _
                    ByVal 百貨店企業ＧＬＮ As String,  _
                    ByVal 百貨店企業コード As String,  _
                    ByVal 百貨店企業名 As String,  _
                    ByVal 仕入企業ＧＬＮ As String,  _
                    ByVal 仕入企業コード As String,  _
                    ByVal 仕入企業名 As String,  _
                    ByVal 支払法人ＧＬＮ As String,  _
                    ByVal 支払法人名 As String,  _
                    ByVal 計上店舗ＧＬＮ As String,  _
                    ByVal 計上店舗名 As String,  _
                    ByVal 仕入企業事業所ＧＬＮ As String,  _
                    ByVal 仕入企業事業所コード As String,  _
                    ByVal 仕入取引区分 As String,  _
                    ByVal 仕入区分 As String,  _
                    ByVal 伝票番号_仕入_返品 As String,  _
                    ByVal 元伝票番号_仕入_返品 As String,  _
                    ByVal 発注伝票番号 As String,  _
                    ByVal 販売場所コード As String,  _
                    ByVal 品別番号 As String,  _
                    ByVal 買掛計上日 As Date,  _
                    ByVal 返品メモ As String,  _
                    ByVal 税区分 As String,  _
                    ByVal 税率 As Decimal,  _
                    ByVal 仕入返品伝票売価金額合計 As Decimal,  _
                    ByVal 仕入返品伝票原価金額合計 As Decimal,  _
                    ByVal 仕入返品伝票消費税金額合計 As Decimal,  _
                    ByVal 伝票行番号_仕入_返品 As Short,  _
                    ByVal 返品理由 As String,  _
                    ByVal 百貨店商品コード As String,  _
                    ByVal 百貨店商品補助コード As String,  _
                    ByVal 取引条件コード As String,  _
                    ByVal 仕入返品伝票行売価金額 As Decimal,  _
                    ByVal 仕入返品伝票行原価金額 As Decimal,  _
                    ByVal 仕入返品伝票行消費税金額 As Decimal,  _
                    ByVal 原価率 As Decimal,  _
                    ByVal 販売場所区分 As String,  _
                    ByVal プロパー_セール区分 As String,  _
                    ByVal データ処理番号 As Integer,  _
                    ByVal POS番号 As Integer,  _
                    ByVal POSレシート番号 As Decimal,  _
                    ByVal 商品コード_GTIN As String,  _
                    ByVal 百貨店商品補助コード_単品 As String,  _
                    ByVal 取引先型番 As String,  _
                    ByVal 商品名称 As String,  _
                    ByVal 商品名称半角カナ As String,  _
                    ByVal メーカーカラーコード As String,  _
                    ByVal カラー名称半角カナ As String,  _
                    ByVal カラー名称 As String,  _
                    ByVal メーカーサイズコード As String,  _
                    ByVal サイズ名称半角カナ As String,  _
                    ByVal サイズ名称 As String,  _
                    ByVal 小売指示売単価税抜 As Decimal,  _
                    ByVal 小売指示売単価税込 As Decimal,  _
                    ByVal 実売単価税抜 As Decimal,  _
                    ByVal 実売単価税込 As Decimal,  _
                    ByVal 原単価税抜 As Decimal,  _
                    ByVal 原単価税込 As Decimal,  _
                    ByVal 数量_仕入_返品 As Decimal,  _
                    ByVal 譲渡年月１ As String,  _
                    ByVal 譲渡年月２ As String) As 仕入計上照会CsvRow
            Dim row仕入計上照会CsvRow As 仕入計上照会CsvRow = CType(Me.NewRow,仕入計上照会CsvRow)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 仕入企業ＧＬＮ, 仕入企業コード, 仕入企業名, 支払法人ＧＬＮ, 支払法人名, 計上店舗ＧＬＮ, 計上店舗名, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 仕入取引区分, 仕入区分, 伝票番号_仕入_返品, 元伝票番号_仕入_返品, 発注伝票番号, 販売場所コード, 品別番号, 買掛計上日, 返品メモ, 税区分, 税率, 仕入返品伝票売価金額合計, 仕入返品伝票原価金額合計, 仕入返品伝票消費税金額合計, 伝票行番号_仕入_返品, 返品理由, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, 仕入返品伝票行売価金額, 仕入返品伝票行原価金額, 仕入返品伝票行消費税金額, 原価率, 販売場所区分, プロパー_セール区分, データ処理番号, POS番号, POSレシート番号, 商品コード_GTIN, 百貨店商品補助コード_単品, 取引先型番, 商品名称, 商品名称半角カナ, メーカーカラーコード, カラー名称半角カナ, カラー名称, メーカーサイズコード, サイズ名称半角カナ, サイズ名称, 小売指示売単価税抜, 小売指示売単価税込, 実売単価税抜, 実売単価税込, 原単価税抜, 原単価税込, 数量_仕入_返品, 譲渡年月１, 譲渡年月２}
            row仕入計上照会CsvRow.ItemArray = columnValuesArray
            Me.Rows.Add(row仕入計上照会CsvRow)
            Return row仕入計上照会CsvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln仕入計上照会CsvDataTable As 仕入計上照会CsvDataTable = CType(MyBase.Clone,仕入計上照会CsvDataTable)
            cln仕入計上照会CsvDataTable.InitVars
            Return cln仕入計上照会CsvDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 仕入計上照会CsvDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店企業コード = MyBase.Columns("百貨店企業コード")
            Me.column百貨店企業名 = MyBase.Columns("百貨店企業名")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column仕入企業コード = MyBase.Columns("仕入企業コード")
            Me.column仕入企業名 = MyBase.Columns("仕入企業名")
            Me.column支払法人ＧＬＮ = MyBase.Columns("支払法人ＧＬＮ")
            Me.column支払法人名 = MyBase.Columns("支払法人名")
            Me.column計上店舗ＧＬＮ = MyBase.Columns("計上店舗ＧＬＮ")
            Me.column計上店舗名 = MyBase.Columns("計上店舗名")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.column仕入取引区分 = MyBase.Columns("仕入取引区分")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column伝票番号_仕入_返品 = MyBase.Columns("伝票番号_仕入_返品")
            Me.column元伝票番号_仕入_返品 = MyBase.Columns("元伝票番号_仕入_返品")
            Me.column発注伝票番号 = MyBase.Columns("発注伝票番号")
            Me.column販売場所コード = MyBase.Columns("販売場所コード")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column買掛計上日 = MyBase.Columns("買掛計上日")
            Me.column返品メモ = MyBase.Columns("返品メモ")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column税率 = MyBase.Columns("税率")
            Me.column仕入返品伝票売価金額合計 = MyBase.Columns("仕入返品伝票売価金額合計")
            Me.column仕入返品伝票原価金額合計 = MyBase.Columns("仕入返品伝票原価金額合計")
            Me.column仕入返品伝票消費税金額合計 = MyBase.Columns("仕入返品伝票消費税金額合計")
            Me.column伝票行番号_仕入_返品 = MyBase.Columns("伝票行番号_仕入_返品")
            Me.column返品理由 = MyBase.Columns("返品理由")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品補助コード = MyBase.Columns("百貨店商品補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column仕入返品伝票行売価金額 = MyBase.Columns("仕入返品伝票行売価金額")
            Me.column仕入返品伝票行原価金額 = MyBase.Columns("仕入返品伝票行原価金額")
            Me.column仕入返品伝票行消費税金額 = MyBase.Columns("仕入返品伝票行消費税金額")
            Me.column原価率 = MyBase.Columns("原価率")
            Me.column販売場所区分 = MyBase.Columns("販売場所区分")
            Me.columnプロパー_セール区分 = MyBase.Columns("プロパー_セール区分")
            Me.columnデータ処理番号 = MyBase.Columns("データ処理番号")
            Me.columnPOS番号 = MyBase.Columns("POS番号")
            Me.columnPOSレシート番号 = MyBase.Columns("POSレシート番号")
            Me.column商品コード_GTIN = MyBase.Columns("商品コード_GTIN")
            Me.column百貨店商品補助コード_単品 = MyBase.Columns("百貨店商品補助コード_単品")
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column商品名称半角カナ = MyBase.Columns("商品名称半角カナ")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.column実売単価税抜 = MyBase.Columns("実売単価税抜")
            Me.column実売単価税込 = MyBase.Columns("実売単価税込")
            Me.column原単価税抜 = MyBase.Columns("原単価税抜")
            Me.column原単価税込 = MyBase.Columns("原単価税込")
            Me.column数量_仕入_返品 = MyBase.Columns("数量_仕入_返品")
            Me.column譲渡年月１ = MyBase.Columns("譲渡年月１")
            Me.column譲渡年月２ = MyBase.Columns("譲渡年月２")
        End Sub
        
    End Class
    
End Class
