Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 値札CsvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.仕入企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '仕入企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.仕入企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業名() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.仕入企業名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '仕入企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.仕入企業名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注有無() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.発注有無Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '発注有無' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.発注有無Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.発注伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '発注伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.発注伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.仕入伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '仕入伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.仕入伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 品別番号() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.品別番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '品別番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.品別番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入区分() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.仕入区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.仕入区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入区分名称() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.仕入区分名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '仕入区分名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.仕入区分名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注日() As Date
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.発注日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '発注日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.発注日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入指定日() As Date
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.納入指定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '納入指定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.納入指定日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注メモ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.発注メモColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '発注メモ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.発注メモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.仕入企業事業所ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '仕入企業事業所ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.仕入企業事業所ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所コード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.仕入企業事業所コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '仕入企業事業所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.仕入企業事業所コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 代行ＡＳＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.代行ＡＳＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '代行ＡＳＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.代行ＡＳＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ＡＳＮ作成者指示() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.ＡＳＮ作成者指示Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'ＡＳＮ作成者指示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.ＡＳＮ作成者指示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 直接納品先ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.直接納品先ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '直接納品先ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.直接納品先ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 直接納品場所名() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.直接納品場所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '直接納品場所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.直接納品場所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入先ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.納入先ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '納入先ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.納入先ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入先名称() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.納入先名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '納入先名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.納入先名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品出荷元ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.商品出荷元ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '商品出荷元ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.商品出荷元ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税区分() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.税区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.税区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税区分名() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.税区分名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '税区分名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.税区分名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.税率Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property データ処理番号() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.データ処理番号Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'データ処理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.データ処理番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注伝票行番号() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.発注伝票行番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '発注伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.発注伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.百貨店商品コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.百貨店商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品補助コード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.百貨店商品補助コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '百貨店商品補助コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.百貨店商品補助コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引条件コード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.取引条件コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.取引条件コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property プロパー_セール区分() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.プロパー_セール区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'プロパー_セール区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.プロパー_セール区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.商品コード_ＧＴＩＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '商品コード_ＧＴＩＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.取引先型番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.取引先型番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番補助() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.取引先型番補助Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '取引先型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.取引先型番補助Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.商品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.商品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.商品名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '商品名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.商品名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準カラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.標準カラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '標準カラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.標準カラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.メーカーカラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.カラー名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.カラー名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.カラー名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.カラー名称Column) = value
            End Set
        End Property
        
    End Class
    
End Class
