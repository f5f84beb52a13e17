Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 支払案内ヘダー_法人DataTable
        Inherits Global.System.Data.TypedTableBase(Of 支払案内ヘダー_法人Row)
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column支払法人ＧＬＮ As Global.System.Data.DataColumn
        
        Private column買掛締日 As Global.System.Data.DataColumn
        
        Private column買掛金支払対象期間開始日 As Global.System.Data.DataColumn
        
        Private column買掛金支払対象期間終了日 As Global.System.Data.DataColumn
        
        Private column買掛金支払日 As Global.System.Data.DataColumn
        
        Private column今回支払高 As Global.System.Data.DataColumn
        
        Private column対象期間 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内ヘダー_法人RowChanging As 支払案内ヘダー_法人RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内ヘダー_法人RowChanged As 支払案内ヘダー_法人RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内ヘダー_法人RowDeleting As 支払案内ヘダー_法人RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内ヘダー_法人RowDeleted As 支払案内ヘダー_法人RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column支払法人ＧＬＮ = MyBase.Columns("支払法人ＧＬＮ")
            Me.column買掛締日 = MyBase.Columns("買掛締日")
            Me.column買掛金支払対象期間開始日 = MyBase.Columns("買掛金支払対象期間開始日")
            Me.column買掛金支払対象期間終了日 = MyBase.Columns("買掛金支払対象期間終了日")
            Me.column買掛金支払日 = MyBase.Columns("買掛金支払日")
            Me.column今回支払高 = MyBase.Columns("今回支払高")
            Me.column対象期間 = MyBase.Columns("対象期間")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column支払法人ＧＬＮ = New Global.System.Data.DataColumn("支払法人ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払法人ＧＬＮ)
            Me.column買掛締日 = New Global.System.Data.DataColumn("買掛締日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛締日)
            Me.column買掛金支払対象期間開始日 = New Global.System.Data.DataColumn("買掛金支払対象期間開始日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛金支払対象期間開始日)
            Me.column買掛金支払対象期間終了日 = New Global.System.Data.DataColumn("買掛金支払対象期間終了日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛金支払対象期間終了日)
            Me.column買掛金支払日 = New Global.System.Data.DataColumn("買掛金支払日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column買掛金支払日)
            Me.column今回支払高 = New Global.System.Data.DataColumn("今回支払高", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column今回支払高)
            Me.column対象期間 = New Global.System.Data.DataColumn("対象期間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column対象期間)
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column支払法人ＧＬＮ.MaxLength = 13
            Me.column対象期間.ReadOnly = true
            Me.column対象期間.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New支払案内ヘダー_法人Row() As 支払案内ヘダー_法人Row
            Return CType(Me.NewRow,支払案内ヘダー_法人Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 支払案内ヘダー_法人Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(支払案内ヘダー_法人Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.支払案内ヘダー_法人RowChangedEvent) Is Nothing) Then
                RaiseEvent 支払案内ヘダー_法人RowChanged(Me, New 支払案内ヘダー_法人RowChangeEvent(CType(e.Row,支払案内ヘダー_法人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.支払案内ヘダー_法人RowChangingEvent) Is Nothing) Then
                RaiseEvent 支払案内ヘダー_法人RowChanging(Me, New 支払案内ヘダー_法人RowChangeEvent(CType(e.Row,支払案内ヘダー_法人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.支払案内ヘダー_法人RowDeletedEvent) Is Nothing) Then
                RaiseEvent 支払案内ヘダー_法人RowDeleted(Me, New 支払案内ヘダー_法人RowChangeEvent(CType(e.Row,支払案内ヘダー_法人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.支払案内ヘダー_法人RowDeletingEvent) Is Nothing) Then
                RaiseEvent 支払案内ヘダー_法人RowDeleting(Me, New 支払案内ヘダー_法人RowChangeEvent(CType(e.Row,支払案内ヘダー_法人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove支払案内ヘダー_法人Row(ByVal row As 支払案内ヘダー_法人Row)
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
            attribute2.FixedValue = "支払案内ヘダー_法人DataTable"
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
    Partial Public Class 支払案内明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of 支払案内明細Row)
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column支払法人ＧＬＮ As Global.System.Data.DataColumn
        
        Private column買掛締日 As Global.System.Data.DataColumn
        
        Private column計上店舗ＧＬＮ As Global.System.Data.DataColumn
        
        Private columnデータ処理番号 As Global.System.Data.DataColumn
        
        Private column仕入取引区分_コード As Global.System.Data.DataColumn
        
        Private column買掛計上日 As Global.System.Data.DataColumn
        
        Private column店舗 As Global.System.Data.DataColumn
        
        Private column伝票番号 As Global.System.Data.DataColumn
        
        Private column仕入取引区分 As Global.System.Data.DataColumn
        
        Private column品別番号 As Global.System.Data.DataColumn
        
        Private column支払案内補助コード As Global.System.Data.DataColumn
        
        Private column支払金額 As Global.System.Data.DataColumn
        
        Private column確認 As Global.System.Data.DataColumn
        
        Private column旧確認 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "支払案内明細"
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
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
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
        Public ReadOnly Property 買掛締日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column買掛締日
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
        Public ReadOnly Property データ処理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnデータ処理番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 仕入取引区分_コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入取引区分_コード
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
        Public ReadOnly Property 店舗Column() As Global.System.Data.DataColumn
            Get
                Return Me.column店舗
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
        Public ReadOnly Property 仕入取引区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入取引区分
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
        Public ReadOnly Property 支払案内補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支払案内補助コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 支払金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.column確認
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 旧確認Column() As Global.System.Data.DataColumn
            Get
                Return Me.column旧確認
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 支払案内明細Row
            Get
                Return CType(Me.Rows(index),支払案内明細Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内明細RowChanging As 支払案内明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内明細RowChanged As 支払案内明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内明細RowDeleting As 支払案内明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 支払案内明細RowDeleted As 支払案内明細RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add支払案内明細Row(ByVal row As 支払案内明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add支払案内明細Row( _
                    ByVal 百貨店企業ＧＬＮ As String,  _
                    ByVal 仕入企業ＧＬＮ As String,  _
                    ByVal 支払法人ＧＬＮ As String,  _
                    ByVal 買掛締日 As Date,  _
                    ByVal 計上店舗ＧＬＮ As String,  _
                    ByVal データ処理番号 As Integer,  _
                    ByVal 仕入取引区分_コード As String,  _
                    ByVal 買掛計上日 As Date,  _
                    ByVal 店舗 As String,  _
                    ByVal 伝票番号 As String,  _
                    ByVal 仕入取引区分 As String,  _
                    ByVal 品別番号 As String,  _
                    ByVal 支払案内補助コード As String,  _
                    ByVal 支払金額 As Decimal,  _
                    ByVal 確認 As Boolean,  _
                    ByVal 旧確認 As Boolean) As 支払案内明細Row
            Dim row支払案内明細Row As 支払案内明細Row = CType(Me.NewRow,支払案内明細Row)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 支払法人ＧＬＮ, 買掛締日, 計上店舗ＧＬＮ, データ処理番号, 仕入取引区分_コード, 買掛計上日, 店舗, 伝票番号, 仕入取引区分, 品別番号, 支払案内補助コード, 支払金額, 確認, 旧確認}
            row支払案内明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(row支払案内明細Row)
            Return row支払案内明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 支払案内明細DataTable = CType(MyBase.Clone,支払案内明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 支払案内明細DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column支払法人ＧＬＮ = MyBase.Columns("支払法人ＧＬＮ")
            Me.column買掛締日 = MyBase.Columns("買掛締日")
            Me.column計上店舗ＧＬＮ = MyBase.Columns("計上店舗ＧＬＮ")
            Me.columnデータ処理番号 = MyBase.Columns("データ処理番号")
            Me.column仕入取引区分_コード = MyBase.Columns("仕入取引区分_コード")
            Me.column買掛計上日 = MyBase.Columns("買掛計上日")
            Me.column店舗 = MyBase.Columns("店舗")
            Me.column伝票番号 = MyBase.Columns("伝票番号")
            Me.column仕入取引区分 = MyBase.Columns("仕入取引区分")
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column支払案内補助コード = MyBase.Columns("支払案内補助コード")
            Me.column支払金額 = MyBase.Columns("支払金額")
            Me.column確認 = MyBase.Columns("確認")
            Me.column旧確認 = MyBase.Columns("旧確認")
        End Sub
        
    End Class
    
End Class
