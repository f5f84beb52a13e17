Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績ヘダーDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績ヘダーRow)
        Implements Global.OBDATEC.FW.CommonProc.IDtCheckable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add実績ヘダーRow( _
                    ByVal 百貨店企業ＧＬＮ As String,  _
                    ByVal 百貨店企業コード As String,  _
                    ByVal 百貨店企業名 As String,  _
                    ByVal 表示用_百貨店企業 As String,  _
                    ByVal 仕入企業ＧＬＮ As String,  _
                    ByVal 仕入企業コード As String,  _
                    ByVal 仕入企業名 As String,  _
                    ByVal 送受信ステータス As Short,  _
                    ByVal ダラー単品区分 As String,  _
                    ByVal 伝票番号 As String,  _
                    ByVal 発注伝票番号 As String,  _
                    ByVal 納品提案番号 As String,  _
                    ByVal 発注集約管理番号 As String,  _
                    ByVal 出荷伝票番号 As String,  _
                    ByVal 表示用_伝票番号 As String,  _
                    ByVal 販売場所コード As String,  _
                    ByVal 表示用_販売場所 As String,  _
                    ByVal 品別番号 As String,  _
                    ByVal 表示用_品別番号 As String,  _
                    ByVal 仕入区分 As String,  _
                    ByVal 仕入区分名称 As String,  _
                    ByVal 表示用_仕入区分 As String,  _
                    ByVal 納入提案日 As Date,  _
                    ByVal 発注希望日 As Date,  _
                    ByVal 店出予定日 As Date,  _
                    ByVal 出荷予定日 As Date,  _
                    ByVal 納品予定日 As Date,  _
                    ByVal 発注日 As Date,  _
                    ByVal 納品検品日 As Date,  _
                    ByVal 表示用_日付1 As String,  _
                    ByVal 表示用_日付2 As String,  _
                    ByVal 発注形態 As String,  _
                    ByVal 表示用_発注形態 As String,  _
                    ByVal 発注メモ As String,  _
                    ByVal 仕入企業事業所ＧＬＮ As String,  _
                    ByVal 仕入企業事業所コード As String,  _
                    ByVal 販売場所区分 As String,  _
                    ByVal 店出場所コード As String,  _
                    ByVal 店出場所名 As String,  _
                    ByVal 表示用_店出場所 As String,  _
                    ByVal 売場名 As String,  _
                    ByVal 代行ＡＳＮ As String,  _
                    ByVal ＡＳＮ作成者指示 As String,  _
                    ByVal 納入形態 As String,  _
                    ByVal 値札発行区分 As String,  _
                    ByVal 値札方法 As String,  _
                    ByVal 直接納品先ＧＬＮ As String,  _
                    ByVal 直接納品場所名 As String,  _
                    ByVal 表示用_納品場所 As String,  _
                    ByVal 納入先ＧＬＮ As String,  _
                    ByVal 納入先名称 As String,  _
                    ByVal 表示用_納入先 As String,  _
                    ByVal 商品出荷元ＧＬＮ As String,  _
                    ByVal 発注担当者コード As String,  _
                    ByVal 発注担当者名 As String,  _
                    ByVal 発注担当電話番号 As String,  _
                    ByVal 発注承認者コード As String,  _
                    ByVal 税区分 As String,  _
                    ByVal 表示用_税区分 As String,  _
                    ByVal 税率 As Decimal,  _
                    ByVal 検品条件 As String,  _
                    ByVal 納品提案売価金額合計 As Decimal,  _
                    ByVal 納品提案原価金額合計 As Decimal,  _
                    ByVal 納品提案原価消費税金額合計 As Decimal,  _
                    ByVal 納品提案発注数量合計 As Decimal,  _
                    ByVal 発注伝票売価金額合計 As Decimal,  _
                    ByVal 発注伝票原価金額合計 As Decimal,  _
                    ByVal 発注伝票原価消費税金額合計 As Decimal,  _
                    ByVal 発注伝票発注数量合計 As Decimal,  _
                    ByVal 出荷伝票売価金額合計 As Decimal,  _
                    ByVal 出荷伝票原価金額合計 As Decimal,  _
                    ByVal 出荷伝票発注数量合計 As Decimal,  _
                    ByVal 検品受領伝票売価金額合計 As Decimal,  _
                    ByVal 検品受領伝票原価金額合計 As Decimal,  _
                    ByVal 検品受領伝票原価消費税金額合計 As Decimal,  _
                    ByVal 納品実検品数量 As Decimal,  _
                    ByVal 納品受入確定数量 As Decimal,  _
                    ByVal 訂正後売価金額合計 As Decimal,  _
                    ByVal 訂正後原価金額合計 As Decimal,  _
                    ByVal 訂正後数量合計 As Decimal,  _
                    ByVal 訂正後消費税金額合計 As Decimal,  _
                    ByVal 初回作成日 As Date,  _
                    ByVal 最終更新日 As Date,  _
                    ByVal 入力状態区分 As Short,  _
                    ByVal 納入指定日 As Date,  _
                    ByVal 出荷伝票原価消費税金額合計 As Decimal) As 実績ヘダーRow
            Dim row実績ヘダーRow As 実績ヘダーRow = CType(Me.NewRow,実績ヘダーRow)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 表示用_百貨店企業, 仕入企業ＧＬＮ, 仕入企業コード, 仕入企業名, 送受信ステータス, ダラー単品区分, 伝票番号, 発注伝票番号, 納品提案番号, 発注集約管理番号, 出荷伝票番号, 表示用_伝票番号, 販売場所コード, 表示用_販売場所, 品別番号, 表示用_品別番号, 仕入区分, 仕入区分名称, 表示用_仕入区分, 納入提案日, 発注希望日, 店出予定日, 出荷予定日, 納品予定日, 発注日, 納品検品日, 表示用_日付1, 表示用_日付2, 発注形態, 表示用_発注形態, 発注メモ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 販売場所区分, 店出場所コード, 店出場所名, 表示用_店出場所, 売場名, 代行ＡＳＮ, ＡＳＮ作成者指示, 納入形態, 値札発行区分, 値札方法, 直接納品先ＧＬＮ, 直接納品場所名, 表示用_納品場所, 納入先ＧＬＮ, 納入先名称, 表示用_納入先, 商品出荷元ＧＬＮ, 発注担当者コード, 発注担当者名, 発注担当電話番号, 発注承認者コード, 税区分, 表示用_税区分, 税率, 検品条件, 納品提案売価金額合計, 納品提案原価金額合計, 納品提案原価消費税金額合計, 納品提案発注数量合計, 発注伝票売価金額合計, 発注伝票原価金額合計, 発注伝票原価消費税金額合計, 発注伝票発注数量合計, 出荷伝票売価金額合計, 出荷伝票原価金額合計, 出荷伝票発注数量合計, 検品受領伝票売価金額合計, 検品受領伝票原価金額合計, 検品受領伝票原価消費税金額合計, 納品実検品数量, 納品受入確定数量, 訂正後売価金額合計, 訂正後原価金額合計, 訂正後数量合計, 訂正後消費税金額合計, 初回作成日, 最終更新日, 入力状態区分, 納入指定日, 出荷伝票原価消費税金額合計}
            row実績ヘダーRow.ItemArray = columnValuesArray
            Me.Rows.Add(row実績ヘダーRow)
            Return row実績ヘダーRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy百貨店企業ＧＬＮ仕入企業ＧＬＮ伝票番号(ByVal 百貨店企業ＧＬＮ As String, ByVal 仕入企業ＧＬＮ As String, ByVal 伝票番号 As String) As 実績ヘダーRow
            Return CType(Me.Rows.Find(New Object() {百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号}),実績ヘダーRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 実績ヘダーDataTable = CType(MyBase.Clone,実績ヘダーDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 実績ヘダーDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店企業コード = MyBase.Columns("百貨店企業コード")
            Me.column百貨店企業名 = MyBase.Columns("百貨店企業名")
            Me.column表示用_百貨店企業 = MyBase.Columns("表示用_百貨店企業")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column仕入企業コード = MyBase.Columns("仕入企業コード")
            Me.column仕入企業名 = MyBase.Columns("仕入企業名")
            Me.column送受信ステータス = MyBase.Columns("送受信ステータス")
            Me.columnダラー単品区分 = MyBase.Columns("ダラー単品区分")
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column発注伝票番号 = MyBase.Columns("発注伝票番号")
            Me.column納品提案番号 = MyBase.Columns("納品提案番号")
            Me.column発注集約管理番号 = MyBase.Columns("発注集約管理番号")
            Me.column出荷伝票番号 = MyBase.Columns("出荷伝票番号")
            Me.column表示用_伝票番号 = MyBase.Columns("表示用_伝票番号")
            Me.column販売場所コード = MyBase.Columns("販売場所コード")
            Me.column表示用_販売場所 = MyBase.Columns("表示用_販売場所")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column表示用_品別番号 = MyBase.Columns("表示用_品別番号")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column仕入区分名称 = MyBase.Columns("仕入区分名称")
            Me.column表示用_仕入区分 = MyBase.Columns("表示用_仕入区分")
            Me.column納入提案日 = MyBase.Columns("納入提案日")
            Me.column発注希望日 = MyBase.Columns("発注希望日")
            Me.column店出予定日 = MyBase.Columns("店出予定日")
            Me.column出荷予定日 = MyBase.Columns("出荷予定日")
            Me.column納品予定日 = MyBase.Columns("納品予定日")
            Me.column発注日 = MyBase.Columns("発注日")
            Me.column納品検品日 = MyBase.Columns("納品検品日")
            Me.column表示用_日付1 = MyBase.Columns("表示用_日付1")
            Me.column表示用_日付2 = MyBase.Columns("表示用_日付2")
            Me.column発注形態 = MyBase.Columns("発注形態")
            Me.column表示用_発注形態 = MyBase.Columns("表示用_発注形態")
            Me.column発注メモ = MyBase.Columns("発注メモ")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.column販売場所区分 = MyBase.Columns("販売場所区分")
            Me.column店出場所コード = MyBase.Columns("店出場所コード")
            Me.column店出場所名 = MyBase.Columns("店出場所名")
            Me.column表示用_店出場所 = MyBase.Columns("表示用_店出場所")
            Me.column売場名 = MyBase.Columns("売場名")
            Me.column代行ＡＳＮ = MyBase.Columns("代行ＡＳＮ")
            Me.columnＡＳＮ作成者指示 = MyBase.Columns("ＡＳＮ作成者指示")
            Me.column納入形態 = MyBase.Columns("納入形態")
            Me.column値札発行区分 = MyBase.Columns("値札発行区分")
            Me.column値札方法 = MyBase.Columns("値札方法")
            Me.column直接納品先ＧＬＮ = MyBase.Columns("直接納品先ＧＬＮ")
            Me.column直接納品場所名 = MyBase.Columns("直接納品場所名")
            Me.column表示用_納品場所 = MyBase.Columns("表示用_納品場所")
            Me.column納入先ＧＬＮ = MyBase.Columns("納入先ＧＬＮ")
            Me.column納入先名称 = MyBase.Columns("納入先名称")
            Me.column表示用_納入先 = MyBase.Columns("表示用_納入先")
            Me.column商品出荷元ＧＬＮ = MyBase.Columns("商品出荷元ＧＬＮ")
            Me.column発注担当者コード = MyBase.Columns("発注担当者コード")
            Me.column発注担当者名 = MyBase.Columns("発注担当者名")
            Me.column発注担当電話番号 = MyBase.Columns("発注担当電話番号")
            Me.column発注承認者コード = MyBase.Columns("発注承認者コード")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column表示用_税区分 = MyBase.Columns("表示用_税区分")
            Me.column税率 = MyBase.Columns("税率")
            Me.column検品条件 = MyBase.Columns("検品条件")
            Me.column納品提案売価金額合計 = MyBase.Columns("納品提案売価金額合計")
            Me.column納品提案原価金額合計 = MyBase.Columns("納品提案原価金額合計")
            Me.column納品提案原価消費税金額合計 = MyBase.Columns("納品提案原価消費税金額合計")
            Me.column納品提案発注数量合計 = MyBase.Columns("納品提案発注数量合計")
            Me.column発注伝票売価金額合計 = MyBase.Columns("発注伝票売価金額合計")
            Me.column発注伝票原価金額合計 = MyBase.Columns("発注伝票原価金額合計")
            Me.column発注伝票原価消費税金額合計 = MyBase.Columns("発注伝票原価消費税金額合計")
            Me.column発注伝票発注数量合計 = MyBase.Columns("発注伝票発注数量合計")
            Me.column出荷伝票売価金額合計 = MyBase.Columns("出荷伝票売価金額合計")
            Me.column出荷伝票原価金額合計 = MyBase.Columns("出荷伝票原価金額合計")
            Me.column出荷伝票発注数量合計 = MyBase.Columns("出荷伝票発注数量合計")
            Me.column検品受領伝票売価金額合計 = MyBase.Columns("検品受領伝票売価金額合計")
            Me.column検品受領伝票原価金額合計 = MyBase.Columns("検品受領伝票原価金額合計")
            Me.column検品受領伝票原価消費税金額合計 = MyBase.Columns("検品受領伝票原価消費税金額合計")
            Me.column納品実検品数量 = MyBase.Columns("納品実検品数量")
            Me.column納品受入確定数量 = MyBase.Columns("納品受入確定数量")
            Me.column訂正後売価金額合計 = MyBase.Columns("訂正後売価金額合計")
            Me.column訂正後原価金額合計 = MyBase.Columns("訂正後原価金額合計")
            Me.column訂正後数量合計 = MyBase.Columns("訂正後数量合計")
            Me.column訂正後消費税金額合計 = MyBase.Columns("訂正後消費税金額合計")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
            Me.column納入指定日 = MyBase.Columns("納入指定日")
            Me.column出荷伝票原価消費税金額合計 = MyBase.Columns("出荷伝票原価消費税金額合計")
        End Sub
        
    End Class
    
End Class
