Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 商品マスタ_カタログ_企業別DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_企業別Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 統括条件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column統括条件コード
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 商品マスタ_カタログ_企業別Row
            Get
                Return CType(Me.Rows(index),商品マスタ_カタログ_企業別Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_企業別RowChanging As 商品マスタ_カタログ_企業別RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_企業別RowChanged As 商品マスタ_カタログ_企業別RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_企業別RowDeleting As 商品マスタ_カタログ_企業別RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_企業別RowDeleted As 商品マスタ_カタログ_企業別RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add商品マスタ_カタログ_企業別Row(ByVal row As 商品マスタ_カタログ_企業別Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add商品マスタ_カタログ_企業別Row(ByVal 取引先型番 As String, ByVal 百貨店企業ＧＬＮ As String, ByVal スタイル原単価税抜 As Decimal, ByVal スタイル原単価税込 As Decimal, ByVal スタイル別目標消化率 As Decimal, ByVal バイヤーコード As String, ByVal 統括条件コード As String, ByVal 値札種別 As String) As 商品マスタ_カタログ_企業別Row
            Dim row商品マスタ_カタログ_企業別Row As 商品マスタ_カタログ_企業別Row = CType(Me.NewRow,商品マスタ_カタログ_企業別Row)
            Dim columnValuesArray() As Object = New Object() {取引先型番, 百貨店企業ＧＬＮ, スタイル原単価税抜, スタイル原単価税込, スタイル別目標消化率, バイヤーコード, 統括条件コード, 値札種別}
            row商品マスタ_カタログ_企業別Row.ItemArray = columnValuesArray
            Me.Rows.Add(row商品マスタ_カタログ_企業別Row)
            Return row商品マスタ_カタログ_企業別Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy取引先型番百貨店企業ＧＬＮ(ByVal 取引先型番 As String, ByVal 百貨店企業ＧＬＮ As String) As 商品マスタ_カタログ_企業別Row
            Return CType(Me.Rows.Find(New Object() {取引先型番, 百貨店企業ＧＬＮ}),商品マスタ_カタログ_企業別Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 商品マスタ_カタログ_企業別DataTable = CType(MyBase.Clone,商品マスタ_カタログ_企業別DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 商品マスタ_カタログ_企業別DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.columnスタイル原単価税抜 = MyBase.Columns("スタイル原単価税抜")
            Me.columnスタイル原単価税込 = MyBase.Columns("スタイル原単価税込")
            Me.columnスタイル別目標消化率 = MyBase.Columns("スタイル別目標消化率")
            Me.columnバイヤーコード = MyBase.Columns("バイヤーコード")
            Me.column統括条件コード = MyBase.Columns("統括条件コード")
            Me.column値札種別 = MyBase.Columns("値札種別")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.columnスタイル原単価税抜 = New Global.System.Data.DataColumn("スタイル原単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnスタイル原単価税抜)
            Me.columnスタイル原単価税込 = New Global.System.Data.DataColumn("スタイル原単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnスタイル原単価税込)
            Me.columnスタイル別目標消化率 = New Global.System.Data.DataColumn("スタイル別目標消化率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnスタイル別目標消化率)
            Me.columnバイヤーコード = New Global.System.Data.DataColumn("バイヤーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnバイヤーコード)
            Me.column統括条件コード = New Global.System.Data.DataColumn("統括条件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column統括条件コード)
            Me.column値札種別 = New Global.System.Data.DataColumn("値札種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column値札種別)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column取引先型番, Me.column百貨店企業ＧＬＮ}, true))
            Me.column取引先型番.AllowDBNull = false
            Me.column取引先型番.MaxLength = 30
            Me.column百貨店企業ＧＬＮ.AllowDBNull = false
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.columnバイヤーコード.MaxLength = 4
            Me.column統括条件コード.MaxLength = 10
            Me.column値札種別.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New商品マスタ_カタログ_企業別Row() As 商品マスタ_カタログ_企業別Row
            Return CType(Me.NewRow,商品マスタ_カタログ_企業別Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 商品マスタ_カタログ_企業別Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(商品マスタ_カタログ_企業別Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.商品マスタ_カタログ_企業別RowChangedEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_企業別RowChanged(Me, New 商品マスタ_カタログ_企業別RowChangeEvent(CType(e.Row,商品マスタ_カタログ_企業別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.商品マスタ_カタログ_企業別RowChangingEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_企業別RowChanging(Me, New 商品マスタ_カタログ_企業別RowChangeEvent(CType(e.Row,商品マスタ_カタログ_企業別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.商品マスタ_カタログ_企業別RowDeletedEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_企業別RowDeleted(Me, New 商品マスタ_カタログ_企業別RowChangeEvent(CType(e.Row,商品マスタ_カタログ_企業別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.商品マスタ_カタログ_企業別RowDeletingEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_企業別RowDeleting(Me, New 商品マスタ_カタログ_企業別RowChangeEvent(CType(e.Row,商品マスタ_カタログ_企業別Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove商品マスタ_カタログ_企業別Row(ByVal row As 商品マスタ_カタログ_企業別Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSyohinMstDao = New dsSyohinMstDao()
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
            attribute2.FixedValue = "商品マスタ_カタログ_企業別DataTable"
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
    Partial Public Class 商品マスタ_カタログ_単品DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_単品Row)
        
        Private column取引先型番 As Global.System.Data.DataColumn
        
        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn
        
        Private columnレシート商品名 As Global.System.Data.DataColumn
        
        Private columnレシート商品名半角カナ As Global.System.Data.DataColumn
        
        Private column商品単品名称 As Global.System.Data.DataColumn
        
        Private column商品単品名称半角カナ As Global.System.Data.DataColumn
        
        Private column標準カラーコード As Global.System.Data.DataColumn
        
        Private columnメーカーカラーコード As Global.System.Data.DataColumn
        
        Private columnカラー名称 As Global.System.Data.DataColumn
        
        Private columnカラー名称半角カナ As Global.System.Data.DataColumn
        
        Private column共通サイズコード As Global.System.Data.DataColumn
        
        Private columnメーカーサイズコード As Global.System.Data.DataColumn
        
        Private columnサイズ名称 As Global.System.Data.DataColumn
        
        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn
        
        Private column小売指示売単価税抜 As Global.System.Data.DataColumn
        
        Private column小売指示売単価税込 As Global.System.Data.DataColumn
        
        Private columnメーカー希望小売価格税抜_GTIN As Global.System.Data.DataColumn
        
        Private columnメーカー希望小売価格税込_GTIN As Global.System.Data.DataColumn
        
        Private columnＧＴＩＮ原価税抜 As Global.System.Data.DataColumn
        
        Private columnＧＴＩＮ原価税込 As Global.System.Data.DataColumn
        
        Private column商品属性_単品_００ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_０１ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_０２ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_０３ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_０４ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_０５ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_０６ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_０７ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_０８ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_０９ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１０ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１１ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１２ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１３ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１４ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１５ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１６ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１７ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１８ As Global.System.Data.DataColumn
        
        Private column商品属性_単品_１９ As Global.System.Data.DataColumn
        
        Private column初回作成日 As Global.System.Data.DataColumn
        
        Private column最終更新日 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "商品マスタ_カタログ_単品"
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
        Public ReadOnly Property 取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード_ＧＴＩＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property レシート商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnレシート商品名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property レシート商品名半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnレシート商品名半角カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品単品名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品単品名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品単品名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品単品名称半角カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 標準カラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column標準カラーコード
            End Get
        End Property
        
    End Class
    
End Class
