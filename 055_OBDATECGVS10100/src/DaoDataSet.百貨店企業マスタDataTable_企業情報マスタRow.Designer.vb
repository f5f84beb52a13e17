Option Strict Off
Option Explicit On

Partial Public Class DaoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 百貨店企業マスタDataTable
        Inherits Global.System.Data.TypedTableBase(Of 百貨店企業マスタRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column百貨店企業コード = New Global.System.Data.DataColumn("百貨店企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業コード)
            Me.column百貨店企業名 = New Global.System.Data.DataColumn("百貨店企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業名)
            Me.column品別番号桁数 = New Global.System.Data.DataColumn("品別番号桁数", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号桁数)
            Me.column品別番号百貨店名 = New Global.System.Data.DataColumn("品別番号百貨店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column品別番号百貨店名)
            Me.column販売場所コード桁数 = New Global.System.Data.DataColumn("販売場所コード桁数", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所コード桁数)
            Me.column店出場所コード桁数 = New Global.System.Data.DataColumn("店出場所コード桁数", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店出場所コード桁数)
            Me.column百貨店商品コード桁数 = New Global.System.Data.DataColumn("百貨店商品コード桁数", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード桁数)
            Me.column百貨店商品コード百貨店名 = New Global.System.Data.DataColumn("百貨店商品コード百貨店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品コード百貨店名)
            Me.column百貨店商品補助コード桁数 = New Global.System.Data.DataColumn("百貨店商品補助コード桁数", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード桁数)
            Me.column百貨店商品補助コード百貨店名 = New Global.System.Data.DataColumn("百貨店商品補助コード百貨店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店商品補助コード百貨店名)
            Me.column取引条件コード桁数 = New Global.System.Data.DataColumn("取引条件コード桁数", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード桁数)
            Me.column取引条件コード百貨店名 = New Global.System.Data.DataColumn("取引条件コード百貨店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引条件コード百貨店名)
            Me.column伝票形式 = New Global.System.Data.DataColumn("伝票形式", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票形式)
            Me.column伝票最大行数 = New Global.System.Data.DataColumn("伝票最大行数", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票最大行数)
            Me.column伝票行集約方法 = New Global.System.Data.DataColumn("伝票行集約方法", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column伝票行集約方法)
            Me.column店別商品マスタ = New Global.System.Data.DataColumn("店別商品マスタ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店別商品マスタ)
            Me.column一括店舗ＧＬＮ = New Global.System.Data.DataColumn("一括店舗ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一括店舗ＧＬＮ)
            Me.column一括店舗コード = New Global.System.Data.DataColumn("一括店舗コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一括店舗コード)
            Me.column商品マスタバージョン = New Global.System.Data.DataColumn("商品マスタバージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品マスタバージョン)
            Me.column納品提案バージョン = New Global.System.Data.DataColumn("納品提案バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案バージョン)
            Me.column搬入提案バージョン = New Global.System.Data.DataColumn("搬入提案バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column搬入提案バージョン)
            Me.column発注バージョン = New Global.System.Data.DataColumn("発注バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注バージョン)
            Me.column搬入依頼バージョン = New Global.System.Data.DataColumn("搬入依頼バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column搬入依頼バージョン)
            Me.column入荷予定_伝票_バージョン = New Global.System.Data.DataColumn("入荷予定_伝票_バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入荷予定_伝票_バージョン)
            Me.column搬入予定_伝票_バージョン = New Global.System.Data.DataColumn("搬入予定_伝票_バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column搬入予定_伝票_バージョン)
            Me.column検品受領_伝票_バージョン = New Global.System.Data.DataColumn("検品受領_伝票_バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column検品受領_伝票_バージョン)
            Me.column搬入確認_伝票_バージョン = New Global.System.Data.DataColumn("搬入確認_伝票_バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column搬入確認_伝票_バージョン)
            Me.column仕入計上バージョン = New Global.System.Data.DataColumn("仕入計上バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入計上バージョン)
            Me.column支払案内バージョン = New Global.System.Data.DataColumn("支払案内バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払案内バージョン)
            Me.columnＰＯＳ売上バージョン = New Global.System.Data.DataColumn("ＰＯＳ売上バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＰＯＳ売上バージョン)
            Me.column店頭在庫バージョン = New Global.System.Data.DataColumn("店頭在庫バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column店頭在庫バージョン)
            Me.column値札発行指示バージョン = New Global.System.Data.DataColumn("値札発行指示バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column値札発行指示バージョン)
            Me.column在庫_需要状況バージョン = New Global.System.Data.DataColumn("在庫_需要状況バージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column在庫_需要状況バージョン)
            Me.columnパターンファイルバージョン = New Global.System.Data.DataColumn("パターンファイルバージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnパターンファイルバージョン)
            Me.column納品提案開始番号 = New Global.System.Data.DataColumn("納品提案開始番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案開始番号)
            Me.column納品提案終了番号 = New Global.System.Data.DataColumn("納品提案終了番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納品提案終了番号)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column百貨店企業ＧＬＮ}, true))
            Me.column百貨店企業ＧＬＮ.AllowDBNull = false
            Me.column百貨店企業ＧＬＮ.Unique = true
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column百貨店企業コード.MaxLength = 3
            Me.column百貨店企業名.MaxLength = 30
            Me.column品別番号百貨店名.MaxLength = 30
            Me.column百貨店商品コード百貨店名.MaxLength = 30
            Me.column百貨店商品補助コード百貨店名.MaxLength = 30
            Me.column取引条件コード百貨店名.MaxLength = 30
            Me.column伝票形式.MaxLength = 2
            Me.column伝票行集約方法.MaxLength = 1
            Me.column店別商品マスタ.MaxLength = 2
            Me.column一括店舗ＧＬＮ.MaxLength = 13
            Me.column一括店舗コード.MaxLength = 3
            Me.column商品マスタバージョン.MaxLength = 10
            Me.column納品提案バージョン.MaxLength = 10
            Me.column搬入提案バージョン.MaxLength = 10
            Me.column発注バージョン.MaxLength = 10
            Me.column搬入依頼バージョン.MaxLength = 10
            Me.column入荷予定_伝票_バージョン.MaxLength = 10
            Me.column搬入予定_伝票_バージョン.MaxLength = 10
            Me.column検品受領_伝票_バージョン.MaxLength = 10
            Me.column搬入確認_伝票_バージョン.MaxLength = 10
            Me.column仕入計上バージョン.MaxLength = 10
            Me.column支払案内バージョン.MaxLength = 10
            Me.columnＰＯＳ売上バージョン.MaxLength = 10
            Me.column店頭在庫バージョン.MaxLength = 10
            Me.column値札発行指示バージョン.MaxLength = 10
            Me.column在庫_需要状況バージョン.MaxLength = 10
            Me.columnパターンファイルバージョン.MaxLength = 5
            Me.column納品提案開始番号.MaxLength = 5
            Me.column納品提案終了番号.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New百貨店企業マスタRow() As 百貨店企業マスタRow
            Return CType(Me.NewRow,百貨店企業マスタRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 百貨店企業マスタRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(百貨店企業マスタRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.百貨店企業マスタRowChangedEvent) Is Nothing) Then
                RaiseEvent 百貨店企業マスタRowChanged(Me, New 百貨店企業マスタRowChangeEvent(CType(e.Row,百貨店企業マスタRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.百貨店企業マスタRowChangingEvent) Is Nothing) Then
                RaiseEvent 百貨店企業マスタRowChanging(Me, New 百貨店企業マスタRowChangeEvent(CType(e.Row,百貨店企業マスタRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.百貨店企業マスタRowDeletedEvent) Is Nothing) Then
                RaiseEvent 百貨店企業マスタRowDeleted(Me, New 百貨店企業マスタRowChangeEvent(CType(e.Row,百貨店企業マスタRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.百貨店企業マスタRowDeletingEvent) Is Nothing) Then
                RaiseEvent 百貨店企業マスタRowDeleting(Me, New 百貨店企業マスタRowChangeEvent(CType(e.Row,百貨店企業マスタRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove百貨店企業マスタRow(ByVal row As 百貨店企業マスタRow)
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
            attribute2.FixedValue = "百貨店企業マスタDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 企業情報マスタRow
        Inherits Global.System.Data.DataRow
        
        Private table企業情報マスタ As 企業情報マスタDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table企業情報マスタ = CType(Me.Table,企業情報マスタDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Return CType(Me(Me.table企業情報マスタ.仕入企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table企業情報マスタ.仕入企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '企業情報マスタ' にある列 '仕入企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業名称() As String
            Get
                Try 
                    Return CType(Me(Me.table企業情報マスタ.仕入企業名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '企業情報マスタ' にある列 '仕入企業名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所名称() As String
            Get
                Try 
                    Return CType(Me(Me.table企業情報マスタ.仕入企業事業所名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '企業情報マスタ' にある列 '仕入企業事業所名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業事業所名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所ＧＬＮ() As String
            Get
                Return CType(Me(Me.table企業情報マスタ.仕入企業事業所ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業事業所ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所コード() As String
            Get
                Try 
                    Return CType(Me(Me.table企業情報マスタ.仕入企業事業所コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '企業情報マスタ' にある列 '仕入企業事業所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table企業情報マスタ.仕入企業事業所コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品出荷元ＧＬＮ() As String
            Get
                If Me.IsProductShipperGlnNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table企業情報マスタ.商品出荷元ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table企業情報マスタ.商品出荷元ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品カテゴリー() As String
            Get
                Try 
                    Return CType(Me(Me.table企業情報マスタ.商品カテゴリーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '企業情報マスタ' にある列 '商品カテゴリー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table企業情報マスタ.商品カテゴリーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 担当者名() As String
            Get
                If Me.Is担当者名Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table企業情報マスタ.担当者名Column),String)
                End If
            End Get
            Set
                Me(Me.table企業情報マスタ.担当者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 電話番号() As String
            Get
                If Me.Is電話番号Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.table企業情報マスタ.電話番号Column),String)
                End If
            End Get
            Set
                Me(Me.table企業情報マスタ.電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property リスト表示用() As String
            Get
                Try 
                    Return CType(Me(Me.table企業情報マスタ.リスト表示用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '企業情報マスタ' にある列 'リスト表示用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table企業情報マスタ.リスト表示用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table企業情報マスタ.入力状態区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '企業情報マスタ' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table企業情報マスタ.入力状態区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案開始番号() As String
            Get
                Try 
                    Return CType(Me(Me.table企業情報マスタ.納品提案開始番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '企業情報マスタ' にある列 '納品提案開始番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table企業情報マスタ.納品提案開始番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案終了番号() As String
            Get
                Try 
                    Return CType(Me(Me.table企業情報マスタ.納品提案終了番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '企業情報マスタ' にある列 '納品提案終了番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table企業情報マスタ.納品提案終了番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業コードNull()
            Me(Me.table企業情報マスタ.仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業名称Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業名称Null()
            Me(Me.table企業情報マスタ.仕入企業名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業事業所名称Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業事業所名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業事業所名称Null()
            Me(Me.table企業情報マスタ.仕入企業事業所名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業事業所コードNull() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.仕入企業事業所コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業事業所コードNull()
            Me(Me.table企業情報マスタ.仕入企業事業所コードColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
