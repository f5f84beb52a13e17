Partial Public Class dsDao
    Inherits Global.System.Data.DataSet

    Partial Public Class 実績ヘダーRow
        Inherits Global.System.Data.DataRow

        Private table実績ヘダー As 実績ヘダーDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 百貨店企業名() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.百貨店企業名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '百貨店企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.百貨店企業名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 表示用_百貨店企業() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.表示用_百貨店企業Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '表示用_百貨店企業' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.表示用_百貨店企業Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 仕入企業ＧＬＮ() As String
            Get
                Return CType(Me(Me.table実績ヘダー.仕入企業ＧＬＮColumn), String)
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.仕入企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 仕入企業コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.仕入企業コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '仕入企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.仕入企業コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 仕入企業名() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.仕入企業名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '仕入企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.仕入企業名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 送受信ステータス() As Short
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.送受信ステータスColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '送受信ステータス' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Short)
                Me(Me.table実績ヘダー.送受信ステータスColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ダラー単品区分() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.ダラー単品区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 'ダラー単品区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.ダラー単品区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 伝票番号() As String
            Get
                Return CType(Me(Me.table実績ヘダー.伝票番号Column), String)
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.伝票番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 発注伝票番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.発注伝票番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.発注伝票番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 納品提案番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.納品提案番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品提案番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.納品提案番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 発注集約管理番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.発注集約管理番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注集約管理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.発注集約管理番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 出荷伝票番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.出荷伝票番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '出荷伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.出荷伝票番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 表示用_伝票番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.表示用_伝票番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '表示用_伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.表示用_伝票番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 販売場所コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.販売場所コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '販売場所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.販売場所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 表示用_販売場所() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.表示用_販売場所Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '表示用_販売場所' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.表示用_販売場所Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 品別番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.品別番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '品別番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 表示用_品別番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.表示用_品別番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '表示用_品別番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.表示用_品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 仕入区分() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.仕入区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 仕入区分名称() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.仕入区分名称Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '仕入区分名称' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.仕入区分名称Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 表示用_仕入区分() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.表示用_仕入区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '表示用_仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.表示用_仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 納入提案日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.納入提案日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納入提案日' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.table実績ヘダー.納入提案日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 発注希望日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.発注希望日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注希望日' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.table実績ヘダー.発注希望日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 店出予定日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.店出予定日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '店出予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.table実績ヘダー.店出予定日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 出荷予定日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.出荷予定日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '出荷予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.table実績ヘダー.出荷予定日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 納品予定日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.納品予定日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.table実績ヘダー.納品予定日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 発注日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.発注日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注日' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.table実績ヘダー.発注日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property 納品検品日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.納品検品日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '納品検品日' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.table実績ヘダー.納品検品日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 表示用_日付1() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.表示用_日付1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '表示用_日付1' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.表示用_日付1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 表示用_日付2() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.表示用_日付2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '表示用_日付2' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.表示用_日付2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 発注形態() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.発注形態Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注形態' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.発注形態Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 表示用_発注形態() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.表示用_発注形態Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '表示用_発注形態' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.表示用_発注形態Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 発注メモ() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.発注メモColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '発注メモ' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.発注メモColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 仕入企業事業所ＧＬＮ() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '仕入企業事業所ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.仕入企業事業所ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 仕入企業事業所コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.仕入企業事業所コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '仕入企業事業所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.仕入企業事業所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 販売場所区分() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.販売場所区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '販売場所区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.販売場所区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 店出場所コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.店出場所コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '店出場所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.店出場所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 店出場所名() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.店出場所名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '店出場所名' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.店出場所名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property 表示用_店出場所() As String
            Get
                Try
                    Return CType(Me(Me.table実績ヘダー.表示用_店出場所Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績ヘダー' にある列 '表示用_店出場所' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.table実績ヘダー.表示用_店出場所Column) = value
            End Set
        End Property

    End Class

End Class
