'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDao"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class dsDao
    Inherits Global.System.Data.DataSet

    Private table店頭在庫履歴 As 店頭在庫履歴DataTable

    Private table店頭在庫履歴_仕入 As 店頭在庫履歴_仕入DataTable

    Private table店頭在庫履歴_品別 As 店頭在庫履歴_品別DataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket InitClass, so the three tables, their columns and the
        ' unique key on 店頭在庫履歴 are set up as one initialization batch before the instance is
        ' handed to callers.
        Me.BeginInit()
        Me.InitClass()
        ' The handler is attached only after InitClass has added the three tables. It acts on
        ' removals alone, so building the schema never triggers a rebind of the typed fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The third argument tells the base constructor not to build the schema itself. The
        ' branches below decide how to rebuild it from what was serialized.
        MyBase.New(info, context, False)
        ' In binary form the base has already restored the tables, each through its own
        ' serialization constructor, which binds that table's column fields. InitVars(False)
        ' therefore only reattaches the three table fields and skips the per-table column
        ' rebinding.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string under the XmlSchema key of the SerializationInfo,
        ' and both branches below parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' With the schema included, it is first parsed into a plain DataSet. Only tables bearing
        ' the three known names are wrapped in the typed table classes. Any other table in the
        ' parsed schema reaches this instance only through the Merge below, as an ordinary
        ' DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            ' Clearing the resolver stops the reader from fetching any external resource that the
            ' schema text refers to.
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)
            ' A missing name is simply skipped, so the matching typed field is left Nothing by
            ' InitVars rather than causing an error here. The wrapping constructor copies only
            ' table-level settings; the columns arrive later with the Merge.
            If (Not (ds.Tables("店頭在庫履歴")) Is Nothing) Then
                MyBase.Tables.Add(New 店頭在庫履歴DataTable(ds.Tables("店頭在庫履歴")))
            End If
            If (Not (ds.Tables("店頭在庫履歴_仕入")) Is Nothing) Then
                MyBase.Tables.Add(New 店頭在庫履歴_仕入DataTable(ds.Tables("店頭在庫履歴_仕入")))
            End If
            If (Not (ds.Tables("店頭在庫履歴_品別")) Is Nothing) Then
                MyBase.Tables.Add(New 店頭在庫履歴_品別DataTable(ds.Tables("店頭在庫履歴_品別")))
            End If
            ' DataSet-level settings are copied from the parsed schema before merging, so the
            ' merge and the rows loaded afterwards use the incoming name, namespace, locale, case
            ' rules and constraint enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables added above have no columns yet. Merge with preserveChanges False
            ' and MissingSchemaAction.Add fills them with the columns and constraints of the
            ' parsed schema and adds any unknown tables as well.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' This has to run after the Merge, because only then do the typed tables hold columns
            ' for their column fields to bind to.
            Me.InitVars()
        Else
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.XmlResolver = Nothing
            ' Without an included schema, the text is read straight into this instance rather than
            ' through an intermediate DataSet, and no typed tables are wrapped here.
            Me.ReadXmlSchema(schemaReader)
        End If
        ' Row data is loaded only after the schema is in place, since rows need their columns and
        ' constraints to exist first.
        Me.GetSerializationData(info, context)
        ' Attached last, as in the public constructor, so the table additions made above never
        ' fire it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property 店頭在庫履歴() As 店頭在庫履歴DataTable
        Get
            ' Returns the cached field, never a fresh lookup by name. A caller gets Nothing when
            ' deserialization found no table of this name.
            Return Me.table店頭在庫履歴
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property 店頭在庫履歴_仕入() As 店頭在庫履歴_仕入DataTable
        Get
            ' Cached like the other table properties. The value is refreshed by InitVars,
            ' including after a table removal seen by SchemaChanged.
            Return Me.table店頭在庫履歴_仕入
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property 店頭在庫履歴_品別() As 店頭在庫履歴_品別DataTable
        Get
            ' Cached like the other table properties, and Nothing when the table is absent from
            ' the collection.
            Return Me.table店頭在庫履歴_品別
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The getter and setter work only on the private field. The value therefore survives
            ' Clone only because Clone assigns it explicitly.
            Return Me._schemaSerializationMode
        End Get
        Set(value As Global.System.Data.SchemaSerializationMode)
            ' No validation is done here; any enumeration value is stored exactly as given.
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base member only to hide it from designer serialization. The collection
            ' returned is the base one, so changes made through it still fire the
            ' CollectionChanged handlers attached in the constructors.
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: it is hidden from designer serialization and returns the base
            ' collection unchanged. InitClass defines no relations for this DataSet.
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the three tables through the same BeginInit, InitClass and EndInit sequence as
        ' the public constructor. Unlike the constructor, it attaches no SchemaChanged handler.
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new dsDao. InitVars then points the copy's table
        ' fields and column fields at the copy's own tables; without it, the typed properties on
        ' the copy would not match its Tables collection.
        Dim cln As dsDao = CType(MyBase.Clone, dsDao)
        cln.InitVars()
        ' The mode is not part of the schema that the base copies, so it is carried across by hand
        ' from the private field.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Always False, so designers do not persist the Tables collection. The tables are
        ' recreated by InitClass instead.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' False for the same reason as Tables, and InitClass adds no relations that would need
        ' persisting.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The branch is chosen from the reader's content, not from the private field. In
        ' IncludeSchema mode the XML carries its own schema, so this instance is emptied and
        ' rebuilt from it. Otherwise the XML is read into the schema this instance already has.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the tables that InitClass created. Without it, adding typed tables
            ' with the same names below would fail, because a DataSet cannot hold two tables with
            ' the same name.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads both the schema and the rows into the plain DataSet, so the Merge below brings
            ' the data across as well, not only the columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("店頭在庫履歴")) Is Nothing) Then
                MyBase.Tables.Add(New 店頭在庫履歴DataTable(ds.Tables("店頭在庫履歴")))
            End If
            If (Not (ds.Tables("店頭在庫履歴_仕入")) Is Nothing) Then
                MyBase.Tables.Add(New 店頭在庫履歴_仕入DataTable(ds.Tables("店頭在庫履歴_仕入")))
            End If
            If (Not (ds.Tables("店頭在庫履歴_品別")) Is Nothing) Then
                MyBase.Tables.Add(New 店頭在庫履歴_品別DataTable(ds.Tables("店頭在庫履歴_品別")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Copies columns, constraints and rows from the parsed DataSet into the typed tables,
            ' adding any columns or tables that are not yet present here.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Reads the data into the existing schema. InitVars afterwards rebinds the typed
            ' fields in case reading changed the table collection.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to a memory stream and then parsed back, which turns this
        ' instance's schema into an XmlSchema object for the schema-provider methods below.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream after writing. Without this, the reader would start at the end of the
        ' freshly written schema and find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        ' Shorthand for the full rebind, column fields included. It is used after Merge, Clone and
        ' ReadXml, and when SchemaChanged sees a table removal.
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup yields Nothing when no table has this name, which leaves the field Nothing. A
        ' table of this name that is not of the typed class would make the CType throw
        ' InvalidCastException.
        Me.table店頭在庫履歴 = CType(MyBase.Tables("店頭在庫履歴"), 店頭在庫履歴DataTable)
        ' When initTable is False, the per-table column rebinding is skipped. The binary
        ' deserialization path passes False because each table's serialization constructor has
        ' already bound its own columns. The Nothing checks cover tables that are absent.
        If (initTable = True) Then
            If (Not (Me.table店頭在庫履歴) Is Nothing) Then
                Me.table店頭在庫履歴.InitVars()
            End If
        End If
        ' Same lookup and optional column rebind for the second table.
        Me.table店頭在庫履歴_仕入 = CType(MyBase.Tables("店頭在庫履歴_仕入"), 店頭在庫履歴_仕入DataTable)
        If (initTable = True) Then
            If (Not (Me.table店頭在庫履歴_仕入) Is Nothing) Then
                Me.table店頭在庫履歴_仕入.InitVars()
            End If
        End If
        ' Same lookup and optional column rebind for the third table.
        Me.table店頭在庫履歴_品別 = CType(MyBase.Tables("店頭在庫履歴_品別"), 店頭在庫履歴_品別DataTable)
        If (initTable = True) Then
            If (Not (Me.table店頭在庫履歴_品別) Is Nothing) Then
                Me.table店頭在庫履歴_品別.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        ' Sets the DataSet identity that is written into its XML and schema. The namespace set
        ' here is also read, through a freshly built dsDao, by GetTypedDataSetSchema and by each
        ' table's GetTypedTableSchema.
        Me.DataSetName = "dsDao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDao.xsd"
        ' With constraints enforced, the six-column unique key on 店頭在庫履歴, the non-null rules and
        ' the length limits are all checked as rows are added or changed.
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are added in this order, so they sit at indexes 0, 1 and 2 of the Tables
        ' collection. The fields keep direct references, so no lookup by name is needed
        ' afterwards.
        Me.table店頭在庫履歴 = New 店頭在庫履歴DataTable()
        MyBase.Tables.Add(Me.table店頭在庫履歴)
        Me.table店頭在庫履歴_仕入 = New 店頭在庫履歴_仕入DataTable()
        MyBase.Tables.Add(Me.table店頭在庫履歴_仕入)
        Me.table店頭在庫履歴_品別 = New 店頭在庫履歴_品別DataTable()
        MyBase.Tables.Add(Me.table店頭在庫履歴_品別)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerialize店頭在庫履歴() As Boolean
        ' Always False, so design-time serialization never writes this table's contents out as a
        ' property value.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerialize店頭在庫履歴_仕入() As Boolean
        ' Same rule as the other ShouldSerialize members: the table is never persisted as a
        ' designer property.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerialize店頭在庫履歴_品別() As Boolean
        ' Same rule applied to the third table.
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind. Removing, say, 店頭在庫履歴_品別 from Tables would leave its
        ' field pointing at a detached table until InitVars resets it to Nothing. Additions are
        ' ignored, so a table added later under one of the three names is not picked up until
        ' InitVars runs for some other reason.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Schema provider named by the XmlSchemaProvider attribute on the class. The returned
        ' complex type holds a single wildcard element in the dataset namespace. The full dataset
        ' schema is added to xs unless an equal copy is already registered there. A whole dsDao is
        ' built just to obtain its namespace and serialized schema.
        Dim ds As dsDao = New dsDao()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A byte comparison is needed only when xs already holds schemas for the same target
        ' namespace. Otherwise the schema is simply added at the end.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The new schema is serialized once into s1. Each existing schema in that
                ' namespace is then serialized into s2 for comparison against it.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write keeps bytes from an earlier candidate out of
                    ' the next comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Serialized forms of different lengths cannot be equal, so the byte loop is
                    ' skipped for them.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Both streams are read in step while their bytes agree. Reaching the end
                        ' of s1 is then taken as a match, and the type is returned without adding
                        ' a second copy of the schema.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' Both streams are closed whether the method returns from inside the loop or falls
                ' through to the add.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when the namespace was new to xs or no candidate matched. The schema is
        ' registered before the wildcard type is returned.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Handler signature for the four typed row events of 店頭在庫履歴DataTable. Its argument carries the
    ''' typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub 店頭在庫履歴RowChangeEventHandler(ByVal sender As Object, ByVal e As 店頭在庫履歴RowChangeEvent)

    ''' <summary>
    ''' Same signature pattern, used by the events of 店頭在庫履歴_仕入DataTable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub 店頭在庫履歴_仕入RowChangeEventHandler(ByVal sender As Object, ByVal e As 店頭在庫履歴_仕入RowChangeEvent)

    ''' <summary>
    ''' Same signature pattern, used by the events of 店頭在庫履歴_品別DataTable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub 店頭在庫履歴_品別RowChangeEventHandler(ByVal sender As Object, ByVal e As 店頭在庫履歴_品別RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class 店頭在庫履歴DataTable
        Inherits Global.System.Data.TypedTableBase(Of 店頭在庫履歴Row)

        ''' <summary>
        ''' Column fields are set when InitClass creates the columns, and are reset by InitVars
        ''' after cloning or deserialization. The row class reaches them through the table's Column
        ''' properties, so a stale field would make the row properties address a column the table no
        ''' longer holds.
        ''' </summary>
        Private column品別番号 As Global.System.Data.DataColumn

        Private column帳簿在庫数量 As Global.System.Data.DataColumn

        Private column棚卸在庫数量 As Global.System.Data.DataColumn

        Private column商品コード_ＧＴＩＮ As Global.System.Data.DataColumn

        Private column取引先型番 As Global.System.Data.DataColumn

        Private columnカラー名称 As Global.System.Data.DataColumn

        Private columnサイズ名称 As Global.System.Data.DataColumn

        Private column商品名称 As Global.System.Data.DataColumn

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column百貨店企業コード As Global.System.Data.DataColumn

        Private column百貨店企業名 As Global.System.Data.DataColumn

        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn

        Private column仕入企業コード As Global.System.Data.DataColumn

        Private column仕入企業名 As Global.System.Data.DataColumn

        Private column在庫店舗ＧＬＮ As Global.System.Data.DataColumn

        Private column在庫店舗名 As Global.System.Data.DataColumn

        Private column商品コード As Global.System.Data.DataColumn

        Private column単品ダラー区分 As Global.System.Data.DataColumn

        Private column百貨店商品コード As Global.System.Data.DataColumn

        Private column百貨店商品補助コード As Global.System.Data.DataColumn

        Private column取引条件コード As Global.System.Data.DataColumn

        ''' <summary>
        ''' One of the six key columns, together with 品別番号, 仕入企業ＧＬＮ, 商品コード, 在庫店舗ＧＬＮ and 百貨店企業ＧＬＮ.
        ''' </summary>
        Private column在庫日付 As Global.System.Data.DataColumn

        Private column仕入区分 As Global.System.Data.DataColumn

        Private column取引先型番補助 As Global.System.Data.DataColumn

        Private column商品名称半角カナ As Global.System.Data.DataColumn

        Private columnメーカーカラーコード As Global.System.Data.DataColumn

        Private columnカラー名称半角カナ As Global.System.Data.DataColumn

        Private columnメーカーサイズコード As Global.System.Data.DataColumn

        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn

        Private column小売指示売単価税抜 As Global.System.Data.DataColumn

        Private column小売指示売単価税込 As Global.System.Data.DataColumn

        Private columnメーカー希望小売価格税抜 As Global.System.Data.DataColumn

        Private columnメーカー希望小売価格税込 As Global.System.Data.DataColumn

        Private column初回作成日 As Global.System.Data.DataColumn

        Private column最終更新日 As Global.System.Data.DataColumn

        Private column表示型番 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' The name is set before InitClass because dsDao finds the table by this exact name,
            ' both in InitVars and in the deserialization paths.
            Me.TableName = "店頭在庫履歴"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used only while rebuilding from a parsed schema. It copies the name, prefix and
            ' capacity. Case sensitivity, locale and namespace are copied only when they differ
            ' from the source table's DataSet, so otherwise they follow the containing dsDao. No
            ' columns are created here; the later Merge adds them. The source table must belong to
            ' a DataSet, or the comparisons throw NullReferenceException.
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns from the serialized data first, then InitVars binds
            ' the column fields to them.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column. After InitVars it is Nothing if the table has no
                ' column of this name.
                Return Me.column品別番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 帳簿在庫数量Column() As Global.System.Data.DataColumn
            Get
                ' Decimal column that accepts DBNull. Reading a null value through the row
                ' property raises StrongTypingException, so check Is帳簿在庫数量Null first.
                Return Me.column帳簿在庫数量
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 棚卸在庫数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column棚卸在庫数量
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                ' String column limited to 14 characters by InitClass; it accepts DBNull.
                Return Me.column商品コード_ＧＴＩＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property カラー名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                ' Non-null key column limited to 13 characters, the same limit as the other two
                ' ＧＬＮ key columns.
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 百貨店企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 百貨店企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 仕入企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 仕入企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 在庫店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column在庫店舗ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 在庫店舗名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column在庫店舗名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 単品ダラー区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column単品ダラー区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 百貨店商品補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店商品補助コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 取引条件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column取引条件コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 在庫日付Column() As Global.System.Data.DataColumn
            Get
                ' Date key column. Because it is non-null, the row getter reads it without a
                ' DBNull guard.
                Return Me.column在庫日付
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 取引先型番補助Column() As Global.System.Data.DataColumn
            Get
                Return Me.column取引先型番補助
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 商品名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーカラーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property カラー名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property サイズ名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称半角カナ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 小売指示売単価税抜Column() As Global.System.Data.DataColumn
            Get
                ' Decimal column. InitClass sets no MaxLength on any decimal or date column.
                Return Me.column小売指示売単価税抜
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 小売指示売単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税込
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property メーカー希望小売価格税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税抜
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property メーカー希望小売価格税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税込
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 初回作成日Column() As Global.System.Data.DataColumn
            Get
                ' Date column that, unlike 在庫日付, accepts DBNull.
                Return Me.column初回作成日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 最終更新日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 表示型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts Rows, which keeps rows marked Deleted until AcceptChanges. The number can
                ' therefore include rows that are pending deletion.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 店頭在庫履歴Row
            Get
                ' Casts the untyped row at the index. An index outside 0 to Count-1 throws from
                ' the Rows collection.
                Return CType(Me.Rows(index), 店頭在庫履歴Row)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events. They are raised only from the OnRow overrides
        ''' below, and only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴RowChanging As 店頭在庫履歴RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴RowChanged As 店頭在庫履歴RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴RowDeleting As 店頭在庫履歴RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴RowDeleted As 店頭在庫履歴RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub Add店頭在庫履歴Row(ByVal row As 店頭在庫履歴Row)
            ' The row must come from this table's NewRow. Adding it checks the unique key and the
            ' non-null rules while EnforceConstraints is on.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function Add店頭在庫履歴Row(ByVal 品別番号 As String, ByVal 帳簿在庫数量 As Decimal, ByVal 棚卸在庫数量 As Decimal, ByVal 商品コード_ＧＴＩＮ As String, ByVal 取引先型番 As String, ByVal カラー名称 As String, ByVal サイズ名称 As String, ByVal 商品名称 As String, ByVal 百貨店企業ＧＬＮ As String, ByVal 百貨店企業コード As String, ByVal 百貨店企業名 As String, ByVal 仕入企業ＧＬＮ As String, ByVal 仕入企業コード As String, ByVal 仕入企業名 As String, ByVal 在庫店舗ＧＬＮ As String, ByVal 在庫店舗名 As String, ByVal 商品コード As String, ByVal 単品ダラー区分 As String, ByVal 百貨店商品コード As String, ByVal 百貨店商品補助コード As String, ByVal 取引条件コード As String, ByVal 在庫日付 As Date, ByVal 仕入区分 As String, ByVal 取引先型番補助 As String, ByVal 商品名称半角カナ As String, ByVal メーカーカラーコード As String, ByVal カラー名称半角カナ As String, ByVal メーカーサイズコード As String, ByVal サイズ名称半角カナ As String, ByVal 小売指示売単価税抜 As Decimal, ByVal 小売指示売単価税込 As Decimal, ByVal メーカー希望小売価格税抜 As Decimal, ByVal メーカー希望小売価格税込 As Decimal, ByVal 初回作成日 As Date, ByVal 最終更新日 As Date, ByVal 表示型番 As String) As 店頭在庫履歴Row
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            Dim row店頭在庫履歴Row As 店頭在庫履歴Row = CType(Me.NewRow, 店頭在庫履歴Row)
            ' Values are assigned by position, so this order must match the column order in
            ' InitClass. For example, the third element lands in 棚卸在庫数量 and the thirty-sixth in
            ' 表示型番.
            Dim columnValuesArray() As Object = New Object() {品別番号, 帳簿在庫数量, 棚卸在庫数量, 商品コード_ＧＴＩＮ, 取引先型番, カラー名称, サイズ名称, 商品名称, 百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 仕入企業ＧＬＮ, 仕入企業コード, 仕入企業名, 在庫店舗ＧＬＮ, 在庫店舗名, 商品コード, 単品ダラー区分, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, 在庫日付, 仕入区分, 取引先型番補助, 商品名称半角カナ, メーカーカラーコード, カラー名称半角カナ, メーカーサイズコード, サイズ名称半角カナ, 小売指示売単価税抜, 小売指示売単価税込, メーカー希望小売価格税抜, メーカー希望小売価格税込, 初回作成日, 最終更新日, 表示型番}
            row店頭在庫履歴Row.ItemArray = columnValuesArray
            ' The add enforces the six-column key. A second row with the same 品別番号, 仕入企業ＧＬＮ,
            ' 商品コード, 在庫店舗ＧＬＮ, 在庫日付 and 百貨店企業ＧＬＮ is rejected with a ConstraintException even if
            ' every other value differs.
            Me.Rows.Add(row店頭在庫履歴Row)
            Return row店頭在庫履歴Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindBy品別番号仕入企業ＧＬＮ商品コード在庫店舗ＧＬＮ在庫日付百貨店企業ＧＬＮ(ByVal 品別番号 As String, ByVal 仕入企業ＧＬＮ As String, ByVal 商品コード As String, ByVal 在庫店舗ＧＬＮ As String, ByVal 在庫日付 As Date, ByVal 百貨店企業ＧＬＮ As String) As 店頭在庫履歴Row
            ' Rows.Find needs a primary key, which the unique constraint in InitClass provides.
            ' The array follows that key's column order, which is also the order of the parameters
            ' and of the method name. It returns Nothing when no row matches. The date is compared
            ' as a whole DateTime, so a stored time of day must match too.
            Return CType(Me.Rows.Find(New Object() {品別番号, 仕入企業ＧＬＮ, 商品コード, 在庫店舗ＧＬＮ, 在庫日付, 百貨店企業ＧＬＮ}), 店頭在庫履歴Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone builds the copy through CreateInstance. InitVars then points the
            ' copy's column fields at its own columns.
            Dim cln As 店頭在庫履歴DataTable = CType(MyBase.Clone, 店頭在庫履歴DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce this typed class instead of a plain DataTable.
            Return New 店頭在庫履歴DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Rebinds by name. Any column absent from the table leaves its field Nothing, and the
            ' row properties that use that field would then fail.
            Me.column品別番号 = MyBase.Columns("品別番号")
            Me.column帳簿在庫数量 = MyBase.Columns("帳簿在庫数量")
            Me.column棚卸在庫数量 = MyBase.Columns("棚卸在庫数量")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column百貨店企業コード = MyBase.Columns("百貨店企業コード")
            Me.column百貨店企業名 = MyBase.Columns("百貨店企業名")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column仕入企業コード = MyBase.Columns("仕入企業コード")
            Me.column仕入企業名 = MyBase.Columns("仕入企業名")
            Me.column在庫店舗ＧＬＮ = MyBase.Columns("在庫店舗ＧＬＮ")
            Me.column在庫店舗名 = MyBase.Columns("在庫店舗名")
            Me.column商品コード = MyBase.Columns("商品コード")
            Me.column単品ダラー区分 = MyBase.Columns("単品ダラー区分")
            Me.column百貨店商品コード = MyBase.Columns("百貨店商品コード")
            Me.column百貨店商品補助コード = MyBase.Columns("百貨店商品補助コード")
            Me.column取引条件コード = MyBase.Columns("取引条件コード")
            Me.column在庫日付 = MyBase.Columns("在庫日付")
            Me.column仕入区分 = MyBase.Columns("仕入区分")
            Me.column取引先型番補助 = MyBase.Columns("取引先型番補助")
            Me.column商品名称半角カナ = MyBase.Columns("商品名称半角カナ")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.columnメーカー希望小売価格税抜 = MyBase.Columns("メーカー希望小売価格税抜")
            Me.columnメーカー希望小売価格税込 = MyBase.Columns("メーカー希望小売価格税込")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
            Me.column表示型番 = MyBase.Columns("表示型番")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Each column maps to a child element in XML output. The column order set here is the
            ' order that ItemArray and the long Add overload rely on.
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            Me.column帳簿在庫数量 = New Global.System.Data.DataColumn("帳簿在庫数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column帳簿在庫数量)
            Me.column棚卸在庫数量 = New Global.System.Data.DataColumn("棚卸在庫数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column棚卸在庫数量)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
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
            Me.column在庫店舗ＧＬＮ = New Global.System.Data.DataColumn("在庫店舗ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column在庫店舗ＧＬＮ)
            Me.column在庫店舗名 = New Global.System.Data.DataColumn("在庫店舗名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column在庫店舗名)
            Me.column商品コード = New Global.System.Data.DataColumn("商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード)
            Me.column単品ダラー区分 = New Global.System.Data.DataColumn("単品ダラー区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column単品ダラー区分)
            Me.column百貨店商品コード = New Global.System.Data.DataColumn("百貨店商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード)
            Me.column百貨店商品補助コード = New Global.System.Data.DataColumn("百貨店商品補助コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード)
            Me.column取引条件コード = New Global.System.Data.DataColumn("取引条件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード)
            Me.column在庫日付 = New Global.System.Data.DataColumn("在庫日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column在庫日付)
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            Me.column取引先型番補助 = New Global.System.Data.DataColumn("取引先型番補助", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番補助)
            Me.column商品名称半角カナ = New Global.System.Data.DataColumn("商品名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称半角カナ)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.columnカラー名称半角カナ = New Global.System.Data.DataColumn("カラー名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称半角カナ)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.columnサイズ名称半角カナ = New Global.System.Data.DataColumn("サイズ名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称半角カナ)
            Me.column小売指示売単価税抜 = New Global.System.Data.DataColumn("小売指示売単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税抜)
            Me.column小売指示売単価税込 = New Global.System.Data.DataColumn("小売指示売単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税込)
            Me.columnメーカー希望小売価格税抜 = New Global.System.Data.DataColumn("メーカー希望小売価格税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税抜)
            Me.columnメーカー希望小売価格税込 = New Global.System.Data.DataColumn("メーカー希望小売価格税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税込)
            Me.column初回作成日 = New Global.System.Data.DataColumn("初回作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初回作成日)
            Me.column最終更新日 = New Global.System.Data.DataColumn("最終更新日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新日)
            Me.column表示型番 = New Global.System.Data.DataColumn("表示型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column表示型番)
            ' The final True makes this the table's primary key over six columns, which is what
            ' Find searches. A primary key column also cannot hold DBNull.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column品別番号, Me.column仕入企業ＧＬＮ, Me.column商品コード, Me.column在庫店舗ＧＬＮ, Me.column在庫日付, Me.column百貨店企業ＧＬＮ}, True))
            ' The six key columns are exactly the ones declared non-null; every other column of
            ' this table accepts DBNull.
            Me.column品別番号.AllowDBNull = False
            ' MaxLength rejects longer strings when they are assigned: an 11-character 品別番号 fails,
            ' while a 10-character one is accepted.
            Me.column品別番号.MaxLength = 10
            Me.column商品コード_ＧＴＩＮ.MaxLength = 14
            Me.column取引先型番.MaxLength = 30
            Me.columnカラー名称.MaxLength = 20
            Me.columnサイズ名称.MaxLength = 30
            Me.column商品名称.MaxLength = 50
            Me.column百貨店企業ＧＬＮ.AllowDBNull = False
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            ' The tightest limits in the table: 3 characters here, and 1 for 単品ダラー区分 below.
            Me.column百貨店企業コード.MaxLength = 3
            Me.column百貨店企業名.MaxLength = 30
            Me.column仕入企業ＧＬＮ.AllowDBNull = False
            Me.column仕入企業ＧＬＮ.MaxLength = 13
            Me.column仕入企業コード.MaxLength = 6
            Me.column仕入企業名.MaxLength = 30
            Me.column在庫店舗ＧＬＮ.AllowDBNull = False
            Me.column在庫店舗ＧＬＮ.MaxLength = 13
            Me.column在庫店舗名.MaxLength = 30
            Me.column商品コード.AllowDBNull = False
            Me.column商品コード.MaxLength = 50
            Me.column単品ダラー区分.MaxLength = 1
            Me.column百貨店商品コード.MaxLength = 20
            Me.column百貨店商品補助コード.MaxLength = 14
            Me.column取引条件コード.MaxLength = 10
            Me.column在庫日付.AllowDBNull = False
            Me.column仕入区分.MaxLength = 2
            Me.column取引先型番補助.MaxLength = 10
            Me.column商品名称半角カナ.MaxLength = 25
            Me.columnメーカーカラーコード.MaxLength = 10
            Me.columnカラー名称半角カナ.MaxLength = 20
            Me.columnメーカーサイズコード.MaxLength = 10
            Me.columnサイズ名称半角カナ.MaxLength = 30
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function New店頭在庫履歴Row() As 店頭在庫履歴Row
            ' The new row is detached. It joins the table only through Add店頭在庫履歴Row or Rows.Add.
            Return CType(Me.NewRow, 店頭在庫履歴Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow and the row-loading paths create 店頭在庫履歴Row, which every typed cast in
            ' this class depends on.
            Return New 店頭在庫履歴Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row class to use when it builds arrays of rows.
            Return GetType(店頭在庫履歴Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base is called first, so plain RowChanged subscribers run before the typed
            ' event. The typed event is raised only when its backing delegate is not Nothing.
            MyBase.OnRowChanged(e)
            If (Not (Me.店頭在庫履歴RowChangedEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴RowChanged(Me, New 店頭在庫履歴RowChangeEvent(CType(e.Row, 店頭在庫履歴Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same ordering for the changing notification: base first, then the typed event, and
            ' only when it has subscribers.
            MyBase.OnRowChanging(e)
            If (Not (Me.店頭在庫履歴RowChangingEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴RowChanging(Me, New 店頭在庫履歴RowChangeEvent(CType(e.Row, 店頭在庫履歴Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleted notification, following the same base-first pattern and raised after the row
            ' has been marked deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.店頭在庫履歴RowDeletedEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴RowDeleted(Me, New 店頭在庫履歴RowChangeEvent(CType(e.Row, 店頭在庫履歴Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting notification, raised before the deletion takes effect, with the same
            ' base-first order.
            MyBase.OnRowDeleting(e)
            If (Not (Me.店頭在庫履歴RowDeletingEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴RowDeleting(Me, New 店頭在庫履歴RowChangeEvent(CType(e.Row, 店頭在庫履歴Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Remove店頭在庫履歴Row(ByVal row As 店頭在庫履歴Row)
            ' Removes the row outright instead of marking it Deleted, so no pending deletion
            ' remains for change tracking.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dsDao is built only to obtain its namespace and serialized schema.
            Dim ds As dsDao = New dsDao()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded number of schema wildcard occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, since MaxOccurs keeps its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed values come from the dataset namespace and the class name, identifying
            ' which typed table this type stands for.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "店頭在庫履歴DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' An existing schema whose serialized bytes compare equal is reused, and nothing is
            ' added to xs.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Compares bytes in step; reaching the end of s1 ends the search and
                            ' returns the type without adding a second copy.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Registers the dataset schema when no equal one was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class 店頭在庫履歴_仕入DataTable
        Inherits Global.System.Data.TypedTableBase(Of 店頭在庫履歴_仕入Row)

        ''' <summary>
        ''' The only column of this table. No key or constraint is defined, so duplicate and null
        ''' values are allowed, and the table has no Find method.
        ''' </summary>
        Private column仕入区分 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' The name must equal the one dsDao looks up, or the typed field on the DataSet stays
            ' Nothing.
            Me.TableName = "店頭在庫履歴_仕入"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Same table-level copy as the main table's rebuild constructor: no columns are made
            ' here, and the merge supplies them.
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Column binding happens only after the base has restored the columns.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                ' Nothing after InitVars if the table lacks this column.
                Return Me.column仕入区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows pending deletion until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 店頭在庫履歴_仕入Row
            Get
                ' Casts the untyped row at the index; an index out of range throws.
                Return CType(Me.Rows(index), 店頭在庫履歴_仕入Row)
            End Get
        End Property

        ''' <summary>
        ''' Raised only through the OnRow overrides, and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴_仕入RowChanging As 店頭在庫履歴_仕入RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴_仕入RowChanged As 店頭在庫履歴_仕入RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴_仕入RowDeleting As 店頭在庫履歴_仕入RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴_仕入RowDeleted As 店頭在庫履歴_仕入RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub Add店頭在庫履歴_仕入Row(ByVal row As 店頭在庫履歴_仕入Row)
            ' Adding checks only the 2-character limit, since this table has no key.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function Add店頭在庫履歴_仕入Row(ByVal 仕入区分 As String) As 店頭在庫履歴_仕入Row
            Dim row店頭在庫履歴_仕入Row As 店頭在庫履歴_仕入Row = CType(Me.NewRow, 店頭在庫履歴_仕入Row)
            ' A single-element array for the single column. Nothing leaves the value unset, which
            ' is allowed here because the column accepts DBNull.
            Dim columnValuesArray() As Object = New Object() {仕入区分}
            row店頭在庫履歴_仕入Row.ItemArray = columnValuesArray
            Me.Rows.Add(row店頭在庫履歴_仕入Row)
            Return row店頭在庫履歴_仕入Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 店頭在庫履歴_仕入DataTable = CType(MyBase.Clone, 店頭在庫履歴_仕入DataTable)
            ' Rebinds the copy's single column field.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Keeps clones and copies of this table typed.
            Return New 店頭在庫履歴_仕入DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Lookup by name; the field becomes Nothing if the column is absent.
            Me.column仕入区分 = MyBase.Columns("仕入区分")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.column仕入区分 = New Global.System.Data.DataColumn("仕入区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入区分)
            ' Values longer than 2 characters are rejected on assignment. 店頭在庫履歴 limits its own
            ' 仕入区分 column to the same length.
            Me.column仕入区分.MaxLength = 2
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function New店頭在庫履歴_仕入Row() As 店頭在庫履歴_仕入Row
            ' The row is detached until it is added.
            Return CType(Me.NewRow, 店頭在庫履歴_仕入Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Ensures that rows of this table are created as the typed row class.
            Return New 店頭在庫履歴_仕入Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The element type used for row arrays.
            Return GetType(店頭在庫履歴_仕入Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base first, then the typed event when it has subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.店頭在庫履歴_仕入RowChangedEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴_仕入RowChanged(Me, New 店頭在庫履歴_仕入RowChangeEvent(CType(e.Row, 店頭在庫履歴_仕入Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for the changing notification.
            MyBase.OnRowChanging(e)
            If (Not (Me.店頭在庫履歴_仕入RowChangingEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴_仕入RowChanging(Me, New 店頭在庫履歴_仕入RowChangeEvent(CType(e.Row, 店頭在庫履歴_仕入Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for the deleted notification.
            MyBase.OnRowDeleted(e)
            If (Not (Me.店頭在庫履歴_仕入RowDeletedEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴_仕入RowDeleted(Me, New 店頭在庫履歴_仕入RowChangeEvent(CType(e.Row, 店頭在庫履歴_仕入Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for the deleting notification.
            MyBase.OnRowDeleting(e)
            If (Not (Me.店頭在庫履歴_仕入RowDeletingEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴_仕入RowDeleting(Me, New 店頭在庫履歴_仕入RowChangeEvent(CType(e.Row, 店頭在庫履歴_仕入Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Remove店頭在庫履歴_仕入Row(ByVal row As 店頭在庫履歴_仕入Row)
            ' Removes the row outright rather than marking it Deleted.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "店頭在庫履歴_仕入DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte comparison against schemas already registered in the namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Adds the schema when no equal copy exists.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class 店頭在庫履歴_品別DataTable
        Inherits Global.System.Data.TypedTableBase(Of 店頭在庫履歴_品別Row)

        ''' <summary>
        ''' The only column of this table. It has the same 10-character limit as 品別番号 in 店頭在庫履歴, but
        ''' here it accepts DBNull and forms no key.
        ''' </summary>
        Private column品別番号 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' The name must match the lookup in dsDao.InitVars.
            Me.TableName = "店頭在庫履歴_品別"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings only; the merge that follows supplies the column.
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Binds the column field after the base has restored the columns.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                ' Nothing after InitVars if the table lacks this column.
                Return Me.column品別番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows pending deletion until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 店頭在庫履歴_品別Row
            Get
                ' Casts the untyped row at the index; an index out of range throws.
                Return CType(Me.Rows(index), 店頭在庫履歴_品別Row)
            End Get
        End Property

        ''' <summary>
        ''' Raised only through the OnRow overrides, and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴_品別RowChanging As 店頭在庫履歴_品別RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴_品別RowChanged As 店頭在庫履歴_品別RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴_品別RowDeleting As 店頭在庫履歴_品別RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event 店頭在庫履歴_品別RowDeleted As 店頭在庫履歴_品別RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub Add店頭在庫履歴_品別Row(ByVal row As 店頭在庫履歴_品別Row)
            ' Only the length limit applies; duplicates are accepted.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function Add店頭在庫履歴_品別Row(ByVal 品別番号 As String) As 店頭在庫履歴_品別Row
            Dim row店頭在庫履歴_品別Row As 店頭在庫履歴_品別Row = CType(Me.NewRow, 店頭在庫履歴_品別Row)
            ' A Nothing element leaves the column unset, which this table allows, unlike the key
            ' column of the same name in 店頭在庫履歴.
            Dim columnValuesArray() As Object = New Object() {品別番号}
            row店頭在庫履歴_品別Row.ItemArray = columnValuesArray
            Me.Rows.Add(row店頭在庫履歴_品別Row)
            Return row店頭在庫履歴_品別Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 店頭在庫履歴_品別DataTable = CType(MyBase.Clone, 店頭在庫履歴_品別DataTable)
            ' Rebinds the copy's column field.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Keeps clones and copies of this table typed.
            Return New 店頭在庫履歴_品別DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Lookup by name; Nothing if the column is absent.
            Me.column品別番号 = MyBase.Columns("品別番号")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.column品別番号 = New Global.System.Data.DataColumn("品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号)
            ' An 11-character value is rejected when assigned.
            Me.column品別番号.MaxLength = 10
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function New店頭在庫履歴_品別Row() As 店頭在庫履歴_品別Row
            ' The row is detached until it is added.
            Return CType(Me.NewRow, 店頭在庫履歴_品別Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Ensures that rows of this table are created as the typed row class.
            Return New 店頭在庫履歴_品別Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The element type used for row arrays.
            Return GetType(店頭在庫履歴_品別Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base first, then the typed event when it has subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.店頭在庫履歴_品別RowChangedEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴_品別RowChanged(Me, New 店頭在庫履歴_品別RowChangeEvent(CType(e.Row, 店頭在庫履歴_品別Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for the changing notification.
            MyBase.OnRowChanging(e)
            If (Not (Me.店頭在庫履歴_品別RowChangingEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴_品別RowChanging(Me, New 店頭在庫履歴_品別RowChangeEvent(CType(e.Row, 店頭在庫履歴_品別Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for the deleted notification.
            MyBase.OnRowDeleted(e)
            If (Not (Me.店頭在庫履歴_品別RowDeletedEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴_品別RowDeleted(Me, New 店頭在庫履歴_品別RowChangeEvent(CType(e.Row, 店頭在庫履歴_品別Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for the deleting notification.
            MyBase.OnRowDeleting(e)
            If (Not (Me.店頭在庫履歴_品別RowDeletingEvent) Is Nothing) Then
                RaiseEvent 店頭在庫履歴_品別RowDeleting(Me, New 店頭在庫履歴_品別RowChangeEvent(CType(e.Row, 店頭在庫履歴_品別Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Remove店頭在庫履歴_品別Row(ByVal row As 店頭在庫履歴_品別Row)
            ' Removes the row outright rather than marking it Deleted.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "店頭在庫履歴_品別DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte comparison before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Adds the schema when no equal copy exists.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class 店頭在庫履歴Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed parent table is cached at construction, so each property reaches its column
        ''' through the table's Column properties without a lookup by name.
        ''' </summary>
        Private table店頭在庫履歴 As 店頭在庫履歴DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder only comes from this table's NewRowFromBuilder, so Me.Table is always
            ' the typed table and the cast holds.
            Me.table店頭在庫履歴 = CType(Me.Table, 店頭在庫履歴DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 品別番号() As String
            Get
                ' No DBNull guard, because the column is non-null once the row is added. On a new
                ' row whose value has not been set, casting the DBNull throws a plain
                ' InvalidCastException instead.
                Return CType(Me(Me.table店頭在庫履歴.品別番号Column), String)
            End Get
            Set(value As String)
                ' A string over 10 characters is rejected. A change to a key part of a row already
                ' in the table is checked against the unique key.
                Me(Me.table店頭在庫履歴.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 帳簿在庫数量() As Decimal
            Get
                ' DBNull cannot be cast to Decimal. The InvalidCastException is wrapped in a
                ' StrongTypingException whose message names the table and the column. Callers
                ' should test Is帳簿在庫数量Null first.
                Try
                    Return CType(Me(Me.table店頭在庫履歴.帳簿在庫数量Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '帳簿在庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                ' A Decimal cannot carry DBNull; Set帳簿在庫数量Null is the way to clear the column.
                Me(Me.table店頭在庫履歴.帳簿在庫数量Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 棚卸在庫数量() As Decimal
            Get
                Try
                    ' Same guard as 帳簿在庫数量: a null value raises StrongTypingException, not zero.
                    Return CType(Me(Me.table店頭在庫履歴.棚卸在庫数量Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '棚卸在庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.table店頭在庫履歴.棚卸在庫数量Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                Try
                    ' For string columns too, DBNull is not turned into Nothing; reading a null
                    ' 商品コード_ＧＴＩＮ throws.
                    Return CType(Me(Me.table店頭在庫履歴.商品コード_ＧＴＩＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '商品コード_ＧＴＩＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 取引先型番() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.取引先型番Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.取引先型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property カラー名称() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.カラー名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.カラー名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property サイズ名称() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.サイズ名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.サイズ名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 商品名称() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.商品名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.商品名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                ' Key column, read without a guard because it is non-null.
                Return CType(Me(Me.table店頭在庫履歴.百貨店企業ＧＬＮColumn), String)
            End Get
            Set(value As String)
                ' The value must fit 13 characters, and on an added row the six-column key is
                ' rechecked.
                Me(Me.table店頭在庫履歴.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 百貨店企業コード() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.百貨店企業コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '百貨店企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.百貨店企業コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 百貨店企業名() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.百貨店企業名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '百貨店企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.百貨店企業名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                ' Key column, read without a guard.
                Return CType(Me(Me.table店頭在庫履歴.仕入企業ＧＬＮColumn), String)
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.仕入企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 仕入企業コード() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.仕入企業コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '仕入企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.仕入企業コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 仕入企業名() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.仕入企業名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '仕入企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.仕入企業名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 在庫店舗ＧＬＮ() As String
            Get
                ' Key column, read without a guard.
                Return CType(Me(Me.table店頭在庫履歴.在庫店舗ＧＬＮColumn), String)
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.在庫店舗ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 在庫店舗名() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.在庫店舗名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '在庫店舗名' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.在庫店舗名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 商品コード() As String
            Get
                ' Key column with a 50-character limit, read without a guard.
                Return CType(Me(Me.table店頭在庫履歴.商品コードColumn), String)
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 単品ダラー区分() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.単品ダラー区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '単品ダラー区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.単品ダラー区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 百貨店商品コード() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.百貨店商品コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.百貨店商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 百貨店商品補助コード() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.百貨店商品補助コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '百貨店商品補助コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.百貨店商品補助コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 取引条件コード() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.取引条件コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.取引条件コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 在庫日付() As Date
            Get
                ' Date key column, read without a guard because it is non-null.
                Return CType(Me(Me.table店頭在庫履歴.在庫日付Column), Date)
            End Get
            Set(value As Date)
                ' Changing the date on a row already in the table rechecks the six-column key, so
                ' moving a row onto an existing key combination throws.
                Me(Me.table店頭在庫履歴.在庫日付Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 仕入区分() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.仕入区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 取引先型番補助() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.取引先型番補助Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '取引先型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.取引先型番補助Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 商品名称半角カナ() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.商品名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '商品名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.商品名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property メーカーカラーコード() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.メーカーカラーコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.メーカーカラーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property カラー名称半角カナ() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.カラー名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.カラー名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property メーカーサイズコード() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.メーカーサイズコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.メーカーサイズコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property サイズ名称半角カナ() As String
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.サイズ名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.サイズ名称半角カナColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try
                    ' Nullable Decimal price column; a null value raises StrongTypingException
                    ' rather than returning zero.
                    Return CType(Me(Me.table店頭在庫履歴.小売指示売単価税抜Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.table店頭在庫履歴.小売指示売単価税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.小売指示売単価税込Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '小売指示売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.table店頭在庫履歴.小売指示売単価税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property メーカー希望小売価格税抜() As Decimal
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.メーカー希望小売価格税抜Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 'メーカー希望小売価格税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.table店頭在庫履歴.メーカー希望小売価格税抜Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property メーカー希望小売価格税込() As Decimal
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.メーカー希望小売価格税込Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 'メーカー希望小売価格税込' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.table店頭在庫履歴.メーカー希望小売価格税込Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 初回作成日() As Date
            Get
                Try
                    ' Nullable date column, guarded like the other optional columns.
                    Return CType(Me(Me.table店頭在庫履歴.初回作成日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '初回作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.table店頭在庫履歴.初回作成日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 最終更新日() As Date
            Get
                Try
                    Return CType(Me(Me.table店頭在庫履歴.最終更新日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '最終更新日' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.table店頭在庫履歴.最終更新日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 表示型番() As String
            Get
                Try
                    ' The last column in column order. It has no MaxLength in InitClass, so any
                    ' length is accepted.
                    Return CType(Me(Me.table店頭在庫履歴.表示型番Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴' にある列 '表示型番' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table店頭在庫履歴.表示型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is帳簿在庫数量Null() As Boolean
            ' IsNull is the only way to test the nullable columns whose getters throw on DBNull.
            ' Is and Set pairs exist only for nullable columns; the six key columns have none.
            Return Me.IsNull(Me.table店頭在庫履歴.帳簿在庫数量Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set帳簿在庫数量Null()
            ' Convert.DBNull is DBNull.Value, which the typed Decimal setter cannot express.
            Me(Me.table店頭在庫履歴.帳簿在庫数量Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is棚卸在庫数量Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.棚卸在庫数量Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set棚卸在庫数量Null()
            Me(Me.table店頭在庫履歴.棚卸在庫数量Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is商品コード_ＧＴＩＮNull() As Boolean
            ' Lets callers test this optional column before reading the 14-character value.
            Return Me.IsNull(Me.table店頭在庫履歴.商品コード_ＧＴＩＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set商品コード_ＧＴＩＮNull()
            Me(Me.table店頭在庫履歴.商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is取引先型番Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.取引先型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set取引先型番Null()
            Me(Me.table店頭在庫履歴.取引先型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Isカラー名称Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.カラー名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setカラー名称Null()
            Me(Me.table店頭在庫履歴.カラー名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Isサイズ名称Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.サイズ名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setサイズ名称Null()
            Me(Me.table店頭在庫履歴.サイズ名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is商品名称Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.商品名称Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set商品名称Null()
            Me(Me.table店頭在庫履歴.商品名称Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is百貨店企業コードNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.百貨店企業コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set百貨店企業コードNull()
            Me(Me.table店頭在庫履歴.百貨店企業コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is百貨店企業名Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.百貨店企業名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set百貨店企業名Null()
            Me(Me.table店頭在庫履歴.百貨店企業名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.仕入企業コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set仕入企業コードNull()
            Me(Me.table店頭在庫履歴.仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is仕入企業名Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.仕入企業名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set仕入企業名Null()
            Me(Me.table店頭在庫履歴.仕入企業名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is在庫店舗名Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.在庫店舗名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set在庫店舗名Null()
            Me(Me.table店頭在庫履歴.在庫店舗名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is単品ダラー区分Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.単品ダラー区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set単品ダラー区分Null()
            ' Clears this 1-character column; reading it afterwards through the property throws
            ' until a value is set again.
            Me(Me.table店頭在庫履歴.単品ダラー区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set百貨店商品コードNull()
            Me(Me.table店頭在庫履歴.百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.百貨店商品補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set百貨店商品補助コードNull()
            Me(Me.table店頭在庫履歴.百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set取引条件コードNull()
            Me(Me.table店頭在庫履歴.取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is仕入区分Null() As Boolean
            ' Tests the same kind of value that 店頭在庫履歴_仕入 holds in its only column.
            Return Me.IsNull(Me.table店頭在庫履歴.仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set仕入区分Null()
            Me(Me.table店頭在庫履歴.仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is取引先型番補助Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.取引先型番補助Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set取引先型番補助Null()
            Me(Me.table店頭在庫履歴.取引先型番補助Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is商品名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.商品名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set商品名称半角カナNull()
            Me(Me.table店頭在庫履歴.商品名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsメーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.メーカーカラーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetメーカーカラーコードNull()
            Me(Me.table店頭在庫履歴.メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Isカラー名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.カラー名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setカラー名称半角カナNull()
            Me(Me.table店頭在庫履歴.カラー名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsメーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.メーカーサイズコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetメーカーサイズコードNull()
            Me(Me.table店頭在庫履歴.メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Isサイズ名称半角カナNull() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.サイズ名称半角カナColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setサイズ名称半角カナNull()
            Me(Me.table店頭在庫履歴.サイズ名称半角カナColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.小売指示売単価税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table店頭在庫履歴.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is小売指示売単価税込Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.小売指示売単価税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set小売指示売単価税込Null()
            Me(Me.table店頭在庫履歴.小売指示売単価税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Isメーカー希望小売価格税抜Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.メーカー希望小売価格税抜Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setメーカー希望小売価格税抜Null()
            Me(Me.table店頭在庫履歴.メーカー希望小売価格税抜Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Isメーカー希望小売価格税込Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.メーカー希望小売価格税込Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Setメーカー希望小売価格税込Null()
            Me(Me.table店頭在庫履歴.メーカー希望小売価格税込Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is初回作成日Null() As Boolean
            ' Tests for a null date before reading, because the getter cannot return a null date.
            Return Me.IsNull(Me.table店頭在庫履歴.初回作成日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set初回作成日Null()
            Me(Me.table店頭在庫履歴.初回作成日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is最終更新日Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.最終更新日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set最終更新日Null()
            Me(Me.table店頭在庫履歴.最終更新日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is表示型番Null() As Boolean
            Return Me.IsNull(Me.table店頭在庫履歴.表示型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set表示型番Null()
            Me(Me.table店頭在庫履歴.表示型番Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class 店頭在庫履歴_仕入Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed parent table, cached so the single property reaches its column directly.
        ''' </summary>
        Private table店頭在庫履歴_仕入 As 店頭在庫履歴_仕入DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder comes from this table's NewRowFromBuilder, so the cast holds.
            Me.table店頭在庫履歴_仕入 = CType(Me.Table, 店頭在庫履歴_仕入DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 仕入区分() As String
            Get
                Try
                    ' DBNull is not returned as Nothing; a null value raises
                    ' StrongTypingException.
                    Return CType(Me(Me.table店頭在庫履歴_仕入.仕入区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴_仕入' にある列 '仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                ' Values over 2 characters are rejected; duplicates are accepted because this
                ' table has no key.
                Me(Me.table店頭在庫履歴_仕入.仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is仕入区分Null() As Boolean
            ' Check this before reading the property, since the getter throws on DBNull.
            Return Me.IsNull(Me.table店頭在庫履歴_仕入.仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set仕入区分Null()
            ' The only way to clear the column through the typed row.
            Me(Me.table店頭在庫履歴_仕入.仕入区分Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class 店頭在庫履歴_品別Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed parent table, cached so the single property reaches its column directly.
        ''' </summary>
        Private table店頭在庫履歴_品別 As 店頭在庫履歴_品別DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder comes from this table's NewRowFromBuilder, so the cast holds.
            Me.table店頭在庫履歴_品別 = CType(Me.Table, 店頭在庫履歴_品別DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 品別番号() As String
            Get
                Try
                    ' Unlike the key column of the same name in 店頭在庫履歴, this one can be null, so
                    ' the getter is guarded and raises StrongTypingException.
                    Return CType(Me(Me.table店頭在庫履歴_品別.品別番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '店頭在庫履歴_品別' にある列 '品別番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                ' Values over 10 characters are rejected; duplicates are accepted.
                Me(Me.table店頭在庫履歴_品別.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Is品別番号Null() As Boolean
            ' Check this before reading the property, since the getter throws on DBNull.
            Return Me.IsNull(Me.table店頭在庫履歴_品別.品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Set品別番号Null()
            ' The only way to clear the column through the typed row.
            Me(Me.table店頭在庫履歴_品別.品別番号Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class 店頭在庫履歴RowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row that the base event referred to, cast once by the raising table.
        ''' </summary>
        Private eventRow As 店頭在庫履歴Row

        ''' <summary>
        ''' Copied from the base event arguments, for example Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As 店頭在庫履歴Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' Both values are stored as given and are exposed read-only.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As 店頭在庫履歴Row
            Get
                ' The same row instance that the table's base event carried.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action reported by the base event.
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class 店頭在庫履歴_仕入RowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row passed by the 店頭在庫履歴_仕入 table's OnRow overrides.
        ''' </summary>
        Private eventRow As 店頭在庫履歴_仕入Row

        ''' <summary>
        ''' Copied from the base event arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As 店頭在庫履歴_仕入Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' Both values are stored as given and are exposed read-only.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As 店頭在庫履歴_仕入Row
            Get
                ' The same row instance that the base event carried.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action reported by the base event.
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class 店頭在庫履歴_品別RowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row passed by the 店頭在庫履歴_品別 table's OnRow overrides.
        ''' </summary>
        Private eventRow As 店頭在庫履歴_品別Row

        ''' <summary>
        ''' Copied from the base event arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As 店頭在庫履歴_品別Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' Both values are stored as given and are exposed read-only.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As 店頭在庫履歴_品別Row
            Get
                ' The same row instance that the base event carried.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action reported by the base event, such as Add, Change or Delete.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
