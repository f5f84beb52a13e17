Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 仕入計上照会CsvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入取引区分() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入取引区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入取引区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入取引区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入区分() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票番号_仕入_返品() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.伝票番号_仕入_返品Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '伝票番号_仕入_返品' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.伝票番号_仕入_返品Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 元伝票番号_仕入_返品() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.元伝票番号_仕入_返品Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '元伝票番号_仕入_返品' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.元伝票番号_仕入_返品Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.発注伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '発注伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.発注伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 販売場所コード() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.販売場所コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '販売場所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.販売場所コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 品別番号() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.品別番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '品別番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.品別番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 買掛計上日() As Date
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.買掛計上日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '買掛計上日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.買掛計上日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 返品メモ() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.返品メモColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '返品メモ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.返品メモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税区分() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.税区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.税区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.税率Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入返品伝票売価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入返品伝票売価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入返品伝票売価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入返品伝票売価金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入返品伝票原価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入返品伝票原価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入返品伝票原価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入返品伝票原価金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入返品伝票消費税金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入返品伝票消費税金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入返品伝票消費税金額合計' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入返品伝票消費税金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票行番号_仕入_返品() As Short
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.伝票行番号_仕入_返品Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '伝票行番号_仕入_返品' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.伝票行番号_仕入_返品Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 返品理由() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.返品理由Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '返品理由' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.返品理由Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.百貨店商品コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '百貨店商品コード' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.百貨店商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品補助コード() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.百貨店商品補助コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '百貨店商品補助コード' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.百貨店商品補助コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引条件コード() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.取引条件コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '取引条件コード' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.取引条件コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入返品伝票行売価金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入返品伝票行売価金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入返品伝票行売価金額' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入返品伝票行売価金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入返品伝票行原価金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入返品伝票行原価金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入返品伝票行原価金額' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入返品伝票行原価金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入返品伝票行消費税金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.仕入返品伝票行消費税金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '仕入返品伝票行消費税金額' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.仕入返品伝票行消費税金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原価率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.原価率Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '原価率' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.原価率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 販売場所区分() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.販売場所区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '販売場所区分' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.販売場所区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property プロパー_セール区分() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.プロパー_セール区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'プロパー_セール区分' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.プロパー_セール区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property データ処理番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.データ処理番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'データ処理番号' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.データ処理番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POS番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.POS番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'POS番号' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.POS番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSレシート番号() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.POSレシート番号Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'POSレシート番号' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.POSレシート番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品コード_GTIN() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.商品コード_GTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '商品コード_GTIN' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.商品コード_GTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品補助コード_単品() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.百貨店商品補助コード_単品Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '百貨店商品補助コード_単品' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.百貨店商品補助コード_単品Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.取引先型番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '取引先型番' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.取引先型番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.商品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '商品名称' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.商品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.商品名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 '商品名称半角カナ' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.商品名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'メーカーカラーコード' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.メーカーカラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.カラー名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'カラー名称半角カナ' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.カラー名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table仕入計上照会Csv.カラー名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '仕入計上照会Csv' にある列 'カラー名称' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.table仕入計上照会Csv.カラー名称Column) = value
            End Set
        End Property
        
    End Class
    
End Class
