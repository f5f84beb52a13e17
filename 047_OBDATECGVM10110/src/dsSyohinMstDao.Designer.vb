Option Strict Off
Option Explicit On

Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 商品マスタ_カタログ_型番_表示DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_型番_表示Row)
        
        Private column取引先型番 As Global.System.Data.DataColumn
        
        Private column取引先型番補助 As Global.System.Data.DataColumn
        
        Private columnグループ As Global.System.Data.DataColumn
        
        Private column商品名称 As Global.System.Data.DataColumn
        
        Private column展開予定開始日 As Global.System.Data.DataColumn
        
        Private column展開予定終了日 As Global.System.Data.DataColumn
        
        Private columnメーカー希望小売価格税抜_スタイル As Global.System.Data.DataColumn
        
        Private columnメーカー希望小売価格税込_スタイル As Global.System.Data.DataColumn
        
        Private columnシーズンコード As Global.System.Data.DataColumn
        
        Private columnメーカーブランド As Global.System.Data.DataColumn
        
        Private column商品標準分類コード As Global.System.Data.DataColumn
        
        Private column税区分 As Global.System.Data.DataColumn
        
        Private column有効日 As Global.System.Data.DataColumn
        
        Private column削除予定日 As Global.System.Data.DataColumn
        
        Private column発注単位入数 As Global.System.Data.DataColumn
        
        Private column売価 As Global.System.Data.DataColumn
        
        Private column選択 As Global.System.Data.DataColumn
        
        Private column入力状態区分 As Global.System.Data.DataColumn
        
        Private columnシーズン表示 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_型番_表示RowChanging As 商品マスタ_カタログ_型番_表示RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_型番_表示RowChanged As 商品マスタ_カタログ_型番_表示RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_型番_表示RowDeleting As 商品マスタ_カタログ_型番_表示RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_型番_表示RowDeleted As 商品マスタ_カタログ_型番_表示RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add商品マスタ_カタログ_型番_表示Row(ByVal row As 商品マスタ_カタログ_型番_表示Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add商品マスタ_カタログ_型番_表示Row( _
                    ByVal 取引先型番 As String,  _
                    ByVal 取引先型番補助 As String,  _
                    ByVal グループ As String,  _
                    ByVal 商品名称 As String,  _
                    ByVal 展開予定開始日 As Date,  _
                    ByVal 展開予定終了日 As Date,  _
                    ByVal メーカー希望小売価格税抜_スタイル As Decimal,  _
                    ByVal メーカー希望小売価格税込_スタイル As Decimal,  _
                    ByVal シーズンコード As String,  _
                    ByVal メーカーブランド As String,  _
                    ByVal 商品標準分類コード As String,  _
                    ByVal 税区分 As String,  _
                    ByVal 有効日 As Date,  _
                    ByVal 削除予定日 As Date,  _
                    ByVal 発注単位入数 As Integer,  _
                    ByVal 売価 As Decimal,  _
                    ByVal 選択 As Boolean,  _
                    ByVal 入力状態区分 As Short,  _
                    ByVal シーズン表示 As String) As 商品マスタ_カタログ_型番_表示Row
            Dim row1 As 商品マスタ_カタログ_型番_表示Row = CType(Me.NewRow,商品マスタ_カタログ_型番_表示Row)
            Dim columnValuesArray() As Object = New Object() {取引先型番, 取引先型番補助, グループ, 商品名称, 展開予定開始日, 展開予定終了日, メーカー希望小売価格税抜_スタイル, メーカー希望小売価格税込_スタイル, シーズンコード, メーカーブランド, 商品標準分類コード, 税区分, 有効日, 削除予定日, 発注単位入数, 売価, 選択, 入力状態区分, シーズン表示}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy取引先型番(ByVal 取引先型番 As String) As 商品マスタ_カタログ_型番_表示Row
            Return CType(Me.Rows.Find(New Object() {取引先型番}),商品マスタ_カタログ_型番_表示Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 商品マスタ_カタログ_型番_表示DataTable = CType(MyBase.Clone,商品マスタ_カタログ_型番_表示DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 商品マスタ_カタログ_型番_表示DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
            Me.columnグループ = MyBase.Columns("グループ")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column展開予定開始日 = MyBase.Columns("展開予定開始日")
            Me.column展開予定終了日 = MyBase.Columns("展開予定終了日")
            Me.columnメーカー希望小売価格税抜_スタイル = MyBase.Columns("メーカー希望小売価格税抜_スタイル")
            Me.columnメーカー希望小売価格税込_スタイル = MyBase.Columns("メーカー希望小売価格税込_スタイル")
            Me.columnシーズンコード = MyBase.Columns("シーズンコード")
            Me.columnメーカーブランド = MyBase.Columns("メーカーブランド")
            Me.column商品標準分類コード = MyBase.Columns("商品標準分類コード")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column有効日 = MyBase.Columns("有効日")
            Me.column削除予定日 = MyBase.Columns("削除予定日")
            Me.column発注単位入数 = MyBase.Columns("発注単位入数")
            Me.column売価 = MyBase.Columns("売価")
            Me.column選択 = MyBase.Columns("選択")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
            Me.columnシーズン表示 = MyBase.Columns("シーズン表示")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column取引先型番補助 = New Global.System.Data.DataColumn("取引先型番補助", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番補助)
            Me.columnグループ = New Global.System.Data.DataColumn("グループ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnグループ)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.column展開予定開始日 = New Global.System.Data.DataColumn("展開予定開始日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定開始日)
            Me.column展開予定終了日 = New Global.System.Data.DataColumn("展開予定終了日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定終了日)
            Me.columnメーカー希望小売価格税抜_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税抜_スタイル", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税抜_スタイル)
            Me.columnメーカー希望小売価格税込_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税込_スタイル", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税込_スタイル)
            Me.columnシーズンコード = New Global.System.Data.DataColumn("シーズンコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシーズンコード)
            Me.columnメーカーブランド = New Global.System.Data.DataColumn("メーカーブランド", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーブランド)
            Me.column商品標準分類コード = New Global.System.Data.DataColumn("商品標準分類コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品標準分類コード)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.column有効日 = New Global.System.Data.DataColumn("有効日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効日)
            Me.column削除予定日 = New Global.System.Data.DataColumn("削除予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column削除予定日)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.column売価 = New Global.System.Data.DataColumn("売価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売価)
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column入力状態区分 = New Global.System.Data.DataColumn("入力状態区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力状態区分)
            Me.columnシーズン表示 = New Global.System.Data.DataColumn("シーズン表示", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシーズン表示)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column取引先型番}, true))
            Me.column取引先型番.AllowDBNull = false
            Me.column取引先型番.Unique = true
            Me.column取引先型番.MaxLength = 30
            Me.column取引先型番補助.MaxLength = 10
            Me.columnグループ.MaxLength = 6
            Me.column商品名称.MaxLength = 50
            Me.columnシーズンコード.MaxLength = 2
            Me.columnメーカーブランド.MaxLength = 6
            Me.column商品標準分類コード.MaxLength = 6
            Me.column税区分.MaxLength = 1
            Me.column選択.DefaultValue = CType(false,Object)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New商品マスタ_カタログ_型番_表示Row() As 商品マスタ_カタログ_型番_表示Row
            Return CType(Me.NewRow,商品マスタ_カタログ_型番_表示Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 商品マスタ_カタログ_型番_表示Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(商品マスタ_カタログ_型番_表示Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.商品マスタ_カタログ_型番_表示RowChangedEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_型番_表示RowChanged(Me, New 商品マスタ_カタログ_型番_表示RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番_表示Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.商品マスタ_カタログ_型番_表示RowChangingEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_型番_表示RowChanging(Me, New 商品マスタ_カタログ_型番_表示RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番_表示Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.商品マスタ_カタログ_型番_表示RowDeletedEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_型番_表示RowDeleted(Me, New 商品マスタ_カタログ_型番_表示RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番_表示Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.商品マスタ_カタログ_型番_表示RowDeletingEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_型番_表示RowDeleting(Me, New 商品マスタ_カタログ_型番_表示RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番_表示Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove商品マスタ_カタログ_型番_表示Row(ByVal row As 商品マスタ_カタログ_型番_表示Row)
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
            attribute2.FixedValue = "商品マスタ_カタログ_型番_表示DataTable"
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
    Partial Public Class 商品マスタ_カタログ_企業別DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_企業別Row)
        
        Private column取引先型番 As Global.System.Data.DataColumn
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private columnスタイル原単価税抜 As Global.System.Data.DataColumn
        
        Private columnスタイル原単価税込 As Global.System.Data.DataColumn
        
        Private columnスタイル別目標消化率 As Global.System.Data.DataColumn
        
        Private columnバイヤーコード As Global.System.Data.DataColumn
        
        Private column統括条件コード As Global.System.Data.DataColumn
        
        Private column値札種別 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "商品マスタ_カタログ_企業別"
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
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property スタイル原単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnスタイル原単価税抜
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property スタイル原単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnスタイル原単価税込
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property スタイル別目標消化率Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnスタイル別目標消化率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property バイヤーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnバイヤーコード
            End Get
        End Property
        
    End Class
    
End Class
