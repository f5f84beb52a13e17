Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dt明細DataTable
        Inherits Global.System.Data.TypedTableBase(Of dt明細Row)
        Implements OBDATEC.FW.CommonProc.IDtNullCheckable, OBDATEC.FW.CommonProc.IDtOverZeroCheckable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dt明細RowDeleted As dt明細RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddt明細Row(ByVal row As dt明細Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddt明細Row(ByVal 選択 As Boolean, ByVal 型番 As String, ByVal カラー_サイズ As String, ByVal 入数 As Integer, ByVal 商品名称 As String, ByVal JANコード As String, ByVal 売単価 As Decimal) As dt明細Row
            Dim rowdt明細Row As dt明細Row = CType(Me.NewRow,dt明細Row)
            Dim columnValuesArray() As Object = New Object() {選択, 型番, カラー_サイズ, 入数, 商品名称, JANコード, 売単価}
            rowdt明細Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdt明細Row)
            Return rowdt明細Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dt明細DataTable = CType(MyBase.Clone,dt明細DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dt明細DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column選択 = MyBase.Columns("選択")
            Me.column型番 = MyBase.Columns("型番")
            Me.columnカラー_サイズ = MyBase.Columns("カラー_サイズ")
            Me.column入数 = MyBase.Columns("入数")
            Me.column商品名称 = MyBase.Columns("商品名称")
            Me.columnJANコード = MyBase.Columns("JANコード")
            Me.column売単価 = MyBase.Columns("売単価")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column型番 = New Global.System.Data.DataColumn("型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column型番)
            Me.columnカラー_サイズ = New Global.System.Data.DataColumn("カラー_サイズ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー_サイズ)
            Me.column入数 = New Global.System.Data.DataColumn("入数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入数)
            Me.column商品名称 = New Global.System.Data.DataColumn("商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称)
            Me.columnJANコード = New Global.System.Data.DataColumn("JANコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJANコード)
            Me.column売単価 = New Global.System.Data.DataColumn("売単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column売単価)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdt明細Row() As dt明細Row
            Return CType(Me.NewRow,dt明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dt明細Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dt明細Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dt明細RowChangedEvent) Is Nothing) Then
                RaiseEvent dt明細RowChanged(Me, New dt明細RowChangeEvent(CType(e.Row,dt明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dt明細RowChangingEvent) Is Nothing) Then
                RaiseEvent dt明細RowChanging(Me, New dt明細RowChangeEvent(CType(e.Row,dt明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dt明細RowDeletedEvent) Is Nothing) Then
                RaiseEvent dt明細RowDeleted(Me, New dt明細RowChangeEvent(CType(e.Row,dt明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dt明細RowDeletingEvent) Is Nothing) Then
                RaiseEvent dt明細RowDeleting(Me, New dt明細RowChangeEvent(CType(e.Row,dt明細Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedt明細Row(ByVal row As dt明細Row)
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
            attribute2.FixedValue = "dt明細DataTable"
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
        
#Region "mote"
        '納品列の数
        Public ReadOnly Property NousuColCount() As Integer
            Get
                Return miAddColCount
            End Get
        End Property
        ''' <summary>
        ''' 納品数量を取得
        ''' </summary>
        ''' <param name="poRow">行オブジェクト</param>
        ''' <param name="piIndex">列インデックス</param>
        Public ReadOnly Property NouhinSuryoVal(ByVal poRow As dt明細Row, ByVal piIndex As Integer) As Integer
            Get
                '戻り値初期化
                Dim liRtn As Integer = 0
                '列名生成
                Dim lsColName As String = C_納品数量 & piIndex.ToString
                '値取得
                Integer.TryParse(poRow(lsColName).ToString, liRtn)
                '戻り値返却
                Return liRtn
            End Get
        End Property
        ''' <summary>
        ''' 納品数量の空か
        ''' </summary>
        ''' <param name="poRow">行オブジェクト</param>
        ''' <param name="piIndex">列インデックス</param>
        ''' <remarks>数値変換できない場合True</remarks>
        Public ReadOnly Property IsNousuEmpty(ByVal poRow As dt明細Row, ByVal piIndex As Integer) As Boolean
            Get
                '戻り値初期化
                Dim lbRtn As Boolean = False
                '列名生成
                Dim lsColName As String = C_納品数量 & piIndex.ToString
                '値取得
                Dim liVal As Integer = 0
                If poRow IsNot Nothing AndAlso poRow.Table.Columns.Contains(lsColName) AndAlso Integer.TryParse(poRow(lsColName).ToString, liVal) Then
                    lbRtn = False
                Else
                    lbRtn = True
                End If
                '戻り値返却
                Return lbRtn
            End Get
        End Property
        ''' <summary>
        ''' 納品数量の列オブジェクトを取得
        ''' </summary>
        ''' <param name="piIndex">列インデックス</param>
        Public ReadOnly Property NouhinSuryoCol(ByVal piIndex As Integer) As DataColumn
            Get
                '列名生成
                Dim lsColName As String = C_納品数量 & piIndex.ToString
                '戻り値返却
                Return Me.Columns(lsColName)
            End Get
        End Property
        ''' <summary>
        ''' 原単価を取得
        ''' </summary>
        ''' <param name="poRow">行オブジェクト</param>
        ''' <param name="piIndex">列インデックス</param>
        Public ReadOnly Property GentankaVal(ByVal poRow As dt明細Row, ByVal piIndex As Integer) As Decimal
            Get
                '戻り値初期化
                Dim llRtn As Decimal = 0
                '列名生成
                Dim lsColName As String = C_原単価 & piIndex.ToString
                '値取得
                Decimal.TryParse(poRow(lsColName).ToString, llRtn)
                '戻り値返却
                Return llRtn
            End Get
        End Property
        ''' <summary>
        ''' 原単価の列オブジェクトを取得
        ''' </summary>
        ''' <param name="piIndex">列インデックス</param>
        Public ReadOnly Property GentankaCol(ByVal piIndex As Integer) As DataColumn
            Get
                '列名生成
                Dim lsColName As String = C_原単価 & piIndex.ToString
                '戻り値返却
                Return Me.Columns(lsColName)
            End Get
        End Property
        ''' <summary>
        ''' 動的に列追加する
        ''' </summary>
        ''' <param name="piIndex">列インデックス</param>
        Public Sub AddColumn(ByVal piIndex As Integer)
            '作業用の列オブジェクト
            Dim loColForSetting As DataColumn = Nothing
            '納品列の生成
            loColForSetting = New DataColumn
            loColForSetting.ColumnName = C_納品数量 & piIndex.ToString
            loColForSetting.DataType = System.Type.GetType("System.Int32")
            Me.Columns.Add(loColForSetting)
            '原単価列の生成
            loColForSetting = New DataColumn
            loColForSetting.ColumnName = C_原単価 & piIndex.ToString
            loColForSetting.DataType = System.Type.GetType("System.Decimal")
            Me.Columns.Add(loColForSetting)
            '追加列数を1加算
            miAddColCount += 1
        End Sub
        ''' <summary>
        ''' NULL不許可項目リスト返却
        ''' </summary>
        ''' <returns>NULL不許可項目リスト</returns>
        Public Function GetNoNullColumns() As List(Of DataColumn) Implements OBDATEC.FW.CommonProc.IDtNullCheckable.GetNoNullColumns
            Dim idx As Integer = 0
            Dim llstCols As New List(Of DataColumn)
            For idx = 0 To NousuColCount - 1
                llstCols.Add(NouhinSuryoCol(idx))
            Next
            Return llstCols
        End Function
        ''' <summary>
        ''' 0超数値許可項目リスト返却
        ''' </summary>
        ''' <returns>0超数値許可 項目リスト</returns>
        Public Function GetOverZeroColumns() As List(Of DataColumn) Implements OBDATEC.FW.CommonProc.IDtOverZeroCheckable.GetOverZeroColumns
            Dim idx As Integer = 0
            Dim llstCols As New List(Of DataColumn)
            For idx = 0 To NousuColCount - 1
                llstCols.Add(NouhinSuryoCol(idx))
            Next
            Return llstCols
        End Function
#End Region
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 実績明細Row
        Inherits Global.System.Data.DataRow
        
        Private table実績明細 As 実績明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table実績明細 = CType(Me.Table,実績明細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Return CType(Me(Me.table実績明細.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table実績明細.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Return CType(Me(Me.table実績明細.仕入企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table実績明細.仕入企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                Return CType(Me(Me.table実績明細.伝票番号Column),String)
            End Get
            Set
                Me(Me.table実績明細.伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 梱包番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.梱包番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '梱包番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.梱包番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.仕入伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '仕入伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.仕入伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票行番号() As Integer
            Get
                Return CType(Me(Me.table実績明細.伝票行番号Column),Integer)
            End Get
            Set
                Me(Me.table実績明細.伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案行番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績明細.納品提案行番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '納品提案行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.納品提案行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注伝票行番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注伝票行番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '発注伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.発注伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入伝票行番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績明細.仕入伝票行番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '仕入伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.仕入伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出荷伝票行番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績明細.出荷伝票行番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '出荷伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.出荷伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.百貨店商品コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.百貨店商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品補助コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.百貨店商品補助コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '百貨店商品補助コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.百貨店商品補助コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引条件コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.取引条件コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.取引条件コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.商品コード_ＧＴＩＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '商品コード_ＧＴＩＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.取引先型番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.取引先型番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番補助() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.取引先型番補助Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '取引先型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.取引先型番補助Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.商品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.商品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.商品名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '商品名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.商品名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準カラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.標準カラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '標準カラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.標準カラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.メーカーカラーコードColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
