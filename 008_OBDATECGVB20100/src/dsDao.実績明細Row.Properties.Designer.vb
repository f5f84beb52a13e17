Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績ヘダーRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is検品受領伝票売価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.検品受領伝票売価金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set検品受領伝票売価金額合計Null()
            Me(Me.table実績ヘダー.検品受領伝票売価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is検品受領伝票原価金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.検品受領伝票原価金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set検品受領伝票原価金額合計Null()
            Me(Me.table実績ヘダー.検品受領伝票原価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is検品受領伝票原価消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.検品受領伝票原価消費税金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set検品受領伝票原価消費税金額合計Null()
            Me(Me.table実績ヘダー.検品受領伝票原価消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is初回作成日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.初回作成日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set初回作成日Null()
            Me(Me.table実績ヘダー.初回作成日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is最終更新日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.最終更新日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set最終更新日Null()
            Me(Me.table実績ヘダー.最終更新日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.入力状態区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set入力状態区分Null()
            Me(Me.table実績ヘダー.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納入指定日Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.納入指定日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納入指定日Null()
            Me(Me.table実績ヘダー.納入指定日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is出荷伝票原価消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.出荷伝票原価消費税金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set出荷伝票原価消費税金額合計Null()
            Me(Me.table実績ヘダー.出荷伝票原価消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入伝票Null() As Boolean
            Return Me.IsNull(Me.table実績ヘダー.仕入伝票Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入伝票Null()
            Me(Me.table実績ヘダー.仕入伝票Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class 実績明細Row
        Inherits Global.System.Data.DataRow
        
        Private table実績明細 As 実績明細DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table実績明細 = CType(Me.Table, 実績明細DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Return CType(Me(Me.table実績明細.百貨店企業ＧＬＮColumn), String)
            End Get
            Set
                Me(Me.table実績明細.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Return CType(Me(Me.table実績明細.仕入企業ＧＬＮColumn), String)
            End Get
            Set
                Me(Me.table実績明細.仕入企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票番号() As String
            Get
                Return CType(Me(Me.table実績明細.伝票番号Column), String)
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
                    Return CType(Me(Me.table実績明細.梱包番号Column), String)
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
                    Return CType(Me(Me.table実績明細.仕入伝票番号Column), String)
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
        Public Property 伝票行番号() As String
            Get
                Return CType(Me(Me.table実績明細.伝票行番号Column), String)
            End Get
            Set
                Me(Me.table実績明細.伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案行番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.納品提案行番号Column), String)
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
        Public Property 発注伝票行番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注伝票行番号Column), String)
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
        Public Property 仕入伝票行番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.仕入伝票行番号Column), String)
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
        Public Property 出荷伝票行番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.出荷伝票行番号Column), String)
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
                    Return CType(Me(Me.table実績明細.百貨店商品コードColumn), String)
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
                    Return CType(Me(Me.table実績明細.百貨店商品補助コードColumn), String)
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
                    Return CType(Me(Me.table実績明細.取引条件コードColumn), String)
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
                    Return CType(Me(Me.table実績明細.商品コード_ＧＴＩＮColumn), String)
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
                    Return CType(Me(Me.table実績明細.取引先型番Column), String)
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
                    Return CType(Me(Me.table実績明細.取引先型番補助Column), String)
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
                    Return CType(Me(Me.table実績明細.商品名称Column), String)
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
                    Return CType(Me(Me.table実績明細.商品名称半角カナColumn), String)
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
                    Return CType(Me(Me.table実績明細.標準カラーコードColumn), String)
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
                    Return CType(Me(Me.table実績明細.メーカーカラーコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.メーカーカラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.カラー名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.カラー名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.カラー名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.カラー名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.共通サイズコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '共通サイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.共通サイズコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.メーカーサイズコードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.メーカーサイズコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.サイズ名称半角カナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.サイズ名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.サイズ名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.サイズ名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 値札種別() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.値札種別Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '値札種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.値札種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.小売指示売単価税抜Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.小売指示売単価税抜Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.小売指示売単価税込Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '小売指示売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.小売指示売単価税込Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マークダウン後売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.マークダウン後売単価税抜Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'マークダウン後売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.マークダウン後売単価税抜Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マークダウン後売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.マークダウン後売単価税込Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'マークダウン後売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.マークダウン後売単価税込Column) = value
            End Set
        End Property
        
    End Class
    
End Class
