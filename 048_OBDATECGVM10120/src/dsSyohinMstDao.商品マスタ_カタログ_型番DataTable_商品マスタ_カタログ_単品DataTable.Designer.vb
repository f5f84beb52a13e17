Option Strict Off
Option Explicit On

Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 商品マスタ_カタログ_型番DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_型番Row)
        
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
            Me.column商品名称半角カナ = New Global.System.Data.DataColumn("商品名称半角カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品名称半角カナ)
            Me.column取引先型番名称 = New Global.System.Data.DataColumn("取引先型番名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column取引先型番名称)
            Me.column製造元企業ＧＬＮ = New Global.System.Data.DataColumn("製造元企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column製造元企業ＧＬＮ)
            Me.column商品管理区分 = New Global.System.Data.DataColumn("商品管理区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品管理区分)
            Me.columnプロパー_セール区分 = New Global.System.Data.DataColumn("プロパー_セール区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnプロパー_セール区分)
            Me.column展開予定開始日 = New Global.System.Data.DataColumn("展開予定開始日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定開始日)
            Me.column展開予定終了日 = New Global.System.Data.DataColumn("展開予定終了日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開予定終了日)
            Me.column展開年度 = New Global.System.Data.DataColumn("展開年度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column展開年度)
            Me.columnメーカー希望小売価格税抜_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税抜_スタイル", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税抜_スタイル)
            Me.columnメーカー希望小売価格税込_スタイル = New Global.System.Data.DataColumn("メーカー希望小売価格税込_スタイル", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカー希望小売価格税込_スタイル)
            Me.columnシーズンコード = New Global.System.Data.DataColumn("シーズンコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシーズンコード)
            Me.columnメーカーブランド = New Global.System.Data.DataColumn("メーカーブランド", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメーカーブランド)
            Me.column商品カテゴリー = New Global.System.Data.DataColumn("商品カテゴリー", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品カテゴリー)
            Me.column商品標準分類コード = New Global.System.Data.DataColumn("商品標準分類コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品標準分類コード)
            Me.column素材１ = New Global.System.Data.DataColumn("素材１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column素材１)
            Me.column素材２ = New Global.System.Data.DataColumn("素材２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column素材２)
            Me.column原産国 = New Global.System.Data.DataColumn("原産国", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column原産国)
            Me.column商品属性_スタイル_００ = New Global.System.Data.DataColumn("商品属性_スタイル_００", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_００)
            Me.column商品属性_スタイル_０１ = New Global.System.Data.DataColumn("商品属性_スタイル_０１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０１)
            Me.column商品属性_スタイル_０２ = New Global.System.Data.DataColumn("商品属性_スタイル_０２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０２)
            Me.column商品属性_スタイル_０３ = New Global.System.Data.DataColumn("商品属性_スタイル_０３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０３)
            Me.column商品属性_スタイル_０４ = New Global.System.Data.DataColumn("商品属性_スタイル_０４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０４)
            Me.column商品属性_スタイル_０５ = New Global.System.Data.DataColumn("商品属性_スタイル_０５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０５)
            Me.column商品属性_スタイル_０６ = New Global.System.Data.DataColumn("商品属性_スタイル_０６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０６)
            Me.column商品属性_スタイル_０７ = New Global.System.Data.DataColumn("商品属性_スタイル_０７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０７)
            Me.column商品属性_スタイル_０８ = New Global.System.Data.DataColumn("商品属性_スタイル_０８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０８)
            Me.column商品属性_スタイル_０９ = New Global.System.Data.DataColumn("商品属性_スタイル_０９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_０９)
            Me.column商品属性_スタイル_１０ = New Global.System.Data.DataColumn("商品属性_スタイル_１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１０)
            Me.column商品属性_スタイル_１１ = New Global.System.Data.DataColumn("商品属性_スタイル_１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１１)
            Me.column商品属性_スタイル_１２ = New Global.System.Data.DataColumn("商品属性_スタイル_１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１２)
            Me.column商品属性_スタイル_１３ = New Global.System.Data.DataColumn("商品属性_スタイル_１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１３)
            Me.column商品属性_スタイル_１４ = New Global.System.Data.DataColumn("商品属性_スタイル_１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１４)
            Me.column商品属性_スタイル_１５ = New Global.System.Data.DataColumn("商品属性_スタイル_１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１５)
            Me.column商品属性_スタイル_１６ = New Global.System.Data.DataColumn("商品属性_スタイル_１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１６)
            Me.column商品属性_スタイル_１７ = New Global.System.Data.DataColumn("商品属性_スタイル_１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１７)
            Me.column商品属性_スタイル_１８ = New Global.System.Data.DataColumn("商品属性_スタイル_１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１８)
            Me.column商品属性_スタイル_１９ = New Global.System.Data.DataColumn("商品属性_スタイル_１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品属性_スタイル_１９)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.column税率 = New Global.System.Data.DataColumn("税率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率)
            Me.column有効日 = New Global.System.Data.DataColumn("有効日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効日)
            Me.column削除予定日 = New Global.System.Data.DataColumn("削除予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column削除予定日)
            Me.column発注単位入数 = New Global.System.Data.DataColumn("発注単位入数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位入数)
            Me.column発注単位数 = New Global.System.Data.DataColumn("発注単位数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注単位数)
            Me.column最小発注単位 = New Global.System.Data.DataColumn("最小発注単位", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最小発注単位)
            Me.column納入形態 = New Global.System.Data.DataColumn("納入形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column納入形態)
            Me.column初回作成日 = New Global.System.Data.DataColumn("初回作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初回作成日)
            Me.column最終更新日 = New Global.System.Data.DataColumn("最終更新日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column取引先型番}, true))
            Me.column取引先型番.AllowDBNull = false
            Me.column取引先型番.Unique = true
            Me.column取引先型番.MaxLength = 30
            Me.column取引先型番補助.MaxLength = 10
            Me.columnグループ.MaxLength = 6
            Me.column商品名称.MaxLength = 50
            Me.column商品名称半角カナ.MaxLength = 25
            Me.column取引先型番名称.MaxLength = 15
            Me.column製造元企業ＧＬＮ.MaxLength = 13
            Me.column商品管理区分.MaxLength = 2
            Me.columnプロパー_セール区分.MaxLength = 1
            Me.column展開年度.MaxLength = 4
            Me.columnシーズンコード.MaxLength = 2
            Me.columnメーカーブランド.MaxLength = 6
            Me.column商品カテゴリー.MaxLength = 1
            Me.column商品標準分類コード.MaxLength = 6
            Me.column素材１.MaxLength = 10
            Me.column素材２.MaxLength = 10
            Me.column原産国.MaxLength = 2
            Me.column商品属性_スタイル_００.MaxLength = 5
            Me.column商品属性_スタイル_０１.MaxLength = 5
            Me.column商品属性_スタイル_０２.MaxLength = 5
            Me.column商品属性_スタイル_０３.MaxLength = 5
            Me.column商品属性_スタイル_０４.MaxLength = 5
            Me.column商品属性_スタイル_０５.MaxLength = 5
            Me.column商品属性_スタイル_０６.MaxLength = 5
            Me.column商品属性_スタイル_０７.MaxLength = 5
            Me.column商品属性_スタイル_０８.MaxLength = 5
            Me.column商品属性_スタイル_０９.MaxLength = 5
            Me.column商品属性_スタイル_１０.MaxLength = 5
            Me.column商品属性_スタイル_１１.MaxLength = 5
            Me.column商品属性_スタイル_１２.MaxLength = 5
            Me.column商品属性_スタイル_１３.MaxLength = 5
            Me.column商品属性_スタイル_１４.MaxLength = 5
            Me.column商品属性_スタイル_１５.MaxLength = 5
            Me.column商品属性_スタイル_１６.MaxLength = 5
            Me.column商品属性_スタイル_１７.MaxLength = 5
            Me.column商品属性_スタイル_１８.MaxLength = 5
            Me.column商品属性_スタイル_１９.MaxLength = 5
            Me.column税区分.MaxLength = 1
            Me.column納入形態.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New商品マスタ_カタログ_型番Row() As 商品マスタ_カタログ_型番Row
            Return CType(Me.NewRow,商品マスタ_カタログ_型番Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 商品マスタ_カタログ_型番Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(商品マスタ_カタログ_型番Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 商品マスタ_カタログ_型番RowChanged(Me, New 商品マスタ_カタログ_型番RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 商品マスタ_カタログ_型番RowChanging(Me, New 商品マスタ_カタログ_型番RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 商品マスタ_カタログ_型番RowDeleted(Me, New 商品マスタ_カタログ_型番RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 商品マスタ_カタログ_型番RowDeleting(Me, New 商品マスタ_カタログ_型番RowChangeEvent(CType(e.Row,商品マスタ_カタログ_型番Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove商品マスタ_カタログ_型番Row(ByVal row As 商品マスタ_カタログ_型番Row)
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
            attribute2.FixedValue = "商品マスタ_カタログ_型番DataTable"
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
        Implements OBDATEC.FW.CommonProc.IDtCheckable, OBDATEC.FW.CommonProc.IDtNullCheckable
        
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
        
        Private column細分類メーカーサイズコード As Global.System.Data.DataColumn
        
        Private column共通サイズコード As Global.System.Data.DataColumn
        
        Private columnメーカーサイズコード As Global.System.Data.DataColumn
        
        Private columnサイズ名称 As Global.System.Data.DataColumn
        
        Private columnサイズ名称半角カナ As Global.System.Data.DataColumn
        
        Private column小売指示売単価税抜 As Global.System.Data.DataColumn
        
        Private column小売指示売単価税込 As Global.System.Data.DataColumn
        
        Private columnJAN売価 As Global.System.Data.DataColumn
        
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
        
        Private column選択 As Global.System.Data.DataColumn
        
        Private column入力状態区分 As Global.System.Data.DataColumn
        
        Private column修正区分 As Global.System.Data.DataColumn
        
        Private column主キー補助 As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーカラーコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property カラー名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnカラー名称半角カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 細分類メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column細分類メーカーサイズコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 共通サイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column共通サイズコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカーサイズコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サイズ名称半角カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnサイズ名称半角カナ
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_単品RowChanging As 商品マスタ_カタログ_単品RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_単品RowChanged As 商品マスタ_カタログ_単品RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_単品RowDeleting As 商品マスタ_カタログ_単品RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 商品マスタ_カタログ_単品RowDeleted As 商品マスタ_カタログ_単品RowChangeEventHandler
        
    End Class
    
End Class
