Option Strict On
Option Explicit On

''' <summary>
''' Observer への引数の型付き DataSet（テーブル ObserverArgs）
''' </summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class dsDao
    Inherits Global.System.Data.DataSet

    Private tableObserverArgs As ObserverArgsDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsDao"
        Me.tableObserverArgs = New ObserverArgsDataTable()
        Me.Tables.Add(Me.tableObserverArgs)
    End Sub

    Public ReadOnly Property ObserverArgs() As ObserverArgsDataTable
        Get
            Return Me.tableObserverArgs
        End Get
    End Property

    ''' <summary>
    ''' 親コントロールから子コントロールに渡す値（列はすべて文字列、未設定は空文字）
    ''' </summary>
    <Global.System.Serializable()> _
    Partial Public Class ObserverArgsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        Private column百貨店店舗ＧＬＮ As Global.System.Data.DataColumn
        Private column品別番号 As Global.System.Data.DataColumn
        Private column原価入力区分 As Global.System.Data.DataColumn
        Private column原価 As Global.System.Data.DataColumn
        Private column仕入区分 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "ObserverArgs"
            Me.column百貨店企業ＧＬＮ = Me.PfAddColumn("百貨店企業ＧＬＮ")
            Me.column百貨店店舗ＧＬＮ = Me.PfAddColumn("百貨店店舗ＧＬＮ")
            Me.column品別番号 = Me.PfAddColumn("品別番号")
            Me.column原価入力区分 = Me.PfAddColumn("原価入力区分")
            Me.column原価 = Me.PfAddColumn("原価")
            Me.column仕入区分 = Me.PfAddColumn("仕入区分")
        End Sub

        Private Function PfAddColumn(ByVal psName As String) As Global.System.Data.DataColumn
            Dim oCol As New Global.System.Data.DataColumn(psName, GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(oCol)
            Return oCol
        End Function

        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        Public ReadOnly Property 百貨店店舗ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店店舗ＧＬＮ
            End Get
        End Property

        Public ReadOnly Property 品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column品別番号
            End Get
        End Property

        Public ReadOnly Property 原価入力区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価入力区分
            End Get
        End Property

        Public ReadOnly Property 原価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column原価
            End Get
        End Property

        Public ReadOnly Property 仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入区分
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ObserverArgsRow
            Get
                Return CType(Me.Rows(index), ObserverArgsRow)
            End Get
        End Property

        Public Sub AddObserverArgsRow(ByVal row As ObserverArgsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewObserverArgsRow() As ObserverArgsRow
            Return CType(Me.NewRow(), ObserverArgsRow)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ObserverArgsDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ObserverArgsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ObserverArgsRow)
        End Function
    End Class

    ''' <summary>
    ''' ObserverArgs の行
    ''' </summary>
    Partial Public Class ObserverArgsRow
        Inherits Global.System.Data.DataRow

        Private tableObserverArgs As ObserverArgsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableObserverArgs = CType(Me.Table, ObserverArgsDataTable)
        End Sub

        Private Function PfGet(ByVal poCol As Global.System.Data.DataColumn) As String
            If Me.IsNull(poCol) Then Return String.Empty
            Return CType(Me(poCol), String)
        End Function

        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Return Me.PfGet(Me.tableObserverArgs.百貨店企業ＧＬＮColumn)
            End Get
            Set(ByVal value As String)
                Me(Me.tableObserverArgs.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        Public Property 百貨店店舗ＧＬＮ() As String
            Get
                Return Me.PfGet(Me.tableObserverArgs.百貨店店舗ＧＬＮColumn)
            End Get
            Set(ByVal value As String)
                Me(Me.tableObserverArgs.百貨店店舗ＧＬＮColumn) = value
            End Set
        End Property

        Public Property 品別番号() As String
            Get
                Return Me.PfGet(Me.tableObserverArgs.品別番号Column)
            End Get
            Set(ByVal value As String)
                Me(Me.tableObserverArgs.品別番号Column) = value
            End Set
        End Property

        Public Property 原価入力区分() As String
            Get
                Return Me.PfGet(Me.tableObserverArgs.原価入力区分Column)
            End Get
            Set(ByVal value As String)
                Me(Me.tableObserverArgs.原価入力区分Column) = value
            End Set
        End Property

        Public Property 原価() As String
            Get
                Return Me.PfGet(Me.tableObserverArgs.原価Column)
            End Get
            Set(ByVal value As String)
                Me(Me.tableObserverArgs.原価Column) = value
            End Set
        End Property

        Public Property 仕入区分() As String
            Get
                Return Me.PfGet(Me.tableObserverArgs.仕入区分Column)
            End Get
            Set(ByVal value As String)
                Me(Me.tableObserverArgs.仕入区分Column) = value
            End Set
        End Property
    End Class

End Class
