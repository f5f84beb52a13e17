Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績明細Row)
        Implements OBDATEC.FW.CommonProc.IDtCheckable, OBDATEC.FW.CommonProc.IDtOverZeroCheckable, OBDATEC.FW.CommonProc.IDtBigSmallCheckable, OBDATEC.FW.CommonProc.IDtNullCheckable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column伝票番号 = New Global.System.Data.DataColumn("伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号)
            Me.column梱包番号 = New Global.System.Data.DataColumn("梱包番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column梱包番号)
            Me.column仕入伝票番号 = New Global.System.Data.DataColumn("仕入伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入伝票番号)
            Me.column伝票行番号 = New Global.System.Data.DataColumn("伝票行番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票行番号)
            Me.column表示用_行番号 = New Global.System.Data.DataColumn("表示用_行番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示用_行番号)
            Me.column納品提案行番号 = New Global.System.Data.DataColumn("納品提案行番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案行番号)
            Me.column発注伝票行番号 = New Global.System.Data.DataColumn("発注伝票行番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票行番号)
            Me.column仕入伝票行番号 = New Global.System.Data.DataColumn("仕入伝票行番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入伝票行番号)
            Me.column出荷伝票行番号 = New Global.System.Data.DataColumn("出荷伝票行番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.column表示用_売単価 = New Global.System.Data.DataColumn("表示用_売単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示用_売単価)
            Me.columnマークダウン後売単価税抜 = New Global.System.Data.DataColumn("マークダウン後売単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマークダウン後売単価税抜)
            Me.columnマークダウン後売単価税込 = New Global.System.Data.DataColumn("マークダウン後売単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマークダウン後売単価税込)
            Me.column表示用_原単価 = New Global.System.Data.DataColumn("表示用_原単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示用_原単価)
            Me.column数量 = New Global.System.Data.DataColumn("数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column数量)
            Me.column納品提案数量 = New Global.System.Data.DataColumn("納品提案数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案数量)
            Me.column取引先在庫数量 = New Global.System.Data.DataColumn("取引先在庫数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先在庫数量)
            Me.column発注数量 = New Global.System.Data.DataColumn("発注数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注数量)
            Me.column出荷数量 = New Global.System.Data.DataColumn("出荷数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出荷数量)
            Me.column発注単位数 = New Global.System.Data.DataColumn("発注単位数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位数)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.column納品実検品数量 = New Global.System.Data.DataColumn("納品実検品数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品実検品数量)
            Me.column納品受入確定数量 = New Global.System.Data.DataColumn("納品受入確定数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品受入確定数量)
            Me.column訂正後数量 = New Global.System.Data.DataColumn("訂正後数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column訂正後数量)
            Me.columnスキャン指定区分 = New Global.System.Data.DataColumn("スキャン指定区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnスキャン指定区分)
            Me.column欠品区分 = New Global.System.Data.DataColumn("欠品区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column欠品区分)
            Me.column欠品数量 = New Global.System.Data.DataColumn("欠品数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column欠品数量)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.column初回作成日 = New Global.System.Data.DataColumn("初回作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初回作成日)
            Me.column最終更新日 = New Global.System.Data.DataColumn("最終更新日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新日)
            Me.column表示用_カラーサイズ = New Global.System.Data.DataColumn("表示用_カラーサイズ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示用_カラーサイズ)
            Me.column送受信ステータス = New Global.System.Data.DataColumn("送受信ステータス", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送受信ステータス)
            Me.column入力状態区分 = New Global.System.Data.DataColumn("入力状態区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力状態区分)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column百貨店企業ＧＬＮ, Me.column仕入企業ＧＬＮ, Me.column伝票番号, Me.column伝票行番号}, true))
            Me.column百貨店企業ＧＬＮ.AllowDBNull = false
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column仕入企業ＧＬＮ.AllowDBNull = false
            Me.column仕入企業ＧＬＮ.MaxLength = 13
            Me.column伝票番号.AllowDBNull = false
            Me.column伝票番号.MaxLength = 13
            Me.column梱包番号.MaxLength = 36
            Me.column仕入伝票番号.MaxLength = 13
            Me.column伝票行番号.AllowDBNull = false
            Me.column百貨店商品コード.MaxLength = 20
            Me.column百貨店商品補助コード.MaxLength = 14
            Me.column取引条件コード.MaxLength = 10
            Me.column商品コード_ＧＴＩＮ.MaxLength = 14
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
            Me.columnスキャン指定区分.MaxLength = 1
            Me.column欠品区分.MaxLength = 2
            Me.column仕入区分.MaxLength = 2
            Me.column表示用_カラーサイズ.ReadOnly = true
            Me.column表示用_カラーサイズ.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New実績明細Row() As 実績明細Row
            Return CType(Me.NewRow,実績明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 実績明細Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(実績明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 実績明細RowChanged(Me, New 実績明細RowChangeEvent(CType(e.Row,実績明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 実績明細RowChanging(Me, New 実績明細RowChangeEvent(CType(e.Row,実績明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 実績明細RowDeleted(Me, New 実績明細RowChangeEvent(CType(e.Row,実績明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 実績明細RowDeleting(Me, New 実績明細RowChangeEvent(CType(e.Row,実績明細Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove実績明細Row(ByVal row As 実績明細Row)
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
            attribute2.FixedValue = "実績明細DataTable"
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
        
        Public Sub SetCheckType() Implements OBDATEC.FW.CommonProc.IDtCheckable.SetCheckType
            OBDATEC.FW.CommonProc.clsDtCheck.SetCheck(訂正後数量Column, OBDATEC.FW.CommonProc.clsDtCheck.半角数字)
        End Sub
        
        Public Function GetOverZeroColumns() As List(Of System.Data.DataColumn) Implements OBDATEC.FW.CommonProc.IDtOverZeroCheckable.GetOverZeroColumns
            Return New List(Of System.Data.DataColumn)() From{Me.出荷数量Column}
        End Function
        
        Public Function GetCheckBigSmallColumns() As List(Of System.Data.DataColumn) Implements OBDATEC.FW.CommonProc.IDtBigSmallCheckable.GetCheckBigSmallColumns
            Return New List(Of System.Data.DataColumn)() From{Me.出荷数量Column, Me.数量Column}
        End Function
        
        Public Function GetNoNullColumns() As List(Of System.Data.DataColumn) Implements OBDATEC.FW.CommonProc.IDtNullCheckable.GetNoNullColumns
            Return New List(Of System.Data.DataColumn)() From{Me.出荷数量Column}
        End Function
        
        Private Sub 実績明細DataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs)
            If (e.Column.ColumnName = Me.納品提案行番号Column.ColumnName) Then
                
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 実績ヘダーDataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績ヘダーRow)
        Implements OBDATEC.FW.CommonProc.IDtCheckable
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column百貨店企業コード As Global.System.Data.DataColumn
        
        Private column百貨店企業名 As Global.System.Data.DataColumn
        
        Private column表示用_百貨店企業 As Global.System.Data.DataColumn
        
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
        
        Private column表示用_伝票番号 As Global.System.Data.DataColumn
        
        Private column販売場所コード As Global.System.Data.DataColumn
        
        Private column表示用_販売場所 As Global.System.Data.DataColumn
        
        Private column品別番号 As Global.System.Data.DataColumn
        
        Private column表示用_品別番号 As Global.System.Data.DataColumn
        
        Private column仕入区分 As Global.System.Data.DataColumn
        
        Private column仕入区分名称 As Global.System.Data.DataColumn
        
        Private column表示用_仕入区分 As Global.System.Data.DataColumn
        
        Private column納入提案日 As Global.System.Data.DataColumn
        
        Private column発注希望日 As Global.System.Data.DataColumn
        
        Private column店出予定日 As Global.System.Data.DataColumn
        
        Private column出荷予定日 As Global.System.Data.DataColumn
        
        Private column納品予定日 As Global.System.Data.DataColumn
        
        Private column発注日 As Global.System.Data.DataColumn
        
        Private column納品検品日 As Global.System.Data.DataColumn
        
        Private column表示用_日付1 As Global.System.Data.DataColumn
        
        Private column表示用_日付2 As Global.System.Data.DataColumn
        
        Private column発注形態 As Global.System.Data.DataColumn
        
        Private column表示用_発注形態 As Global.System.Data.DataColumn
        
        Private column発注メモ As Global.System.Data.DataColumn
        
        Private column仕入企業事業所ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業事業所コード As Global.System.Data.DataColumn
        
        Private column販売場所区分 As Global.System.Data.DataColumn
        
        Private column店出場所コード As Global.System.Data.DataColumn
        
        Private column店出場所名 As Global.System.Data.DataColumn
        
        Private column表示用_店出場所 As Global.System.Data.DataColumn
        
        Private column売場名 As Global.System.Data.DataColumn
        
        Private column代行ＡＳＮ As Global.System.Data.DataColumn
        
        Private columnＡＳＮ作成者指示 As Global.System.Data.DataColumn
        
        Private column納入形態 As Global.System.Data.DataColumn
        
        Private column値札発行区分 As Global.System.Data.DataColumn
        
        Private column値札方法 As Global.System.Data.DataColumn
        
        Private column直接納品先ＧＬＮ As Global.System.Data.DataColumn
        
        Private column直接納品場所名 As Global.System.Data.DataColumn
        
        Private column表示用_納品場所 As Global.System.Data.DataColumn
        
        Private column納入先ＧＬＮ As Global.System.Data.DataColumn
        
        Private column納入先名称 As Global.System.Data.DataColumn
        
        Private column表示用_納入先 As Global.System.Data.DataColumn
        
        Private column商品出荷元ＧＬＮ As Global.System.Data.DataColumn
        
        Private column発注担当者コード As Global.System.Data.DataColumn
        
        Private column発注担当者名 As Global.System.Data.DataColumn
        
        Private column発注担当電話番号 As Global.System.Data.DataColumn
        
        Private column発注承認者コード As Global.System.Data.DataColumn
        
        Private column税区分 As Global.System.Data.DataColumn
        
        Private column表示用_税区分 As Global.System.Data.DataColumn
        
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
        
        Private column出荷伝票発注数量合計 As Global.System.Data.DataColumn
        
        Private column検品受領伝票売価金額合計 As Global.System.Data.DataColumn
        
        Private column検品受領伝票原価金額合計 As Global.System.Data.DataColumn
        
        Private column検品受領伝票原価消費税金額合計 As Global.System.Data.DataColumn
        
        Private column納品実検品数量 As Global.System.Data.DataColumn
        
        Private column納品受入確定数量 As Global.System.Data.DataColumn
        
        Private column訂正後売価金額合計 As Global.System.Data.DataColumn
        
        Private column訂正後原価金額合計 As Global.System.Data.DataColumn
        
        Private column訂正後数量合計 As Global.System.Data.DataColumn
        
        Private column訂正後消費税金額合計 As Global.System.Data.DataColumn
        
        Private column初回作成日 As Global.System.Data.DataColumn
        
        Private column最終更新日 As Global.System.Data.DataColumn
        
        Private column入力状態区分 As Global.System.Data.DataColumn
        
        Private column納入指定日 As Global.System.Data.DataColumn
        
        Private column出荷伝票原価消費税金額合計 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "実績ヘダー"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        Public ReadOnly Property 百貨店企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 表示用_百貨店企業Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示用_百貨店企業
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 送受信ステータスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送受信ステータス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ダラー単品区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnダラー単品区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 発注伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票番号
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
        
    End Class
    
End Class
