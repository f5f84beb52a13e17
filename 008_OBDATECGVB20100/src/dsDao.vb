' Holds the column definitions and table behaviour for the 実績ヘダー table inside the dsDao DataSet.
' InitClass builds every column with its type, length limit and nullability, and adds a
' three-column primary key. InitVars later rebinds the typed column fields by name to whatever
' columns the Columns collection holds, so both methods must list the same names. The row-factory
' overrides make the table create and report 実績ヘダーRow objects, and the four event overrides pass
' base row events on as typed events. GetTypedTableSchema describes the table for XML schema
' consumers and adds the DataSet's schema to the given set unless a matching copy is already
' there.
Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績ヘダーDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績ヘダーRow)
        
        ''' <summary>
        ''' Points each typed column field at the column of the same name already in MyBase.Columns,
        ''' for a table whose columns were put in place by something other than InitClass. The
        ''' string indexer of DataColumnCollection returns Nothing for an unknown name, so a
        ''' misspelt or renamed entry leaves its field Nothing with no error here; the failure only
        ''' shows when that field is used. Any rename in InitClass has to be repeated on the
        ''' matching line below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' 伝票番号, together with 仕入企業ＧＬＮ and 百貨店企業ＧＬＮ further down, forms the table's composite
            ' key, so these three fields must bind for key-based lookups to work.
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column発注伝票番号 = MyBase.Columns("発注伝票番号")
            Me.column仕入伝票番号 = MyBase.Columns("仕入伝票番号")
            Me.column納品提案番号 = MyBase.Columns("納品提案番号")
            Me.column発注集約管理番号 = MyBase.Columns("発注集約管理番号")
            Me.column出荷伝票番号 = MyBase.Columns("出荷伝票番号")
            Me.column販売場所コード = MyBase.Columns("販売場所コード")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column仕入区分名称 = MyBase.Columns("仕入区分名称")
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
            Me.column納入先ＧＬＮ = MyBase.Columns("納入先ＧＬＮ")
            Me.column納入先名称 = MyBase.Columns("納入先名称")
            Me.column商品出荷元ＧＬＮ = MyBase.Columns("商品出荷元ＧＬＮ")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column納品提案売価金額合計 = MyBase.Columns("納品提案売価金額合計")
            Me.column納品提案発注数量合計 = MyBase.Columns("納品提案発注数量合計")
            Me.column発注伝票売価金額合計 = MyBase.Columns("発注伝票売価金額合計")
            Me.column発注伝票発注数量合計 = MyBase.Columns("発注伝票発注数量合計")
            Me.column出荷伝票売価金額合計 = MyBase.Columns("出荷伝票売価金額合計")
            Me.column出荷伝票発注数量合計 = MyBase.Columns("出荷伝票発注数量合計")
            Me.column百貨店企業名 = MyBase.Columns("百貨店企業名")
            Me.column納品実検品数量 = MyBase.Columns("納品実検品数量")
            Me.column納品受入確定数量 = MyBase.Columns("納品受入確定数量")
            Me.column百貨店企業コード = MyBase.Columns("百貨店企業コード")
            Me.column選択 = MyBase.Columns("選択")
            Me.column仕入企業コード = MyBase.Columns("仕入企業コード")
            Me.column仕入企業名 = MyBase.Columns("仕入企業名")
            Me.column送受信ステータス = MyBase.Columns("送受信ステータス")
            Me.columnダラー単品区分 = MyBase.Columns("ダラー単品区分")
            Me.column代行ＡＳＮ = MyBase.Columns("代行ＡＳＮ")
            Me.columnＡＳＮ作成者指示 = MyBase.Columns("ＡＳＮ作成者指示")
            Me.column納入形態 = MyBase.Columns("納入形態")
            Me.column値札発行区分 = MyBase.Columns("値札発行区分")
            Me.column値札方法 = MyBase.Columns("値札方法")
            Me.column直接納品先ＧＬＮ = MyBase.Columns("直接納品先ＧＬＮ")
            Me.column直接納品場所名 = MyBase.Columns("直接納品場所名")
            Me.column発注担当者コード = MyBase.Columns("発注担当者コード")
            Me.column発注担当者名 = MyBase.Columns("発注担当者名")
            Me.column発注担当電話番号 = MyBase.Columns("発注担当電話番号")
            Me.column発注承認者コード = MyBase.Columns("発注承認者コード")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column税率 = MyBase.Columns("税率")
            Me.column検品条件 = MyBase.Columns("検品条件")
            Me.column納品提案原価金額合計 = MyBase.Columns("納品提案原価金額合計")
            Me.column納品提案原価消費税金額合計 = MyBase.Columns("納品提案原価消費税金額合計")
            Me.column納品提案発注数量合計1 = MyBase.Columns("納品提案発注数量合計1")
            Me.column発注伝票原価金額合計 = MyBase.Columns("発注伝票原価金額合計")
            Me.column発注伝票原価消費税金額合計 = MyBase.Columns("発注伝票原価消費税金額合計")
            Me.column発注伝票発注数量合計1 = MyBase.Columns("発注伝票発注数量合計1")
            Me.column出荷伝票原価金額合計 = MyBase.Columns("出荷伝票原価金額合計")
            Me.column出荷伝票発注数量合計1 = MyBase.Columns("出荷伝票発注数量合計1")
            Me.column検品受領伝票売価金額合計 = MyBase.Columns("検品受領伝票売価金額合計")
            Me.column検品受領伝票原価金額合計 = MyBase.Columns("検品受領伝票原価金額合計")
            Me.column検品受領伝票原価消費税金額合計 = MyBase.Columns("検品受領伝票原価消費税金額合計")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
            Me.column納入指定日 = MyBase.Columns("納入指定日")
            Me.column出荷伝票原価消費税金額合計 = MyBase.Columns("出荷伝票原価消費税金額合計")
            Me.column仕入伝票 = MyBase.Columns("仕入伝票")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the expression makes this an ordinary stored column rather than a
            ' computed one; every column in the table is created the same way.
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column発注伝票番号 = New Global.System.Data.DataColumn("発注伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票番号)
            Me.column仕入伝票番号 = New Global.System.Data.DataColumn("仕入伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入伝票番号)
            Me.column納品提案番号 = New Global.System.Data.DataColumn("納品提案番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案番号)
            Me.column発注集約管理番号 = New Global.System.Data.DataColumn("発注集約管理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注集約管理番号)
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
            ' Date columns hold DateTime values; no MaxLength is set on them, because the length
            ' limits below apply only to the string columns.
            Me.column納入提案日 = New Global.System.Data.DataColumn("納入提案日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入提案日)
            Me.column発注希望日 = New Global.System.Data.DataColumn("発注希望日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注希望日)
            Me.column店出予定日 = New Global.System.Data.DataColumn("店出予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出予定日)
            Me.column出荷予定日 = New Global.System.Data.DataColumn("出荷予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷予定日)
            Me.column納品予定日 = New Global.System.Data.DataColumn("納品予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品予定日)
            Me.column発注日 = New Global.System.Data.DataColumn("発注日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注日)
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
            Me.column納入先ＧＬＮ = New Global.System.Data.DataColumn("納入先ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入先ＧＬＮ)
            Me.column納入先名称 = New Global.System.Data.DataColumn("納入先名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入先名称)
            Me.column商品出荷元ＧＬＮ = New Global.System.Data.DataColumn("商品出荷元ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品出荷元ＧＬＮ)
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            ' Amount and quantity totals are Decimal, which avoids the binary rounding that Double
            ' would add to values such as 0.1.
            Me.column納品提案売価金額合計 = New Global.System.Data.DataColumn("納品提案売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案売価金額合計)
            Me.column納品提案発注数量合計 = New Global.System.Data.DataColumn("納品提案発注数量合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案発注数量合計)
            Me.column発注伝票売価金額合計 = New Global.System.Data.DataColumn("発注伝票売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票売価金額合計)
            Me.column発注伝票発注数量合計 = New Global.System.Data.DataColumn("発注伝票発注数量合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票発注数量合計)
            Me.column出荷伝票売価金額合計 = New Global.System.Data.DataColumn("出荷伝票売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票売価金額合計)
            Me.column出荷伝票発注数量合計 = New Global.System.Data.DataColumn("出荷伝票発注数量合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票発注数量合計)
            Me.column百貨店企業名 = New Global.System.Data.DataColumn("百貨店企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業名)
            Me.column納品実検品数量 = New Global.System.Data.DataColumn("納品実検品数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品実検品数量)
            Me.column納品受入確定数量 = New Global.System.Data.DataColumn("納品受入確定数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品受入確定数量)
            Me.column百貨店企業コード = New Global.System.Data.DataColumn("百貨店企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業コード)
            ' 選択 is the only Boolean column. No default value is set, so a new row holds DBNull
            ' here until a value is assigned.
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column仕入企業コード = New Global.System.Data.DataColumn("仕入企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業コード)
            Me.column仕入企業名 = New Global.System.Data.DataColumn("仕入企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業名)
            Me.column送受信ステータス = New Global.System.Data.DataColumn("送受信ステータス", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送受信ステータス)
            Me.columnダラー単品区分 = New Global.System.Data.DataColumn("ダラー単品区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnダラー単品区分)
            Me.column代行ＡＳＮ = New Global.System.Data.DataColumn("代行ＡＳＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代行ＡＳＮ)
            Me.columnＡＳＮ作成者指示 = New Global.System.Data.DataColumn("ＡＳＮ作成者指示", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＡＳＮ作成者指示)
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
            Me.column検品条件 = New Global.System.Data.DataColumn("検品条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column検品条件)
            Me.column納品提案原価金額合計 = New Global.System.Data.DataColumn("納品提案原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案原価金額合計)
            Me.column納品提案原価消費税金額合計 = New Global.System.Data.DataColumn("納品提案原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案原価消費税金額合計)
            Me.column納品提案発注数量合計1 = New Global.System.Data.DataColumn("納品提案発注数量合計1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案発注数量合計1)
            Me.column発注伝票原価金額合計 = New Global.System.Data.DataColumn("発注伝票原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票原価金額合計)
            Me.column発注伝票原価消費税金額合計 = New Global.System.Data.DataColumn("発注伝票原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票原価消費税金額合計)
            Me.column発注伝票発注数量合計1 = New Global.System.Data.DataColumn("発注伝票発注数量合計1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票発注数量合計1)
            Me.column出荷伝票原価金額合計 = New Global.System.Data.DataColumn("出荷伝票原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票原価金額合計)
            Me.column出荷伝票発注数量合計1 = New Global.System.Data.DataColumn("出荷伝票発注数量合計1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票発注数量合計1)
            Me.column検品受領伝票売価金額合計 = New Global.System.Data.DataColumn("検品受領伝票売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column検品受領伝票売価金額合計)
            Me.column検品受領伝票原価金額合計 = New Global.System.Data.DataColumn("検品受領伝票原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column検品受領伝票原価金額合計)
            Me.column検品受領伝票原価消費税金額合計 = New Global.System.Data.DataColumn("検品受領伝票原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column検品受領伝票原価消費税金額合計)
            Me.column初回作成日 = New Global.System.Data.DataColumn("初回作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初回作成日)
            Me.column最終更新日 = New Global.System.Data.DataColumn("最終更新日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新日)
            Me.column入力状態区分 = New Global.System.Data.DataColumn("入力状態区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力状態区分)
            Me.column納入指定日 = New Global.System.Data.DataColumn("納入指定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入指定日)
            Me.column出荷伝票原価消費税金額合計 = New Global.System.Data.DataColumn("出荷伝票原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票原価消費税金額合計)
            Me.column仕入伝票 = New Global.System.Data.DataColumn("仕入伝票", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入伝票)
            ' Adds a unique constraint over 伝票番号, 仕入企業ＧＬＮ and 百貨店企業ＧＬＮ; the final True makes it
            ' the table's primary key. For example, rows (A1, G1, D1) and (A1, G2, D1) can both be
            ' present, but adding a second (A1, G1, D1) raises a ConstraintException while
            ' constraints are enforced. Rows.Find on this table takes the three key values in this
            ' order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column伝票番号, Me.column仕入企業ＧＬＮ, Me.column百貨店企業ＧＬＮ}, true))
            Me.column伝票番号.AllowDBNull = false
            ' MaxLength limits how many characters a string column accepts; assigning a longer
            ' string to a row raises an error instead of truncating it. For example, a
            ' 14-character 伝票番号 is refused and a 13-character one is accepted.
            Me.column伝票番号.MaxLength = 13
            Me.column発注伝票番号.MaxLength = 13
            Me.column仕入伝票番号.MaxLength = 13
            Me.column納品提案番号.MaxLength = 13
            Me.column発注集約管理番号.MaxLength = 13
            Me.column出荷伝票番号.MaxLength = 13
            ' Limits differ from column to column, from 1 character (for example 販売場所区分) to 60
            ' (発注メモ), and every ＧＬＮ column is capped at 13. The limits must stay in line with the
            ' data source, or values that load elsewhere are refused here.
            Me.column販売場所コード.MaxLength = 10
            Me.column品別番号.MaxLength = 10
            Me.column仕入区分.MaxLength = 2
            Me.column仕入区分名称.MaxLength = 10
            Me.column発注形態.MaxLength = 2
            Me.column発注メモ.MaxLength = 60
            Me.column仕入企業事業所ＧＬＮ.MaxLength = 13
            Me.column仕入企業事業所コード.MaxLength = 8
            Me.column販売場所区分.MaxLength = 1
            Me.column店出場所コード.MaxLength = 13
            Me.column店出場所名.MaxLength = 30
            Me.column売場名.MaxLength = 30
            Me.column納入先ＧＬＮ.MaxLength = 13
            Me.column納入先名称.MaxLength = 30
            Me.column商品出荷元ＧＬＮ.MaxLength = 13
            Me.column仕入企業ＧＬＮ.AllowDBNull = false
            Me.column仕入企業ＧＬＮ.MaxLength = 13
            Me.column百貨店企業ＧＬＮ.AllowDBNull = false
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column百貨店企業名.MaxLength = 30
            Me.column百貨店企業コード.MaxLength = 3
            Me.column仕入企業コード.MaxLength = 6
            Me.column仕入企業名.MaxLength = 30
            Me.columnダラー単品区分.MaxLength = 10
            Me.column代行ＡＳＮ.MaxLength = 2
            Me.columnＡＳＮ作成者指示.MaxLength = 1
            Me.column納入形態.MaxLength = 2
            Me.column値札発行区分.MaxLength = 1
            Me.column値札方法.MaxLength = 2
            Me.column直接納品先ＧＬＮ.MaxLength = 13
            Me.column直接納品場所名.MaxLength = 30
            Me.column発注担当者コード.MaxLength = 13
            Me.column発注担当者名.MaxLength = 15
            Me.column発注担当電話番号.MaxLength = 10
            Me.column発注承認者コード.MaxLength = 13
            Me.column税区分.MaxLength = 1
            Me.column検品条件.MaxLength = 2
            ' Only the Caption changes here; ColumnName keeps the trailing 1, so bound grids show
            ' the same heading for two columns while code must still use the distinct names.
            Me.column納品提案発注数量合計1.Caption = "納品提案発注数量合計"
            Me.column発注伝票発注数量合計1.Caption = "発注伝票発注数量合計"
            Me.column出荷伝票発注数量合計1.Caption = "出荷伝票発注数量合計"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New実績ヘダーRow() As 実績ヘダーRow
            Return CType(Me.NewRow,実績ヘダーRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 実績ヘダーRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(実績ヘダーRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged listeners are notified before the
            ' typed event. The Nothing check skips creating the typed event arguments when nobody
            ' is subscribed. The cast of e.Row holds because NewRowFromBuilder creates every row.
            MyBase.OnRowChanged(e)
            If (Not (Me.実績ヘダーRowChangedEvent) Is Nothing) Then
                RaiseEvent 実績ヘダーRowChanged(Me, New 実績ヘダーRowChangeEvent(CType(e.Row,実績ヘダーRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is applied, with the same typed wrapping as OnRowChanged;
            ' e.Action tells the handler whether the row is being added, changed, committed or
            ' rolled back.
            MyBase.OnRowChanging(e)
            If (Not (Me.実績ヘダーRowChangingEvent) Is Nothing) Then
                RaiseEvent 実績ヘダーRowChanging(Me, New 実績ヘダーRowChangeEvent(CType(e.Row,実績ヘダーRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is marked Deleted, so a handler that reads the current
            ' values of e.Row gets a DeletedRowInaccessibleException; only the Original version
            ' can be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.実績ヘダーRowDeletedEvent) Is Nothing) Then
                RaiseEvent 実績ヘダーRowDeleted(Me, New 実績ヘダーRowChangeEvent(CType(e.Row,実績ヘダーRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete takes effect, while the row's current values can still be
            ' read, unlike in OnRowDeleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.実績ヘダーRowDeletingEvent) Is Nothing) Then
                RaiseEvent 実績ヘダーRowDeleting(Me, New 実績ヘダーRowChangeEvent(CType(e.Row,実績ヘダーRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove実績ヘダーRow(ByVal row As 実績ヘダーRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' a later DataAdapter update sends no delete for it. Call Delete on the row instead
            ' when the removal has to reach the database.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dsDao is created only to read its Namespace and its serializable schema; it is
            ' not returned or kept.
            Dim ds As dsDao = New dsDao()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MaxOccurs of Decimal.MaxValue is how XmlSchemaAny expresses an unbounded count, so
            ' together with MinOccurs 0 any number of inline schema elements may come first.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one element from the
            ' diffgram namespace after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace value ties the exported type to this DataSet's namespace;
            ' changing dsDao.Namespace changes what consumers see here.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "実績ヘダーDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Gets the DataSet schema that is compared against xs below and added to it if no
            ' match is found.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A set can hold several schemas under one target namespace, so each one under this
            ' namespace is serialized and compared byte by byte with the DataSet schema. Finding a
            ' match returns early and avoids adding the same schema twice; otherwise control falls
            ' through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused for every candidate, while s2 is refilled for
                    ' each schema in the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write drops the previous candidate's bytes;
                        ' without it, a shorter schema would leave stale bytes behind and the
                        ' length check would compare the wrong sizes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths cannot match, so the byte loop runs only for
                        ' candidates of equal size. For example, a 120-byte s1 against a 118-byte
                        ' candidate moves straight on to the next schema.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left them positioned at
                            ' their ends, where ReadByte would return -1 at once.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops either at the end
                            ' of s1 or at the first pair that differs; the loop body is empty
                            ' because the comparison itself advances both positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The candidate is treated as a match when s1 has been read to its
                            ' end, and the table type is returned without adding dsSchema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' memory streams are closed on every way out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for this target namespace or no candidate passed the
            ' comparison above; the DataSet schema is added before the table type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
