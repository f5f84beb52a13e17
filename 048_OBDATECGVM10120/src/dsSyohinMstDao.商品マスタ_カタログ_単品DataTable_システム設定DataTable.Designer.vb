Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 商品マスタ_カタログ_単品DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_単品Row)
        Implements OBDATEC.FW.CommonProc.IDtCheckable, OBDATEC.FW.CommonProc.IDtNullCheckable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column取引先型番 = New Global.System.Data.DataColumn("取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番)
            Me.column商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("商品コード_ＧＴＩＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品コード_ＧＴＩＮ)
            Me.columnレシート商品名 = New Global.System.Data.DataColumn("レシート商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレシート商品名)
            Me.columnレシート商品名半角カナ = New Global.System.Data.DataColumn("レシート商品名半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレシート商品名半角カナ)
            Me.column商品単品名称 = New Global.System.Data.DataColumn("商品単品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品単品名称)
            Me.column商品単品名称半角カナ = New Global.System.Data.DataColumn("商品単品名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品単品名称半角カナ)
            Me.column標準カラーコード = New Global.System.Data.DataColumn("標準カラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準カラーコード)
            Me.columnメーカーカラーコード = New Global.System.Data.DataColumn("メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーカラーコード)
            Me.columnカラー名称 = New Global.System.Data.DataColumn("カラー名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称)
            Me.columnカラー名称半角カナ = New Global.System.Data.DataColumn("カラー名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnカラー名称半角カナ)
            Me.column細分類メーカーサイズコード = New Global.System.Data.DataColumn("細分類メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column細分類メーカーサイズコード)
            Me.column共通サイズコード = New Global.System.Data.DataColumn("共通サイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共通サイズコード)
            Me.columnメーカーサイズコード = New Global.System.Data.DataColumn("メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーサイズコード)
            Me.columnサイズ名称 = New Global.System.Data.DataColumn("サイズ名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称)
            Me.columnサイズ名称半角カナ = New Global.System.Data.DataColumn("サイズ名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnサイズ名称半角カナ)
            Me.column小売指示売単価税抜 = New Global.System.Data.DataColumn("小売指示売単価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税抜)
            Me.column小売指示売単価税込 = New Global.System.Data.DataColumn("小売指示売単価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小売指示売単価税込)
            Me.columnJAN売価 = New Global.System.Data.DataColumn("JAN売価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAN売価)
            Me.columnメーカー希望小売価格税抜_GTIN = New Global.System.Data.DataColumn("メーカー希望小売価格税抜_GTIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税抜_GTIN)
            Me.columnメーカー希望小売価格税込_GTIN = New Global.System.Data.DataColumn("メーカー希望小売価格税込_GTIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税込_GTIN)
            Me.columnＧＴＩＮ原価税抜 = New Global.System.Data.DataColumn("ＧＴＩＮ原価税抜", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＧＴＩＮ原価税抜)
            Me.columnＧＴＩＮ原価税込 = New Global.System.Data.DataColumn("ＧＴＩＮ原価税込", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＧＴＩＮ原価税込)
            Me.column商品属性_単品_００ = New Global.System.Data.DataColumn("商品属性_単品_００", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_００)
            Me.column商品属性_単品_０１ = New Global.System.Data.DataColumn("商品属性_単品_０１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０１)
            Me.column商品属性_単品_０２ = New Global.System.Data.DataColumn("商品属性_単品_０２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０２)
            Me.column商品属性_単品_０３ = New Global.System.Data.DataColumn("商品属性_単品_０３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０３)
            Me.column商品属性_単品_０４ = New Global.System.Data.DataColumn("商品属性_単品_０４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０４)
            Me.column商品属性_単品_０５ = New Global.System.Data.DataColumn("商品属性_単品_０５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０５)
            Me.column商品属性_単品_０６ = New Global.System.Data.DataColumn("商品属性_単品_０６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０６)
            Me.column商品属性_単品_０７ = New Global.System.Data.DataColumn("商品属性_単品_０７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０７)
            Me.column商品属性_単品_０８ = New Global.System.Data.DataColumn("商品属性_単品_０８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０８)
            Me.column商品属性_単品_０９ = New Global.System.Data.DataColumn("商品属性_単品_０９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_０９)
            Me.column商品属性_単品_１０ = New Global.System.Data.DataColumn("商品属性_単品_１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１０)
            Me.column商品属性_単品_１１ = New Global.System.Data.DataColumn("商品属性_単品_１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１１)
            Me.column商品属性_単品_１２ = New Global.System.Data.DataColumn("商品属性_単品_１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１２)
            Me.column商品属性_単品_１３ = New Global.System.Data.DataColumn("商品属性_単品_１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１３)
            Me.column商品属性_単品_１４ = New Global.System.Data.DataColumn("商品属性_単品_１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１４)
            Me.column商品属性_単品_１５ = New Global.System.Data.DataColumn("商品属性_単品_１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１５)
            Me.column商品属性_単品_１６ = New Global.System.Data.DataColumn("商品属性_単品_１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１６)
            Me.column商品属性_単品_１７ = New Global.System.Data.DataColumn("商品属性_単品_１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１７)
            Me.column商品属性_単品_１８ = New Global.System.Data.DataColumn("商品属性_単品_１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１８)
            Me.column商品属性_単品_１９ = New Global.System.Data.DataColumn("商品属性_単品_１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_単品_１９)
            Me.column初回作成日 = New Global.System.Data.DataColumn("初回作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初回作成日)
            Me.column最終更新日 = New Global.System.Data.DataColumn("最終更新日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新日)
            Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選択)
            Me.column入力状態区分 = New Global.System.Data.DataColumn("入力状態区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力状態区分)
            Me.column修正区分 = New Global.System.Data.DataColumn("修正区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修正区分)
            Me.column主キー補助 = New Global.System.Data.DataColumn("主キー補助", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column主キー補助)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column商品コード_ＧＴＩＮ, Me.column主キー補助}, true))
            Me.column取引先型番.AllowDBNull = false
            Me.column取引先型番.MaxLength = 30
            Me.column商品コード_ＧＴＩＮ.AllowDBNull = false
            Me.column商品コード_ＧＴＩＮ.MaxLength = 14
            Me.columnレシート商品名.AllowDBNull = false
            Me.columnレシート商品名.MaxLength = 20
            Me.columnレシート商品名半角カナ.MaxLength = 15
            Me.column商品単品名称.MaxLength = 50
            Me.column商品単品名称半角カナ.MaxLength = 50
            Me.column標準カラーコード.MaxLength = 2
            Me.columnメーカーカラーコード.AllowDBNull = false
            Me.columnメーカーカラーコード.MaxLength = 10
            Me.columnカラー名称.MaxLength = 20
            Me.columnカラー名称半角カナ.MaxLength = 20
            Me.column細分類メーカーサイズコード.AllowDBNull = false
            Me.column共通サイズコード.MaxLength = 9
            Me.columnメーカーサイズコード.MaxLength = 10
            Me.columnサイズ名称.MaxLength = 30
            Me.columnサイズ名称半角カナ.MaxLength = 30
            Me.columnJAN売価.AllowDBNull = false
            Me.column商品属性_単品_００.MaxLength = 5
            Me.column商品属性_単品_０１.MaxLength = 5
            Me.column商品属性_単品_０２.MaxLength = 5
            Me.column商品属性_単品_０３.MaxLength = 5
            Me.column商品属性_単品_０４.MaxLength = 5
            Me.column商品属性_単品_０５.MaxLength = 5
            Me.column商品属性_単品_０６.MaxLength = 5
            Me.column商品属性_単品_０７.MaxLength = 5
            Me.column商品属性_単品_０８.MaxLength = 5
            Me.column商品属性_単品_０９.MaxLength = 5
            Me.column商品属性_単品_１０.MaxLength = 5
            Me.column商品属性_単品_１１.MaxLength = 5
            Me.column商品属性_単品_１２.MaxLength = 5
            Me.column商品属性_単品_１３.MaxLength = 5
            Me.column商品属性_単品_１４.MaxLength = 5
            Me.column商品属性_単品_１５.MaxLength = 5
            Me.column商品属性_単品_１６.MaxLength = 5
            Me.column商品属性_単品_１７.MaxLength = 5
            Me.column商品属性_単品_１８.MaxLength = 5
            Me.column商品属性_単品_１９.MaxLength = 5
            Me.column主キー補助.AllowDBNull = false
            Me.column主キー補助.DefaultValue = CType(1,Object)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New商品マスタ_カタログ_単品Row() As 商品マスタ_カタログ_単品Row
            Return CType(Me.NewRow,商品マスタ_カタログ_単品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 商品マスタ_カタログ_単品Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(商品マスタ_カタログ_単品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.商品マスタ_カタログ_単品RowChangedEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_単品RowChanged(Me, New 商品マスタ_カタログ_単品RowChangeEvent(CType(e.Row,商品マスタ_カタログ_単品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.商品マスタ_カタログ_単品RowChangingEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_単品RowChanging(Me, New 商品マスタ_カタログ_単品RowChangeEvent(CType(e.Row,商品マスタ_カタログ_単品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.商品マスタ_カタログ_単品RowDeletedEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_単品RowDeleted(Me, New 商品マスタ_カタログ_単品RowChangeEvent(CType(e.Row,商品マスタ_カタログ_単品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.商品マスタ_カタログ_単品RowDeletingEvent) Is Nothing) Then
                RaiseEvent 商品マスタ_カタログ_単品RowDeleting(Me, New 商品マスタ_カタログ_単品RowChangeEvent(CType(e.Row,商品マスタ_カタログ_単品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove商品マスタ_カタログ_単品Row(row As 商品マスタ_カタログ_単品Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "商品マスタ_カタログ_単品DataTable"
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
            OBDATEC.FW.CommonProc.clsDtCheck.SetCheck(商品コード_ＧＴＩＮColumn,OBDATEC.FW.CommonProc.clsDtCheck.JAN_CHECK)
            OBDATEC.FW.CommonProc.clsDtCheck.SetCheck(レシート商品名Column,OBDATEC.FW.CommonProc.clsDtCheck.全角)
        End Sub
        
        Public Function GetNoNullColumns() As Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn) Implements OBDATEC.FW.CommonProc.IDtNullCheckable.GetNoNullColumns
            Return New Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn)(New Global.System.Data.DataColumn() {Me.レシート商品名Column, Me.メーカーカラーコードColumn, Me.細分類メーカーサイズコードColumn, Me.JAN売価Column})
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
        Friend Sub New(table As Global.System.Data.DataTable)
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
        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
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
        Public Default ReadOnly Property Item(index As Integer) As システム設定Row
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
        
    End Class
    
End Class
