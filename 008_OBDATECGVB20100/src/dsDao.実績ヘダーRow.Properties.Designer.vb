Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績ヘダーRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出荷予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.出荷予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '出荷予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.出荷予定日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.納品予定日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.発注日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.発注日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品検品日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納品検品日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品検品日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.納品検品日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注形態() As String
            Get
                If Me.Is発注形態Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.発注形態Column),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.発注形態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注メモ() As String
            Get
                If Me.Is発注メモNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.発注メモColumn),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.発注メモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所ＧＬＮ() As String
            Get
                If Me.Is仕入企業事業所ＧＬＮNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業事業所コード() As String
            Get
                If Me.Is仕入企業事業所コードNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.仕入企業事業所コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.仕入企業事業所コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 販売場所区分() As String
            Get
                If Me.Is販売場所区分Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.販売場所区分Column),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.販売場所区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 店出場所コード() As String
            Get
                If Me.Is店出場所コードNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.店出場所コードColumn),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.店出場所コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 店出場所名() As String
            Get
                If Me.Is店出場所名Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.店出場所名Column),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.店出場所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 売場名() As String
            Get
                If Me.Is売場名Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.売場名Column),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.売場名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入先ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納入先ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納入先ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.納入先ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入先名称() As String
            Get
                If Me.Is納入先名称Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.納入先名称Column),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.納入先名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 商品出荷元ＧＬＮ() As String
            Get
                If Me.Is商品出荷元ＧＬＮNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.商品出荷元ＧＬＮColumn),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.商品出荷元ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Return CType(Me(Me.table実績ヘダー.仕入企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table実績ヘダー.仕入企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Return CType(Me(Me.table実績ヘダー.百貨店企業ＧＬＮColumn),String)
            End Get
            Set
                Me(Me.table実績ヘダー.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案売価金額合計() As Decimal
            Get
                If Me.Is納品提案売価金額合計Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.table実績ヘダー.納品提案売価金額合計Column),Decimal)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.納品提案売価金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案発注数量合計() As Decimal
            Get
                If Me.Is納品提案発注数量合計Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.table実績ヘダー.納品提案発注数量合計Column),Decimal)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.納品提案発注数量合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注伝票売価金額合計() As Decimal
            Get
                If Me.Is発注伝票売価金額合計Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.table実績ヘダー.発注伝票売価金額合計Column),Decimal)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.発注伝票売価金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注伝票発注数量合計() As Decimal
            Get
                If Me.Is発注伝票発注数量合計Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.table実績ヘダー.発注伝票発注数量合計Column),Decimal)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.発注伝票発注数量合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出荷伝票売価金額合計() As Decimal
            Get
                If Me.Is出荷伝票売価金額合計Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.table実績ヘダー.出荷伝票売価金額合計Column),Decimal)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.出荷伝票売価金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出荷伝票発注数量合計() As Decimal
            Get
                If Me.Is出荷伝票発注数量合計Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.table実績ヘダー.出荷伝票発注数量合計Column),Decimal)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.出荷伝票発注数量合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業名() As String
            Get
                If Me.Is百貨店企業名Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.table実績ヘダー.百貨店企業名Column),String)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.百貨店企業名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品実検品数量() As Decimal
            Get
                If Me.Is納品実検品数量Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.table実績ヘダー.納品実検品数量Column),Decimal)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.納品実検品数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品受入確定数量() As Decimal
            Get
                If Me.Is納品受入確定数量Null Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.table実績ヘダー.納品受入確定数量Column),Decimal)
                End If
            End Get
            Set
                Me(Me.table実績ヘダー.納品受入確定数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 百貨店企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.百貨店企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '百貨店企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.百貨店企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 選択() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.選択Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '選択' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.選択Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.仕入企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '仕入企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.仕入企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入企業名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.仕入企業名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '仕入企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.仕入企業名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 送受信ステータス() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.送受信ステータスColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '送受信ステータス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.送受信ステータスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ダラー単品区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.ダラー単品区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 'ダラー単品区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.ダラー単品区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 代行ＡＳＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.代行ＡＳＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '代行ＡＳＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.代行ＡＳＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ＡＳＮ作成者指示() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.ＡＳＮ作成者指示Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 'ＡＳＮ作成者指示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.ＡＳＮ作成者指示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納入形態() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.納入形態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納入形態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.納入形態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 値札発行区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.値札発行区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '値札発行区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.値札発行区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 値札方法() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.値札方法Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '値札方法' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.値札方法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 直接納品先ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.直接納品先ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '直接納品先ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.直接納品先ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 直接納品場所名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.直接納品場所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '直接納品場所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.直接納品場所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注担当者コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.発注担当者コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注担当者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.発注担当者コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注担当者名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.発注担当者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注担当者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.発注担当者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注担当電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.発注担当電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注担当電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.発注担当電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注承認者コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績ヘダー.発注承認者コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注承認者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績ヘダー.発注承認者コードColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
