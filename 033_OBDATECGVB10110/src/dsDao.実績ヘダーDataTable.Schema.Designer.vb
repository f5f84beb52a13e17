Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績ヘダーDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績ヘダーRow)
        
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
            Me.column送受信ステータス = New Global.System.Data.DataColumn("送受信ステータス", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送受信ステータス)
            Me.columnダラー単品区分 = New Global.System.Data.DataColumn("ダラー単品区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnダラー単品区分)
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column発注伝票番号 = New Global.System.Data.DataColumn("発注伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票番号)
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
            Me.column納入指定日 = New Global.System.Data.DataColumn("納入指定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入指定日)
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
            Me.column検品条件 = New Global.System.Data.DataColumn("検品条件", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column検品条件)
            Me.column納品提案売価金額合計 = New Global.System.Data.DataColumn("納品提案売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案売価金額合計)
            Me.column納品提案原価金額合計 = New Global.System.Data.DataColumn("納品提案原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案原価金額合計)
            Me.column納品提案原価消費税金額合計 = New Global.System.Data.DataColumn("納品提案原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案原価消費税金額合計)
            Me.column納品提案発注数量合計 = New Global.System.Data.DataColumn("納品提案発注数量合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案発注数量合計)
            Me.column発注伝票売価金額合計 = New Global.System.Data.DataColumn("発注伝票売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票売価金額合計)
            Me.column発注伝票原価金額合計 = New Global.System.Data.DataColumn("発注伝票原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票原価金額合計)
            Me.column発注伝票原価消費税金額合計 = New Global.System.Data.DataColumn("発注伝票原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票原価消費税金額合計)
            Me.column発注伝票発注数量合計 = New Global.System.Data.DataColumn("発注伝票発注数量合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票発注数量合計)
            Me.column出荷伝票売価金額合計 = New Global.System.Data.DataColumn("出荷伝票売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票売価金額合計)
            Me.column出荷伝票原価金額合計 = New Global.System.Data.DataColumn("出荷伝票原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票原価金額合計)
            Me.column出荷伝票原価消費税金額合計 = New Global.System.Data.DataColumn("出荷伝票原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票原価消費税金額合計)
            Me.column出荷伝票発注数量合計 = New Global.System.Data.DataColumn("出荷伝票発注数量合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷伝票発注数量合計)
            Me.column検品受領伝票売価金額合計 = New Global.System.Data.DataColumn("検品受領伝票売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column検品受領伝票売価金額合計)
            Me.column検品受領伝票原価金額合計 = New Global.System.Data.DataColumn("検品受領伝票原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column検品受領伝票原価金額合計)
            Me.column検品受領伝票原価消費税金額合計 = New Global.System.Data.DataColumn("検品受領伝票原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column検品受領伝票原価消費税金額合計)
            Me.column納品実検品数量 = New Global.System.Data.DataColumn("納品実検品数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品実検品数量)
            Me.column納品受入確定数量 = New Global.System.Data.DataColumn("納品受入確定数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品受入確定数量)
            Me.column初回作成日 = New Global.System.Data.DataColumn("初回作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初回作成日)
            Me.column最終更新日 = New Global.System.Data.DataColumn("最終更新日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column百貨店企業ＧＬＮ, Me.column仕入企業ＧＬＮ, Me.column伝票番号}, true))
            Me.column百貨店企業ＧＬＮ.AllowDBNull = false
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column百貨店企業コード.MaxLength = 3
            Me.column百貨店企業名.MaxLength = 30
            Me.column仕入企業ＧＬＮ.AllowDBNull = false
            Me.column仕入企業ＧＬＮ.MaxLength = 13
            Me.column仕入企業コード.MaxLength = 6
            Me.column仕入企業名.MaxLength = 30
            Me.columnダラー単品区分.MaxLength = 10
            Me.column伝票番号.AllowDBNull = false
            Me.column伝票番号.MaxLength = 13
            Me.column発注伝票番号.MaxLength = 13
            Me.column納品提案番号.MaxLength = 13
            Me.column発注集約管理番号.MaxLength = 13
            Me.column出荷伝票番号.MaxLength = 13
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
            Me.column代行ＡＳＮ.MaxLength = 2
            Me.columnＡＳＮ作成者指示.MaxLength = 1
            Me.column納入形態.MaxLength = 2
            Me.column値札発行区分.MaxLength = 1
            Me.column値札方法.MaxLength = 2
            Me.column直接納品先ＧＬＮ.MaxLength = 13
            Me.column直接納品場所名.MaxLength = 30
            Me.column納入先ＧＬＮ.MaxLength = 13
            Me.column納入先名称.MaxLength = 30
            Me.column商品出荷元ＧＬＮ.MaxLength = 13
            Me.column発注担当者コード.MaxLength = 13
            Me.column発注担当者名.MaxLength = 15
            Me.column発注担当電話番号.MaxLength = 10
            Me.column発注承認者コード.MaxLength = 13
            Me.column税区分.MaxLength = 1
            Me.column検品条件.MaxLength = 2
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
            MyBase.OnRowChanged(e)
            RaiseEvent 実績ヘダーRowChanged(Me, New 実績ヘダーRowChangeEvent(CType(e.Row,実績ヘダーRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 実績ヘダーRowChanging(Me, New 実績ヘダーRowChangeEvent(CType(e.Row,実績ヘダーRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 実績ヘダーRowDeleted(Me, New 実績ヘダーRowChangeEvent(CType(e.Row,実績ヘダーRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 実績ヘダーRowDeleting(Me, New 実績ヘダーRowChangeEvent(CType(e.Row,実績ヘダーRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove実績ヘダーRow(ByVal row As 実績ヘダーRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDao = New dsDao()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "実績ヘダーDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtヘッダDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtヘッダRow)
        Implements OBDATEC.FW.CommonProc.IDtNullCheckable
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column選択 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.bIsNouhinbasyoCheck = false
            Me.piTenpoCount = 0
            Me.TableName = "dtヘッダ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.bIsNouhinbasyoCheck = false
            Me.piTenpoCount = 0
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.bIsNouhinbasyoCheck = false
            Me.piTenpoCount = 0
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 選択Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtヘッダRow
            Get
                Return CType(Me.Rows(index),dtヘッダRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtヘッダRowChanging As dtヘッダRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtヘッダRowChanged As dtヘッダRowChangeEventHandler
        
        Public bIsNouhinbasyoCheck As Boolean
        
        Public Const C_店舗 As String = "百貨店店舗ＧＬＮ"
        
        Public Const C_店舗名称 As String = "百貨店店舗名称"
        
        Public Const C_品番 As String = "品別番号"
        
        Public Const C_売場名称 As String = "売場名称"
        
        Public Const C_納品場所 As String = "納品場所ＧＬＮ"
        
        Public Const C_納品場所名 As String = "納品場所名称"
        
        Public Const C_店出場所 As String = "店出場所"
        
        Public Const C_店出場所名 As String = "店出場所名"
        
        Private piTenpoCount As Integer
        
    End Class
    
End Class
