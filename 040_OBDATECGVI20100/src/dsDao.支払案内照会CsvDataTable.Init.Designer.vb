Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 支払案内照会CsvDataTable
        Inherits Global.System.Data.TypedTableBase(Of 支払案内照会CsvRow)
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column百貨店企業コード As Global.System.Data.DataColumn
        
        Private column百貨店企業名 As Global.System.Data.DataColumn
        
        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業コード As Global.System.Data.DataColumn
        
        Private column仕入企業名 As Global.System.Data.DataColumn
        
        Private column支払法人ＧＬＮ As Global.System.Data.DataColumn
        
        Private column支払法人名 As Global.System.Data.DataColumn
        
        Private column買掛金支払対象期間開始日 As Global.System.Data.DataColumn
        
        Private column買掛金支払対象期間終了日 As Global.System.Data.DataColumn
        
        Private column買掛金支払日 As Global.System.Data.DataColumn
        
        Private column買掛締日 As Global.System.Data.DataColumn
        
        Private column前回繰越高 As Global.System.Data.DataColumn
        
        Private column臨時払金額 As Global.System.Data.DataColumn
        
        Private column仕入高合計 As Global.System.Data.DataColumn
        
        Private column返品高合計 As Global.System.Data.DataColumn
        
        Private columnその他合計 As Global.System.Data.DataColumn
        
        Private column今回支払高 As Global.System.Data.DataColumn
        
        Private column次回繰越高 As Global.System.Data.DataColumn
        
        Private column仕入企業事業所ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業事業所コード As Global.System.Data.DataColumn
        
        Private column計上店舗ＧＬＮ As Global.System.Data.DataColumn
        
        Private column計上店舗名 As Global.System.Data.DataColumn
        
        Private column仕入高店舗合計 As Global.System.Data.DataColumn
        
        Private column返品高店舗合計 As Global.System.Data.DataColumn
        
        Private columnその他店舗合計 As Global.System.Data.DataColumn
        
        Private columnデータ処理番号 As Global.System.Data.DataColumn
        
        Private column仕入取引区分 As Global.System.Data.DataColumn
        
        Private column支払案内形態区分 As Global.System.Data.DataColumn
        
        Private column買掛計上日 As Global.System.Data.DataColumn
        
        Private column伝票番号_仕入_返品 As Global.System.Data.DataColumn
        
        Private column品別番号 As Global.System.Data.DataColumn
        
        Private column百貨店商品コード As Global.System.Data.DataColumn
        
        Private column百貨店商品補助コード As Global.System.Data.DataColumn
        
        Private column取引条件コード As Global.System.Data.DataColumn
        
        Private column原価率 As Global.System.Data.DataColumn
        
        Private column支払案内補助コード As Global.System.Data.DataColumn
        
        Private column支払案内補助名 As Global.System.Data.DataColumn
        
        Private column支払案内摘要１ As Global.System.Data.DataColumn
        
        Private column支払案内摘要２ As Global.System.Data.DataColumn
        
        Private column支払案内摘要３ As Global.System.Data.DataColumn
        
        Private column支払金額 As Global.System.Data.DataColumn
        
        Private column買掛計上伝票消費税金額合計 As Global.System.Data.DataColumn
        
        Private column買掛計上伝票売価金額合計 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内照会CsvRowChanging As 支払案内照会CsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内照会CsvRowChanged As 支払案内照会CsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内照会CsvRowDeleting As 支払案内照会CsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内照会CsvRowDeleted As 支払案内照会CsvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add支払案内照会CsvRow(ByVal row As 支払案内照会CsvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add支払案内照会CsvRow(ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店企業コード As String, ByVal 百貨店企業名 As String, ByVal 仕入企業ＧＬＮ As String, ByVal 仕入企業コード As String, ByVal 仕入企業名 As String, ByVal 支払法人ＧＬＮ As String, ByVal 支払法人名 As String, ByVal 買掛金支払対象期間開始日 As Date, ByVal 買掛金支払対象期間終了日 As Date, ByVal 買掛金支払日 As Date, ByVal 買掛締日 As Date, ByVal 前回繰越高 As Decimal, ByVal 臨時払金額 As Decimal, ByVal 仕入高合計 As Decimal, ByVal 返品高合計 As Decimal, ByVal その他合計 As Decimal, ByVal 今回支払高 As Decimal, ByVal 次回繰越高 As Decimal, ByVal 仕入企業事業所ＧＬＮ As String, ByVal 仕入企業事業所コード As String, ByVal 計上店舗ＧＬＮ As String, ByVal 計上店舗名 As String, ByVal 仕入高店舗合計 As Decimal, ByVal 返品高店舗合計 As Decimal, ByVal その他店舗合計 As Decimal, ByVal データ処理番号 As Integer, ByVal 仕入取引区分 As String, ByVal 支払案内形態区分 As String, ByVal 買掛計上日 As Date, ByVal 伝票番号_仕入_返品 As String, ByVal 品別番号 As String, ByVal 百貨店商品コード As String, ByVal 百貨店商品補助コード As String, ByVal 取引条件コード As String, ByVal 原価率 As Decimal, ByVal 支払案内補助コード As String, ByVal 支払案内補助名 As String, ByVal 支払案内摘要１ As String, ByVal 支払案内摘要２ As String, ByVal 支払案内摘要３ As String, ByVal 支払金額 As Decimal, ByVal 買掛計上伝票消費税金額合計 As Decimal, ByVal 買掛計上伝票売価金額合計 As Decimal) As 支払案内照会CsvRow
            Dim row As 支払案内照会CsvRow = CType(Me.NewRow,支払案内照会CsvRow)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 仕入企業ＧＬＮ, 仕入企業コード, 仕入企業名, 支払法人ＧＬＮ, 支払法人名, 買掛金支払対象期間開始日, 買掛金支払対象期間終了日, 買掛金支払日, 買掛締日, 前回繰越高, 臨時払金額, 仕入高合計, 返品高合計, その他合計, 今回支払高, 次回繰越高, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 計上店舗ＧＬＮ, 計上店舗名, 仕入高店舗合計, 返品高店舗合計, その他店舗合計, データ処理番号, 仕入取引区分, 支払案内形態区分, 買掛計上日, 伝票番号_仕入_返品, 品別番号, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, 原価率, 支払案内補助コード, 支払案内補助名, 支払案内摘要１, 支払案内摘要２, 支払案内摘要３, 支払金額, 買掛計上伝票消費税金額合計, 買掛計上伝票売価金額合計}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 支払案内照会CsvDataTable = CType(MyBase.Clone,支払案内照会CsvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 支払案内照会CsvDataTable()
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
            Me.column買掛金支払対象期間開始日 = MyBase.Columns("買掛金支払対象期間開始日")
            Me.column買掛金支払対象期間終了日 = MyBase.Columns("買掛金支払対象期間終了日")
            Me.column買掛金支払日 = MyBase.Columns("買掛金支払日")
            Me.column買掛締日 = MyBase.Columns("買掛締日")
            Me.column前回繰越高 = MyBase.Columns("前回繰越高")
            Me.column臨時払金額 = MyBase.Columns("臨時払金額")
            Me.column仕入高合計 = MyBase.Columns("仕入高合計")
            Me.column返品高合計 = MyBase.Columns("返品高合計")
            Me.columnその他合計 = MyBase.Columns("その他合計")
            Me.column今回支払高 = MyBase.Columns("今回支払高")
            Me.column次回繰越高 = MyBase.Columns("次回繰越高")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.column計上店舗ＧＬＮ = MyBase.Columns("計上店舗ＧＬＮ")
            Me.column計上店舗名 = MyBase.Columns("計上店舗名")
            Me.column仕入高店舗合計 = MyBase.Columns("仕入高店舗合計")
            Me.column返品高店舗合計 = MyBase.Columns("返品高店舗合計")
            Me.columnその他店舗合計 = MyBase.Columns("その他店舗合計")
            Me.columnデータ処理番号 = MyBase.Columns("データ処理番号")
            Me.column仕入取引区分 = MyBase.Columns("仕入取引区分")
            Me.column支払案内形態区分 = MyBase.Columns("支払案内形態区分")
            Me.column買掛計上日 = MyBase.Columns("買掛計上日")
            Me.column伝票番号_仕入_返品 = MyBase.Columns("伝票番号_仕入_返品")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品補助コード = MyBase.Columns("百貨店商品補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column原価率 = MyBase.Columns("原価率")
            Me.column支払案内補助コード = MyBase.Columns("支払案内補助コード")
            Me.column支払案内補助名 = MyBase.Columns("支払案内補助名")
            Me.column支払案内摘要１ = MyBase.Columns("支払案内摘要１")
            Me.column支払案内摘要２ = MyBase.Columns("支払案内摘要２")
            Me.column支払案内摘要３ = MyBase.Columns("支払案内摘要３")
            Me.column支払金額 = MyBase.Columns("支払金額")
            Me.column買掛計上伝票消費税金額合計 = MyBase.Columns("買掛計上伝票消費税金額合計")
            Me.column買掛計上伝票売価金額合計 = MyBase.Columns("買掛計上伝票売価金額合計")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店企業コード = New Global.System.Data.DataColumn("百貨店企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業コード)
            Me.column百貨店企業名 = New Global.System.Data.DataColumn("百貨店企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業名)
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column仕入企業コード = New Global.System.Data.DataColumn("仕入企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業コード)
            Me.column仕入企業名 = New Global.System.Data.DataColumn("仕入企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業名)
            Me.column支払法人ＧＬＮ = New Global.System.Data.DataColumn("支払法人ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払法人ＧＬＮ)
            Me.column支払法人名 = New Global.System.Data.DataColumn("支払法人名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払法人名)
            Me.column買掛金支払対象期間開始日 = New Global.System.Data.DataColumn("買掛金支払対象期間開始日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛金支払対象期間開始日)
            Me.column買掛金支払対象期間終了日 = New Global.System.Data.DataColumn("買掛金支払対象期間終了日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛金支払対象期間終了日)
            Me.column買掛金支払日 = New Global.System.Data.DataColumn("買掛金支払日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛金支払日)
            Me.column買掛締日 = New Global.System.Data.DataColumn("買掛締日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛締日)
            Me.column前回繰越高 = New Global.System.Data.DataColumn("前回繰越高", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前回繰越高)
            Me.column臨時払金額 = New Global.System.Data.DataColumn("臨時払金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column臨時払金額)
            Me.column仕入高合計 = New Global.System.Data.DataColumn("仕入高合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入高合計)
            Me.column返品高合計 = New Global.System.Data.DataColumn("返品高合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column返品高合計)
            Me.columnその他合計 = New Global.System.Data.DataColumn("その他合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他合計)
            Me.column今回支払高 = New Global.System.Data.DataColumn("今回支払高", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column今回支払高)
            Me.column次回繰越高 = New Global.System.Data.DataColumn("次回繰越高", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column次回繰越高)
            Me.column仕入企業事業所ＧＬＮ = New Global.System.Data.DataColumn("仕入企業事業所ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所ＧＬＮ)
            Me.column仕入企業事業所コード = New Global.System.Data.DataColumn("仕入企業事業所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所コード)
            Me.column計上店舗ＧＬＮ = New Global.System.Data.DataColumn("計上店舗ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計上店舗ＧＬＮ)
            Me.column計上店舗名 = New Global.System.Data.DataColumn("計上店舗名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計上店舗名)
            Me.column仕入高店舗合計 = New Global.System.Data.DataColumn("仕入高店舗合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入高店舗合計)
            Me.column返品高店舗合計 = New Global.System.Data.DataColumn("返品高店舗合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column返品高店舗合計)
            Me.columnその他店舗合計 = New Global.System.Data.DataColumn("その他店舗合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他店舗合計)
            Me.columnデータ処理番号 = New Global.System.Data.DataColumn("データ処理番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnデータ処理番号)
            Me.column仕入取引区分 = New Global.System.Data.DataColumn("仕入取引区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入取引区分)
            Me.column支払案内形態区分 = New Global.System.Data.DataColumn("支払案内形態区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払案内形態区分)
            Me.column買掛計上日 = New Global.System.Data.DataColumn("買掛計上日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛計上日)
            Me.column伝票番号_仕入_返品 = New Global.System.Data.DataColumn("伝票番号_仕入_返品", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号_仕入_返品)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店商品補助コード = New Global.System.Data.DataColumn("百貨店商品補助コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード)
            Me.column取引条件コード = New Global.System.Data.DataColumn("取引条件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード)
            Me.column原価率 = New Global.System.Data.DataColumn("原価率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価率)
            Me.column支払案内補助コード = New Global.System.Data.DataColumn("支払案内補助コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払案内補助コード)
            Me.column支払案内補助名 = New Global.System.Data.DataColumn("支払案内補助名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払案内補助名)
            Me.column支払案内摘要１ = New Global.System.Data.DataColumn("支払案内摘要１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払案内摘要１)
            Me.column支払案内摘要２ = New Global.System.Data.DataColumn("支払案内摘要２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払案内摘要２)
            Me.column支払案内摘要３ = New Global.System.Data.DataColumn("支払案内摘要３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払案内摘要３)
            Me.column支払金額 = New Global.System.Data.DataColumn("支払金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払金額)
            Me.column買掛計上伝票消費税金額合計 = New Global.System.Data.DataColumn("買掛計上伝票消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛計上伝票消費税金額合計)
            Me.column買掛計上伝票売価金額合計 = New Global.System.Data.DataColumn("買掛計上伝票売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛計上伝票売価金額合計)
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column百貨店企業コード.MaxLength = 3
            Me.column百貨店企業名.MaxLength = 30
            Me.column仕入企業ＧＬＮ.MaxLength = 13
            Me.column仕入企業コード.MaxLength = 6
            Me.column仕入企業名.MaxLength = 30
            Me.column支払法人ＧＬＮ.MaxLength = 13
            Me.column支払法人名.MaxLength = 30
            Me.column仕入企業事業所ＧＬＮ.MaxLength = 13
            Me.column仕入企業事業所コード.MaxLength = 10
            Me.column計上店舗ＧＬＮ.MaxLength = 13
            Me.column計上店舗名.MaxLength = 30
            Me.column仕入取引区分.MaxLength = 1
            Me.column支払案内形態区分.MaxLength = 2
            Me.column伝票番号_仕入_返品.MaxLength = 20
            Me.column品別番号.MaxLength = 10
            Me.column百貨店商品コード.MaxLength = 20
            Me.column百貨店商品補助コード.MaxLength = 14
            Me.column取引条件コード.MaxLength = 10
            Me.column支払案内補助コード.MaxLength = 3
            Me.column支払案内補助名.MaxLength = 20
            Me.column支払案内摘要１.MaxLength = 30
            Me.column支払案内摘要２.MaxLength = 30
            Me.column支払案内摘要３.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New支払案内照会CsvRow() As 支払案内照会CsvRow
            Return CType(Me.NewRow,支払案内照会CsvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 支払案内照会CsvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(支払案内照会CsvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.支払案内照会CsvRowChangedEvent) Is Nothing) Then
                RaiseEvent 支払案内照会CsvRowChanged(Me, New 支払案内照会CsvRowChangeEvent(CType(e.Row,支払案内照会CsvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.支払案内照会CsvRowChangingEvent) Is Nothing) Then
                RaiseEvent 支払案内照会CsvRowChanging(Me, New 支払案内照会CsvRowChangeEvent(CType(e.Row,支払案内照会CsvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.支払案内照会CsvRowDeletedEvent) Is Nothing) Then
                RaiseEvent 支払案内照会CsvRowDeleted(Me, New 支払案内照会CsvRowChangeEvent(CType(e.Row,支払案内照会CsvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.支払案内照会CsvRowDeletingEvent) Is Nothing) Then
                RaiseEvent 支払案内照会CsvRowDeleting(Me, New 支払案内照会CsvRowChangeEvent(CType(e.Row,支払案内照会CsvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove支払案内照会CsvRow(ByVal row As 支払案内照会CsvRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
