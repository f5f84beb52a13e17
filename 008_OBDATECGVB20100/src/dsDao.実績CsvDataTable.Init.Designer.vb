Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績CsvDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績CsvRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add実績CsvRow( _
                    ByVal ステータス As Short,  _
                    ByVal 百貨店企業ＧＬＮ As String,  _
                    ByVal 百貨店企業コード As String,  _
                    ByVal 百貨店企業名 As String,  _
                    ByVal 仕入企業ＧＬＮ As String,  _
                    ByVal 仕入企業コード As String,  _
                    ByVal 仕入企業名 As String,  _
                    ByVal 納品提案番号 As String,  _
                    ByVal 発注伝票番号 As String,  _
                    ByVal 発注集約管理番号 As String,  _
                    ByVal 仕入伝票番号 As String,  _
                    ByVal 出荷伝票番号 As String,  _
                    ByVal 販売場所コード As String,  _
                    ByVal 品別番号 As String,  _
                    ByVal 仕入区分 As String,  _
                    ByVal 仕入区分名称 As String,  _
                    ByVal 納入提案日 As Date,  _
                    ByVal 発注希望日 As Date,  _
                    ByVal 発注日 As Date,  _
                    ByVal 納入指定日 As Date,  _
                    ByVal 店出予定日 As Date,  _
                    ByVal 納品予定日 As Date,  _
                    ByVal 出荷予定日 As Date,  _
                    ByVal 納品検品日 As Date,  _
                    ByVal 発注形態 As String,  _
                    ByVal 発注メモ As String,  _
                    ByVal 仕入企業事業所ＧＬＮ As String,  _
                    ByVal 仕入企業事業所コード As String,  _
                    ByVal 販売場所区分 As String,  _
                    ByVal 店出場所コード As String,  _
                    ByVal 店出場所名 As String,  _
                    ByVal 売場名 As String,  _
                    ByVal 納入形態 As String,  _
                    ByVal 値札発行区分 As String,  _
                    ByVal 値札方法 As String,  _
                    ByVal 直接納品先ＧＬＮ As String,  _
                    ByVal 直接納品場所名 As String,  _
                    ByVal 納入先ＧＬＮ As String,  _
                    ByVal 納入先名称 As String,  _
                    ByVal 商品出荷元ＧＬＮ As String,  _
                    ByVal 発注担当者コード As String,  _
                    ByVal 発注担当者名 As String,  _
                    ByVal 発注担当電話番号 As String,  _
                    ByVal 発注承認者コード As String,  _
                    ByVal 税区分 As String,  _
                    ByVal 税率 As Decimal,  _
                    ByVal データ処理番号 As Decimal,  _
                    ByVal 発注伝票行番号 As String,  _
                    ByVal 仕入伝票行番号 As String,  _
                    ByVal 出荷伝票行番号 As String,  _
                    ByVal 百貨店商品コード As String,  _
                    ByVal 百貨店商品補助コード As String,  _
                    ByVal 取引条件コード As String,  _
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
                    ByVal 小売指示売単価税抜 As Decimal,  _
                    ByVal 小売指示売単価税込 As Decimal,  _
                    ByVal 原単価税抜 As Decimal,  _
                    ByVal 原単価税込 As Decimal,  _
                    ByVal 発注単位数 As Integer,  _
                    ByVal 発注単位入数 As Short,  _
                    ByVal 納品提案数量 As Decimal,  _
                    ByVal 発注数量 As Decimal,  _
                    ByVal 出荷数量 As Decimal,  _
                    ByVal 欠品区分 As String,  _
                    ByVal 欠品数量 As Decimal,  _
                    ByVal 納品実検品数量 As Decimal,  _
                    ByVal 納品受入確定数量 As Decimal) As 実績CsvRow
            Dim row実績CsvRow As 実績CsvRow = CType(Me.NewRow,実績CsvRow)
            Dim columnValuesArray() As Object = New Object() {ステータス, 百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 仕入企業ＧＬＮ, 仕入企業コード, 仕入企業名, 納品提案番号, 発注伝票番号, 発注集約管理番号, 仕入伝票番号, 出荷伝票番号, 販売場所コード, 品別番号, 仕入区分, 仕入区分名称, 納入提案日, 発注希望日, 発注日, 納入指定日, 店出予定日, 納品予定日, 出荷予定日, 納品検品日, 発注形態, 発注メモ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 販売場所区分, 店出場所コード, 店出場所名, 売場名, 納入形態, 値札発行区分, 値札方法, 直接納品先ＧＬＮ, 直接納品場所名, 納入先ＧＬＮ, 納入先名称, 商品出荷元ＧＬＮ, 発注担当者コード, 発注担当者名, 発注担当電話番号, 発注承認者コード, 税区分, 税率, データ処理番号, 発注伝票行番号, 仕入伝票行番号, 出荷伝票行番号, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, 商品コード_ＧＴＩＮ, 取引先型番, 取引先型番補助, 商品名称, 商品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称半角カナ, カラー名称, 共通サイズコード, メーカーサイズコード, サイズ名称半角カナ, サイズ名称, 値札種別, 小売指示売単価税抜, 小売指示売単価税込, 原単価税抜, 原単価税込, 発注単位数, 発注単位入数, 納品提案数量, 発注数量, 出荷数量, 欠品区分, 欠品数量, 納品実検品数量, 納品受入確定数量}
            row実績CsvRow.ItemArray = columnValuesArray
            Me.Rows.Add(row実績CsvRow)
            Return row実績CsvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 実績CsvDataTable = CType(MyBase.Clone,実績CsvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 実績CsvDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnステータス = MyBase.Columns("ステータス")
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店企業コード = MyBase.Columns("百貨店企業コード")
            Me.column百貨店企業名 = MyBase.Columns("百貨店企業名")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column仕入企業コード = MyBase.Columns("仕入企業コード")
            Me.column仕入企業名 = MyBase.Columns("仕入企業名")
            Me.column納品提案番号 = MyBase.Columns("納品提案番号")
            Me.column発注伝票番号 = MyBase.Columns("発注伝票番号")
            Me.column発注集約管理番号 = MyBase.Columns("発注集約管理番号")
            Me.column仕入伝票番号 = MyBase.Columns("仕入伝票番号")
            Me.column出荷伝票番号 = MyBase.Columns("出荷伝票番号")
            Me.column販売場所コード = MyBase.Columns("販売場所コード")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column仕入区分名称 = MyBase.Columns("仕入区分名称")
            Me.column納入提案日 = MyBase.Columns("納入提案日")
            Me.column発注希望日 = MyBase.Columns("発注希望日")
            Me.column発注日 = MyBase.Columns("発注日")
            Me.column納入指定日 = MyBase.Columns("納入指定日")
            Me.column店出予定日 = MyBase.Columns("店出予定日")
            Me.column納品予定日 = MyBase.Columns("納品予定日")
            Me.column出荷予定日 = MyBase.Columns("出荷予定日")
            Me.column納品検品日 = MyBase.Columns("納品検品日")
            Me.column発注形態 = MyBase.Columns("発注形態")
            Me.column発注メモ = MyBase.Columns("発注メモ")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.column販売場所区分 = MyBase.Columns("販売場所区分")
            Me.column店出場所コード = MyBase.Columns("店出場所コード")
            Me.column店出場所名 = MyBase.Columns("店出場所名")
            Me.column売場名 = MyBase.Columns("売場名")
            Me.column納入形態 = MyBase.Columns("納入形態")
            Me.column値札発行区分 = MyBase.Columns("値札発行区分")
            Me.column値札方法 = MyBase.Columns("値札方法")
            Me.column直接納品先ＧＬＮ = MyBase.Columns("直接納品先ＧＬＮ")
            Me.column直接納品場所名 = MyBase.Columns("直接納品場所名")
            Me.column納入先ＧＬＮ = MyBase.Columns("納入先ＧＬＮ")
            Me.column納入先名称 = MyBase.Columns("納入先名称")
            Me.column商品出荷元ＧＬＮ = MyBase.Columns("商品出荷元ＧＬＮ")
            Me.column発注担当者コード = MyBase.Columns("発注担当者コード")
            Me.column発注担当者名 = MyBase.Columns("発注担当者名")
            Me.column発注担当電話番号 = MyBase.Columns("発注担当電話番号")
            Me.column発注承認者コード = MyBase.Columns("発注承認者コード")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column税率 = MyBase.Columns("税率")
            Me.columnデータ処理番号 = MyBase.Columns("データ処理番号")
            Me.column発注伝票行番号 = MyBase.Columns("発注伝票行番号")
            Me.column仕入伝票行番号 = MyBase.Columns("仕入伝票行番号")
            Me.column出荷伝票行番号 = MyBase.Columns("出荷伝票行番号")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品補助コード = MyBase.Columns("百貨店商品補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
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
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.column原単価税抜 = MyBase.Columns("原単価税抜")
            Me.column原単価税込 = MyBase.Columns("原単価税込")
            Me.column発注単位数 = MyBase.Columns("発注単位数")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
            Me.column納品提案数量 = MyBase.Columns("納品提案数量")
            Me.column発注数量 = MyBase.Columns("発注数量")
            Me.column出荷数量 = MyBase.Columns("出荷数量")
            Me.column欠品区分 = MyBase.Columns("欠品区分")
            Me.column欠品数量 = MyBase.Columns("欠品数量")
            Me.column納品実検品数量 = MyBase.Columns("納品実検品数量")
            Me.column納品受入確定数量 = MyBase.Columns("納品受入確定数量")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnステータス = New Global.System.Data.DataColumn("ステータス", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnステータス)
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
            Me.column納品提案番号 = New Global.System.Data.DataColumn("納品提案番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案番号)
            Me.column発注伝票番号 = New Global.System.Data.DataColumn("発注伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票番号)
            Me.column発注集約管理番号 = New Global.System.Data.DataColumn("発注集約管理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注集約管理番号)
            Me.column仕入伝票番号 = New Global.System.Data.DataColumn("仕入伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入伝票番号)
            Me.column出荷伝票番号 = New Global.System.Data.DataColumn("出荷伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票番号)
            Me.column販売場所コード = New Global.System.Data.DataColumn("販売場所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所コード)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.column仕入区分名称 = New Global.System.Data.DataColumn("仕入区分名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分名称)
            Me.column納入提案日 = New Global.System.Data.DataColumn("納入提案日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入提案日)
            Me.column発注希望日 = New Global.System.Data.DataColumn("発注希望日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注希望日)
            Me.column発注日 = New Global.System.Data.DataColumn("発注日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注日)
            Me.column納入指定日 = New Global.System.Data.DataColumn("納入指定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入指定日)
            Me.column店出予定日 = New Global.System.Data.DataColumn("店出予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出予定日)
            Me.column納品予定日 = New Global.System.Data.DataColumn("納品予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品予定日)
            Me.column出荷予定日 = New Global.System.Data.DataColumn("出荷予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷予定日)
            Me.column納品検品日 = New Global.System.Data.DataColumn("納品検品日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品検品日)
            Me.column発注形態 = New Global.System.Data.DataColumn("発注形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注形態)
            Me.column発注メモ = New Global.System.Data.DataColumn("発注メモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注メモ)
            Me.column仕入企業事業所ＧＬＮ = New Global.System.Data.DataColumn("仕入企業事業所ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所ＧＬＮ)
            Me.column仕入企業事業所コード = New Global.System.Data.DataColumn("仕入企業事業所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所コード)
            Me.column販売場所区分 = New Global.System.Data.DataColumn("販売場所区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所区分)
            Me.column店出場所コード = New Global.System.Data.DataColumn("店出場所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出場所コード)
            Me.column店出場所名 = New Global.System.Data.DataColumn("店出場所名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出場所名)
            Me.column売場名 = New Global.System.Data.DataColumn("売場名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売場名)
            Me.column納入形態 = New Global.System.Data.DataColumn("納入形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入形態)
            Me.column値札発行区分 = New Global.System.Data.DataColumn("値札発行区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column値札発行区分)
            Me.column値札方法 = New Global.System.Data.DataColumn("値札方法", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column値札方法)
            Me.column直接納品先ＧＬＮ = New Global.System.Data.DataColumn("直接納品先ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column直接納品先ＧＬＮ)
            Me.column直接納品場所名 = New Global.System.Data.DataColumn("直接納品場所名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column直接納品場所名)
            Me.column納入先ＧＬＮ = New Global.System.Data.DataColumn("納入先ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入先ＧＬＮ)
            Me.column納入先名称 = New Global.System.Data.DataColumn("納入先名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入先名称)
            Me.column商品出荷元ＧＬＮ = New Global.System.Data.DataColumn("商品出荷元ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品出荷元ＧＬＮ)
            Me.column発注担当者コード = New Global.System.Data.DataColumn("発注担当者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注担当者コード)
            Me.column発注担当者名 = New Global.System.Data.DataColumn("発注担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注担当者名)
            Me.column発注担当電話番号 = New Global.System.Data.DataColumn("発注担当電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注担当電話番号)
            Me.column発注承認者コード = New Global.System.Data.DataColumn("発注承認者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注承認者コード)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.column税率 = New Global.System.Data.DataColumn("税率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率)
            Me.columnデータ処理番号 = New Global.System.Data.DataColumn("データ処理番号", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnデータ処理番号)
            Me.column発注伝票行番号 = New Global.System.Data.DataColumn("発注伝票行番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票行番号)
            Me.column仕入伝票行番号 = New Global.System.Data.DataColumn("仕入伝票行番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入伝票行番号)
            Me.column出荷伝票行番号 = New Global.System.Data.DataColumn("出荷伝票行番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票行番号)
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店商品補助コード = New Global.System.Data.DataColumn("百貨店商品補助コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード)
            Me.column取引条件コード = New Global.System.Data.DataColumn("取引条件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column取引先型番補助 = New Global.System.Data.DataColumn("取引先型番補助", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番補助)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.column商品名称半角カナ = New Global.System.Data.DataColumn("商品名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称半角カナ)
            Me.column標準カラーコード = New Global.System.Data.DataColumn("標準カラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準カラーコード)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.columnカラー名称半角カナ = New Global.System.Data.DataColumn("カラー名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称半角カナ)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.column共通サイズコード = New Global.System.Data.DataColumn("共通サイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共通サイズコード)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.columnサイズ名称半角カナ = New Global.System.Data.DataColumn("サイズ名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称半角カナ)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.column値札種別 = New Global.System.Data.DataColumn("値札種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column値札種別)
            Me.column小売指示売単価税抜 = New Global.System.Data.DataColumn("小売指示売単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税抜)
            Me.column小売指示売単価税込 = New Global.System.Data.DataColumn("小売指示売単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税込)
            Me.column原単価税抜 = New Global.System.Data.DataColumn("原単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原単価税抜)
            Me.column原単価税込 = New Global.System.Data.DataColumn("原単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原単価税込)
            Me.column発注単位数 = New Global.System.Data.DataColumn("発注単位数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位数)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.column納品提案数量 = New Global.System.Data.DataColumn("納品提案数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案数量)
            Me.column発注数量 = New Global.System.Data.DataColumn("発注数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注数量)
            Me.column出荷数量 = New Global.System.Data.DataColumn("出荷数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷数量)
            Me.column欠品区分 = New Global.System.Data.DataColumn("欠品区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column欠品区分)
            Me.column欠品数量 = New Global.System.Data.DataColumn("欠品数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column欠品数量)
            Me.column納品実検品数量 = New Global.System.Data.DataColumn("納品実検品数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品実検品数量)
            Me.column納品受入確定数量 = New Global.System.Data.DataColumn("納品受入確定数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品受入確定数量)
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column百貨店企業コード.MaxLength = 3
            Me.column百貨店企業名.MaxLength = 30
            Me.column仕入企業ＧＬＮ.MaxLength = 13
            Me.column仕入企業コード.MaxLength = 6
            Me.column仕入企業名.MaxLength = 30
            Me.column納品提案番号.MaxLength = 13
            Me.column発注伝票番号.MaxLength = 13
            Me.column発注集約管理番号.MaxLength = 13
            Me.column仕入伝票番号.MaxLength = 13
            Me.column出荷伝票番号.MaxLength = 13
            Me.column販売場所コード.MaxLength = 10
            Me.column品別番号.MaxLength = 10
            Me.column仕入区分.MaxLength = 2
            Me.column仕入区分名称.MaxLength = 10
            Me.column発注形態.MaxLength = 2
            Me.column発注メモ.MaxLength = 60
            Me.column仕入企業事業所ＧＬＮ.MaxLength = 13
            Me.column仕入企業事業所コード.MaxLength = 10
            Me.column販売場所区分.MaxLength = 1
            Me.column店出場所コード.MaxLength = 13
            Me.column店出場所名.MaxLength = 30
            Me.column納入形態.MaxLength = 2
            Me.column値札発行区分.MaxLength = 1
            Me.column値札方法.MaxLength = 2
            Me.column直接納品先ＧＬＮ.MaxLength = 13
            Me.column直接納品場所名.MaxLength = 30
            Me.column納入先ＧＬＮ.MaxLength = 13
            Me.column納入先名称.MaxLength = 30
            Me.column商品出荷元ＧＬＮ.MaxLength = 13
            Me.column発注担当者コード.MaxLength = 13
            Me.column発注担当電話番号.MaxLength = 10
            Me.column発注承認者コード.MaxLength = 13
            Me.column税区分.MaxLength = 1
            Me.column発注伝票行番号.MaxLength = 3
            Me.column仕入伝票行番号.MaxLength = 3
            Me.column出荷伝票行番号.MaxLength = 3
            Me.column百貨店商品コード.MaxLength = 20
            Me.column取引条件コード.MaxLength = 10
            Me.column商品コード_ＧＴＩＮ.MaxLength = 14
            Me.column取引先型番.MaxLength = 30
            Me.column取引先型番補助.MaxLength = 10
            Me.column商品名称.MaxLength = 50
            Me.column商品名称半角カナ.MaxLength = 25
            Me.column標準カラーコード.MaxLength = 2
            Me.columnメーカーカラーコード.MaxLength = 10
            Me.columnカラー名称半角カナ.MaxLength = 20
            Me.columnカラー名称.MaxLength = 20
            Me.column共通サイズコード.MaxLength = 9
            Me.columnメーカーサイズコード.MaxLength = 10
            Me.columnサイズ名称半角カナ.MaxLength = 30
            Me.columnサイズ名称.MaxLength = 30
            Me.column値札種別.MaxLength = 5
            Me.column欠品区分.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New実績CsvRow() As 実績CsvRow
            Return CType(Me.NewRow,実績CsvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 実績CsvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(実績CsvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 実績CsvRowChanged(Me, New 実績CsvRowChangeEvent(CType(e.Row,実績CsvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 実績CsvRowChanging(Me, New 実績CsvRowChangeEvent(CType(e.Row,実績CsvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 実績CsvRowDeleted(Me, New 実績CsvRowChangeEvent(CType(e.Row,実績CsvRow), e.Action))
        End Sub
        
    End Class
    
End Class
