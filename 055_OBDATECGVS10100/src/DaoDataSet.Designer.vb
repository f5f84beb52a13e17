Option Strict Off
Option Explicit On

Partial Public Class DaoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 企業情報マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 企業情報マスタRow)
        
        Private supplierGln As Global.System.Data.DataColumn
        
        Private column仕入企業コード As Global.System.Data.DataColumn
        
        Private column仕入企業名称 As Global.System.Data.DataColumn
        
        Private column仕入企業事業所名称 As Global.System.Data.DataColumn
        
        Private supplierBranchGln As Global.System.Data.DataColumn
        
        Private column仕入企業事業所コード As Global.System.Data.DataColumn
        
        Private productShipperGln As Global.System.Data.DataColumn
        
        Private column商品カテゴリー As Global.System.Data.DataColumn
        
        Private column担当者名 As Global.System.Data.DataColumn
        
        Private column電話番号 As Global.System.Data.DataColumn
        
        Private columnリスト表示用 As Global.System.Data.DataColumn
        
        Private column入力状態区分 As Global.System.Data.DataColumn
        
        Private column納品提案開始番号 As Global.System.Data.DataColumn
        
        Private column納品提案終了番号 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 企業情報マスタRowDeleted As 企業情報マスタRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add企業情報マスタRow(ByVal row As 企業情報マスタRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add企業情報マスタRow( _
                    ByVal 仕入企業ＧＬＮ As String,  _
                    ByVal 仕入企業コード As String,  _
                    ByVal 仕入企業名称 As String,  _
                    ByVal 仕入企業事業所名称 As String,  _
                    ByVal 仕入企業事業所ＧＬＮ As String,  _
                    ByVal 仕入企業事業所コード As String,  _
                    ByVal 商品出荷元ＧＬＮ As String,  _
                    ByVal 商品カテゴリー As String,  _
                    ByVal 担当者名 As String,  _
                    ByVal 電話番号 As String,  _
                    ByVal リスト表示用 As String,  _
                    ByVal 入力状態区分 As Short,  _
                    ByVal 納品提案開始番号 As String,  _
                    ByVal 納品提案終了番号 As String) As 企業情報マスタRow
            Dim r As 企業情報マスタRow = CType(Me.NewRow,企業情報マスタRow)
            Dim columnValuesArray() As Object = New Object() {仕入企業ＧＬＮ, 仕入企業コード, 仕入企業名称, 仕入企業事業所名称, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 商品出荷元ＧＬＮ, 商品カテゴリー, 担当者名, 電話番号, リスト表示用, 入力状態区分, 納品提案開始番号, 納品提案終了番号}
            r.ItemArray = columnValuesArray
            Me.Rows.Add(r)
            Return r
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySupplierGlnBranchGln(ByVal 仕入企業ＧＬＮ As String, ByVal 仕入企業事業所ＧＬＮ As String) As 企業情報マスタRow
            Return CType(Me.Rows.Find(New Object() {仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ}),企業情報マスタRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 企業情報マスタDataTable = CType(MyBase.Clone,企業情報マスタDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 企業情報マスタDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.supplierGln = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column仕入企業コード = MyBase.Columns("仕入企業コード")
            Me.column仕入企業名称 = MyBase.Columns("仕入企業名称")
            Me.column仕入企業事業所名称 = MyBase.Columns("仕入企業事業所名称")
            Me.supplierBranchGln = MyBase.Columns("仕入企業事業所ＧＬＮ")
            Me.column仕入企業事業所コード = MyBase.Columns("仕入企業事業所コード")
            Me.productShipperGln = MyBase.Columns("商品出荷元ＧＬＮ")
            Me.column商品カテゴリー = MyBase.Columns("商品カテゴリー")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column電話番号 = MyBase.Columns("電話番号")
            Me.columnリスト表示用 = MyBase.Columns("リスト表示用")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
            Me.column納品提案開始番号 = MyBase.Columns("納品提案開始番号")
            Me.column納品提案終了番号 = MyBase.Columns("納品提案終了番号")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.supplierGln = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.supplierGln)
            Me.column仕入企業コード = New Global.System.Data.DataColumn("仕入企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業コード)
            Me.column仕入企業名称 = New Global.System.Data.DataColumn("仕入企業名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業名称)
            Me.column仕入企業事業所名称 = New Global.System.Data.DataColumn("仕入企業事業所名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所名称)
            Me.supplierBranchGln = New Global.System.Data.DataColumn("仕入企業事業所ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.supplierBranchGln)
            Me.column仕入企業事業所コード = New Global.System.Data.DataColumn("仕入企業事業所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業事業所コード)
            Me.productShipperGln = New Global.System.Data.DataColumn("商品出荷元ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.productShipperGln)
            Me.column商品カテゴリー = New Global.System.Data.DataColumn("商品カテゴリー", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品カテゴリー)
            Me.column担当者名 = New Global.System.Data.DataColumn("担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者名)
            Me.column電話番号 = New Global.System.Data.DataColumn("電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話番号)
            Me.columnリスト表示用 = New Global.System.Data.DataColumn("リスト表示用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnリスト表示用)
            Me.column入力状態区分 = New Global.System.Data.DataColumn("入力状態区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力状態区分)
            Me.column納品提案開始番号 = New Global.System.Data.DataColumn("納品提案開始番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案開始番号)
            Me.column納品提案終了番号 = New Global.System.Data.DataColumn("納品提案終了番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案終了番号)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.supplierGln, Me.supplierBranchGln}, true))
            Me.supplierGln.AllowDBNull = false
            Me.supplierGln.MaxLength = 13
            Me.column仕入企業コード.MaxLength = 6
            Me.column仕入企業名称.MaxLength = 30
            Me.column仕入企業事業所名称.MaxLength = 30
            Me.supplierBranchGln.AllowDBNull = false
            Me.supplierBranchGln.MaxLength = 13
            Me.column仕入企業事業所コード.MaxLength = 8
            Me.productShipperGln.MaxLength = 13
            Me.column商品カテゴリー.MaxLength = 1
            Me.column担当者名.MaxLength = 20
            Me.column電話番号.MaxLength = 20
            Me.columnリスト表示用.ReadOnly = true
            Me.columnリスト表示用.MaxLength = 255
            Me.column納品提案開始番号.MaxLength = 5
            Me.column納品提案終了番号.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New企業情報マスタRow() As 企業情報マスタRow
            Return CType(Me.NewRow,企業情報マスタRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 企業情報マスタRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(企業情報マスタRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 企業情報マスタRowChanged(Me, New 企業情報マスタRowChangeEvent(CType(e.Row,企業情報マスタRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 企業情報マスタRowChanging(Me, New 企業情報マスタRowChangeEvent(CType(e.Row,企業情報マスタRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 企業情報マスタRowDeleted(Me, New 企業情報マスタRowChangeEvent(CType(e.Row,企業情報マスタRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 企業情報マスタRowDeleting(Me, New 企業情報マスタRowChangeEvent(CType(e.Row,企業情報マスタRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove企業情報マスタRow(ByVal row As 企業情報マスタRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DaoDataSet = New DaoDataSet()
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
            attribute2.FixedValue = "企業情報マスタDataTable"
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
    Partial Public Class システム設定DataTable
        Inherits Global.System.Data.TypedTableBase(Of システム設定Row)
        
        Private column区分名称 As Global.System.Data.DataColumn
        
        Private columnコード_値 As Global.System.Data.DataColumn
        
        Private column内容 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "システム設定"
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
        Public ReadOnly Property 区分名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column区分名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property コード_値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnコード_値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 内容Column() As Global.System.Data.DataColumn
            Get
                Return Me.column内容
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As システム設定Row
            Get
                Return CType(Me.Rows(index),システム設定Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event システム設定RowChanging As システム設定RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event システム設定RowChanged As システム設定RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event システム設定RowDeleting As システム設定RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event システム設定RowDeleted As システム設定RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addシステム設定Row(ByVal row As システム設定Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addシステム設定Row(ByVal 区分名称 As String, ByVal コード_値 As String, ByVal 内容 As String) As システム設定Row
            Dim rowシステム設定Row As システム設定Row = CType(Me.NewRow,システム設定Row)
            Dim columnValuesArray() As Object = New Object() {区分名称, コード_値, 内容}
            rowシステム設定Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowシステム設定Row)
            Return rowシステム設定Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy区分名称コード_値(ByVal 区分名称 As String, ByVal コード_値 As String) As システム設定Row
            Return CType(Me.Rows.Find(New Object() {区分名称, コード_値}),システム設定Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As システム設定DataTable = CType(MyBase.Clone,システム設定DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New システム設定DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column区分名称 = MyBase.Columns("区分名称")
            Me.columnコード_値 = MyBase.Columns("コード_値")
            Me.column内容 = MyBase.Columns("内容")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column区分名称 = New Global.System.Data.DataColumn("区分名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column区分名称)
            Me.columnコード_値 = New Global.System.Data.DataColumn("コード_値", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnコード_値)
            Me.column内容 = New Global.System.Data.DataColumn("内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column内容)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column区分名称, Me.columnコード_値}, true))
            Me.column区分名称.AllowDBNull = false
            Me.column区分名称.MaxLength = 30
            Me.columnコード_値.AllowDBNull = false
            Me.columnコード_値.MaxLength = 30
            Me.column内容.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newシステム設定Row() As システム設定Row
            Return CType(Me.NewRow,システム設定Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New システム設定Row(builder)
        End Function
        
    End Class
    
End Class
