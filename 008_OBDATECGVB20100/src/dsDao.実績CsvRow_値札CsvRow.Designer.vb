Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績CsvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set値札種別Null()
            Me(Me.table実績Csv.値札種別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is小売指示売単価税抜Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.小売指示売単価税抜Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set小売指示売単価税抜Null()
            Me(Me.table実績Csv.小売指示売単価税抜Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is小売指示売単価税込Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.小売指示売単価税込Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set小売指示売単価税込Null()
            Me(Me.table実績Csv.小売指示売単価税込Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原単価税抜Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.原単価税抜Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原単価税抜Null()
            Me(Me.table実績Csv.原単価税抜Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is原単価税込Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.原単価税込Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set原単価税込Null()
            Me(Me.table実績Csv.原単価税込Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位数Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注単位数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位数Null()
            Me(Me.table実績Csv.発注単位数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注単位入数Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注単位入数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注単位入数Null()
            Me(Me.table実績Csv.発注単位入数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案数量Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納品提案数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案数量Null()
            Me(Me.table実績Csv.納品提案数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注数量Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.発注数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注数量Null()
            Me(Me.table実績Csv.発注数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is出荷数量Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.出荷数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set出荷数量Null()
            Me(Me.table実績Csv.出荷数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is欠品区分Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.欠品区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set欠品区分Null()
            Me(Me.table実績Csv.欠品区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is欠品数量Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.欠品数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set欠品数量Null()
            Me(Me.table実績Csv.欠品数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品実検品数量Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納品実検品数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品実検品数量Null()
            Me(Me.table実績Csv.納品実検品数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品受入確定数量Null() As Boolean
            Return Me.IsNull(Me.table実績Csv.納品受入確定数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品受入確定数量Null()
            Me(Me.table実績Csv.納品受入確定数量Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class 値札CsvRow
        Inherits Global.System.Data.DataRow
        
        Private table値札Csv As 値札CsvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table値札Csv = CType(Me.Table,値札CsvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ヘッダーバージョン() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.ヘッダーバージョンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'ヘッダーバージョン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.ヘッダーバージョンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 送信者ＩＤ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.送信者ＩＤColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '送信者ＩＤ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.送信者ＩＤColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 送信者ＩＤ発行元() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.送信者ＩＤ発行元Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '送信者ＩＤ発行元' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.送信者ＩＤ発行元Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 受信者ＩＤ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.受信者ＩＤColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '受信者ＩＤ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.受信者ＩＤColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 受信者ＩＤ発行元() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.受信者ＩＤ発行元Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '受信者ＩＤ発行元' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.受信者ＩＤ発行元Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準名() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.標準名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '標準名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.標準名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property バージョン() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.バージョンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'バージョン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.バージョンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property インスタンスＩＤ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.インスタンスＩＤColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'インスタンスＩＤ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.インスタンスＩＤColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メッセージ種() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.メッセージ種Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'メッセージ種' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.メッセージ種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 複数タイプ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.複数タイプColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '複数タイプ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.複数タイプColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 作成日時() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.作成日時Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '作成日時' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.作成日時Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マニフェスト() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.マニフェストColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'マニフェスト' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.マニフェストColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property テスト区分ＩＤ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.テスト区分ＩＤColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'テスト区分ＩＤ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.テスト区分ＩＤColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 最終送信先ＩＤ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.最終送信先ＩＤColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '最終送信先ＩＤ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.最終送信先ＩＤColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メッセージ識別ＩＤ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.メッセージ識別ＩＤColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'メッセージ識別ＩＤ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.メッセージ識別ＩＤColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 送信者ステーションアドレス() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.送信者ステーションアドレスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '送信者ステーションアドレス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.送信者ステーションアドレスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 最終受信者ステーションアドレス() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.最終受信者ステーションアドレスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '最終受信者ステーションアドレス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.最終受信者ステーションアドレスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 直接受信者ステーションアドレス() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.直接受信者ステーションアドレスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '直接受信者ステーションアドレス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.直接受信者ステーションアドレスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引数() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.取引数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '取引数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.取引数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ＸＭＬ内容バージョン() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.ＸＭＬ内容バージョンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'ＸＭＬ内容バージョン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.ＸＭＬ内容バージョンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ＸＭＬ構造バージョン() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.ＸＭＬ構造バージョンColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 'ＸＭＬ構造バージョン' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.ＸＭＬ構造バージョンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.百貨店企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '百貨店企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.百貨店企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '百貨店企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.百貨店企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業名() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.百貨店企業名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '百貨店企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.百貨店企業名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table値札Csv.仕入企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '値札Csv' にある列 '仕入企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table値札Csv.仕入企業ＧＬＮColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
