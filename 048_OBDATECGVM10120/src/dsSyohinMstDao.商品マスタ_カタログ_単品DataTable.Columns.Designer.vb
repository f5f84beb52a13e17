Option Strict Off
Option Explicit On

Partial Public Class dsSyohinMstDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 商品マスタ_カタログ_単品DataTable
        Inherits Global.System.Data.TypedTableBase(Of 商品マスタ_カタログ_単品Row)
        Implements OBDATEC.FW.CommonProc.IDtCheckable, OBDATEC.FW.CommonProc.IDtNullCheckable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 小売指示売単価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税抜
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 小売指示売単価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小売指示売単価税込
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JAN売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAN売価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカー希望小売価格税抜_GTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税抜_GTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property メーカー希望小売価格税込_GTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメーカー希望小売価格税込_GTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ＧＴＩＮ原価税抜Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnＧＴＩＮ原価税抜
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ＧＴＩＮ原価税込Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnＧＴＩＮ原価税込
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_００Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_００
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_０９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_０９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 商品属性_単品_１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column商品属性_単品_１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 初回作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column初回作成日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最終更新日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 選択Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選択
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 入力状態区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力状態区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 修正区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修正区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 主キー補助Column() As Global.System.Data.DataColumn
            Get
                Return Me.column主キー補助
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 商品マスタ_カタログ_単品Row
            Get
                Return CType(Me.Rows(index),商品マスタ_カタログ_単品Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add商品マスタ_カタログ_単品Row(ByVal row As 商品マスタ_カタログ_単品Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add商品マスタ_カタログ_単品Row(  _
                    ByVal 取引先型番 As String,  _
                    ByVal 商品コード_ＧＴＩＮ As String,  _
                    ByVal レシート商品名 As String,  _
                    ByVal レシート商品名半角カナ As String,  _
                    ByVal 商品単品名称 As String,  _
                    ByVal 商品単品名称半角カナ As String,  _
                    ByVal 標準カラーコード As String,  _
                    ByVal メーカーカラーコード As String,  _
                    ByVal カラー名称 As String,  _
                    ByVal カラー名称半角カナ As String,  _
                    ByVal 細分類メーカーサイズコード As String,  _
                    ByVal 共通サイズコード As String,  _
                    ByVal メーカーサイズコード As String,  _
                    ByVal サイズ名称 As String,  _
                    ByVal サイズ名称半角カナ As String,  _
                    ByVal 小売指示売単価税抜 As Decimal,  _
                    ByVal 小売指示売単価税込 As Decimal,  _
                    ByVal JAN売価 As Decimal,  _
                    ByVal メーカー希望小売価格税抜_GTIN As Decimal,  _
                    ByVal メーカー希望小売価格税込_GTIN As Decimal,  _
                    ByVal ＧＴＩＮ原価税抜 As Decimal,  _
                    ByVal ＧＴＩＮ原価税込 As Decimal,  _
                    ByVal 商品属性_単品_００ As String,  _
                    ByVal 商品属性_単品_０１ As String,  _
                    ByVal 商品属性_単品_０２ As String,  _
                    ByVal 商品属性_単品_０３ As String,  _
                    ByVal 商品属性_単品_０４ As String,  _
                    ByVal 商品属性_単品_０５ As String,  _
                    ByVal 商品属性_単品_０６ As String,  _
                    ByVal 商品属性_単品_０７ As String,  _
                    ByVal 商品属性_単品_０８ As String,  _
                    ByVal 商品属性_単品_０９ As String,  _
                    ByVal 商品属性_単品_１０ As String,  _
                    ByVal 商品属性_単品_１１ As String,  _
                    ByVal 商品属性_単品_１２ As String,  _
                    ByVal 商品属性_単品_１３ As String,  _
                    ByVal 商品属性_単品_１４ As String,  _
                    ByVal 商品属性_単品_１５ As String,  _
                    ByVal 商品属性_単品_１６ As String,  _
                    ByVal 商品属性_単品_１７ As String,  _
                    ByVal 商品属性_単品_１８ As String,  _
                    ByVal 商品属性_単品_１９ As String,  _
                    ByVal 初回作成日 As Date,  _
                    ByVal 最終更新日 As Date,  _
                    ByVal 選択 As Boolean,  _
                    ByVal 入力状態区分 As Short,  _
                    ByVal 修正区分 As Short,  _
                    ByVal 主キー補助 As Integer) As 商品マスタ_カタログ_単品Row
            Dim row商品マスタ_カタログ_単品Row As 商品マスタ_カタログ_単品Row = CType(Me.NewRow,商品マスタ_カタログ_単品Row)
            Dim columnValuesArray() As Object = New Object() {取引先型番, 商品コード_ＧＴＩＮ, レシート商品名, レシート商品名半角カナ, 商品単品名称, 商品単品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称, カラー名称半角カナ, 細分類メーカーサイズコード, 共通サイズコード, メーカーサイズコード, サイズ名称, サイズ名称半角カナ, 小売指示売単価税抜, 小売指示売単価税込, JAN売価, メーカー希望小売価格税抜_GTIN, メーカー希望小売価格税込_GTIN, ＧＴＩＮ原価税抜, ＧＴＩＮ原価税込, 商品属性_単品_００, 商品属性_単品_０１, 商品属性_単品_０２, 商品属性_単品_０３, 商品属性_単品_０４, 商品属性_単品_０５, 商品属性_単品_０６, 商品属性_単品_０７, 商品属性_単品_０８, 商品属性_単品_０９, 商品属性_単品_１０, 商品属性_単品_１１, 商品属性_単品_１２, 商品属性_単品_１３, 商品属性_単品_１４, 商品属性_単品_１５, 商品属性_単品_１６, 商品属性_単品_１７, 商品属性_単品_１８, 商品属性_単品_１９, 初回作成日, 最終更新日, 選択, 入力状態区分, 修正区分, 主キー補助}
            row商品マスタ_カタログ_単品Row.ItemArray = columnValuesArray
            Me.Rows.Add(row商品マスタ_カタログ_単品Row)
            Return row商品マスタ_カタログ_単品Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy商品コード_ＧＴＩＮ主キー補助(ByVal 商品コード_ＧＴＩＮ As String, ByVal 主キー補助 As Integer) As 商品マスタ_カタログ_単品Row
            Return CType(Me.Rows.Find(New Object() {商品コード_ＧＴＩＮ, 主キー補助}),商品マスタ_カタログ_単品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 商品マスタ_カタログ_単品DataTable = CType(MyBase.Clone,商品マスタ_カタログ_単品DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 商品マスタ_カタログ_単品DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column取引先型番 = MyBase.Columns("取引先型番")
            Me.column商品コード_ＧＴＩＮ = MyBase.Columns("商品コード_ＧＴＩＮ")
            Me.columnレシート商品名 = MyBase.Columns("レシート商品名")
            Me.columnレシート商品名半角カナ = MyBase.Columns("レシート商品名半角カナ")
            Me.column商品単品名称 = MyBase.Columns("商品単品名称")
            Me.column商品単品名称半角カナ = MyBase.Columns("商品単品名称半角カナ")
            Me.column標準カラーコード = MyBase.Columns("標準カラーコード")
            Me.columnメーカーカラーコード = MyBase.Columns("メーカーカラーコード")
            Me.columnカラー名称 = MyBase.Columns("カラー名称")
            Me.columnカラー名称半角カナ = MyBase.Columns("カラー名称半角カナ")
            Me.column細分類メーカーサイズコード = MyBase.Columns("細分類メーカーサイズコード")
            Me.column共通サイズコード = MyBase.Columns("共通サイズコード")
            Me.columnメーカーサイズコード = MyBase.Columns("メーカーサイズコード")
            Me.columnサイズ名称 = MyBase.Columns("サイズ名称")
            Me.columnサイズ名称半角カナ = MyBase.Columns("サイズ名称半角カナ")
            Me.column小売指示売単価税抜 = MyBase.Columns("小売指示売単価税抜")
            Me.column小売指示売単価税込 = MyBase.Columns("小売指示売単価税込")
            Me.columnJAN売価 = MyBase.Columns("JAN売価")
            Me.columnメーカー希望小売価格税抜_GTIN = MyBase.Columns("メーカー希望小売価格税抜_GTIN")
            Me.columnメーカー希望小売価格税込_GTIN = MyBase.Columns("メーカー希望小売価格税込_GTIN")
            Me.columnＧＴＩＮ原価税抜 = MyBase.Columns("ＧＴＩＮ原価税抜")
            Me.columnＧＴＩＮ原価税込 = MyBase.Columns("ＧＴＩＮ原価税込")
            Me.column商品属性_単品_００ = MyBase.Columns("商品属性_単品_００")
            Me.column商品属性_単品_０１ = MyBase.Columns("商品属性_単品_０１")
            Me.column商品属性_単品_０２ = MyBase.Columns("商品属性_単品_０２")
            Me.column商品属性_単品_０３ = MyBase.Columns("商品属性_単品_０３")
            Me.column商品属性_単品_０４ = MyBase.Columns("商品属性_単品_０４")
            Me.column商品属性_単品_０５ = MyBase.Columns("商品属性_単品_０５")
            Me.column商品属性_単品_０６ = MyBase.Columns("商品属性_単品_０６")
            Me.column商品属性_単品_０７ = MyBase.Columns("商品属性_単品_０７")
            Me.column商品属性_単品_０８ = MyBase.Columns("商品属性_単品_０８")
            Me.column商品属性_単品_０９ = MyBase.Columns("商品属性_単品_０９")
            Me.column商品属性_単品_１０ = MyBase.Columns("商品属性_単品_１０")
            Me.column商品属性_単品_１１ = MyBase.Columns("商品属性_単品_１１")
            Me.column商品属性_単品_１２ = MyBase.Columns("商品属性_単品_１２")
            Me.column商品属性_単品_１３ = MyBase.Columns("商品属性_単品_１３")
            Me.column商品属性_単品_１４ = MyBase.Columns("商品属性_単品_１４")
            Me.column商品属性_単品_１５ = MyBase.Columns("商品属性_単品_１５")
            Me.column商品属性_単品_１６ = MyBase.Columns("商品属性_単品_１６")
            Me.column商品属性_単品_１７ = MyBase.Columns("商品属性_単品_１７")
            Me.column商品属性_単品_１８ = MyBase.Columns("商品属性_単品_１８")
            Me.column商品属性_単品_１９ = MyBase.Columns("商品属性_単品_１９")
            Me.column初回作成日 = MyBase.Columns("初回作成日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
            Me.column選択 = MyBase.Columns("選択")
            Me.column入力状態区分 = MyBase.Columns("入力状態区分")
            Me.column修正区分 = MyBase.Columns("修正区分")
            Me.column主キー補助 = MyBase.Columns("主キー補助")
        End Sub
        
    End Class
    
End Class
