Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 値札CsvDataTable
        Inherits Global.System.Data.TypedTableBase(Of 値札CsvRow)
        
        Private columnヘッダーバージョン As Global.System.Data.DataColumn
        
        Private column送信者ＩＤ As Global.System.Data.DataColumn
        
        Private column送信者ＩＤ発行元 As Global.System.Data.DataColumn
        
        Private column受信者ＩＤ As Global.System.Data.DataColumn
        
        Private column受信者ＩＤ発行元 As Global.System.Data.DataColumn
        
        Private column標準名 As Global.System.Data.DataColumn
        
        Private columnバージョン As Global.System.Data.DataColumn
        
        Private columnインスタンスＩＤ As Global.System.Data.DataColumn
        
        Private columnメッセージ種 As Global.System.Data.DataColumn
        
        Private column複数タイプ As Global.System.Data.DataColumn
        
        Private column作成日時 As Global.System.Data.DataColumn
        
        Private columnマニフェスト As Global.System.Data.DataColumn
        
        Private columnテスト区分ＩＤ As Global.System.Data.DataColumn
        
        Private column最終送信先ＩＤ As Global.System.Data.DataColumn
        
        Private columnメッセージ識別ＩＤ As Global.System.Data.DataColumn
        
        Private column送信者ステーションアドレス As Global.System.Data.DataColumn
        
        Private column最終受信者ステーションアドレス As Global.System.Data.DataColumn
        
        Private column直接受信者ステーションアドレス As Global.System.Data.DataColumn
        
        Private column取引数 As Global.System.Data.DataColumn
        
        Private columnＸＭＬ内容バージョン As Global.System.Data.DataColumn
        
        Private columnＸＭＬ構造バージョン As Global.System.Data.DataColumn
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column百貨店企業コード As Global.System.Data.DataColumn
        
        Private column百貨店企業名 As Global.System.Data.DataColumn
        
        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業コード As Global.System.Data.DataColumn
        
        Private column仕入企業名 As Global.System.Data.DataColumn
        
        Private column発注有無 As Global.System.Data.DataColumn
        
        Private column発注伝票番号 As Global.System.Data.DataColumn
        
        Private column仕入伝票番号 As Global.System.Data.DataColumn
        
        Private column品別番号 As Global.System.Data.DataColumn
        
        Private column仕入区分 As Global.System.Data.DataColumn
        
        Private column仕入区分名称 As Global.System.Data.DataColumn
        
        Private column発注日 As Global.System.Data.DataColumn
        
        Private column納入指定日 As Global.System.Data.DataColumn
        
        Private column発注メモ As Global.System.Data.DataColumn
        
        Private column仕入企業事業所ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業事業所コード As Global.System.Data.DataColumn
        
        Private column代行ＡＳＮ As Global.System.Data.DataColumn
        
        Private columnＡＳＮ作成者指示 As Global.System.Data.DataColumn
        
        Private column直接納品先ＧＬＮ As Global.System.Data.DataColumn
        
        Private column直接納品場所名 As Global.System.Data.DataColumn
        
        Private column納入先ＧＬＮ As Global.System.Data.DataColumn
        
        Private column納入先名称 As Global.System.Data.DataColumn
        
        Private column商品出荷元ＧＬＮ As Global.System.Data.DataColumn
        
        Private column税区分 As Global.System.Data.DataColumn
        
        Private column税区分名 As Global.System.Data.DataColumn
        
        Private column税率 As Global.System.Data.DataColumn
        
        Private columnデータ処理番号 As Global.System.Data.DataColumn
        
        Private column発注伝票行番号 As Global.System.Data.DataColumn
        
        Private column百貨店商品コード As Global.System.Data.DataColumn
        
        Private column百貨店商品補助コード As Global.System.Data.DataColumn
        
        Private column取引条件コード As Global.System.Data.DataColumn
        
        Private columnプロパー_セール区分 As Global.System.Data.DataColumn
        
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
        
        Private column値札方法 As Global.System.Data.DataColumn
        
        Private columnバーコード１ As Global.System.Data.DataColumn
        
        Private columnバーコード２ As Global.System.Data.DataColumn
        
        Private columnバーコード３ As Global.System.Data.DataColumn
        
        Private column販促情報 As Global.System.Data.DataColumn
        
        Private column小売指示売単価税抜 As Global.System.Data.DataColumn
        
        Private column小売指示売単価税込 As Global.System.Data.DataColumn
        
        Private column発注数量 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 値札種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column値札種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 値札方法Column() As Global.System.Data.DataColumn
            Get
                Return Me.column値札方法
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property バーコード１Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnバーコード１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property バーコード２Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnバーコード２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property バーコード３Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnバーコード３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 販促情報Column() As Global.System.Data.DataColumn
            Get
                Return Me.column販促情報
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
        Public ReadOnly Property 発注数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注数量
            End Get
        End Property
        
        '''<summary>
        '''テーブル内の行数を取得します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        '''<summary>
        '''インデックスによって値札CsvRowを取得します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 値札CsvRow
            Get
                Return CType(Me.Rows(index),値札CsvRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 値札CsvRowChanging As 値札CsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 値札CsvRowChanged As 値札CsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 値札CsvRowDeleting As 値札CsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 値札CsvRowDeleted As 値札CsvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add値札CsvRow(ByVal row As 値札CsvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add値札CsvRow( _
                    ByVal ヘッダーバージョン As String,  _
                    ByVal 送信者ＩＤ As String,  _
                    ByVal 送信者ＩＤ発行元 As String,  _
                    ByVal 受信者ＩＤ As String,  _
                    ByVal 受信者ＩＤ発行元 As String,  _
                    ByVal 標準名 As String,  _
                    ByVal バージョン As String,  _
                    ByVal インスタンスＩＤ As String,  _
                    ByVal メッセージ種 As String,  _
                    ByVal 複数タイプ As String,  _
                    ByVal 作成日時 As String,  _
                    ByVal マニフェスト As String,  _
                    ByVal テスト区分ＩＤ As String,  _
                    ByVal 最終送信先ＩＤ As String,  _
                    ByVal メッセージ識別ＩＤ As String,  _
                    ByVal 送信者ステーションアドレス As String,  _
                    ByVal 最終受信者ステーションアドレス As String,  _
                    ByVal 直接受信者ステーションアドレス As String,  _
                    ByVal 取引数 As String,  _
                    ByVal ＸＭＬ内容バージョン As String,  _
                    ByVal ＸＭＬ構造バージョン As String,  _
                    ByVal 百貨店企業ＧＬＮ As String,  _
                    ByVal 百貨店企業コード As String,  _
                    ByVal 百貨店企業名 As String,  _
                    ByVal 仕入企業ＧＬＮ As String,  _
                    ByVal 仕入企業コード As String,  _
                    ByVal 仕入企業名 As String,  _
                    ByVal 発注有無 As String,  _
                    ByVal 発注伝票番号 As String,  _
                    ByVal 仕入伝票番号 As String,  _
                    ByVal 品別番号 As String,  _
                    ByVal 仕入区分 As String,  _
                    ByVal 仕入区分名称 As String,  _
                    ByVal 発注日 As Date,  _
                    ByVal 納入指定日 As Date,  _
                    ByVal 発注メモ As String,  _
                    ByVal 仕入企業事業所ＧＬＮ As String,  _
                    ByVal 仕入企業事業所コード As String,  _
                    ByVal 代行ＡＳＮ As String,  _
                    ByVal ＡＳＮ作成者指示 As String,  _
                    ByVal 直接納品先ＧＬＮ As String,  _
                    ByVal 直接納品場所名 As String,  _
                    ByVal 納入先ＧＬＮ As String,  _
                    ByVal 納入先名称 As String,  _
                    ByVal 商品出荷元ＧＬＮ As String,  _
                    ByVal 税区分 As String,  _
                    ByVal 税区分名 As String,  _
                    ByVal 税率 As Decimal,  _
                    ByVal データ処理番号 As Decimal,  _
                    ByVal 発注伝票行番号 As String,  _
                    ByVal 百貨店商品コード As String,  _
                    ByVal 百貨店商品補助コード As String,  _
                    ByVal 取引条件コード As String,  _
                    ByVal プロパー_セール区分 As String,  _
                    ByVal 商品コード_ＧＴＩＮ As String,  _
                    ByVal 取引先型番 As String,  _
                    ByVal 取引先型番補助 As String,  _
                    ByVal 商品名称 As String,  _
                    ByVal 商品名称半角カナ As String,  _
                    ByVal 標準カラーコード As String,  _
                    ByVal メーカーカラーコード As String,  _
                    ByVal カラー名称半角カナ As String,  _
                    ByVal カラー名称 As String,  _
                    ByVal 共通サイズコード As String,  _
                    ByVal メーカーサイズコード As String,  _
                    ByVal サイズ名称半角カナ As String,  _
                    ByVal サイズ名称 As String,  _
                    ByVal 値札種別 As String,  _
                    ByVal 値札方法 As String,  _
                    ByVal バーコード１ As String,  _
                    ByVal バーコード２ As String,  _
                    ByVal バーコード３ As String,  _
                    ByVal 販促情報 As String,  _
                    ByVal 小売指示売単価税抜 As Decimal,  _
                    ByVal 小売指示売単価税込 As Decimal,  _
                    ByVal 発注数量 As Decimal) As 値札CsvRow
            Dim row値札CsvRow As 値札CsvRow = CType(Me.NewRow,値札CsvRow)
            Dim columnValuesArray() As Object = New Object() {ヘッダーバージョン, 送信者ＩＤ, 送信者ＩＤ発行元, 受信者ＩＤ, 受信者ＩＤ発行元, 標準名, バージョン, インスタンスＩＤ, メッセージ種, 複数タイプ, 作成日時, マニフェスト, テスト区分ＩＤ, 最終送信先ＩＤ, メッセージ識別ＩＤ, 送信者ステーションアドレス, 最終受信者ステーションアドレス, 直接受信者ステーションアドレス, 取引数, ＸＭＬ内容バージョン, ＸＭＬ構造バージョン, 百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 仕入企業ＧＬＮ, 仕入企業コード, 仕入企業名, 発注有無, 発注伝票番号, 仕入伝票番号, 品別番号, 仕入区分, 仕入区分名称, 発注日, 納入指定日, 発注メモ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 代行ＡＳＮ, ＡＳＮ作成者指示, 直接納品先ＧＬＮ, 直接納品場所名, 納入先ＧＬＮ, 納入先名称, 商品出荷元ＧＬＮ, 税区分, 税区分名, 税率, データ処理番号, 発注伝票行番号, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, プロパー_セール区分, 商品コード_ＧＴＩＮ, 取引先型番, 取引先型番補助, 商品名称, 商品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称半角カナ, カラー名称, 共通サイズコード, メーカーサイズコード, サイズ名称半角カナ, サイズ名称, 値札種別, 値札方法, バーコード１, バーコード２, バーコード３, 販促情報, 小売指示売単価税抜, 小売指示売単価税込, 発注数量}
            row値札CsvRow.ItemArray = columnValuesArray
            Me.Rows.Add(row値札CsvRow)
            Return row値札CsvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 値札CsvDataTable = CType(MyBase.Clone,値札CsvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 値札CsvDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnヘッダーバージョン = MyBase.Columns("ヘッダーバージョン")
            Me.column送信者ＩＤ = MyBase.Columns("送信者ＩＤ")
            Me.column送信者ＩＤ発行元 = MyBase.Columns("送信者ＩＤ発行元")
            Me.column受信者ＩＤ = MyBase.Columns("受信者ＩＤ")
            Me.column受信者ＩＤ発行元 = MyBase.Columns("受信者ＩＤ発行元")
            Me.column標準名 = MyBase.Columns("標準名")
            Me.columnバージョン = MyBase.Columns("バージョン")
            Me.columnインスタンスＩＤ = MyBase.Columns("インスタンスＩＤ")
            Me.columnメッセージ種 = MyBase.Columns("メッセージ種")
            Me.column複数タイプ = MyBase.Columns("複数タイプ")
            Me.column作成日時 = MyBase.Columns("作成日時")
            Me.columnマニフェスト = MyBase.Columns("マニフェスト")
            Me.columnテスト区分ＩＤ = MyBase.Columns("テスト区分ＩＤ")
            Me.column最終送信先ＩＤ = MyBase.Columns("最終送信先ＩＤ")
            Me.columnメッセージ識別ＩＤ = MyBase.Columns("メッセージ識別ＩＤ")
            Me.column送信者ステーションアドレス = MyBase.Columns("送信者ステーションアドレス")
            Me.column最終受信者ステーションアドレス = MyBase.Columns("最終受信者ステーションアドレス")
            Me.column直接受信者ステーションアドレス = MyBase.Columns("直接受信者ステーションアドレス")
            Me.column取引数 = MyBase.Columns("取引数")
            Me.columnＸＭＬ内容バージョン = MyBase.Columns("ＸＭＬ内容バージョン")
            Me.columnＸＭＬ構造バージョン = MyBase.Columns("ＸＭＬ構造バージョン")
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店企業コード = MyBase.Columns("百貨店企業コード")
            Me.column百貨店企業名 = MyBase.Columns("百貨店企業名")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column仕入企業コード = MyBase.Columns("仕入企業コード")
            Me.column仕入企業名 = MyBase.Columns("仕入企業名")
            Me.column発注有無 = MyBase.Columns("発注有無")
            Me.column発注伝票番号 = MyBase.Columns("発注伝票番号")
            Me.column仕入伝票番号 = MyBase.Columns("仕入伝票番号")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column仕入区分名称 = MyBase.Columns("仕入区分名称")
            Me.column発注日 = MyBase.Columns("発注日")
            Me.column納入指定日 = MyBase.Columns("納入指定日")
            Me.column発注メモ = MyBase.Columns("発注メモ")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.column代行ＡＳＮ = MyBase.Columns("代行ＡＳＮ")
            Me.columnＡＳＮ作成者指示 = MyBase.Columns("ＡＳＮ作成者指示")
            Me.column直接納品先ＧＬＮ = MyBase.Columns("直接納品先ＧＬＮ")
            Me.column直接納品場所名 = MyBase.Columns("直接納品場所名")
            Me.column納入先ＧＬＮ = MyBase.Columns("納入先ＧＬＮ")
            Me.column納入先名称 = MyBase.Columns("納入先名称")
            Me.column商品出荷元ＧＬＮ = MyBase.Columns("商品出荷元ＧＬＮ")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column税区分名 = MyBase.Columns("税区分名")
            Me.column税率 = MyBase.Columns("税率")
            Me.columnデータ処理番号 = MyBase.Columns("データ処理番号")
            Me.column発注伝票行番号 = MyBase.Columns("発注伝票行番号")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品補助コード = MyBase.Columns("百貨店商品補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.columnプロパー_セール区分 = MyBase.Columns("プロパー_セール区分")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column商品名称半角カナ = MyBase.Columns("商品名称半角カナ")
            Me.column標準カラーコード = MyBase.Columns("標準カラーコード")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.column共通サイズコード = MyBase.Columns("共通サイズコード")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.column値札種別 = MyBase.Columns("値札種別")
            Me.column値札方法 = MyBase.Columns("値札方法")
            Me.columnバーコード１ = MyBase.Columns("バーコード１")
            Me.columnバーコード２ = MyBase.Columns("バーコード２")
            Me.columnバーコード３ = MyBase.Columns("バーコード３")
            Me.column販促情報 = MyBase.Columns("販促情報")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.column発注数量 = MyBase.Columns("発注数量")
        End Sub
        
    End Class
    
End Class
