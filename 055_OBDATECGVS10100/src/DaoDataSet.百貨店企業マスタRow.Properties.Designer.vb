Partial Public Class DaoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 企業情報マスタRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProductShipperGlnNull() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.商品出荷元ＧＬＮColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProductShipperGlnNull()
            Me(Me.table企業情報マスタ.商品出荷元ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品カテゴリーNull() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.商品カテゴリーColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品カテゴリーNull()
            Me(Me.table企業情報マスタ.商品カテゴリーColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is担当者名Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.担当者名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set担当者名Null()
            Me(Me.table企業情報マスタ.担当者名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is電話番号Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set電話番号Null()
            Me(Me.table企業情報マスタ.電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isリスト表示用Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.リスト表示用Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setリスト表示用Null()
            Me(Me.table企業情報マスタ.リスト表示用Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is入力状態区分Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.入力状態区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set入力状態区分Null()
            Me(Me.table企業情報マスタ.入力状態区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案開始番号Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.納品提案開始番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案開始番号Null()
            Me(Me.table企業情報マスタ.納品提案開始番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案終了番号Null() As Boolean
            Return Me.IsNull(Me.table企業情報マスタ.納品提案終了番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案終了番号Null()
            Me(Me.table企業情報マスタ.納品提案終了番号Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class システム設定Row
        Inherits Global.System.Data.DataRow
        
        Private tableシステム設定 As システム設定DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableシステム設定 = CType(Me.Table,システム設定DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 区分名称() As String
            Get
                Return CType(Me(Me.tableシステム設定.区分名称Column),String)
            End Get
            Set
                Me(Me.tableシステム設定.区分名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property コード_値() As String
            Get
                Return CType(Me(Me.tableシステム設定.コード_値Column),String)
            End Get
            Set
                Me(Me.tableシステム設定.コード_値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 内容() As String
            Get
                If Me.Is内容Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableシステム設定.内容Column),String)
                End If
            End Get
            Set
                Me(Me.tableシステム設定.内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is内容Null() As Boolean
            Return Me.IsNull(Me.tableシステム設定.内容Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set内容Null()
            Me(Me.tableシステム設定.内容Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class JanMakerCodeMasterRow
        Inherits Global.System.Data.DataRow
        
        Private janMakerCodeTable As JanMakerCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.janMakerCodeTable = CType(Me.Table,JanMakerCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JanMakerCode() As String
            Get
                Return CType(Me(Me.janMakerCodeTable.ＪＡＮメーカーコードColumn),String)
            End Get
            Set
                Me(Me.janMakerCodeTable.ＪＡＮメーカーコードColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 百貨店企業マスタRow
        Inherits Global.System.Data.DataRow
        
        Private table百貨店企業マスタ As 百貨店企業マスタDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table百貨店企業マスタ = CType(Me.Table,百貨店企業マスタDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepartmentStoreGln() As String
            Get
                Return CType(Me(Me.table百貨店企業マスタ.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.百貨店企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '百貨店企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業名() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.百貨店企業名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '百貨店企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店企業名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 品別番号桁数() As Byte
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.品別番号桁数Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '品別番号桁数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.品別番号桁数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 品別番号百貨店名() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.品別番号百貨店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '品別番号百貨店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.品別番号百貨店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 販売場所コード桁数() As Byte
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.販売場所コード桁数Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '販売場所コード桁数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.販売場所コード桁数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 店出場所コード桁数() As Byte
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.店出場所コード桁数Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '店出場所コード桁数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.店出場所コード桁数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品コード桁数() As Byte
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.百貨店商品コード桁数Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '百貨店商品コード桁数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店商品コード桁数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品コード百貨店名() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.百貨店商品コード百貨店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '百貨店商品コード百貨店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店商品コード百貨店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品補助コード桁数() As Byte
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.百貨店商品補助コード桁数Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '百貨店商品補助コード桁数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店商品補助コード桁数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店商品補助コード百貨店名() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.百貨店商品補助コード百貨店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '百貨店商品補助コード百貨店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.百貨店商品補助コード百貨店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引条件コード桁数() As Byte
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.取引条件コード桁数Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '取引条件コード桁数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.取引条件コード桁数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引条件コード百貨店名() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.取引条件コード百貨店名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '取引条件コード百貨店名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.取引条件コード百貨店名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票形式() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.伝票形式Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '伝票形式' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.伝票形式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票最大行数() As Byte
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.伝票最大行数Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '伝票最大行数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.伝票最大行数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 伝票行集約方法() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.伝票行集約方法Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '伝票行集約方法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.伝票行集約方法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 店別商品マスタ() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.店別商品マスタColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '店別商品マスタ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.店別商品マスタColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BulkStoreGln() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.一括店舗ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '一括店舗ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.一括店舗ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 一括店舗コード() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.一括店舗コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '一括店舗コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.一括店舗コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品マスタバージョン() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.商品マスタバージョンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '商品マスタバージョン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.商品マスタバージョンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案バージョン() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.納品提案バージョンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '納品提案バージョン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.納品提案バージョンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 搬入提案バージョン() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.搬入提案バージョンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '搬入提案バージョン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.搬入提案バージョンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注バージョン() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.発注バージョンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '発注バージョン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.発注バージョンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 搬入依頼バージョン() As String
            Get
                Try 
                    Return CType(Me(Me.table百貨店企業マスタ.搬入依頼バージョンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '百貨店企業マスタ' にある列 '搬入依頼バージョン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table百貨店企業マスタ.搬入依頼バージョンColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
