Option Strict On
Option Explicit On

Namespace Dao.ｍ販売場所

    ''' <summary>
    ''' 販売場所登録（S20160）の型付き DataSet（テーブル 販売場所マスタ）
    ''' </summary>
    ''' <remarks>
    ''' 選択・入力状態区分・主キー補助は画面用の列（DB にはない）。
    ''' 入力状態区分：-1 読み込んだまま、0 変更、1 新規（グリッドで加えた行の既定値）、2 削除。
    ''' 主キー補助は、削除した行と同じコードの行を加えたときに主キーが重ならないようにする番号（既定値 1）。
    ''' </remarks>
    <Global.System.Serializable(), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class dsDao
        Inherits Global.System.Data.DataSet

        Private table販売場所マスタ As 販売場所マスタDataTable

        Public Sub New()
            MyBase.New()
            Me.DataSetName = "dsDao"
            Me.table販売場所マスタ = New 販売場所マスタDataTable()
            Me.Tables.Add(Me.table販売場所マスタ)
        End Sub

        Public ReadOnly Property 販売場所マスタ() As 販売場所マスタDataTable
            Get
                Return Me.table販売場所マスタ
            End Get
        End Property

        <Global.System.Serializable()> _
        Partial Public Class 販売場所マスタDataTable
            Inherits Global.System.Data.TypedTableBase(Of 販売場所マスタRow)
            Implements OBDATEC.FW.CommonProc.IDtNullCheckable

            Private column選択 As Global.System.Data.DataColumn
            Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
            Private column販売場所コード As Global.System.Data.DataColumn
            Private column販売場所名称 As Global.System.Data.DataColumn
            Private column入力状態区分 As Global.System.Data.DataColumn
            Private column主キー補助 As Global.System.Data.DataColumn

            Public Sub New()
                MyBase.New()
                Me.TableName = "販売場所マスタ"
                Me.column選択 = New Global.System.Data.DataColumn("選択", GetType(Boolean))
                Me.column選択.DefaultValue = False
                Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String))
                Me.column百貨店企業ＧＬＮ.MaxLength = 13
                Me.column販売場所コード = New Global.System.Data.DataColumn("販売場所コード", GetType(String))
                Me.column販売場所名称 = New Global.System.Data.DataColumn("販売場所名称", GetType(String))
                Me.column販売場所名称.MaxLength = 30
                Me.column入力状態区分 = New Global.System.Data.DataColumn("入力状態区分", GetType(Integer))
                Me.column入力状態区分.DefaultValue = 1
                Me.column主キー補助 = New Global.System.Data.DataColumn("主キー補助", GetType(Integer))
                Me.column主キー補助.DefaultValue = 1
                Me.Columns.AddRange(New Global.System.Data.DataColumn() {Me.column選択, Me.column百貨店企業ＧＬＮ, Me.column販売場所コード, _
                                    Me.column販売場所名称, Me.column入力状態区分, Me.column主キー補助})
                Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.column販売場所コード, Me.column主キー補助}
            End Sub

            Public ReadOnly Property 選択Column() As Global.System.Data.DataColumn
                Get
                    Return Me.column選択
                End Get
            End Property

            Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.column百貨店企業ＧＬＮ
                End Get
            End Property

            Public ReadOnly Property 販売場所コードColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.column販売場所コード
                End Get
            End Property

            Public ReadOnly Property 販売場所名称Column() As Global.System.Data.DataColumn
                Get
                    Return Me.column販売場所名称
                End Get
            End Property

            Public ReadOnly Property 入力状態区分Column() As Global.System.Data.DataColumn
                Get
                    Return Me.column入力状態区分
                End Get
            End Property

            Public ReadOnly Property 主キー補助Column() As Global.System.Data.DataColumn
                Get
                    Return Me.column主キー補助
                End Get
            End Property

            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As 販売場所マスタRow
                Get
                    Return CType(Me.Rows(index), 販売場所マスタRow)
                End Get
            End Property

            Public Sub Add販売場所マスタRow(ByVal row As 販売場所マスタRow)
                Me.Rows.Add(row)
            End Sub

            Public Function New販売場所マスタRow() As 販売場所マスタRow
                Return CType(Me.NewRow(), 販売場所マスタRow)
            End Function

            Public Sub Remove販売場所マスタRow(ByVal row As 販売場所マスタRow)
                Me.Rows.Remove(row)
            End Sub

            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New 販売場所マスタDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New 販売場所マスタRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(販売場所マスタRow)
            End Function

            '''<summary>必須入力の列</summary>
            Public Function GetNoNullColumns() As Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn) Implements OBDATEC.FW.CommonProc.IDtNullCheckable.GetNoNullColumns
                Return New Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn)(New Global.System.Data.DataColumn() {Me.column販売場所コード})
            End Function
        End Class

        Partial Public Class 販売場所マスタRow
            Inherits Global.System.Data.DataRow

            Private table販売場所マスタ As 販売場所マスタDataTable

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table販売場所マスタ = CType(Me.Table, 販売場所マスタDataTable)
            End Sub

            Private Function PfText(ByVal poCol As Global.System.Data.DataColumn) As String
                If Me.IsNull(poCol) Then Return String.Empty
                Return CType(Me(poCol), String)
            End Function

            Private Function PfValue(ByVal poCol As Global.System.Data.DataColumn) As Object
                If Me.IsNull(poCol) Then
                    Throw New Global.System.Data.StrongTypingException("テーブル '販売場所マスタ' にある列 '" & poCol.ColumnName & "' の値は DBNull です。", Nothing)
                End If
                Return Me(poCol)
            End Function

            Public Property 選択() As Boolean
                Get
                    Return CType(Me.PfValue(Me.table販売場所マスタ.選択Column), Boolean)
                End Get
                Set(ByVal value As Boolean)
                    Me(Me.table販売場所マスタ.選択Column) = value
                End Set
            End Property

            Public Property 百貨店企業ＧＬＮ() As String
                Get
                    Return Me.PfText(Me.table販売場所マスタ.百貨店企業ＧＬＮColumn)
                End Get
                Set(ByVal value As String)
                    Me(Me.table販売場所マスタ.百貨店企業ＧＬＮColumn) = value
                End Set
            End Property

            Public Property 販売場所コード() As String
                Get
                    Return Me.PfText(Me.table販売場所マスタ.販売場所コードColumn)
                End Get
                Set(ByVal value As String)
                    Me(Me.table販売場所マスタ.販売場所コードColumn) = value
                End Set
            End Property

            Public Property 販売場所名称() As String
                Get
                    Return Me.PfText(Me.table販売場所マスタ.販売場所名称Column)
                End Get
                Set(ByVal value As String)
                    Me(Me.table販売場所マスタ.販売場所名称Column) = value
                End Set
            End Property

            Public Property 入力状態区分() As Integer
                Get
                    Return CType(Me.PfValue(Me.table販売場所マスタ.入力状態区分Column), Integer)
                End Get
                Set(ByVal value As Integer)
                    Me(Me.table販売場所マスタ.入力状態区分Column) = value
                End Set
            End Property

            Public Property 主キー補助() As Integer
                Get
                    Return CType(Me.PfValue(Me.table販売場所マスタ.主キー補助Column), Integer)
                End Get
                Set(ByVal value As Integer)
                    Me(Me.table販売場所マスタ.主キー補助Column) = value
                End Set
            End Property

            Public Function Is選択Null() As Boolean
                Return Me.IsNull(Me.table販売場所マスタ.選択Column)
            End Function

            Public Function Is入力状態区分Null() As Boolean
                Return Me.IsNull(Me.table販売場所マスタ.入力状態区分Column)
            End Function
        End Class

    End Class

End Namespace
