Option Strict Off
Option Explicit On

Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 商品マスタ_カタログ_単品Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１６Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１６Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１７Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１７Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１８Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１８Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is商品属性_単品_１９Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.商品属性_単品_１９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set商品属性_単品_１９Null()
            Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is初回作成日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.初回作成日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set初回作成日Null()
            Me(Me.table商品マスタ_カタログ_単品.初回作成日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is最終更新日Null() As Boolean
            Return Me.IsNull(Me.table商品マスタ_カタログ_単品.最終更新日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set最終更新日Null()
            Me(Me.table商品マスタ_カタログ_単品.最終更新日Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 商品マスタ_カタログ_型番_削除Row
        Inherits Global.System.Data.DataRow
        
        Private table商品マスタ_カタログ_型番_削除 As 商品マスタ_カタログ_型番_削除DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table商品マスタ_カタログ_型番_削除 = CType(Me.Table,商品マスタ_カタログ_型番_削除DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番() As String
            Get
                Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.取引先型番Column),String)
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.取引先型番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先型番補助() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.取引先型番補助Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '取引先型番補助' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.取引先型番補助Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property グループ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.グループColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 'グループ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.グループColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品名称半角カナ' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 製造元企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.製造元企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '製造元企業ＧＬＮ' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.製造元企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品管理区分() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品管理区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品管理区分' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品管理区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property プロパー_セール区分() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.プロパー_セール区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 'プロパー_セール区分' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.プロパー_セール区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 展開予定開始日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.展開予定開始日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '展開予定開始日' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.展開予定開始日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 展開予定終了日() As Date
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.展開予定終了日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '展開予定終了日' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.展開予定終了日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 展開年度() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.展開年度Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '展開年度' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.展開年度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカー希望小売価格税抜_スタイル() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.メーカー希望小売価格税抜_スタイルColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 'メーカー希望小売価格税抜_スタイ"& _ 
                            "ル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.メーカー希望小売価格税抜_スタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカー希望小売価格税込_スタイル() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.メーカー希望小売価格税込_スタイルColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 'メーカー希望小売価格税込_スタイ"& _ 
                            "ル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.メーカー希望小売価格税込_スタイルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property シーズンコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.シーズンコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 'シーズンコード' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.シーズンコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーブランド() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.メーカーブランドColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 'メーカーブランド' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.メーカーブランドColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品カテゴリー() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品カテゴリーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品カテゴリー' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品カテゴリーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品標準分類コード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品標準分類コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品標準分類コード' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品標準分類コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 素材１() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.素材１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '素材１' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.素材１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 素材２() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.素材２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '素材２' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.素材２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 原産国() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.原産国Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '原産国' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.原産国Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_００() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_００Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品属性_スタイル_００' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_００Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０１() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品属性_スタイル_０１' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０２() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品属性_スタイル_０２' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０３() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品属性_スタイル_０３' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０４() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品属性_スタイル_０４' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０５() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品属性_スタイル_０５' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０６() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品属性_スタイル_０６' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_スタイル_０７() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_型番_削除' にある列 '商品属性_スタイル_０７' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_型番_削除.商品属性_スタイル_０７Column) = value
            End Set
        End Property
        
    End Class
    
End Class
