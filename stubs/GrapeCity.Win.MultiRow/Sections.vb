' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow.v60): sections, rows, templates and their collections.

Imports System.ComponentModel

''' <summary>
''' セルを並べるセクション（テンプレートの行・列ヘッダー、グリッドの行）
''' </summary>
Public Class Section
    Private ReadOnly mCells As CellCollection
    Private mBackColor As Color = Color.Empty

    ''' <summary>このセクションを持つテンプレート</summary>
    Friend Template As Template

    Public Sub New()
        mCells = New CellCollection(Me)
    End Sub

    Public ReadOnly Property Cells() As CellCollection
        Get
            Return mCells
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal cellName As String) As Cell
        Get
            Return Me.Cells(cellName)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal cellIndex As Integer) As Cell
        Get
            Return Me.Cells(cellIndex)
        End Get
    End Property

    Public Property Name() As String = String.Empty
    Public Property Height() As Integer = 21
    Public Property Width() As Integer
    Public Property Border() As Border
    Public Property DefaultCellStyle() As CellStyle = New CellStyle()

    Public Overridable Property BackColor() As Color
        Get
            Return mBackColor
        End Get
        Set(ByVal value As Color)
            mBackColor = value
        End Set
    End Property

    ''' <summary>このセクションを表示しているグリッド</summary>
    Public Overridable ReadOnly Property GcMultiRow() As GcMultiRow
        Get
            If Template Is Nothing Then Return Nothing
            Return Template.Grid
        End Get
    End Property
End Class

''' <summary>
''' 列ヘッダーのセクション
''' </summary>
Public Class ColumnHeaderSection
    Inherits Section
End Class

''' <summary>
''' 行。テンプレートの Row は原型、グリッドの行はその複製セルを持ち、DataGridView の行を表す。
''' </summary>
Public Class Row
    Inherits Section

    Private mGrid As GcMultiRow
    ''' <summary>
    ''' Each grid row in this stub wraps a Windows Forms DataGridViewRow, so its index, visibility,
    ''' selection and bound item come from that DataGridViewRow. The public GcMultiRow is its own
    ''' control and is not built on DataGridView rows.
    ''' </summary>
    Private mGridRow As DataGridViewRow
    Private mKeptValues As Object()

    Public Sub New()
    End Sub

    ''' <summary>グリッドの行として作る（テンプレートのセルを複製する）</summary>
    Friend Sub New(ByVal poGrid As GcMultiRow, ByVal poGridRow As DataGridViewRow, ByVal poTemplateRow As Row)
        mGrid = poGrid
        Me.Height = poTemplateRow.Height
        Me.Width = poTemplateRow.Width
        For Each loCell As Cell In poTemplateRow.Cells
            Me.Cells.Add(DirectCast(loCell.Clone(), Cell))
        Next
        Attach(poGridRow)
    End Sub

    ''' <summary>DataGridView の行に付ける（連結し直したときは新しい行に付け替える）。セルの読み取り専用と隠した行、KeepValues で覚えた値を行に写す。</summary>
    Friend Sub Attach(ByVal poGridRow As DataGridViewRow)
        Dim lbHidden As Boolean = mGridRow IsNot Nothing AndAlso Not mGridRow.Visible
        mGridRow = poGridRow
        poGridRow.Tag = Me
        For Each loCell As Cell In Me.Cells
            If loCell.ReadOnly OrElse Not loCell.Enabled OrElse loCell.IsDisplayOnly Then loCell.ReadOnly = loCell.ReadOnly
            If mKeptValues IsNot Nothing AndAlso Not GridRowCell(loCell).OwningColumn.IsDataBound Then GridRowCell(loCell).Value = mKeptValues(loCell.CellIndex)
        Next
        mKeptValues = Nothing
        If lbHidden Then Me.Visible = False
    End Sub

    ''' <summary>データ列の無いセルの値（グリッドのセルにしか無い）を、連結し直す前に覚えておく</summary>
    Friend Sub KeepValues()
        mKeptValues = Me.Cells.Select(Function(c) If(GridRowCell(c).OwningColumn.IsDataBound, Nothing, GridRowCell(c).Value)).ToArray()
    End Sub

    Friend ReadOnly Property IsAttached() As Boolean
        Get
            Return mGridRow IsNot Nothing AndAlso mGridRow.DataGridView IsNot Nothing
        End Get
    End Property

    Friend ReadOnly Property GridRow() As DataGridViewRow
        Get
            Return mGridRow
        End Get
    End Property

    Public Overrides ReadOnly Property GcMultiRow() As GcMultiRow
        Get
            If mGrid IsNot Nothing Then Return mGrid
            Return MyBase.GcMultiRow
        End Get
    End Property

    Public ReadOnly Property Index() As Integer
        Get
            If mGridRow Is Nothing Then Return -1
            Return mGridRow.Index
        End Get
    End Property

    Public ReadOnly Property IsNewRow() As Boolean
        Get
            Return mGridRow IsNot Nothing AndAlso (mGridRow.IsNewRow OrElse (mGrid IsNot Nothing AndAlso mGrid.IsPendingNewRow(mGridRow)))
        End Get
    End Property

    ''' <summary>連結しているデータ（DataTable 連結時は DataRowView）</summary>
    Public ReadOnly Property DataBoundItem() As Object
        Get
            If mGridRow Is Nothing OrElse mGridRow.DataGridView Is Nothing Then Return Nothing
            If Me.IsNewRow Then Return Nothing
            Return mGridRow.DataBoundItem
        End Get
    End Property

    Public Property Visible() As Boolean
        Get
            Return mGridRow Is Nothing OrElse mGridRow.Visible
        End Get
        Set(ByVal value As Boolean)
            If mGridRow Is Nothing Then Return
            Try
                mGridRow.Visible = value
            Catch ex As InvalidOperationException
                ' 現在行はそのままでは隠せない
                mGrid.HideCurrentRow(mGridRow)
            End Try
        End Set
    End Property

    Public Property Selected() As Boolean
        Get
            Return mGridRow IsNot Nothing AndAlso mGridRow.Selected
        End Get
        Set(ByVal value As Boolean)
            If mGridRow IsNot Nothing Then mGridRow.Selected = value
        End Set
    End Property

    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            MyBase.BackColor = value
            If IsAttached Then mGridRow.DataGridView.InvalidateRow(mGridRow.Index)
        End Set
    End Property

    ''' <summary>セルに対応する DataGridView のセル</summary>
    Friend Function GridRowCell(ByVal poCell As Cell) As DataGridViewCell
        Return mGridRow.Cells(mGrid.ColumnIndexOf(poCell.CellIndex))
    End Function

    ''' <summary>セルの値（連結列はデータの値、非連結列はグリッドのセル値か原型の値）</summary>
    ''' <summary>連結しているデータ行（新しい行の追加途中のものも含む）</summary>
    Private ReadOnly Property BoundRowView() As DataRowView
        Get
            If Not IsAttached Then Return Nothing
            Return TryCast(mGridRow.DataBoundItem, DataRowView)
        End Get
    End Property

    Friend Function GetCellValue(ByVal poCell As Cell) As Object
        Dim loGridCell As DataGridViewCell = GridRowCell(poCell)
        Dim loView As DataRowView = Me.BoundRowView
        If loView IsNot Nothing AndAlso poCell.DataField <> String.Empty AndAlso loView.Row.Table.Columns.Contains(poCell.DataField) Then
            Return loView(poCell.DataField)
        End If
        ' データ行の無い行（新しい行、データから消えた行）の連結セルは、その列の既定値（無ければ DBNull）
        Dim loList As DataView = If(loView Is Nothing AndAlso poCell.DataField <> String.Empty, mGrid.BoundView(), Nothing)
        If loList IsNot Nothing AndAlso loList.Table.Columns.Contains(poCell.DataField) Then Return loList.Table.Columns(poCell.DataField).DefaultValue
        Dim loValue As Object = loGridCell.Value
        If loValue Is Nothing AndAlso Not Me.IsNewRow Then Return poCell.TemplateValue
        Return loValue
    End Function

    ''' <summary>セルに値を入れる（連結列はデータ行の列へ書く）</summary>
    Friend Sub SetCellValue(ByVal poCell As Cell, ByVal value As Object)
        Dim loView As DataRowView = Me.BoundRowView
        If loView IsNot Nothing AndAlso poCell.DataField <> String.Empty AndAlso loView.Row.Table.Columns.Contains(poCell.DataField) Then
            Dim loColumn As DataColumn = loView.Row.Table.Columns(poCell.DataField)
            Dim loNew As Object = value
            If loNew Is Nothing OrElse (TypeOf loNew Is String AndAlso loNew.ToString() = String.Empty AndAlso loColumn.DataType IsNot GetType(String)) Then
                loNew = DBNull.Value
            End If
            ' 同じ値の設定でもデータはそのままで、値の変更は通知する（DataGridView と同じ）
            If Not Object.Equals(loView(poCell.DataField), loNew) Then loView(poCell.DataField) = loNew
            mGrid.RaiseCellValueChanged(Me.Index, poCell.CellIndex)
        Else
            GridRowCell(poCell).Value = value
        End If
        InvalidateCell(poCell)
    End Sub

    Friend Sub InvalidateCell(ByVal poCell As Cell)
        If IsAttached AndAlso mGridRow.Index >= 0 Then
            Dim liIndex As Integer = mGrid.ColumnIndexOf(poCell.CellIndex)
            If liIndex >= 0 AndAlso liIndex < mGridRow.DataGridView.Columns.Count Then
                mGridRow.DataGridView.InvalidateCell(liIndex, mGridRow.Index)
            End If
        End If
    End Sub
End Class

''' <summary>
''' セルの一覧（名前でも番号でも引ける）
''' </summary>
Public Class CellCollection
    Implements IEnumerable(Of Cell)

    Private ReadOnly mOwner As Section
    Private ReadOnly mList As New List(Of Cell)

    Friend Sub New(ByVal poOwner As Section)
        mOwner = poOwner
    End Sub

    Public ReadOnly Property Count() As Integer
        Get
            Return mList.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As Cell
        Get
            Return mList(index)
        End Get
    End Property

    ''' <summary>名前のセル（無ければ ArgumentException）</summary>
    Default Public ReadOnly Property Item(ByVal name As String) As Cell
        Get
            Dim liIndex As Integer = IndexOf(name)
            If liIndex < 0 Then Throw New ArgumentException("The cell '" & name & "' does not exist.", "name")
            Return mList(liIndex)
        End Get
    End Property

    Public Function Add(ByVal cell As Cell) As Integer
        cell.Section = mOwner
        If cell.Style IsNot Nothing Then cell.Style.Owner = cell
        mList.Add(cell)
        Return mList.Count - 1
    End Function

    Public Sub AddRange(ByVal ParamArray cells() As Cell)
        For Each loCell As Cell In cells
            Add(loCell)
        Next
    End Sub

    Public Sub Insert(ByVal index As Integer, ByVal cell As Cell)
        cell.Section = mOwner
        mList.Insert(index, cell)
    End Sub

    Public Sub Remove(ByVal cell As Cell)
        If mList.Remove(cell) Then cell.Section = Nothing
    End Sub

    Public Sub RemoveAt(ByVal index As Integer)
        Remove(mList(index))
    End Sub

    Public Sub Clear()
        For Each loCell As Cell In mList.ToArray()
            Remove(loCell)
        Next
    End Sub

    Public Function Contains(ByVal name As String) As Boolean
        Return IndexOf(name) >= 0
    End Function

    Public Function Contains(ByVal cell As Cell) As Boolean
        Return mList.Contains(cell)
    End Function

    Public Function IndexOf(ByVal cell As Cell) As Integer
        Return mList.IndexOf(cell)
    End Function

    Public Function IndexOf(ByVal name As String) As Integer
        Return mList.FindIndex(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function GetEnumerator() As IEnumerator(Of Cell) Implements IEnumerable(Of Cell).GetEnumerator
        Return mList.GetEnumerator()
    End Function

    Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
        Return mList.GetEnumerator()
    End Function
End Class

''' <summary>
''' 列ヘッダーセクションの一覧
''' </summary>
Public Class ColumnHeaderSectionCollection
    Implements IEnumerable(Of ColumnHeaderSection)

    Private ReadOnly mOwner As Template
    Private ReadOnly mList As New List(Of ColumnHeaderSection)

    Friend Sub New(ByVal poOwner As Template)
        mOwner = poOwner
    End Sub

    Public ReadOnly Property Count() As Integer
        Get
            Return mList.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As ColumnHeaderSection
        Get
            Return mList(index)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal name As String) As ColumnHeaderSection
        Get
            Return mList.Find(Function(s) s.Name = name)
        End Get
    End Property

    Public Sub Add(ByVal section As ColumnHeaderSection)
        section.Template = mOwner
        mList.Add(section)
    End Sub

    Public Sub AddRange(ByVal sections() As ColumnHeaderSection)
        For Each loSection As ColumnHeaderSection In sections
            Add(loSection)
        Next
    End Sub

    Public Sub Clear()
        mList.Clear()
    End Sub

    Public Function GetEnumerator() As IEnumerator(Of ColumnHeaderSection) Implements IEnumerable(Of ColumnHeaderSection).GetEnumerator
        Return mList.GetEnumerator()
    End Function

    Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
        Return mList.GetEnumerator()
    End Function
End Class

''' <summary>
''' テンプレート：行のセルと列ヘッダーの配置。グリッドに設定すると、行のセルごとに列を作る。
''' </summary>
<ToolboxItem(False)> _
Public Class Template
    Inherits Component

    Private ReadOnly mRow As Row
    Private ReadOnly mColumnHeaders As ColumnHeaderSectionCollection

    ''' <summary>このテンプレートを表示しているグリッド（最後に設定したもの）</summary>
    Friend Grid As GcMultiRow

    Public Sub New()
        mRow = New Row()
        mRow.Template = Me
        mColumnHeaders = New ColumnHeaderSectionCollection(Me)
    End Sub

    Public ReadOnly Property Row() As Row
        Get
            Return mRow
        End Get
    End Property

    Public ReadOnly Property ColumnHeaders() As ColumnHeaderSectionCollection
        Get
            Return mColumnHeaders
        End Get
    End Property

    Public Property Width() As Integer
    Public Property Height() As Integer
    Public Property RowsDefaultHeaderCellStyle() As CellStyle = New CellStyle()
End Class
