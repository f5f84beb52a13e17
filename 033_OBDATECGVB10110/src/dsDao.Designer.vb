Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績ヘダーDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績ヘダーRow)
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column百貨店企業コード As Global.System.Data.DataColumn
        
        Private column百貨店企業名 As Global.System.Data.DataColumn
        
        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業コード As Global.System.Data.DataColumn
        
        Private column仕入企業名 As Global.System.Data.DataColumn
        
        Private column送受信ステータス As Global.System.Data.DataColumn
        
        Private columnダラー単品区分 As Global.System.Data.DataColumn
        
        Private column伝票番号 As Global.System.Data.DataColumn
        
        Private column発注伝票番号 As Global.System.Data.DataColumn
        
        Private column納品提案番号 As Global.System.Data.DataColumn
        
        Private column発注集約管理番号 As Global.System.Data.DataColumn
        
        Private column出荷伝票番号 As Global.System.Data.DataColumn
        
        Private column販売場所コード As Global.System.Data.DataColumn
        
        Private column品別番号 As Global.System.Data.DataColumn
        
        Private column仕入区分 As Global.System.Data.DataColumn
        
        Private column仕入区分名称 As Global.System.Data.DataColumn
        
        Private column納入指定日 As Global.System.Data.DataColumn
        
        Private column納入提案日 As Global.System.Data.DataColumn
        
        Private column発注希望日 As Global.System.Data.DataColumn
        
        Private column店出予定日 As Global.System.Data.DataColumn
        
        Private column出荷予定日 As Global.System.Data.DataColumn
        
        Private column納品予定日 As Global.System.Data.DataColumn
        
        Private column発注日 As Global.System.Data.DataColumn
        
        Private column納品検品日 As Global.System.Data.DataColumn
        
        Private column発注形態 As Global.System.Data.DataColumn
        
        Private column発注メモ As Global.System.Data.DataColumn
        
        Private column仕入企業事業所ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業事業所コード As Global.System.Data.DataColumn
        
        Private column販売場所区分 As Global.System.Data.DataColumn
        
        Private column店出場所コード As Global.System.Data.DataColumn
        
        Private column店出場所名 As Global.System.Data.DataColumn
        
        Private column売場名 As Global.System.Data.DataColumn
        
        Private column代行ＡＳＮ As Global.System.Data.DataColumn
        
        Private columnＡＳＮ作成者指示 As Global.System.Data.DataColumn
        
        Private column納入形態 As Global.System.Data.DataColumn
        
        Private column値札発行区分 As Global.System.Data.DataColumn
        
        Private column値札方法 As Global.System.Data.DataColumn
        
        Private column直接納品先ＧＬＮ As Global.System.Data.DataColumn
        
        Private column直接納品場所名 As Global.System.Data.DataColumn
        
        Private column納入先ＧＬＮ As Global.System.Data.DataColumn
        
        Private column納入先名称 As Global.System.Data.DataColumn
        
        Private column商品出荷元ＧＬＮ As Global.System.Data.DataColumn
        
        Private column発注担当者コード As Global.System.Data.DataColumn
        
        Private column発注担当者名 As Global.System.Data.DataColumn
        
        Private column発注担当電話番号 As Global.System.Data.DataColumn
        
        Private column発注承認者コード As Global.System.Data.DataColumn
        
        Private column税区分 As Global.System.Data.DataColumn
        
        Private column税率 As Global.System.Data.DataColumn
        
        Private column検品条件 As Global.System.Data.DataColumn
        
        Private column納品提案売価金額合計 As Global.System.Data.DataColumn
        
        Private column納品提案原価金額合計 As Global.System.Data.DataColumn
        
        Private column納品提案原価消費税金額合計 As Global.System.Data.DataColumn
        
        Private column納品提案発注数量合計 As Global.System.Data.DataColumn
        
        Private column発注伝票売価金額合計 As Global.System.Data.DataColumn
        
        Private column発注伝票原価金額合計 As Global.System.Data.DataColumn
        
        Private column発注伝票原価消費税金額合計 As Global.System.Data.DataColumn
        
        Private column発注伝票発注数量合計 As Global.System.Data.DataColumn
        
        Private column出荷伝票売価金額合計 As Global.System.Data.DataColumn
        
        Private column出荷伝票原価金額合計 As Global.System.Data.DataColumn
        
        Private column出荷伝票原価消費税金額合計 As Global.System.Data.DataColumn
        
        Private column出荷伝票発注数量合計 As Global.System.Data.DataColumn
        
        Private column検品受領伝票売価金額合計 As Global.System.Data.DataColumn
        
        Private column検品受領伝票原価金額合計 As Global.System.Data.DataColumn
        
        Private column検品受領伝票原価消費税金額合計 As Global.System.Data.DataColumn
        
        Private column納品実検品数量 As Global.System.Data.DataColumn
        
        Private column納品受入確定数量 As Global.System.Data.DataColumn
        
        Private column初回作成日 As Global.System.Data.DataColumn
        
        Private column最終更新日 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 検品受領伝票原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column検品受領伝票原価金額合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 検品受領伝票原価消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column検品受領伝票原価消費税金額合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納品実検品数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品実検品数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 納品受入確定数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column納品受入確定数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 初回作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初回作成日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最終更新日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新日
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As 実績ヘダーRow
            Get
                Return CType(Me.Rows(index),実績ヘダーRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 実績ヘダーRowChanging As 実績ヘダーRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 実績ヘダーRowChanged As 実績ヘダーRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 実績ヘダーRowDeleting As 実績ヘダーRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 実績ヘダーRowDeleted As 実績ヘダーRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add実績ヘダーRow(ByVal row As 実績ヘダーRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add実績ヘダーRow( _
                    ByVal 百貨店企業ＧＬＮ As String, _
                    ByVal 百貨店企業コード As String, _
                    ByVal 百貨店企業名 As String, _
                    ByVal 仕入企業ＧＬＮ As String, _
                    ByVal 仕入企業コード As String, _
                    ByVal 仕入企業名 As String, _
                    ByVal 送受信ステータス As Short, _
                    ByVal ダラー単品区分 As String, _
                    ByVal 伝票番号 As String, _
                    ByVal 発注伝票番号 As String, _
                    ByVal 納品提案番号 As String, _
                    ByVal 発注集約管理番号 As String, _
                    ByVal 出荷伝票番号 As String, _
                    ByVal 販売場所コード As String, _
                    ByVal 品別番号 As String, _
                    ByVal 仕入区分 As String, _
                    ByVal 仕入区分名称 As String, _
                    ByVal 納入指定日 As Date, _
                    ByVal 納入提案日 As Date, _
                    ByVal 発注希望日 As Date, _
                    ByVal 店出予定日 As Date, _
                    ByVal 出荷予定日 As Date, _
                    ByVal 納品予定日 As Date, _
                    ByVal 発注日 As Date, _
                    ByVal 納品検品日 As Date, _
                    ByVal 発注形態 As String, _
                    ByVal 発注メモ As String, _
                    ByVal 仕入企業事業所ＧＬＮ As String, _
                    ByVal 仕入企業事業所コード As String, _
                    ByVal 販売場所区分 As String, _
                    ByVal 店出場所コード As String, _
                    ByVal 店出場所名 As String, _
                    ByVal 売場名 As String, _
                    ByVal 代行ＡＳＮ As String, _
                    ByVal ＡＳＮ作成者指示 As String, _
                    ByVal 納入形態 As String, _
                    ByVal 値札発行区分 As String, _
                    ByVal 値札方法 As String, _
                    ByVal 直接納品先ＧＬＮ As String, _
                    ByVal 直接納品場所名 As String, _
                    ByVal 納入先ＧＬＮ As String, _
                    ByVal 納入先名称 As String, _
                    ByVal 商品出荷元ＧＬＮ As String, _
                    ByVal 発注担当者コード As String, _
                    ByVal 発注担当者名 As String, _
                    ByVal 発注担当電話番号 As String, _
                    ByVal 発注承認者コード As String, _
                    ByVal 税区分 As String, _
                    ByVal 税率 As Decimal, _
                    ByVal 検品条件 As String, _
                    ByVal 納品提案売価金額合計 As Decimal, _
                    ByVal 納品提案原価金額合計 As Decimal, _
                    ByVal 納品提案原価消費税金額合計 As Decimal, _
                    ByVal 納品提案発注数量合計 As Decimal, _
                    ByVal 発注伝票売価金額合計 As Decimal, _
                    ByVal 発注伝票原価金額合計 As Decimal, _
                    ByVal 発注伝票原価消費税金額合計 As Decimal, _
                    ByVal 発注伝票発注数量合計 As Decimal, _
                    ByVal 出荷伝票売価金額合計 As Decimal, _
                    ByVal 出荷伝票原価金額合計 As Decimal, _
                    ByVal 出荷伝票原価消費税金額合計 As Decimal, _
                    ByVal 出荷伝票発注数量合計 As Decimal, _
                    ByVal 検品受領伝票売価金額合計 As Decimal, _
                    ByVal 検品受領伝票原価金額合計 As Decimal, _
                    ByVal 検品受領伝票原価消費税金額合計 As Decimal, _
                    ByVal 納品実検品数量 As Decimal, _
                    ByVal 納品受入確定数量 As Decimal, _
                    ByVal 初回作成日 As Date, _
                    ByVal 最終更新日 As Date) As 実績ヘダーRow
            Dim row実績ヘダーRow As 実績ヘダーRow = CType(Me.NewRow,実績ヘダーRow)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 仕入企業ＧＬＮ, 仕入企業コード, 仕入企業名, 送受信ステータス, ダラー単品区分, 伝票番号, 発注伝票番号, 納品提案番号, 発注集約管理番号, 出荷伝票番号, 販売場所コード, 品別番号, 仕入区分, 仕入区分名称, 納入指定日, 納入提案日, 発注希望日, 店出予定日, 出荷予定日, 納品予定日, 発注日, 納品検品日, 発注形態, 発注メモ, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 販売場所区分, 店出場所コード, 店出場所名, 売場名, 代行ＡＳＮ, ＡＳＮ作成者指示, 納入形態, 値札発行区分, 値札方法, 直接納品先ＧＬＮ, 直接納品場所名, 納入先ＧＬＮ, 納入先名称, 商品出荷元ＧＬＮ, 発注担当者コード, 発注担当者名, 発注担当電話番号, 発注承認者コード, 税区分, 税率, 検品条件, 納品提案売価金額合計, 納品提案原価金額合計, 納品提案原価消費税金額合計, 納品提案発注数量合計, 発注伝票売価金額合計, 発注伝票原価金額合計, 発注伝票原価消費税金額合計, 発注伝票発注数量合計, 出荷伝票売価金額合計, 出荷伝票原価金額合計, 出荷伝票原価消費税金額合計, 出荷伝票発注数量合計, 検品受領伝票売価金額合計, 検品受領伝票原価金額合計, 検品受領伝票原価消費税金額合計, 納品実検品数量, 納品受入確定数量, 初回作成日, 最終更新日}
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
            Me.column販売場所コード = MyBase.Columns("販売場所コード")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column仕入区分名称 = MyBase.Columns("仕入区分名称")
            Me.column納入指定日 = MyBase.Columns("納入指定日")
            Me.column納入提案日 = MyBase.Columns("納入提案日")
            Me.column発注希望日 = MyBase.Columns("発注希望日")
            Me.column店出予定日 = MyBase.Columns("店出予定日")
            Me.column出荷予定日 = MyBase.Columns("出荷予定日")
            Me.column納品予定日 = MyBase.Columns("納品予定日")
            Me.column発注日 = MyBase.Columns("発注日")
            Me.column納品検品日 = MyBase.Columns("納品検品日")
            Me.column発注形態 = MyBase.Columns("発注形態")
            Me.column発注メモ = MyBase.Columns("発注メモ")
            Me.column仕入企業事業所ＧＬＮ = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.column販売場所区分 = MyBase.Columns("販売場所区分")
            Me.column店出場所コード = MyBase.Columns("店出場所コード")
            Me.column店出場所名 = MyBase.Columns("店出場所名")
            Me.column売場名 = MyBase.Columns("売場名")
            Me.column代行ＡＳＮ = MyBase.Columns("代行ＡＳＮ")
            Me.columnＡＳＮ作成者指示 = MyBase.Columns("ＡＳＮ作成者指示")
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
            Me.column出荷伝票原価消費税金額合計 = MyBase.Columns("出荷伝票原価消費税金額合計")
            Me.column出荷伝票発注数量合計 = MyBase.Columns("出荷伝票発注数量合計")
            Me.column検品受領伝票売価金額合計 = MyBase.Columns("検品受領伝票売価金額合計")
            Me.column検品受領伝票原価金額合計 = MyBase.Columns("検品受領伝票原価金額合計")
            Me.column検品受領伝票原価消費税金額合計 = MyBase.Columns("検品受領伝票原価消費税金額合計")
            Me.column納品実検品数量 = MyBase.Columns("納品実検品数量")
            Me.column納品受入確定数量 = MyBase.Columns("納品受入確定数量")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
        End Sub
        
    End Class
    
End Class
