Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 仕入計上照会_伝票一覧Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会_伝票一覧.原価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会_伝票一覧' にある列 '原価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会_伝票一覧.原価金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 売価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会_伝票一覧.売価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会_伝票一覧' にある列 '売価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会_伝票一覧.売価金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 元伝票番号_仕入_返品() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会_伝票一覧.元伝票番号_仕入_返品Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会_伝票一覧' にある列 '元伝票番号_仕入_返品' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会_伝票一覧.元伝票番号_仕入_返品Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入取引区分() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会_伝票一覧.仕入取引区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会_伝票一覧' にある列 '仕入取引区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会_伝票一覧.仕入取引区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入区分() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会_伝票一覧.仕入区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会_伝票一覧' にある列 '仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会_伝票一覧.仕入区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入取引区分C() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会_伝票一覧.仕入取引区分CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会_伝票一覧' にある列 '仕入取引区分C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会_伝票一覧.仕入取引区分CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 選択() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会_伝票一覧.選択Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会_伝票一覧' にある列 '選択' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会_伝票一覧.選択Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 選択1() As Short
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会_伝票一覧.選択1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会_伝票一覧' にある列 '選択1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会_伝票一覧.選択1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.百貨店企業ＧＬＮColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table仕入計上照会_伝票一覧.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.仕入企業ＧＬＮColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table仕入計上照会_伝票一覧.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is計上店舗ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.計上店舗ＧＬＮColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set計上店舗ＧＬＮNull()
            Me(Me.table仕入計上照会_伝票一覧.計上店舗ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is伝票番号_仕入_返品Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.伝票番号_仕入_返品Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set伝票番号_仕入_返品Null()
            Me(Me.table仕入計上照会_伝票一覧.伝票番号_仕入_返品Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is品別番号Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.品別番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set品別番号Null()
            Me(Me.table仕入計上照会_伝票一覧.品別番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is買掛計上日Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.買掛計上日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set買掛計上日Null()
            Me(Me.table仕入計上照会_伝票一覧.買掛計上日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注伝票番号Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.発注伝票番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注伝票番号Null()
            Me(Me.table仕入計上照会_伝票一覧.発注伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is店舗名Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.店舗名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set店舗名Null()
            Me(Me.table仕入計上照会_伝票一覧.店舗名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is販売場所Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.販売場所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set販売場所Null()
            Me(Me.table仕入計上照会_伝票一覧.販売場所Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原価金額合計Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.原価金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原価金額合計Null()
            Me(Me.table仕入計上照会_伝票一覧.原価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.売価金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set売価金額合計Null()
            Me(Me.table仕入計上照会_伝票一覧.売価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is元伝票番号_仕入_返品Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.元伝票番号_仕入_返品Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set元伝票番号_仕入_返品Null()
            Me(Me.table仕入計上照会_伝票一覧.元伝票番号_仕入_返品Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入取引区分Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.仕入取引区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入取引区分Null()
            Me(Me.table仕入計上照会_伝票一覧.仕入取引区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入区分Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.仕入区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入区分Null()
            Me(Me.table仕入計上照会_伝票一覧.仕入区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入取引区分CNull() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.仕入取引区分CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入取引区分CNull()
            Me(Me.table仕入計上照会_伝票一覧.仕入取引区分CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is選択Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.選択Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set選択Null()
            Me(Me.table仕入計上照会_伝票一覧.選択Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is選択1Null() As Boolean
            Return Me.IsNull(Me.table仕入計上照会_伝票一覧.選択1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set選択1Null()
            Me(Me.table仕入計上照会_伝票一覧.選択1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 仕入計上照会CsvRow
        Inherits Global.System.Data.DataRow
        
        Private table仕入計上照会Csv As 仕入計上照会CsvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table仕入計上照会Csv = CType(Me.Table,仕入計上照会CsvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.百貨店企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '百貨店企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.百貨店企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '百貨店企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.百貨店企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業名() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.百貨店企業名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '百貨店企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.百貨店企業名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業名() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入企業名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入企業名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払法人ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.支払法人ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '支払法人ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.支払法人ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支払法人名() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.支払法人名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '支払法人名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.支払法人名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計上店舗ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.計上店舗ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '計上店舗ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.計上店舗ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 計上店舗名() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.計上店舗名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '計上店舗名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.計上店舗名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入企業事業所ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入企業事業所ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入企業事業所ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所コード() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入企業事業所コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入企業事業所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入企業事業所コードColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
