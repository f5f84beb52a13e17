Option Strict Off
Option Explicit On

Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 商品マスタ_カタログ_単品Row
        Inherits Global.System.Data.DataRow
        
        Private table商品マスタ_カタログ_単品 As 商品マスタ_カタログ_単品DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property レシート商品名() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.レシート商品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'レシート商品名' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.レシート商品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property レシート商品名半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.レシート商品名半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'レシート商品名半角カナ' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.レシート商品名半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品単品名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品単品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品単品名称' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品単品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品単品名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品単品名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品単品名称半角カナ' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品単品名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 標準カラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.標準カラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '標準カラーコード' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.標準カラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'メーカーカラーコード' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.メーカーカラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.カラー名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'カラー名称' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.カラー名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.カラー名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'カラー名称半角カナ' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.カラー名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.共通サイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '共通サイズコード' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.共通サイズコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'メーカーサイズコード' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.メーカーサイズコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.サイズ名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'サイズ名称' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.サイズ名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.サイズ名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'サイズ名称半角カナ' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.サイズ名称半角カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '小売指示売単価税抜' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税抜Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '小売指示売単価税込' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.小売指示売単価税込Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカー希望小売価格税抜_GTIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税抜_GTINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'メーカー希望小売価格税抜_GTI"& _ 
                            "N' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税抜_GTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカー希望小売価格税込_GTIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税込_GTINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'メーカー希望小売価格税込_GTI"& _ 
                            "N' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.メーカー希望小売価格税込_GTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ＧＴＩＮ原価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'ＧＴＩＮ原価税抜' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税抜Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ＧＴＩＮ原価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 'ＧＴＩＮ原価税込' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.ＧＴＩＮ原価税込Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_００() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_００Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_００' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_００Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０１() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０１' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０２() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０２' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０３() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０３' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０４() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０４' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０５() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０５' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０６() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０６' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０７() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０７' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０８() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０８' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_０９() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_０９' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_０９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１０() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１０' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１１() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１１' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１２() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１２' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１３() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１３' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１４() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１４' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品属性_単品_１５() As String
            Get
                Try 
                    Return CType(Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '商品マスタ_カタログ_単品' にある列 '商品属性_単品_１５' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table商品マスタ_カタログ_単品.商品属性_単品_１５Column) = value
            End Set
        End Property
        
    End Class
    
End Class
