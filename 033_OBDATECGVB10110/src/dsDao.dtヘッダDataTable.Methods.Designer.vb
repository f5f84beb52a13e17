Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtヘッダDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtヘッダRow)
        Implements OBDATEC.FW.CommonProc.IDtNullCheckable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtヘッダRowDeleting As dtヘッダRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtヘッダRowDeleted As dtヘッダRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtヘッダRow(ByVal row As dtヘッダRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtヘッダRow(ByVal 百貨店企業ＧＬＮ As String, ByVal 選択 As Boolean) As dtヘッダRow
            Dim rowdtヘッダRow As dtヘッダRow = CType(Me.NewRow,dtヘッダRow)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 選択}
            rowdtヘッダRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtヘッダRow)
            Return rowdtヘッダRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtヘッダDataTable = CType(MyBase.Clone,dtヘッダDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtヘッダDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column選択 = MyBase.Columns("選択")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column選択.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtヘッダRow() As dtヘッダRow
            Return CType(Me.NewRow,dtヘッダRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtヘッダRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtヘッダRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtヘッダRowChangedEvent) Is Nothing) Then
                RaiseEvent dtヘッダRowChanged(Me, New dtヘッダRowChangeEvent(CType(e.Row,dtヘッダRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtヘッダRowChangingEvent) Is Nothing) Then
                RaiseEvent dtヘッダRowChanging(Me, New dtヘッダRowChangeEvent(CType(e.Row,dtヘッダRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtヘッダRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtヘッダRowDeleted(Me, New dtヘッダRowChangeEvent(CType(e.Row,dtヘッダRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtヘッダRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtヘッダRowDeleting(Me, New dtヘッダRowChangeEvent(CType(e.Row,dtヘッダRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedtヘッダRow(ByVal row As dtヘッダRow)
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
            attribute2.FixedValue = "dtヘッダDataTable"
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
        
        Public Property IsNouhinbasyoCheck() As Boolean
            Get
                Return bIsNouhinbasyoCheck
            End Get
            Set
                bIsNouhinbasyoCheck = Value
            End Set
        End Property
        
        '百貨店店舗ＧＬＮ1
        '百貨店店舗名称1
        '品別番号1
        '売場名称1
        '納品場所ＧＬＮ
        '納品場所名
        '店出場所
        '店出場所名
        
        '追加店舗数
        
        '追加店舗数プロパティ
        Public Property TenpoCount() As Integer
            Get
                Return piTenpoCount
            End Get
            Set(ByVal value As Integer)
                piTenpoCount = value
            End Set
        End Property
        
        '店舗ＧＬＮデータを取得するプロパティ
        Public ReadOnly Property TenpoVal(ByVal piIndex As Integer) As String
            Get
                Dim lsCol As String
                lsCol = C_店舗 & piIndex.ToString
                Return Rows(0).Item(lsCol).ToString
            End Get
        End Property
        
        'データテーブルがもつ店舗テーブル参照プロパティ
        Public ReadOnly Property TenpoColumn(ByVal piIndex As Integer) As DataColumn
            Get
                Return Columns.Item(C_店舗 & piIndex.ToString)
            End Get
        End Property
        
        '店舗名称取得プロパティ
        Public ReadOnly Property TenpoNmVal(ByVal piIndex As Integer) As String
            Get 
                Dim lsCol As String
                lsCol = C_店舗名称 & piIndex.ToString
                Return Rows(0).Item(lsCol).ToString
            End Get
        End Property
        
        '店舗名称テーブル参照プロパティ
        Public ReadOnly Property TenpoNmColumn(ByVal piIndex As Integer) As DataColumn 
            Get   
                Return Columns.Item(C_店舗名称 & piIndex.ToString)
            End Get
        End Property
        
        '品番取得プロパティ
        Public ReadOnly Property HinVal(ByVal piIndex As Integer) As String
            Get    
                Dim lsCol As String
                lsCol = C_品番 & piIndex.ToString
                Return Rows(0).Item(lsCol).ToString
            End Get
        End Property
        
        '品番テーブル参照プロパティ
        Public ReadOnly Property HinColumn(ByVal piIndex As Integer) As DataColumn 
            Get
                Return Columns.Item(C_品番 & piIndex.ToString)
            End Get
        End Property
        
        '品名テーブル参照プロパティ
        Public ReadOnly Property HinNmVal(ByVal piIndex As Integer) As String 
            Get
                Dim lsCol As String
                lsCol = C_売場名称 & piIndex.ToString
                Return Rows(0).Item(lsCol).ToString
            End Get
        End Property
        
        '品名テーブル参照プロパティ
        Public ReadOnly Property HinNmColumn(ByVal piIndex As Integer) As DataColumn 
            Get    
                Return Columns.Item(C_売場名称 & piIndex.ToString)
            End Get
        End Property
        
        '納品場所値取得プロパティ
        Public ReadOnly Property NouVal(ByVal piIndex As Integer) As String 
            Get
                Dim lsCol As String
                lsCol = C_納品場所 & piIndex.ToString
                Return Rows(0).Item(lsCol).ToString
            End Get
        End Property
        
        '納品場所テーブル参照プロパティ
        Public ReadOnly Property NouColumn(ByVal piIndex As Integer) As DataColumn 
            Get
                Return Columns.Item(C_納品場所 & piIndex.ToString)
            End Get
        End Property
        
        '納品場所値取得プロパティ
        Public ReadOnly Property NouNmVal(ByVal piIndex As Integer) As String
            Get
                Dim lsCol As String
                lsCol = C_納品場所名 & piIndex.ToString
                Return Rows(0).Item(lsCol).ToString
            End Get
        End Property
        
        '納品場所テーブル参照プロパティ
        Public ReadOnly Property NouNmColumn(ByVal piIndex As Integer) As DataColumn 
            Get
                Return Columns.Item(C_納品場所名 & piIndex.ToString)
            End Get
        End Property
        
        '店出場所値取得プロパティ
        Public ReadOnly Property MiseVal(ByVal piIndex As Integer) As String
            Get
                Dim lsCol As String
                lsCol = C_店出場所 & piIndex.ToString
                Return Rows(0).Item(lsCol).ToString
            End Get
        End Property
        
        '店出場所テーブル参照プロパティ
        Public ReadOnly Property MiseColumn(ByVal piIndex As Integer) As DataColumn 
            Get
                Return Columns.Item(C_店出場所 & piIndex.ToString)
            End Get
        End Property
        
        '店出場所値取得プロパティ
        Public ReadOnly Property MiseNmVal(ByVal piIndex As Integer) As String
            Get
                Dim lsCol As String
                lsCol = C_店出場所名 & piIndex.ToString
                Return Rows(0).Item(lsCol).ToString
            End Get
        End Property
        
        '店出場所テーブル参照プロパティ
        Public ReadOnly Property MiseNmColumn(ByVal piIndex As Integer) As DataColumn 
            Get
                Return Columns.Item(C_店出場所名 & piIndex.ToString)
            End Get
        End Property
        
        '店舗項目を追加
        Public Sub AddTenpoColumns(ByVal piIndex As Integer)
            
            Dim colItem As DataColumn = Nothing
            
            '百貨店店舗ＧＬＮ
            colItem = New DataColumn
            colItem.ColumnName = C_店舗 & piIndex.ToString
            colItem.DataType = Type.GetType("System.String")
            Me.Columns.Add(colItem)
            
            '百貨店店舗名称
            colItem = New DataColumn
            colItem.ColumnName = C_店舗名称 & piIndex.ToString
            colItem.DataType = Type.GetType("System.String")
            Me.Columns.Add(colItem)
            
            '品別番号
            colItem = New DataColumn
            colItem.ColumnName = C_品番 & piIndex.ToString
            colItem.DataType = Type.GetType("System.String")
            Me.Columns.Add(colItem)
            
            '売場名称
            colItem = New DataColumn
            colItem.ColumnName = C_売場名称 & piIndex.ToString
            colItem.DataType = Type.GetType("System.String")
            Me.Columns.Add(colItem)
            
            '納品場所ＧＬＮ
            colItem = New DataColumn
            colItem.ColumnName = C_納品場所 & piIndex.ToString
            colItem.DataType = Type.GetType("System.String")
            Me.Columns.Add(colItem)
            
            '納品場所名称
            colItem = New DataColumn
            colItem.ColumnName = C_納品場所名 & piIndex.ToString
            colItem.DataType = Type.GetType("System.String")
            Me.Columns.Add(colItem)
            
            '店出場所
            colItem = New DataColumn
            colItem.ColumnName = C_店出場所 & piIndex.ToString
            colItem.DataType = Type.GetType("System.String")
            Me.Columns.Add(colItem)
            
            '店出場所名
            colItem = New DataColumn
            colItem.ColumnName = C_店出場所名 & piIndex.ToString
            colItem.DataType = Type.GetType("System.String")
            Me.Columns.Add(colItem)
            
            piTenpoCount += 1
            
        End Sub
        
        ''' <summary>
        ''' NULLリストの生成
        ''' </summary>
        ''' <returns>NULLリスト</returns>
        ''' <remarks></remarks>
        Public Function GetNoNullColumns() As List(Of System.Data.DataColumn) Implements OBDATEC.FW.CommonProc.IDtNullCheckable.GetNoNullColumns
            
            Dim liNoNullCols As New List(Of System.Data.DataColumn)
            
            Dim idx As Integer = 0
            
            For idx = 0 To TenpoCount - 1
                
                '品番
                liNoNullCols.Add(Me.HinColumn(idx))
                
            Next
            
            If IsNouhinbasyoCheck Then
                
                For idx = 0 To TenpoCount - 1
                    
                    liNoNullCols.Add(Me.NouColumn(idx))
                    
                Next
                
            End If
            
            Return liNoNullCols
            
        End Function
        
        ''' <summary>
        ''' テーブルのコピー
        ''' </summary>
        ''' <returns>店舗分明細行が追加されたデータテーブル</returns>
        ''' <remarks></remarks>
        Public Function CopyTable() As dtヘッダDataTable
            
            Dim dtヘッダ As dtヘッダDataTable = DirectCast(MyBase.Clone(), dtヘッダDataTable)
            
            Dim idx As Integer = 0
            
            Dim row明細 As dtヘッダRow = Nothing
            
            '明細行の追加
            row明細 = dtヘッダ.NewdtヘッダRow
            
            For idx = 0 To TenpoCount - 1
                
                '百貨店店舗ＧＬＮ
                row明細.Item(dtヘッダ.TenpoColumn(idx)) = Me.TenpoVal(idx)
                '百貨店店舗名称
                row明細.Item(dtヘッダ.TenpoNmColumn(idx)) = Me.TenpoNmVal(idx)
                '品別番号
                row明細.Item(dtヘッダ.HinColumn(idx)) = Me.HinVal(idx)
                '売場名称
                row明細.Item(dtヘッダ.HinNmColumn(idx)) = Me.HinNmVal(idx)
                '納品場所ＧＬＮ
                row明細.Item(dtヘッダ.NouColumn(idx)) = Me.NouVal(idx)
                '納品場所名
                row明細.Item(dtヘッダ.NouNmColumn(idx)) = Me.NouNmVal(idx)
                '店出場所
                row明細.Item(dtヘッダ.MiseColumn(idx)) = Me.MiseVal(idx)
                '店出場所名
                row明細.Item(dtヘッダ.MiseNmColumn(idx)) = Me.MiseNmVal(idx)
                
            Next
            
            dtヘッダ.AdddtヘッダRow(row明細)
            
            Return dtヘッダ
            
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dt明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of dt明細Row)
        Implements OBDATEC.FW.CommonProc.IDtNullCheckable, OBDATEC.FW.CommonProc.IDtOverZeroCheckable
        
        Private column選択 As Global.System.Data.DataColumn
        
        Private column型番 As Global.System.Data.DataColumn
        
        Private columnカラー_サイズ As Global.System.Data.DataColumn
        
        Private column入数 As Global.System.Data.DataColumn
        
        Private column商品名称 As Global.System.Data.DataColumn
        
        Private columnJANコード As Global.System.Data.DataColumn
        
        Private column売単価 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dt明細"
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
        Public ReadOnly Property 選択Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column型番
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー_サイズColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー_サイズ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 入数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JANコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJANコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 売単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column売単価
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dt明細Row
            Get
                Return CType(Me.Rows(index),dt明細Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dt明細RowChanging As dt明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dt明細RowChanged As dt明細RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dt明細RowDeleting As dt明細RowChangeEventHandler
        
        '納品数量
        Public Const C_納品数量 As String = "納品数量"
        
        '原単価
        Public Const C_原単価 As String = "原単価"
        
        '追加したカラム数をカウント
        Private miAddColCount As Integer = 0
        
    End Class
    
End Class
