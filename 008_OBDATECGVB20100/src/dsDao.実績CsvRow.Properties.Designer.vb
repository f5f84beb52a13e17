Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績CsvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出荷予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.出荷予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '出荷予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.出荷予定日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品検品日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.納品検品日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '納品検品日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.納品検品日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注形態() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注形態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注形態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注形態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注メモ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注メモColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注メモ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注メモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.仕入企業事業所ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '仕入企業事業所ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.仕入企業事業所ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.仕入企業事業所コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '仕入企業事業所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.仕入企業事業所コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 販売場所区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.販売場所区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '販売場所区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.販売場所区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 店出場所コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.店出場所コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '店出場所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.店出場所コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 店出場所名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.店出場所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '店出場所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.店出場所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 売場名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.売場名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '売場名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.売場名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入形態() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.納入形態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '納入形態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.納入形態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 値札発行区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.値札発行区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '値札発行区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.値札発行区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 値札方法() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.値札方法Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '値札方法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.値札方法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 直接納品先ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.直接納品先ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '直接納品先ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.直接納品先ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 直接納品場所名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.直接納品場所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '直接納品場所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.直接納品場所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入先ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.納入先ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '納入先ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.納入先ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入先名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.納入先名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '納入先名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.納入先名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品出荷元ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.商品出荷元ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '商品出荷元ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.商品出荷元ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注担当者コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注担当者コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注担当者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注担当者コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注担当者名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注担当者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注担当者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注担当者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注担当電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注担当電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注担当電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注担当電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注承認者コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注承認者コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注承認者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注承認者コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.税区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.税区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 税率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.税率Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property データ処理番号() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.データ処理番号Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 'データ処理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.データ処理番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注伝票行番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.発注伝票行番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '発注伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.発注伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入伝票行番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.仕入伝票行番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '仕入伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.仕入伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出荷伝票行番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.出荷伝票行番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '出荷伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.出荷伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.百貨店商品コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.百貨店商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品補助コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.百貨店商品補助コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '百貨店商品補助コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.百貨店商品補助コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引条件コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.取引条件コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.取引条件コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品コード_ＧＴＩＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.商品コード_ＧＴＩＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '商品コード_ＧＴＩＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.取引先型番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.取引先型番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番補助() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.取引先型番補助Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '取引先型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.取引先型番補助Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.商品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.商品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.商品名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '商品名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.商品名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準カラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.標準カラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 '標準カラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.標準カラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績Csv.メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績Csv' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績Csv.メーカーカラーコードColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
