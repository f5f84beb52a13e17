Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 仕入計上照会_伝票一覧DataTable
        Inherits Global.System.Data.TypedTableBase(Of 仕入計上照会_伝票一覧Row)
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column計上店舗ＧＬＮ As Global.System.Data.DataColumn
        
        Private column伝票番号_仕入_返品 As Global.System.Data.DataColumn
        
        Private column品別番号 As Global.System.Data.DataColumn
        
        Private column買掛計上日 As Global.System.Data.DataColumn
        
        Private column発注伝票番号 As Global.System.Data.DataColumn
        
        Private column店舗名 As Global.System.Data.DataColumn
        
        Private column販売場所 As Global.System.Data.DataColumn
        
        Private column原価金額合計 As Global.System.Data.DataColumn
        
        Private column売価金額合計 As Global.System.Data.DataColumn
        
        Private column元伝票番号_仕入_返品 As Global.System.Data.DataColumn
        
        Private column仕入取引区分 As Global.System.Data.DataColumn
        
        Private column仕入区分 As Global.System.Data.DataColumn
        
        Private column仕入取引区分C As Global.System.Data.DataColumn
        
        Private column選択 As Global.System.Data.DataColumn
        
        Private column選択1 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 仕入計上照会_伝票一覧RowChanging As 仕入計上照会_伝票一覧RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 仕入計上照会_伝票一覧RowChanged As 仕入計上照会_伝票一覧RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 仕入計上照会_伝票一覧RowDeleting As 仕入計上照会_伝票一覧RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 仕入計上照会_伝票一覧RowDeleted As 仕入計上照会_伝票一覧RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add仕入計上照会_伝票一覧Row(ByVal 百貨店企業ＧＬＮ As String, ByVal 仕入企業ＧＬＮ As String, ByVal 計上店舗ＧＬＮ As String, ByVal 伝票番号_仕入_返品 As String, ByVal 品別番号 As String, ByVal 買掛計上日 As Date, ByVal 発注伝票番号 As String, ByVal 店舗名 As String, ByVal 販売場所 As String, ByVal 原価金額合計 As Decimal, ByVal 売価金額合計 As Decimal, ByVal 元伝票番号_仕入_返品 As String, ByVal 仕入取引区分 As String, ByVal 仕入区分 As String, ByVal 仕入取引区分C As String, ByVal 選択 As Boolean, ByVal 選択1 As Short) As 仕入計上照会_伝票一覧Row
            Dim r460 As 仕入計上照会_伝票一覧Row = CType(Me.NewRow,仕入計上照会_伝票一覧Row)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 計上店舗ＧＬＮ, 伝票番号_仕入_返品, 品別番号, 買掛計上日, 発注伝票番号, 店舗名, 販売場所, 原価金額合計, 売価金額合計, 元伝票番号_仕入_返品, 仕入取引区分, 仕入区分, 仕入取引区分C, 選択, 選択1}
            r460.ItemArray = columnValuesArray
            Me.Rows.Add(r460)
            Return r460
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 仕入計上照会_伝票一覧DataTable = CType(MyBase.Clone,仕入計上照会_伝票一覧DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 仕入計上照会_伝票一覧DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column計上店舗ＧＬＮ = MyBase.Columns("計上店舗ＧＬＮ")
            Me.column伝票番号_仕入_返品 = MyBase.Columns("伝票番号_仕入_返品")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column買掛計上日 = MyBase.Columns("買掛計上日")
            Me.column発注伝票番号 = MyBase.Columns("発注伝票番号")
            Me.column店舗名 = MyBase.Columns("店舗名")
            Me.column販売場所 = MyBase.Columns("販売場所")
            Me.column原価金額合計 = MyBase.Columns("原価金額合計")
            Me.column売価金額合計 = MyBase.Columns("売価金額合計")
            Me.column元伝票番号_仕入_返品 = MyBase.Columns("元伝票番号_仕入_返品")
            Me.column仕入取引区分 = MyBase.Columns("仕入取引区分")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column仕入取引区分C = MyBase.Columns("仕入取引区分C")
            Me.column選択 = MyBase.Columns("選択")
            Me.column選択1 = MyBase.Columns("選択1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column計上店舗ＧＬＮ = New Global.System.Data.DataColumn("計上店舗ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計上店舗ＧＬＮ)
            Me.column伝票番号_仕入_返品 = New Global.System.Data.DataColumn("伝票番号_仕入_返品", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票番号_仕入_返品)
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column買掛計上日 = New Global.System.Data.DataColumn("買掛計上日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛計上日)
            Me.column発注伝票番号 = New Global.System.Data.DataColumn("発注伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注伝票番号)
            Me.column店舗名 = New Global.System.Data.DataColumn("店舗名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店舗名)
            Me.column販売場所 = New Global.System.Data.DataColumn("販売場所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所)
            Me.column原価金額合計 = New Global.System.Data.DataColumn("原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原価金額合計)
            Me.column売価金額合計 = New Global.System.Data.DataColumn("売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売価金額合計)
            Me.column元伝票番号_仕入_返品 = New Global.System.Data.DataColumn("元伝票番号_仕入_返品", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column元伝票番号_仕入_返品)
            Me.column仕入取引区分 = New Global.System.Data.DataColumn("仕入取引区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入取引区分)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.column仕入取引区分C = New Global.System.Data.DataColumn("仕入取引区分C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入取引区分C)
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column選択1 = New Global.System.Data.DataColumn("選択1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択1)
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column仕入企業ＧＬＮ.MaxLength = 13
            Me.column計上店舗ＧＬＮ.MaxLength = 13
            Me.column伝票番号_仕入_返品.MaxLength = 20
            Me.column品別番号.MaxLength = 10
            Me.column発注伝票番号.MaxLength = 13
            Me.column店舗名.MaxLength = 30
            Me.column販売場所.MaxLength = 10
            Me.column元伝票番号_仕入_返品.MaxLength = 20
            Me.column仕入取引区分.MaxLength = 50
            Me.column仕入区分.MaxLength = 50
            Me.column選択.DefaultValue = CType(false,Boolean)
            Me.column選択1.ReadOnly = true
            Me.column選択1.Caption = "選択"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New仕入計上照会_伝票一覧Row() As 仕入計上照会_伝票一覧Row
            Return CType(Me.NewRow,仕入計上照会_伝票一覧Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 仕入計上照会_伝票一覧Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(仕入計上照会_伝票一覧Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 仕入計上照会_伝票一覧RowChanged(Me, New 仕入計上照会_伝票一覧RowChangeEvent(CType(e.Row,仕入計上照会_伝票一覧Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 仕入計上照会_伝票一覧RowChanging(Me, New 仕入計上照会_伝票一覧RowChangeEvent(CType(e.Row,仕入計上照会_伝票一覧Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 仕入計上照会_伝票一覧RowDeleted(Me, New 仕入計上照会_伝票一覧RowChangeEvent(CType(e.Row,仕入計上照会_伝票一覧Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 仕入計上照会_伝票一覧RowDeleting(Me, New 仕入計上照会_伝票一覧RowChangeEvent(CType(e.Row,仕入計上照会_伝票一覧Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove仕入計上照会_伝票一覧Row(ByVal row As 仕入計上照会_伝票一覧Row)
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
            attribute2.FixedValue = "仕入計上照会_伝票一覧DataTable"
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
    Partial Public Class 仕入計上照会CsvDataTable
        Inherits Global.System.Data.TypedTableBase(Of 仕入計上照会CsvRow)
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column百貨店企業コード As Global.System.Data.DataColumn
        
        Private column百貨店企業名 As Global.System.Data.DataColumn
        
        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業コード As Global.System.Data.DataColumn
        
        Private column仕入企業名 As Global.System.Data.DataColumn
        
        Private column支払法人ＧＬＮ As Global.System.Data.DataColumn
        
        Private column支払法人名 As Global.System.Data.DataColumn
        
        Private column計上店舗ＧＬＮ As Global.System.Data.DataColumn
        
        Private column計上店舗名 As Global.System.Data.DataColumn
        
        Private column仕入企業事業所ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業事業所コード As Global.System.Data.DataColumn
        
        Private column仕入取引区分 As Global.System.Data.DataColumn
        
        Private column仕入区分 As Global.System.Data.DataColumn
        
        Private column伝票番号_仕入_返品 As Global.System.Data.DataColumn
        
        Private column元伝票番号_仕入_返品 As Global.System.Data.DataColumn
        
        Private column発注伝票番号 As Global.System.Data.DataColumn
        
        Private column販売場所コード As Global.System.Data.DataColumn
        
        Private column品別番号 As Global.System.Data.DataColumn
        
        Private column買掛計上日 As Global.System.Data.DataColumn
        
        Private column返品メモ As Global.System.Data.DataColumn
        
        Private column税区分 As Global.System.Data.DataColumn
        
        Private column税率 As Global.System.Data.DataColumn
        
        Private column仕入返品伝票売価金額合計 As Global.System.Data.DataColumn
        
        Private column仕入返品伝票原価金額合計 As Global.System.Data.DataColumn
        
        Private column仕入返品伝票消費税金額合計 As Global.System.Data.DataColumn
        
        Private column伝票行番号_仕入_返品 As Global.System.Data.DataColumn
        
        Private column返品理由 As Global.System.Data.DataColumn
        
        Private column百貨店商品コード As Global.System.Data.DataColumn
        
        Private column百貨店商品補助コード As Global.System.Data.DataColumn
        
        Private column取引条件コード As Global.System.Data.DataColumn
        
        Private column仕入返品伝票行売価金額 As Global.System.Data.DataColumn
        
        Private column仕入返品伝票行原価金額 As Global.System.Data.DataColumn
        
        Private column仕入返品伝票行消費税金額 As Global.System.Data.DataColumn
        
        Private column原価率 As Global.System.Data.DataColumn
        
        Private column販売場所区分 As Global.System.Data.DataColumn
        
        Private columnプロパー_セール区分 As Global.System.Data.DataColumn
        
        Private columnデータ処理番号 As Global.System.Data.DataColumn
        
        Private columnPOS番号 As Global.System.Data.DataColumn
        
        Private columnPOSレシート番号 As Global.System.Data.DataColumn
        
        Private column商品コード_GTIN As Global.System.Data.DataColumn
        
        Private column百貨店商品補助コード_単品 As Global.System.Data.DataColumn
        
        Private column取引先型番 As Global.System.Data.DataColumn
        
        Private column商品名称 As Global.System.Data.DataColumn
        
        Private column商品名称半角カナ As Global.System.Data.DataColumn
        
        Private columnメーカーカラーコード As Global.System.Data.DataColumn
        
        Private columnカラー名称半角カナ As Global.System.Data.DataColumn
        
        Private columnカラー名称 As Global.System.Data.DataColumn
        
        Private columnメーカーサイズコード As Global.System.Data.DataColumn
        
        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn
        
        Private columnサイズ名称 As Global.System.Data.DataColumn
        
        Private column小売指示売単価税抜 As Global.System.Data.DataColumn
        
        Private column小売指示売単価税込 As Global.System.Data.DataColumn
        
        Private column実売単価税抜 As Global.System.Data.DataColumn
        
        Private column実売単価税込 As Global.System.Data.DataColumn
        
        Private column原単価税抜 As Global.System.Data.DataColumn
        
        Private column原単価税込 As Global.System.Data.DataColumn
        
        Private column数量_仕入_返品 As Global.System.Data.DataColumn
        
        Private column譲渡年月１ As Global.System.Data.DataColumn
        
        Private column譲渡年月２ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "仕入計上照会Csv"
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
        Public ReadOnly Property 支払法人ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支払法人ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 支払法人名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払法人名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 計上店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column計上店舗ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 計上店舗名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計上店舗名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業事業所ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入企業事業所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業事業所コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入取引区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入取引区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 伝票番号_仕入_返品Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票番号_仕入_返品
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 元伝票番号_仕入_返品Column() As Global.System.Data.DataColumn
            Get
                Return Me.column元伝票番号_仕入_返品
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 発注伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注伝票番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 販売場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 買掛計上日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛計上日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 返品メモColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column返品メモ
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
        Public ReadOnly Property 税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入返品伝票売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入返品伝票売価金額合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入返品伝票原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入返品伝票原価金額合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入返品伝票消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入返品伝票消費税金額合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 伝票行番号_仕入_返品Column() As Global.System.Data.DataColumn
            Get
                Return Me.column伝票行番号_仕入_返品
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 返品理由Column() As Global.System.Data.DataColumn
            Get
                Return Me.column返品理由
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 百貨店商品補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品補助コード
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 仕入計上照会CsvRowChanging As 仕入計上照会CsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 仕入計上照会CsvRowChanged As 仕入計上照会CsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 仕入計上照会CsvRowDeleting As 仕入計上照会CsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 仕入計上照会CsvRowDeleted As 仕入計上照会CsvRowChangeEventHandler
        
    End Class
    
End Class
