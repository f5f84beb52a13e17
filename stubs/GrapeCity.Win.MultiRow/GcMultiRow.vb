' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow.v60): the GcMultiRow grid control.
' It hosts a WinForms DataGridView: every cell of Template.Row becomes a grid column named after the cell and bound
' to its DataField; the header cells above a cell give the column header. Grid events are handed on as MultiRow events.

Imports System.ComponentModel

''' <summary>
''' MultiRow グリッド。内部の DataGridView に列・行を表示する。
''' </summary>
<DefaultEvent("CellValueChanged")> _
Public Class GcMultiRow
    Inherits Control
    Implements ISupportInitialize

    Private WithEvents mGrid As MultiRowInnerGrid
    Private mTemplate As Template
    Private mDataSource As Object
    Private ReadOnly mRows As RowCollection
    Private mBuilding As Boolean
    ''' <summary>列ごとの見出しセル（列幅変更の通知に使う）</summary>
    Private ReadOnly mHeaderCells As New List(Of Cell)
    ''' <summary>列番号 → テンプレートの行のセル番号、セル番号 → 列番号</summary>
    Private ReadOnly mCellOfColumn As New List(Of Integer)
    Private ReadOnly mColumnOfCell As New List(Of Integer)
    Private mViewMode As ViewMode = ViewMode.Default
    ''' <summary>DataGridView が通知した行追加の数</summary>
    Private mRowsAddedCount As Integer
    ''' <summary>編集の確定後に通知するセル検証済み（行, 列）</summary>
    Private mPendingValidated As Point = New Point(-1, -1)
    ''' <summary>検証済みの現在行・列（行が変わったら離れた行を検証する）</summary>
    Private mCurrentRowIndex As Integer = -1
    Private mCurrentColumnIndex As Integer = -1
    Private mReturning As Boolean
    ''' <summary>行の検証中（その処理が現在セルを動かしても、検証をやり直さない）</summary>
    Private mValidatingRow As Boolean
    ''' <summary>利用者が行を追加できるか（連結時は新しい行を自前で持つ）</summary>
    Private mAllowUserToAddRows As Boolean = True
    ''' <summary>連結時の新しい行（DataView.AddNew の追加途中の行）</summary>
    Private mPendingNew As DataRowView
    ''' <summary>新しい行を今は用意しない（用意している途中、行の削除の通知の中）</summary>
    Private mAddingNew As Boolean
    ''' <summary>変更を見ている DataView</summary>
    Private mWatchedView As DataView

    Public Event CellContentClick As EventHandler(Of CellEventArgs)
    Public Event CellContentDoubleClick As EventHandler(Of CellEventArgs)
    Public Event CellClick As EventHandler(Of CellEventArgs)
    Public Event CellDoubleClick As EventHandler(Of CellEventArgs)
    Public Event CellEnter As EventHandler(Of CellEventArgs)
    Public Event CellLeave As EventHandler(Of CellEventArgs)
    Public Event CellEndEdit As EventHandler(Of CellEndEditEventArgs)
    Public Event CellValueChanged As EventHandler(Of CellEventArgs)
    Public Event CellValidating As EventHandler(Of CellValidatingEventArgs)
    Public Event CellValidated As EventHandler(Of CellEventArgs)
    Public Event CellResizeCompleted As EventHandler(Of CellEventArgs)
    Public Event RowValidating As EventHandler(Of CellCancelEventArgs)
    Public Event RowValidated As EventHandler(Of CellEventArgs)
    Public Event RowEnter As EventHandler(Of CellEventArgs)
    Public Event RowLeave As EventHandler(Of CellEventArgs)
    Public Event RowsAdding As EventHandler(Of RowsAddingEventArgs)
    Public Event RowsAdded As EventHandler(Of RowsAddedEventArgs)
    Public Event RowsRemoved As EventHandler(Of RowsRemovedEventArgs)
    Public Event DataError As EventHandler(Of DataErrorEventArgs)
    Public Event CurrentCellDirtyStateChanged As EventHandler
    Public Event Scroll As ScrollEventHandler

    Public Sub New()
        mGrid = New MultiRowInnerGrid(Me)
        With mGrid
            .Dock = DockStyle.Fill
            .AutoGenerateColumns = False
            .RowHeadersVisible = False
            .AllowUserToResizeRows = False
            .AllowUserToAddRows = True
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            .BackgroundColor = SystemColors.Window
        End With
        mRows = New RowCollection(Me)
        Me.Controls.Add(mGrid)
    End Sub

    ''' <summary>内部の DataGridView</summary>
    Friend ReadOnly Property InnerGrid() As MultiRowInnerGrid
        Get
            Return mGrid
        End Get
    End Property

#Region "設定"
    Public Property Template() As Template
        Get
            Return mTemplate
        End Get
        Set(ByVal value As Template)
            mTemplate = value
            If value IsNot Nothing Then value.Grid = Me
            BuildColumns()
        End Set
    End Property

    ''' <summary>連結するデータ（DataTable など）</summary>
    <DefaultValue(CType(Nothing, Object))> _
    Public Property DataSource() As Object
        Get
            Return mDataSource
        End Get
        Set(ByVal value As Object)
            CancelPendingNewRow()
            If mWatchedView IsNot Nothing Then RemoveHandler mWatchedView.ListChanged, AddressOf BoundView_ListChanged
            mDataSource = value
            mWatchedView = BoundView()
            If mWatchedView IsNot Nothing Then AddHandler mWatchedView.ListChanged, AddressOf BoundView_ListChanged
            If value IsNot Nothing AndAlso mGrid.BindingContext Is Nothing Then Me.BindingContext = New BindingContext()
            mRowsAddedCount = 0
            mCurrentRowIndex = -1
            mGrid.AllowUserToAddRows = mAllowUserToAddRows AndAlso BoundView() Is Nothing
            mGrid.DataSource = value
            EnsurePendingNewRow()
            AttachAllRows()
            ' 連結で行ができたのに行追加が通知されなかったときは、ここで通知する
            If mRowsAddedCount = 0 AndAlso mGrid.Rows.Count > 0 Then
                RaiseEvent RowsAdded(Me, New RowsAddedEventArgs(0, mGrid.Rows.Count))
            End If
        End Set
    End Property

    Public Property DataMember() As String
        Get
            Return mGrid.DataMember
        End Get
        Set(ByVal value As String)
            mGrid.DataMember = value
        End Set
    End Property

    Public Property AllowUserToAddRows() As Boolean
        Get
            Return mAllowUserToAddRows
        End Get
        Set(ByVal value As Boolean)
            mAllowUserToAddRows = value
            If BoundView() Is Nothing Then
                mGrid.AllowUserToAddRows = value
            ElseIf value Then
                EnsurePendingNewRow()
            Else
                CancelPendingNewRow()
            End If
        End Set
    End Property

    Public Property AllowUserToDeleteRows() As Boolean
        Get
            Return mGrid.AllowUserToDeleteRows
        End Get
        Set(ByVal value As Boolean)
            mGrid.AllowUserToDeleteRows = value
        End Set
    End Property

    Public Property AllowUserToResize() As Boolean
        Get
            Return mGrid.AllowUserToResizeColumns
        End Get
        Set(ByVal value As Boolean)
            mGrid.AllowUserToResizeColumns = value
        End Set
    End Property

    Public Property MultiSelect() As Boolean
        Get
            Return mGrid.MultiSelect
        End Get
        Set(ByVal value As Boolean)
            mGrid.MultiSelect = value
        End Set
    End Property

    Public Property ScrollBars() As ScrollBars
        Get
            Return mGrid.ScrollBars
        End Get
        Set(ByVal value As ScrollBars)
            mGrid.ScrollBars = value
        End Set
    End Property

    ''' <summary>ListBox では行単位で選ぶ</summary>
    Public Property ViewMode() As ViewMode
        Get
            Return mViewMode
        End Get
        Set(ByVal value As ViewMode)
            mViewMode = value
            mGrid.SelectionMode = If(value = ViewMode.ListBox, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return mGrid.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            mGrid.ReadOnly = value
        End Set
    End Property

    ' 設計時の設定（保持のみ）
    Public Property AllowClipboard() As Boolean = True
    Public Property AllowUserToZoom() As Boolean = True
    Public Property ClipboardCopyMode() As ClipboardCopyMode
    ''' <summary>
    ''' These change nothing in this stub, unlike MultiRow, where FreezeLeftCellName freezes the
    ''' cells left of the named cell, AllowClipboard enables clipboard commands and AllowUserToZoom
    ''' lets the user zoom.
    ''' </summary>
    Public Property FreezeLeftCellName() As String = String.Empty
    Public Property ShowResizeTip() As ResizeMode
    Public Property SplitMode() As SplitMode

    ''' <summary>ScrollRight / ScrollLeft 一回で動く量（ピクセル）</summary>
    Public Property HorizontalScrollCount() As Integer = 20
#End Region

#Region "行・セル"
    Public ReadOnly Property Rows() As RowCollection
        Get
            Return mRows
        End Get
    End Property

    ''' <summary>列ヘッダーのセクション（テンプレートのもの）</summary>
    Public ReadOnly Property ColumnHeaders() As ColumnHeaderSectionCollection
        Get
            If mTemplate Is Nothing Then Return New ColumnHeaderSectionCollection(Nothing)
            Return mTemplate.ColumnHeaders
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal rowIndex As Integer, ByVal cellIndex As Integer) As Cell
        Get
            Return mRows(rowIndex).Cells(cellIndex)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal rowIndex As Integer, ByVal cellName As String) As Cell
        Get
            Return mRows(rowIndex).Cells(cellName)
        End Get
    End Property

    Public Function GetValue(ByVal rowIndex As Integer, ByVal cellName As String) As Object
        Return Me(rowIndex, cellName).Value
    End Function

    Public Function GetValue(ByVal rowIndex As Integer, ByVal cellIndex As Integer) As Object
        Return Me(rowIndex, cellIndex).Value
    End Function

    Public Sub SetValue(ByVal rowIndex As Integer, ByVal cellName As String, ByVal value As Object)
        Me(rowIndex, cellName).Value = value
    End Sub

    Public Sub SetValue(ByVal rowIndex As Integer, ByVal cellIndex As Integer, ByVal value As Object)
        Me(rowIndex, cellIndex).Value = value
    End Sub

    ''' <summary>現在のセル（行上のセル）</summary>
    Public Property CurrentCell() As Cell
        Get
            Dim loCell As DataGridViewCell = mGrid.CurrentCell
            If loCell Is Nothing Then Return Nothing
            Return mRows(loCell.RowIndex).Cells(CellIndexOf(loCell.ColumnIndex))
        End Get
        Set(ByVal value As Cell)
            If value Is Nothing Then
                mGrid.CurrentCell = Nothing
                Return
            End If
            Dim loRow As Row = value.GridRow()
            If loRow Is Nothing Then Return
            mGrid.CurrentCell = loRow.GridRow.Cells(ColumnIndexOf(value.CellIndex))
        End Set
    End Property

    Public ReadOnly Property CurrentRow() As Row
        Get
            If mGrid.CurrentRow Is Nothing Then Return Nothing
            Return GetRow(mGrid.CurrentRow)
        End Get
    End Property

    Public ReadOnly Property SelectedRows() As IList(Of Row)
        Get
            Dim loList As New List(Of Row)
            For Each loRow As DataGridViewRow In mGrid.SelectedRows
                loList.Add(GetRow(loRow))
            Next
            loList.Sort(Function(a, b) a.Index.CompareTo(b.Index))
            Return loList.AsReadOnly()
        End Get
    End Property

    ''' <summary>セルの TerminateEditingControl の間（Mono は編集中でなくしてから編集コントロールを外す）</summary>
    Friend TerminatingEdit As Boolean

    ''' <summary>編集中のコントロール（編集中でなければ Nothing。TerminateEditingControl の間は外す前のもの）</summary>
    Public ReadOnly Property EditingControl() As Control
        Get
            If Not mGrid.IsCurrentCellInEditMode AndAlso Not TerminatingEdit Then Return Nothing
            Return mGrid.EditingControl
        End Get
    End Property

    Public ReadOnly Property IsCurrentCellInEditMode() As Boolean
        Get
            Return mGrid.IsCurrentCellInEditMode
        End Get
    End Property

    Public Function BeginEdit(ByVal selectAll As Boolean) As Boolean
        Return mGrid.BeginEdit(selectAll)
    End Function

    ''' <summary>編集を確定する</summary>
    Public Function EndEdit() As Boolean
        Return mGrid.EndEdit()
    End Function

    Public Function CancelEdit() As Boolean
        Return mGrid.CancelEdit()
    End Function
#End Region

#Region "並べ替え・スクロール"
    Public Sub Sort(ByVal cellName As String)
        Sort(New SortItem() {New SortItem(cellName)})
    End Sub

    Public Sub Sort(ByVal cellName As String, ByVal direction As SortOrder)
        Sort(New SortItem() {New SortItem(cellName, direction)})
    End Sub

    ''' <summary>連結時はデータの並び（DataView.Sort）、非連結時はグリッドの列で並べ替える</summary>
    Public Sub Sort(ByVal sortItems() As SortItem)
        If sortItems Is Nothing OrElse sortItems.Length = 0 OrElse mTemplate Is Nothing Then Return
        Dim loView As DataView = BoundView()
        If loView IsNot Nothing Then
            Dim loParts As New List(Of String)
            For Each loItem As SortItem In sortItems
                Dim lsField As String = mTemplate.Row.Cells(loItem.CellName).DataField
                loParts.Add("[" & lsField & "]" & If(loItem.Direction = SortOrder.Descending, " DESC", " ASC"))
            Next
            EndEdit()
            CancelPendingNewRow()
            ' 行ごとの設定（一覧・連動先・読み取り専用のセル）と非連結セルの値は、並べ替えた後も同じデータ行の行に残す
            Dim loKept As Dictionary(Of DataRow, Row) = KeptRows()
            Dim loValues As New Dictionary(Of Cell, Object)
            For Each loPair As KeyValuePair(Of DataRow, Row) In loKept
                For Each loCell As Cell In loPair.Value.Cells
                    If Not loPair.Key.Table.Columns.Contains(loCell.DataField) Then loValues(loCell) = loPair.Value.GridRowCell(loCell).Value
                Next
            Next
            loView.Sort = String.Join(", ", loParts.ToArray())
            mBuilding = True
            Try
                For Each loGridRow As DataGridViewRow In mGrid.Rows
                    Dim loItem As DataRowView = TryCast(loGridRow.DataBoundItem, DataRowView)
                    If loItem Is Nothing OrElse Not loKept.ContainsKey(loItem.Row) Then Continue For
                    loKept(loItem.Row).Attach(loGridRow)
                    For Each loCell As Cell In loKept(loItem.Row).Cells
                        If loValues.ContainsKey(loCell) Then loKept(loItem.Row).GridRowCell(loCell).Value = loValues(loCell)
                    Next
                Next
            Finally
                mBuilding = False
            End Try
            EnsurePendingNewRow()
            AttachAllRows()
        Else
            ' Without binding, only the first SortItem is used and later keys are ignored, whereas
            ' MultiRow sorts by every item given.
            Dim loItem As SortItem = sortItems(0)
            mGrid.Sort(mGrid.Columns(ColumnIndexOf(mTemplate.Row.Cells.IndexOf(loItem.CellName))), _
                       If(loItem.Direction = SortOrder.Descending, ListSortDirection.Descending, ListSortDirection.Ascending))
        End If
    End Sub

    Friend ReadOnly Property HorizontalOffset() As Integer
        Get
            Return mGrid.HorizontalScrollingOffset
        End Get
    End Property

    ''' <summary>横スクロール位置を（範囲内に収めて）設定する</summary>
    Friend Sub SetHorizontalOffset(ByVal piOffset As Integer)
        mGrid.ScrollHorizontallyTo(piOffset)
    End Sub
#End Region

#Region "テンプレートから列を作る"
    Private Sub BuildColumns()
        Dim loSource As Object = mDataSource
        mBuilding = True
        Try
            If mGrid.IsCurrentCellInEditMode Then mGrid.CancelEdit()
            mGrid.DataSource = Nothing
            mCurrentRowIndex = -1
            mGrid.Columns.Clear()
            mHeaderCells.Clear()
            mCellOfColumn.Clear()
            mColumnOfCell.Clear()
            If mTemplate Is Nothing Then Return

            Dim liRowHeight As Integer = 0
            ' 列は左から（同じ X なら上から）並べる。列番号とセル番号の対応を持つ。
            Dim loOrder As List(Of Cell) = mTemplate.Row.Cells.ToList()
            ' Cells are flattened into one line of DataGridView columns, ordered by Left and then
            ' by Top, so two cells stacked one above the other in the template become neighbouring
            ' columns; MultiRow itself draws each cell at its template position inside a
            ' multi-line row.
            loOrder.Sort(Function(a, b) If(a.Left <> b.Left, a.Left.CompareTo(b.Left), a.Top.CompareTo(b.Top)))
            mColumnOfCell.Clear()
            mColumnOfCell.AddRange(New Integer(mTemplate.Row.Cells.Count - 1) {})
            For Each loCell As Cell In loOrder
                Dim loColumn As DataGridViewColumn = CreateColumn(loCell)
                mGrid.Columns.Add(loColumn)
                mCellOfColumn.Add(mTemplate.Row.Cells.IndexOf(loCell))
                mColumnOfCell(mTemplate.Row.Cells.IndexOf(loCell)) = loColumn.Index
                mHeaderCells.Add(FindHeaderCell(loCell))
                liRowHeight = Math.Max(liRowHeight, loCell.Height)
                ApplyColumn(loColumn, loCell)
            Next

            If liRowHeight <= 0 Then liRowHeight = mTemplate.Row.Height
            ' Each grid row is a single line as tall as the tallest cell, with a floor of 4; the
            ' template's Row.Height is used only when no cell gives a positive height.
            mGrid.RowTemplate.Height = Math.Max(liRowHeight, 4)
            mGrid.ColumnHeadersVisible = mTemplate.ColumnHeaders.Count > 0
            If mGrid.ColumnHeadersVisible Then
                ' All header sections collapse into the single DataGridView header line, sized to
                ' their summed height, and each column shows the value of just one header cell
                ' picked by FindHeaderCell, so other header cells are not drawn.
                mGrid.ColumnHeadersHeight = Math.Max(4, HeaderHeight())
            End If
        Finally
            If loSource IsNot Nothing Then mGrid.DataSource = loSource
            mBuilding = False
        End Try
        AttachAllRows()
        mCurrentRowIndex = mGrid.CurrentCellAddress.Y
        mCurrentColumnIndex = mGrid.CurrentCellAddress.X
    End Sub

    Private Function CreateColumn(ByVal poCell As Cell) As DataGridViewColumn
        Dim loColumn As DataGridViewColumn
        If TypeOf poCell Is CheckBoxCell Then
            loColumn = New DataGridViewCheckBoxColumn()
        ElseIf TypeOf poCell Is ButtonCell Then
            Dim loButton As New DataGridViewButtonColumn()
            loButton.Text = Convert.ToString(poCell.Value)
            loButton.UseColumnTextForButtonValue = String.IsNullOrEmpty(poCell.DataField)
            loButton.FlatStyle = DirectCast(poCell, ButtonCell).FlatStyle
            loColumn = loButton
        Else
            loColumn = New MultiRowColumn()
        End If
        loColumn.Name = poCell.Name
        loColumn.DataPropertyName = poCell.DataField
        loColumn.SortMode = DataGridViewColumnSortMode.NotSortable
        loColumn.MinimumWidth = 2
        loColumn.Tag = poCell
        Return loColumn
    End Function

    ''' <summary>原型セルの幅・見出し・スタイルを列に写す</summary>
    Private Sub ApplyColumn(ByVal poColumn As DataGridViewColumn, ByVal poCell As Cell)
        Dim liWidth As Integer = Math.Max(poCell.Width, 2)
        poColumn.Width = liWidth
        poColumn.Visible = poCell.Visible
        Dim loHeader As Cell = mHeaderCells(poColumn.Index)
        If TypeOf loHeader Is CheckBoxCell Then
            ' 見出しのチェックボックスは印と文字で示す
            poColumn.HeaderText = If(Object.Equals(loHeader.Value, True), "☑", "☐") & DirectCast(loHeader, CheckBoxCell).Text
        Else
            poColumn.HeaderText = If(loHeader Is Nothing, String.Empty, Convert.ToString(loHeader.Value))
        End If
        If loHeader IsNot Nothing Then
            ApplyStyle(poColumn.HeaderCell.Style, loHeader.Style, Color.Empty)
        End If
        ApplyStyle(poColumn.DefaultCellStyle, poCell.Style, mTemplate.Row.BackColor)
        If TypeOf poCell Is HeaderCell Then
            If poColumn.DefaultCellStyle.BackColor.IsEmpty Then poColumn.DefaultCellStyle.BackColor = SystemColors.Control
        End If
    End Sub

    Private Shared Sub ApplyStyle(ByVal poTarget As DataGridViewCellStyle, ByVal poStyle As CellStyle, ByVal poRowBack As Color)
        If Not poStyle.BackColor.IsEmpty Then
            poTarget.BackColor = poStyle.BackColor
        ElseIf Not poRowBack.IsEmpty Then
            poTarget.BackColor = poRowBack
        End If
        If Not poStyle.ForeColor.IsEmpty Then poTarget.ForeColor = poStyle.ForeColor
        If poStyle.Font IsNot Nothing Then poTarget.Font = poStyle.Font
        If poStyle.TextAlign <> MultiRowContentAlignment.NotSet Then poTarget.Alignment = CellStyle.ToGridAlignment(poStyle.TextAlign)
        If Not poStyle.SelectionBackColor.IsEmpty Then poTarget.SelectionBackColor = poStyle.SelectionBackColor
        If Not poStyle.SelectionForeColor.IsEmpty Then poTarget.SelectionForeColor = poStyle.SelectionForeColor
    End Sub

    ''' <summary>セルの上にある見出しセル（同じ左端・同じ幅を優先し、無ければ左端を含むもの）</summary>
    Private Function FindHeaderCell(ByVal poCell As Cell) As Cell
        Dim loBest As Cell = Nothing
        Dim liBestScore As Integer = -1
        For Each loSection As ColumnHeaderSection In mTemplate.ColumnHeaders
            For Each loHeader As Cell In loSection.Cells
                If Not loHeader.Visible OrElse poCell.Left < loHeader.Left OrElse poCell.Left >= loHeader.Left + loHeader.Width Then Continue For
                Dim liScore As Integer = 0
                If loHeader.Left = poCell.Left Then liScore += 2
                If loHeader.Width = poCell.Width Then liScore += 1
                If liScore > liBestScore OrElse (liScore = liBestScore AndAlso loHeader.Top > loBest.Top) Then
                    loBest = loHeader
                    liBestScore = liScore
                End If
            Next
        Next
        Return loBest
    End Function

    Private Function HeaderHeight() As Integer
        Dim liHeight As Integer = 0
        For Each loSection As ColumnHeaderSection In mTemplate.ColumnHeaders
            liHeight += loSection.Height
        Next
        Return liHeight
    End Function

    ''' <summary>テンプレートのセルが変わったとき（見出しの値・幅など）</summary>
    Friend Sub TemplateCellChanged(ByVal poCell As Cell)
        If mBuilding OrElse mTemplate Is Nothing Then Return
        For liIndex As Integer = 0 To mGrid.Columns.Count - 1
            Dim loColumn As DataGridViewColumn = mGrid.Columns(liIndex)
            If loColumn.Tag Is poCell OrElse mHeaderCells(liIndex) Is poCell Then
                mBuilding = True
                Try
                    ApplyColumn(loColumn, DirectCast(loColumn.Tag, Cell))
                Finally
                    mBuilding = False
                End Try
            End If
        Next
    End Sub

    ''' <summary>行上のセルの幅変更を列幅と原型セルに反映する</summary>
    Friend Sub SetColumnWidth(ByVal piCellIndex As Integer, ByVal piWidth As Integer)
        Dim liColumn As Integer = ColumnIndexOf(piCellIndex)
        If liColumn < 0 Then Return
        mBuilding = True
        Try
            mGrid.Columns(liColumn).Width = Math.Max(piWidth, 2)
            Dim loPrototype As Cell = DirectCast(mGrid.Columns(liColumn).Tag, Cell)
            If loPrototype.Width <> piWidth Then loPrototype.Width = piWidth
        Finally
            mBuilding = False
        End Try
    End Sub
#End Region

#Region "行の対応"
    ''' <summary>DataGridView の行に対応する行（初回に原型セルを複製して作る）</summary>
    Friend Function GetRow(ByVal poGridRow As DataGridViewRow) As Row
        Dim loRow As Row = TryCast(poGridRow.Tag, Row)
        If loRow Is Nothing AndAlso mTemplate IsNot Nothing Then
            loRow = New Row(Me, poGridRow, mTemplate.Row)
        End If
        Return loRow
    End Function

    Private Sub AttachAllRows()
        If mTemplate Is Nothing Then Return
        For liIndex As Integer = 0 To mGrid.Rows.Count - 1
            GetRow(mGrid.Rows(liIndex))
        Next
    End Sub

    Private Function CellOf(ByVal piRowIndex As Integer, ByVal piColumnIndex As Integer) As Cell
        If piRowIndex < 0 OrElse piColumnIndex < 0 OrElse piRowIndex >= mGrid.Rows.Count Then Return Nothing
        Dim loRow As Row = GetRow(mGrid.Rows(piRowIndex))
        Dim liCell As Integer = CellIndexOf(piColumnIndex)
        If loRow Is Nothing OrElse liCell < 0 OrElse liCell >= loRow.Cells.Count Then Return Nothing
        Return loRow.Cells(liCell)
    End Function

    ''' <summary>列番号に対応するセル番号（無ければ -1）</summary>
    Friend Function CellIndexOf(ByVal piColumnIndex As Integer) As Integer
        If piColumnIndex < 0 OrElse piColumnIndex >= mCellOfColumn.Count Then Return -1
        Return mCellOfColumn(piColumnIndex)
    End Function

    ''' <summary>セル番号に対応する列番号（無ければ -1）</summary>
    Friend Function ColumnIndexOf(ByVal piCellIndex As Integer) As Integer
        If piCellIndex < 0 OrElse piCellIndex >= mColumnOfCell.Count Then Return -1
        Return mColumnOfCell(piCellIndex)
    End Function

    Private Function CellName(ByVal piColumnIndex As Integer) As String
        If piColumnIndex < 0 OrElse piColumnIndex >= mGrid.Columns.Count Then Return String.Empty
        Return mGrid.Columns(piColumnIndex).Name
    End Function

    Private Function NewCellArgs(ByVal piRowIndex As Integer, ByVal piColumnIndex As Integer) As CellEventArgs
        Return New CellEventArgs(piRowIndex, CellIndexOf(piColumnIndex), CellName(piColumnIndex))
    End Function

    Friend Sub RaiseCellValueChanged(ByVal piRowIndex As Integer, ByVal piCellIndex As Integer)
        If mBuilding Then Return
        RaiseEvent CellValueChanged(Me, NewCellArgs(piRowIndex, ColumnIndexOf(piCellIndex)))
    End Sub

    ''' <summary>
    ''' 現在行を隠す：現在セルを下の（無ければ上の）見える行へ行の検証をせずに移してから隠す。見える行が無ければ、
    ''' 連結の現在位置を一時外して隠す（DataGridView は連結の現在位置の行を隠せない）。
    ''' </summary>
    Friend Sub HideCurrentRow(ByVal poGridRow As DataGridViewRow)
        Dim liRow As Integer = mGrid.Rows.GetNextRow(poGridRow.Index, DataGridViewElementStates.Visible)
        If liRow < 0 Then liRow = mGrid.Rows.GetPreviousRow(poGridRow.Index, DataGridViewElementStates.Visible)
        mReturning = True
        Try
            mGrid.CurrentCell = If(liRow < 0, Nothing, mGrid.Rows(liRow).Cells(Math.Max(0, mGrid.CurrentCellAddress.X)))
        Finally
            mReturning = False
        End Try
        mCurrentRowIndex = mGrid.CurrentCellAddress.Y
        mCurrentColumnIndex = mGrid.CurrentCellAddress.X
        If liRow >= 0 OrElse mGrid.DataSource Is Nothing Then
            poGridRow.Visible = False
            Return
        End If
        Dim loManager As CurrencyManager = DirectCast(mGrid.BindingContext(mGrid.DataSource, mGrid.DataMember), CurrencyManager)
        Dim loPosition As Reflection.FieldInfo = GetType(CurrencyManager).GetField("listposition", _
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim liPosition As Integer = loManager.Position
        loPosition.SetValue(loManager, -1)
        Try
            poGridRow.Visible = False
        Finally
            loPosition.SetValue(loManager, liPosition)
        End Try
    End Sub

    Friend Sub RaiseRowsAdding(ByVal e As RowsAddingEventArgs)
        RaiseEvent RowsAdding(Me, e)
    End Sub
#End Region

#Region "連結時の新しい行"
    ' 連結時は DataGridView の新しい行（Mono では入力で落ちる）を使わず、DataView.AddNew の追加途中の行を
    ' 末尾の新しい行として見せる。入力してその行を離れるとデータに加わり、次の新しい行を用意する。
    ' 入力の無いまま離れた行はデータに残さない。

    ''' <summary>連結している DataView（DataTable 連結時はその DefaultView）</summary>
    Friend Function BoundView() As DataView
        If mDataSource Is Nothing Then Return Nothing
        Return TryCast(ListBindingHelper.GetList(mDataSource, mGrid.DataMember), DataView)
    End Function

    ''' <summary>新しい行（追加途中の行）を用意する</summary>
    Private Sub EnsurePendingNewRow()
        If Not mAllowUserToAddRows OrElse mTemplate Is Nothing Then Return
        Dim loView As DataView = BoundView()
        If loView Is Nothing OrElse Not loView.AllowNew Then Return
        If mAddingNew OrElse (mPendingNew IsNot Nothing AndAlso mPendingNew.IsNew AndAlso mPendingNew.DataView Is loView) Then Return
        ' 行追加の通知（RowsAdded）の中で AllowUserToAddRows が設定されても、新しい行は一つ
        mAddingNew = True
        Try
            mPendingNew = loView.AddNew()
        Finally
            mAddingNew = False
        End Try
        AttachAllRows()
    End Sub

    Private Sub CancelPendingNewRow()
        If mPendingNew IsNot Nothing AndAlso mPendingNew.IsNew Then mPendingNew.CancelEdit()
        mPendingNew = Nothing
    End Sub

    ''' <summary>データが作り直された（Clear など）ときは新しい行を用意し直す</summary>
    Private Sub BoundView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.Reset Then Return
        If mAllowUserToAddRows AndAlso (mPendingNew Is Nothing OrElse Not mPendingNew.IsNew) Then
            RunLater(Sub()
                         ResyncRows()
                         EnsurePendingNewRow()
                     End Sub)
        End If
    End Sub

    ''' <summary>グリッドの行が連結時の新しい行か</summary>
    Friend Function IsPendingNewRow(ByVal poGridRow As DataGridViewRow) As Boolean
        If mPendingNew Is Nothing OrElse Not mPendingNew.IsNew Then Return False
        Dim loView As DataRowView = TryCast(poGridRow.DataBoundItem, DataRowView)
        Return loView IsNot Nothing AndAlso loView.Row Is mPendingNew.Row
    End Function

    ''' <summary>値が一つも入っていない行か</summary>
    Private Shared Function IsEmptyRow(ByVal poRow As DataRow) As Boolean
        For Each loColumn As DataColumn In poRow.Table.Columns
            Dim loValue As Object = poRow(loColumn)
            If Not (IsDBNull(loValue) OrElse Object.Equals(loValue, loColumn.DefaultValue)) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' 新しい行を離れたとき：入力が無ければ（確定されていれば取り除いて）新しい行のままにし、False を返す（行の検証はしない）。
    ''' 入力があれば新しい行でなくし（行の検証の後に EndPendingNewRow でデータに加える）、True を返す。
    ''' </summary>
    Private Function LeavePendingNewRow(ByVal poRow As DataRow) As Boolean
        Dim loPending As DataRowView = mPendingNew
        If IsEmptyRow(poRow) Then
            If Not loPending.IsNew Then
                mPendingNew = Nothing
                RunLater(Sub()
                             If poRow.RowState <> DataRowState.Detached Then poRow.Delete()
                             ResyncRows()
                             EnsurePendingNewRow()
                         End Sub)
            End If
            Return False
        End If
        mPendingNew = Nothing
        Return True
    End Function

    ''' <summary>
    ''' 入力のある新しい行の検証の後：取り消されたら新しい行のまま（入力は残す）にし、通ったらすぐデータに加えて次の新しい行を
    ''' 用意する（連結の並べ替えで行が動いても、グリッドが移る前に行を合わせておく）。検証の通った変更中のデータ行も同じように確定する。
    ''' </summary>
    Private Sub EndPendingNewRow(ByVal poPending As DataRowView, ByVal pbValid As Boolean)
        If poPending Is Nothing Then Return
        If Not pbValid AndAlso poPending.IsNew Then
            mPendingNew = poPending
            Return
        End If
        Dim loKept As Dictionary(Of DataRow, Row) = KeptRows()
        If poPending.IsNew OrElse poPending.IsEdit Then
            Try
                poPending.EndEdit()
            Catch ex As DataException
                RaiseCommitError(ex, mGrid.CurrentCellAddress)
                Return
            End Try
        End If
        ResyncRows(loKept)
        EnsurePendingNewRow()
    End Sub

    ''' <summary>検証の通った、変更中の（行を離れるまで確定しない）データ行（無ければ Nothing）</summary>
    Private Shared Function EditedRow(ByVal poItem As DataRowView, ByVal pbValid As Boolean) As DataRowView
        Return If(pbValid AndAlso poItem IsNot Nothing AndAlso poItem.IsEdit AndAlso Not poItem.IsNew, poItem, Nothing)
    End Function

    ''' <summary>
    ''' グリッドの行数がデータと合わなくなったとき（Mono の連結は追加の確定で行を余分に足す）、または poKept（確定の前に集めた行。
    ''' 並べ替えた連結では確定で動いた行をグリッドが作り直す）があるとき、連結し直して現在セルを戻す
    ''' </summary>
    Private Sub ResyncRows(Optional ByVal poKept As Dictionary(Of DataRow, Row) = Nothing)
        Dim loView As DataView = BoundView()
        If loView Is Nothing OrElse (poKept Is Nothing AndAlso mGrid.Rows.Count = loView.Count) Then Return
        Dim ptCurrent As Point = mGrid.CurrentCellAddress
        ' 行ごとの設定（行の色、セルの色・読み取り専用、隠した行）は、連結し直した後も同じデータ行の行に残す
        Dim loKept As Dictionary(Of DataRow, Row) = If(poKept, KeptRows())
        mBuilding = True
        Try
            mGrid.DataSource = Nothing
            mGrid.DataSource = mDataSource
            For Each loGridRow As DataGridViewRow In mGrid.Rows
                Dim loItem As DataRowView = TryCast(loGridRow.DataBoundItem, DataRowView)
                If loItem IsNot Nothing AndAlso loKept.ContainsKey(loItem.Row) Then loKept(loItem.Row).Attach(loGridRow)
            Next
        Finally
            mBuilding = False
        End Try
        AttachAllRows()
        If ptCurrent.Y >= 0 AndAlso ptCurrent.Y < mGrid.Rows.Count AndAlso ptCurrent.X >= 0 Then
            mReturning = True
            Try
                mGrid.CurrentCell = mGrid.Rows(ptCurrent.Y).Cells(ptCurrent.X)
            Finally
                mReturning = False
            End Try
        End If
        mCurrentRowIndex = mGrid.CurrentCellAddress.Y
        mCurrentColumnIndex = mGrid.CurrentCellAddress.X
    End Sub

    ''' <summary>グリッドの行のうちデータ行に付いている行（データ行ごと）</summary>
    Private Function KeptRows() As Dictionary(Of DataRow, Row)
        Dim loKept As New Dictionary(Of DataRow, Row)
        For Each loGridRow As DataGridViewRow In mGrid.Rows
            Dim loItem As DataRowView = TryCast(loGridRow.DataBoundItem, DataRowView)
            If loItem IsNot Nothing AndAlso loGridRow.Tag IsNot Nothing Then
                loKept(loItem.Row) = DirectCast(loGridRow.Tag, Row)
                loKept(loItem.Row).KeepValues()
            End If
        Next
        Return loKept
    End Function

    ''' <summary>グリッドの処理が終わってから行う（ハンドルが無ければすぐ行う）</summary>
    Private Sub RunLater(ByVal poAction As Action)
        If Me.IsHandleCreated Then
            Me.BeginInvoke(poAction)
        Else
            poAction()
        End If
    End Sub
#End Region

    #Region "DataGridView のイベント"
    Private Sub mGrid_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles mGrid.CellFormatting
        Dim loCell As Cell = CellOf(e.RowIndex, e.ColumnIndex)
        If loCell Is Nothing Then Return
        Dim loRow As Row = DirectCast(loCell.Section, Row)

        ' 色・フォント・配置（行ごとのセルのスタイル、行の背景色）
        If Not loCell.Style.BackColor.IsEmpty Then
            e.CellStyle.BackColor = loCell.Style.BackColor
        ElseIf Not loRow.BackColor.IsEmpty Then
            e.CellStyle.BackColor = loRow.BackColor
        End If
        If Not loCell.Enabled AndAlso Not loCell.Style.DisabledBackColor.IsEmpty Then e.CellStyle.BackColor = loCell.Style.DisabledBackColor
        If Not loCell.Style.ForeColor.IsEmpty Then e.CellStyle.ForeColor = loCell.Style.ForeColor
        If Not loCell.Enabled AndAlso Not loCell.Style.DisabledForeColor.IsEmpty Then e.CellStyle.ForeColor = loCell.Style.DisabledForeColor
        If loCell.Style.Font IsNot Nothing Then e.CellStyle.Font = loCell.Style.Font
        If loCell.Style.TextAlign <> MultiRowContentAlignment.NotSet Then e.CellStyle.Alignment = CellStyle.ToGridAlignment(loCell.Style.TextAlign)

        If TypeOf loCell Is CheckBoxCell OrElse TypeOf loCell Is ButtonCell Then Return
        If Not loCell.Visible Then
            e.Value = String.Empty
        ElseIf TypeOf loCell Is RowHeaderCell Then
            e.Value = DirectCast(loCell, RowHeaderCell).RowText(e.RowIndex)
        Else
            Dim loValue As Object = e.Value
            If loValue Is Nothing AndAlso Not loRow.IsNewRow AndAlso String.IsNullOrEmpty(loCell.DataField) Then loValue = loCell.TemplateValue
            e.Value = loCell.FormatText(loValue, e.RowIndex)
        End If
        e.FormattingApplied = True
    End Sub

    Private Sub mGrid_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles mGrid.CellBeginEdit
        ' 新しい行への入力は行の追加になる
        If e.RowIndex < 0 OrElse mTemplate Is Nothing Then Return
        Dim loView As DataRowView = TryCast(mGrid.Rows(e.RowIndex).DataBoundItem, DataRowView)
        If GetRow(mGrid.Rows(e.RowIndex)).IsNewRow AndAlso (loView Is Nothing OrElse IsEmptyRow(loView.Row)) Then
            Dim loArgs As New RowsAddingEventArgs(e.RowIndex, 1)
            RaiseEvent RowsAdding(Me, loArgs)
            If loArgs.Cancel Then e.Cancel = True
        ElseIf loView IsNot Nothing AndAlso Not loView.IsNew Then
            ' 連結した行の変更は行を離れるまでデータ行の編集中に置く（Mono は値をすぐデータに書き、並べ替えた連結で行が動く）
            loView.BeginEdit()
        End If
    End Sub

    Private Sub mGrid_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mGrid.CurrentCellDirtyStateChanged
        ' チェックボックスはクリックで値が変わる
        If mGrid.IsCurrentCellDirty AndAlso TypeOf mGrid.CurrentCell Is DataGridViewCheckBoxCell Then
            mGrid.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
        RaiseEvent CurrentCellDirtyStateChanged(Me, e)
    End Sub

    Private Sub mGrid_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.CellValueChanged
        If mBuilding OrElse e.RowIndex < 0 Then Return
        RaiseEvent CellValueChanged(Me, NewCellArgs(e.RowIndex, e.ColumnIndex))
    End Sub

    Private Sub mGrid_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.CellContentClick
        ' Mono のチェックボックスはクリックで編集中の値を変えるだけなので、連結した行まで書く（行を移らずにボタンで表を読む画面がある）
        If TypeOf mGrid.CurrentCell Is DataGridViewCheckBoxCell AndAlso mGrid.IsCurrentCellInEditMode AndAlso mGrid.EndEdit() Then
            Dim loView As DataRowView = TryCast(mGrid.CurrentRow.DataBoundItem, DataRowView)
            If loView IsNot Nothing AndAlso Not loView.IsNew Then loView.EndEdit()
        End If
        RaiseEvent CellContentClick(Me, NewCellArgs(e.RowIndex, e.ColumnIndex))
    End Sub

    ''' <summary>列見出しのチェックボックスセルのクリック（値は変えず、CellContentClick で知らせる）</summary>
    Private Sub mGrid_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles mGrid.ColumnHeaderMouseClick
        If mBuilding OrElse mTemplate Is Nothing OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= mHeaderCells.Count Then Return
        Dim loHeader As Cell = mHeaderCells(e.ColumnIndex)
        If Not TypeOf loHeader Is CheckBoxCell Then Return
        Dim liSection As Integer = 0
        For liIndex As Integer = 0 To mTemplate.ColumnHeaders.Count - 1
            If mTemplate.ColumnHeaders(liIndex).Cells.Contains(loHeader) Then liSection = liIndex
        Next
        RaiseEvent CellContentClick(Me, New CellEventArgs(liSection, loHeader.CellIndex, loHeader.Name, CellScope.ColumnHeader))
    End Sub

    Private Sub mGrid_CellContentDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.CellContentDoubleClick
        RaiseEvent CellContentDoubleClick(Me, NewCellArgs(e.RowIndex, e.ColumnIndex))
    End Sub

    Private Sub mGrid_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.CellClick
        RaiseEvent CellClick(Me, NewCellArgs(e.RowIndex, e.ColumnIndex))
    End Sub

    Private Sub mGrid_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.CellDoubleClick
        RaiseEvent CellDoubleClick(Me, NewCellArgs(e.RowIndex, e.ColumnIndex))
    End Sub

    Private Sub mGrid_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.CellEnter
        If mBuilding Then Return
        RaiseEvent CellEnter(Me, NewCellArgs(e.RowIndex, e.ColumnIndex))
    End Sub

    Private Sub mGrid_CellLeave(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.CellLeave
        If mBuilding Then Return
        RaiseEvent CellLeave(Me, NewCellArgs(e.RowIndex, e.ColumnIndex))
    End Sub

    Private Sub mGrid_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.CellEndEdit
        If mPendingValidated = New Point(e.ColumnIndex, e.RowIndex) Then
            mPendingValidated = New Point(-1, -1)
            RaiseCellLeft(e.RowIndex, e.ColumnIndex)
        End If
        RaiseEvent CellEndEdit(Me, New CellEndEditEventArgs(e.RowIndex, CellIndexOf(e.ColumnIndex), CellName(e.ColumnIndex)))
    End Sub

    Private Sub mGrid_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) Handles mGrid.CellValidating
        If mBuilding OrElse e.RowIndex < 0 Then Return
        Dim loArgs As New CellValidatingEventArgs(e.RowIndex, CellIndexOf(e.ColumnIndex), CellName(e.ColumnIndex), e.FormattedValue)
        RaiseEvent CellValidating(Me, loArgs)
        If loArgs.Cancel Then e.Cancel = True
    End Sub

    Private Sub mGrid_CellValidated(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.CellValidated
        If mBuilding OrElse e.RowIndex < 0 Then Return
        If mGrid.IsCurrentCellInEditMode Then
            ' 編集中の値はこの後で確定するので、確定（編集終了）後に通知する
            mPendingValidated = New Point(e.ColumnIndex, e.RowIndex)
        Else
            RaiseCellLeft(e.RowIndex, e.ColumnIndex)
        End If
    End Sub

    ''' <summary>セルを離れたとき（確定後の値で）：セルの OnLeave と CellValidated</summary>
    Private Sub RaiseCellLeft(ByVal piRowIndex As Integer, ByVal piColumnIndex As Integer)
        Dim loArgs As CellEventArgs = NewCellArgs(piRowIndex, piColumnIndex)
        Dim loCell As Cell = CellOf(piRowIndex, piColumnIndex)
        If loCell IsNot Nothing Then loCell.RaiseLeave(loArgs)
        RaiseEvent CellValidated(Me, loArgs)
    End Sub

    ''' <summary>現在セルを覚える（行の検証は行を移る前に LeaveCurrentRow で行う）</summary>
    Private Sub mGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mGrid.CurrentCellChanged
        ' 現在セルが一時的に無くなる（連結のやり直しなど）ときは覚えない
        If mBuilding OrElse mReturning OrElse mGrid.CurrentCellAddress.Y < 0 Then Return
        mCurrentRowIndex = mGrid.CurrentCellAddress.Y
        mCurrentColumnIndex = mGrid.CurrentCellAddress.X
    End Sub

    ''' <summary>
    ''' 別の行へ移る前：編集を確定し、離れる行を検証する（RowValidating / RowValidated）。取り消されたら（確定できなかったら）
    ''' False（移らない）。入力のある新しい行はデータに加え、入力の無い新しい行は取り消して用意し直す。
    ''' </summary>
    Friend Function LeaveCurrentRow(ByVal piNewRow As Integer) As Boolean
        Dim liOldRow As Integer = mGrid.CurrentCellAddress.Y
        If mBuilding OrElse mReturning OrElse mValidatingRow OrElse piNewRow < 0 OrElse liOldRow < 0 OrElse liOldRow = piNewRow Then Return True
        ' データから消えた行を取り除く途中（DataGridView が現在セルを隣の行へ移す）：取り除く行は検証しない
        Dim loView As DataView = BoundView()
        If loView IsNot Nothing AndAlso mGrid.Rows.Count > loView.Count Then Return True
        If mGrid.IsCurrentCellInEditMode AndAlso Not mGrid.EndEdit() Then Return False
        Dim loLeftNew As DataRowView = If(IsPendingNewRow(mGrid.Rows(liOldRow)), mPendingNew, Nothing)
        If loLeftNew IsNot Nothing AndAlso IsEmptyRow(loLeftNew.Row) Then
            mReturning = True
            Try
                CancelPendingNewRow()
            Finally
                mReturning = False
            End Try
            RunLater(AddressOf EnsurePendingNewRow)
            Return True
        End If
        If loLeftNew IsNot Nothing Then LeavePendingNewRow(loLeftNew.Row)
        Dim loLeftEdit As DataRowView = TryCast(mGrid.Rows(liOldRow).DataBoundItem, DataRowView)
        Dim lbValid As Boolean = ValidateRow(liOldRow, mGrid.CurrentCellAddress.X)
        EndPendingNewRow(If(loLeftNew, EditedRow(loLeftEdit, lbValid)), lbValid)
        Return lbValid AndAlso (loLeftNew Is Nothing OrElse Not loLeftNew.IsNew)
    End Function

    ''' <summary>現在行の確定していない追加（連結時の新しい行は空にして用意し直す）・変更を破棄する。破棄するものが無ければ False。</summary>
    Friend Function CancelCurrentRow() As Boolean
        If mGrid.CurrentCellAddress.Y < 0 Then Return False
        Dim loItem As DataRowView = TryCast(mGrid.Rows(mGrid.CurrentCellAddress.Y).DataBoundItem, DataRowView)
        If loItem Is Nothing OrElse Not (loItem.IsNew OrElse loItem.IsEdit) Then Return False
        mReturning = True
        Try
            If IsPendingNewRow(mGrid.CurrentRow) Then CancelPendingNewRow() Else loItem.CancelEdit()
            EnsurePendingNewRow()
        Finally
            mReturning = False
        End Try
        mGrid.Invalidate()
        Return True
    End Function

    ''' <summary>
    ''' 行をデータに確定できなかったとき（一意制約など）：行を直せるよう（新しい行はそのまま）そのセルに戻し、グリッドのデータエラーとして
    ''' DataError で知らせる。処理する画面が無ければメッセージを出す。
    ''' </summary>
    Friend Sub RaiseCommitError(ByVal poError As Exception, ByVal ptCell As Point)
        If ptCell.Y < 0 OrElse ptCell.Y >= mGrid.Rows.Count Then Return
        Dim loItem As DataRowView = TryCast(mGrid.Rows(ptCell.Y).DataBoundItem, DataRowView)
        If loItem IsNot Nothing AndAlso loItem.IsNew Then mPendingNew = loItem
        mReturning = True
        Try
            If mGrid.CurrentCellAddress <> ptCell Then mGrid.CurrentCell = mGrid.Rows(ptCell.Y).Cells(Math.Max(0, ptCell.X))
        Finally
            mReturning = False
        End Try
        If DataErrorEvent Is Nothing Then
            MessageBox.Show(Me.FindForm(), poError.Message, If(Me.FindForm() Is Nothing, String.Empty, Me.FindForm().Text), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            RaiseEvent DataError(Me, New DataErrorEventArgs(poError, ptCell.Y, CellIndexOf(ptCell.X), CellName(ptCell.X)))
        End If
    End Sub

    ''' <summary>
    ''' Tab：行の最後のセル（後ろに Tab で止まるセルが無い）からは次の行の最初のセルへ移る。入力のある新しい行は確定して
    ''' 次の新しい行へ移る（行の検証は一度）。移さなかったら（入力の無い新しい行・最後の行）False。
    ''' </summary>
    Friend Function TabToNextRow() As Boolean
        Dim liRow As Integer = mGrid.CurrentCellAddress.Y
        If liRow < 0 OrElse TabColumnAfter(liRow, mGrid.CurrentCellAddress.X) >= 0 Then Return False
        If mGrid.IsCurrentCellInEditMode AndAlso Not mGrid.EndEdit() Then Return True
        If IsPendingNewRow(mGrid.Rows(liRow)) Then
            Dim loLeftNew As DataRowView = mPendingNew
            If Not LeavePendingNewRow(loLeftNew.Row) Then Return False
            Dim lbValid As Boolean = ValidateRow(liRow, mGrid.CurrentCellAddress.X)
            EndPendingNewRow(loLeftNew, lbValid)
            If Not lbValid OrElse liRow + 1 >= mGrid.Rows.Count Then Return True
            mReturning = True
        End If
        If liRow + 1 >= mGrid.Rows.Count Then Return False
        Try
            mGrid.CurrentCell = mGrid.Rows(liRow + 1).Cells(Math.Max(0, TabColumnAfter(liRow + 1, -1)))
        Finally
            mReturning = False
        End Try
        mCurrentRowIndex = mGrid.CurrentCellAddress.Y
        mCurrentColumnIndex = mGrid.CurrentCellAddress.X
        Return True
    End Function

    ''' <summary>
    ''' Tab / Shift+Tab：行の中の次（前）の Tab で止まるセルへ移る。Shift+Tab は行の最初の止まるセルからは前の見える行の最後の
    ''' 止まるセルへ。移さなかったら（後ろに止まるセルの無い Tab、最初の行の最初のセルからの Shift+Tab）False。
    ''' </summary>
    Friend Function TabWithinRow(ByVal pbBack As Boolean) As Boolean
        Dim ptCell As Point = mGrid.CurrentCellAddress
        If ptCell.Y < 0 Then Return False
        Dim liColumn As Integer = TabColumnAfter(ptCell.Y, ptCell.X, pbBack)
        If liColumn < 0 AndAlso pbBack Then
            ptCell.Y = mGrid.Rows.GetPreviousRow(ptCell.Y, DataGridViewElementStates.Visible)
            liColumn = TabColumnAfter(ptCell.Y, mGrid.Columns.Count, True)
        End If
        If liColumn < 0 Then Return False
        If mGrid.IsCurrentCellInEditMode AndAlso Not mGrid.EndEdit() Then Return True
        mGrid.CurrentCell = mGrid.Rows(ptCell.Y).Cells(liColumn)
        Return True
    End Function

    ''' <summary>行の中で列 piColumnIndex より後（pbBack なら前）の、Tab で止まる（見えて、選べて、TabStop の）セルの列（無ければ -1）</summary>
    Private Function TabColumnAfter(ByVal piRowIndex As Integer, ByVal piColumnIndex As Integer, Optional ByVal pbBack As Boolean = False) As Integer
        Dim liStep As Integer = If(pbBack, -1, 1)
        For liColumn As Integer = piColumnIndex + liStep To If(pbBack, 0, mGrid.Columns.Count - 1) Step liStep
            Dim loCell As Cell = CellOf(piRowIndex, liColumn)
            If mGrid.Columns(liColumn).Visible AndAlso loCell IsNot Nothing AndAlso loCell.Visible AndAlso loCell.Selectable AndAlso loCell.TabStop Then Return liColumn
        Next
        Return -1
    End Function

    ''' <summary>行の検証。取り消されたら False。</summary>
    Private Function ValidateRow(ByVal piRowIndex As Integer, ByVal piColumnIndex As Integer) As Boolean
        Dim loArgs As New CellCancelEventArgs(piRowIndex, CellIndexOf(piColumnIndex), CellName(piColumnIndex))
        mValidatingRow = True
        Try
            RaiseEvent RowValidating(Me, loArgs)
        Finally
            mValidatingRow = False
        End Try
        If loArgs.Cancel Then Return False
        RaiseEvent RowValidated(Me, NewCellArgs(piRowIndex, piColumnIndex))
        Return True
    End Function

    ''' <summary>グリッドから離れるとき：編集を確定し、現在行を検証する（入力のある新しい行はデータに加える）</summary>
    Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
        If mGrid.IsCurrentCellInEditMode AndAlso Not mGrid.EndEdit() Then
            e.Cancel = True
        ElseIf Not mValidatingRow AndAlso mCurrentRowIndex >= 0 AndAlso mCurrentRowIndex < mGrid.Rows.Count AndAlso mCurrentRowIndex = mGrid.CurrentCellAddress.Y Then
            Dim loLeftNew As DataRowView = If(IsPendingNewRow(mGrid.Rows(mCurrentRowIndex)), mPendingNew, Nothing)
            Dim loLeftEdit As DataRowView = TryCast(mGrid.Rows(mCurrentRowIndex).DataBoundItem, DataRowView)
            If loLeftNew Is Nothing OrElse LeavePendingNewRow(loLeftNew.Row) Then
                Dim lbValid As Boolean = ValidateRow(mCurrentRowIndex, mCurrentColumnIndex)
                EndPendingNewRow(If(loLeftNew, EditedRow(loLeftEdit, lbValid)), lbValid)
                If Not lbValid OrElse (loLeftNew IsNot Nothing AndAlso loLeftNew.IsNew) Then e.Cancel = True
            End If
        End If
        MyBase.OnValidating(e)
    End Sub

    Private Sub mGrid_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.RowEnter
        If mBuilding Then Return
        RaiseEvent RowEnter(Me, NewCellArgs(e.RowIndex, e.ColumnIndex))
    End Sub

    Private Sub mGrid_RowLeave(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mGrid.RowLeave
        If mBuilding Then Return
        RaiseEvent RowLeave(Me, NewCellArgs(e.RowIndex, e.ColumnIndex))
    End Sub

    Private Sub mGrid_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles mGrid.RowsAdded
        If mBuilding Then Return
        mRowsAddedCount += 1
        For liIndex As Integer = e.RowIndex To Math.Min(e.RowIndex + e.RowCount, mGrid.Rows.Count) - 1
            GetRow(mGrid.Rows(liIndex))
        Next
        RaiseEvent RowsAdded(Me, New RowsAddedEventArgs(e.RowIndex, e.RowCount))
    End Sub

    Private Sub mGrid_RowsRemoved(ByVal sender As Object, ByVal e As DataGridViewRowsRemovedEventArgs) Handles mGrid.RowsRemoved
        If mBuilding OrElse e.RowCount = 0 Then Return
        ' 行の削除（データの変更）の通知の中では新しい行を用意せず、グリッドの処理が終わってから用意する
        mAddingNew = True
        Try
            RaiseEvent RowsRemoved(Me, New RowsRemovedEventArgs(e.RowIndex, e.RowCount))
        Finally
            mAddingNew = False
        End Try
        RunLater(AddressOf EnsurePendingNewRow)
    End Sub

    Private Sub mGrid_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles mGrid.DataError
        e.ThrowException = False
        Dim loArgs As New DataErrorEventArgs(e.Exception, e.RowIndex, CellIndexOf(e.ColumnIndex), CellName(e.ColumnIndex))
        RaiseEvent DataError(Me, loArgs)
        e.Cancel = loArgs.Cancel
        e.ThrowException = loArgs.ThrowException
    End Sub

    Private Sub mGrid_ColumnWidthChanged(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs) Handles mGrid.ColumnWidthChanged
        If mBuilding OrElse mTemplate Is Nothing Then Return
        ' 利用者が列幅を変えた：原型セルと見出しセルの幅を合わせ、見出しセルについて通知する
        Dim liIndex As Integer = e.Column.Index
        Dim loPrototype As Cell = DirectCast(e.Column.Tag, Cell)
        Dim loHeader As Cell = mHeaderCells(liIndex)
        mBuilding = True
        Try
            loPrototype.Width = e.Column.Width
            If loHeader IsNot Nothing Then loHeader.Width = e.Column.Width
        Finally
            mBuilding = False
        End Try
        If loHeader IsNot Nothing Then
            RaiseEvent CellResizeCompleted(Me, New CellEventArgs(-1, loHeader.CellIndex, loHeader.Name, CellScope.ColumnHeader))
        Else
            RaiseEvent CellResizeCompleted(Me, New CellEventArgs(-1, CellIndexOf(liIndex), loPrototype.Name))
        End If
    End Sub

    Private Sub mGrid_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles mGrid.Scroll
        RaiseEvent Scroll(Me, e)
    End Sub
#End Region

    ''' <summary>
    ''' フォーカスは内部の DataGridView へ渡す。離れる検証を取り消してフォーカスが戻ったときは、その取り消しの印（Mono の
    ''' ContainerControl.validation_failed。押したボタンはこれを見てマウスを捕らえない）を渡す処理（ActiveControl の設定）で消さない
    ''' （消すとボタンがマウスを捕らえたままになり、次のクリックはグリッドの中でもそのボタンへ行って、検証をやり直す）
    ''' </summary>
    Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
        MyBase.OnGotFocus(e)
        Dim loFailed As Reflection.FieldInfo = GetType(ContainerControl).GetField("validation_failed", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim loContainer As ContainerControl = TryCast(GetContainerControl(), ContainerControl)
        Dim lbFailed As Boolean = loFailed IsNot Nothing AndAlso loContainer IsNot Nothing AndAlso CBool(loFailed.GetValue(loContainer))
        mGrid.Focus()
        If lbFailed Then loFailed.SetValue(loContainer, True)
    End Sub

    ''' <summary>
    ''' Both calls are empty here, so nothing is deferred: each Template or DataSource assignment
    ''' made between them rebuilds the columns or rebinds at once, where ISupportInitialize lets a
    ''' component hold such work until EndInit.
    ''' </summary>
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>セル編集終了のイベント引数</summary>
Public Class CellEndEditEventArgs
    Inherits CellEventArgs

    Public Sub New(ByVal sectionIndex As Integer, ByVal cellIndex As Integer, ByVal cellName As String)
        MyBase.New(sectionIndex, cellIndex, cellName)
    End Sub

    Public Property Cancel() As Boolean
End Class

''' <summary>GcMultiRow が内部に持つ DataGridView</summary>
<ToolboxItem(False)> _
Friend Class MultiRowInnerGrid
    Inherits DataGridView

    Friend ReadOnly Owner As GcMultiRow

    Public Sub New(ByVal poOwner As GcMultiRow)
        Owner = poOwner
    End Sub

    ''' <summary>別の行へ移る前に、離れる行を GcMultiRow に検証させる（取り消されたら移らない）</summary>
    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, _
                                                           ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        ' 現在セルの行がもう無い（データから除かれた）ときは、その行を離れる処理をせずに現在セルを外す（Mono は消えた行を読みに行く）
        If Me.CurrentCell IsNot Nothing AndAlso (Me.CurrentCell.ColumnIndex < 0 OrElse Me.CurrentCell.RowIndex >= Me.Rows.Count) Then
            Dim liFlags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            GetType(DataGridView).GetField("currentCell", liFlags).SetValue(Me, Nothing)
            GetType(DataGridView).GetField("currentCellAddress", liFlags).SetValue(Me, New Point(-1, -1))
        End If
        ' 離れる新しい行は LeaveCurrentRow がデータに加える：連結の並べ替えで行が動いたら、移る先は同じデータ行の今の行
        Dim loTarget As DataRow = BoundRow(rowIndex)
        If Not Owner.LeaveCurrentRow(rowIndex) Then Return False
        If loTarget IsNot Nothing AndAlso BoundRow(rowIndex) IsNot loTarget Then
            For liRow As Integer = 0 To Me.Rows.Count - 1
                If BoundRow(liRow) Is loTarget Then rowIndex = liRow
            Next
        End If
        Dim ptLeft As Point = Me.CurrentCellAddress
        Try
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        Catch ex As DataException
            ' 離れる行をデータに確定できなかった（一意制約など）：移らずに知らせる
            Owner.RaiseCommitError(ex, ptLeft)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Mono の EndEdit は値を確定できない（型に合わないなど）ときも連結の現在の編集を終える（新しい行をデータに加える）：加えられ
    ''' なかったら（空の新しい行など）確定できなかった行として知らせ、確定できなかったときの Mono のようにセルの編集を続ける
    ''' </summary>
    Private Sub EditNotCommitted(ByVal poError As DataException)
        Owner.RaiseCommitError(poError, Me.CurrentCellAddress)
        If Me.EditingControl IsNot Nothing Then Me.EditingControl.Focus()
    End Sub

    ''' <summary>セルの編集を終える。終えられなかったら False（EditNotCommitted）</summary>
    Friend Shadows Function EndEdit() As Boolean
        Try
            Return MyBase.EndEdit()
        Catch ex As DataException
            EditNotCommitted(ex)
            Return False
        End Try
    End Function

    ''' <summary>グリッドを離れるとき：セルの編集を終えられなかったら、そのままにする（GcMultiRow の検証が終え直して知らせる）</summary>
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        Try
            MyBase.OnLeave(e)
        Catch ex As DataException
        End Try
    End Sub

    ''' <summary>
    ''' 行を除いたら、現在セルの位置と連結の現在位置を現在セルの今の行に合わせる（Mono は除いた行より下の現在セルの位置をずらさず、
    ''' 連結の現在位置は除く前の行番号で置くので、別のデータ行（末尾の新しい行など）を指したままになる）
    ''' </summary>
    Protected Overrides Sub OnRowsRemoved(ByVal e As DataGridViewRowsRemovedEventArgs)
        If Me.CurrentCell IsNot Nothing AndAlso Me.CurrentCell.RowIndex >= 0 AndAlso Me.CurrentCell.RowIndex <> Me.CurrentCellAddress.Y Then
            GetType(DataGridView).GetField("currentCellAddress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(Me, New Point(Me.CurrentCell.ColumnIndex, Me.CurrentCell.RowIndex))
            If Me.DataSource IsNot Nothing Then GetType(CurrencyManager).GetField("listposition", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(Me.BindingContext(Me.DataSource, Me.DataMember), Me.CurrentCell.RowIndex)
        End If
        MyBase.OnRowsRemoved(e)
    End Sub

    ''' <summary>マウスを押したセル（列, 行）とそのときの表示位置</summary>
    Private mPressedCell As Point = New Point(-1, -1)
    Private mPressedAt As Point

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        Dim loHit As HitTestInfo = Me.HitTest(e.X, e.Y)
        mPressedCell = If(loHit.Type = DataGridViewHitTestType.Cell, New Point(loHit.ColumnIndex, loHit.RowIndex), New Point(-1, -1))
        If mPressedCell.X >= 0 Then mPressedAt = Me.GetCellDisplayRectangle(mPressedCell.X, mPressedCell.Y, False).Location
        Dim liOffset As Integer = Me.HorizontalScrollingOffset
        Try
            MyBase.OnMouseDown(e)
        Catch ex As DataException
            EditNotCommitted(ex)
        End Try
        ' 見えているセルを押したら横にはスクロールしない（Mono は押して移った現在セルまで、見えない列の幅も数えて送る）
        If mPressedCell.X >= 0 AndAlso Me.HorizontalScrollingOffset <> liOffset Then ScrollHorizontallyTo(liOffset)
    End Sub

    ''' <summary>
    ''' クリックは押したセルのもの：押して別の行へ移ると Mono は連結の位置の変更で現在セルまでスクロールするので、クリックの位置を
    ''' 押したセルの今の表示位置に合わせる（チェックボックスの切り替えが、押して現在セルになったセルに届く）
    ''' </summary>
    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        If mPressedCell.X >= 0 AndAlso mPressedCell.X < Me.ColumnCount AndAlso mPressedCell.Y < Me.RowCount Then
            Dim loNow As Rectangle = Me.GetCellDisplayRectangle(mPressedCell.X, mPressedCell.Y, False)
            If Not loNow.IsEmpty Then e = New MouseEventArgs(e.Button, e.Clicks, e.X + loNow.X - mPressedAt.X, e.Y + loNow.Y - mPressedAt.Y, e.Delta)
        End If
        MyBase.OnMouseClick(e)
    End Sub

    ''' <summary>その行に連結したデータ行（範囲外や連結の無い行は Nothing）</summary>
    Private Function BoundRow(ByVal piRow As Integer) As DataRow
        If piRow < 0 OrElse piRow >= Me.Rows.Count Then Return Nothing
        Dim loItem As DataRowView = TryCast(Me.Rows(piRow).DataBoundItem, DataRowView)
        Return If(loItem Is Nothing, Nothing, loItem.Row)
    End Function

    ''' <summary>Esc：セルの編集中でなければ、現在行の確定していない追加・変更を破棄する（画面は [Esc] で明細行の追加・変更を破棄すると案内する）</summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If keyData = Keys.Escape AndAlso Not Me.IsCurrentCellInEditMode AndAlso Owner.CancelCurrentRow() Then Return True
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>リストのセルの編集中にグリッドが受けたキーは、Mono がリストへ送ってからグリッドでも処理する：リストが受けるキー（Down・Up など）ではセルを移らない</summary>
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        Dim loCombo As ComboBoxEditingControl = TryCast(Me.EditingControl, ComboBoxEditingControl)
        If loCombo IsNot Nothing AndAlso loCombo.EditingControlWantsInputKey(e.KeyData, True) Then Return True
        Try
            Return MyBase.ProcessDataGridViewKey(e)
        Catch ex As DataException
            EditNotCommitted(ex)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Tab / Shift+Tab：テンプレートが Tab で止めるセルへ、行の最後のセルからは次の行へ（GcMultiRow が移す。Mono は隣の列へ移す）。
    ''' 最後（最初）の止まるセルからは移らない（グリッドの MoveToNextCell / MoveToPreviousCell はコントロールの外へ出さない）
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If keyData = Keys.Tab AndAlso Owner.TabToNextRow() Then Return True
        If (keyData Or Keys.Shift) = (Keys.Tab Or Keys.Shift) AndAlso (Owner.TabWithinRow(keyData <> Keys.Tab) OrElse Me.CurrentCellAddress.Y >= 0) Then Return True
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>横スクロール位置を変え、Scroll を起こす（スクロールバーの操作と同じ経路）</summary>
    Friend Sub ScrollHorizontallyTo(ByVal piOffset As Integer)
        ' スクロールバーの範囲は描画時に決まるので、先に描画しておく
        If Me.IsHandleCreated AndAlso Me.Visible Then Me.Refresh()
        Dim liOld As Integer = Me.HorizontalScrollingOffset
        Dim loBar As ScrollBar = Me.HorizontalScrollBar
        ' 横スクロールバーを出さないグリッド（ScrollBars = Vertical）も、列が表示幅を超える分だけ送れる
        Dim liMax As Integer = If(loBar.Visible, Math.Max(loBar.Minimum, loBar.Maximum - loBar.LargeChange + 1), _
            Math.Max(0, Me.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Sum(Function(c) c.Width) _
                        + If(Me.RowHeadersVisible, Me.RowHeadersWidth, 0) - Me.ClientSize.Width))
        Dim liNew As Integer = Math.Max(0, Math.Min(piOffset, liMax))
        ' スクロールバーの Scroll を受ける内部処理（Mono）があればそれで列を送る。無ければ位置だけ設定する。
        Dim loHandler As Reflection.MethodInfo = GetType(DataGridView).GetMethod("OnHScrollBarScroll", _
            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If loHandler Is Nothing Then
            Me.HorizontalScrollingOffset = liNew
            Return
        End If
        If loBar.Visible Then loBar.Value = liNew
        loHandler.Invoke(Me, New Object() {loBar, New ScrollEventArgs(ScrollEventType.ThumbPosition, liOld, liNew, ScrollOrientation.HorizontalScroll)})
    End Sub

End Class

''' <summary>
''' グリッドの行の一覧
''' </summary>
Public Class RowCollection
    Implements IEnumerable(Of Row)

    Private ReadOnly mOwner As GcMultiRow

    Friend Sub New(ByVal poOwner As GcMultiRow)
        mOwner = poOwner
    End Sub

    Public ReadOnly Property Count() As Integer
        Get
            Return mOwner.InnerGrid.Rows.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As Row
        Get
            Return mOwner.GetRow(mOwner.InnerGrid.Rows(index))
        End Get
    End Property

    ''' <summary>行を一つ追加する（連結時はデータに新しい行を足す）。追加した行の番号を返す。</summary>
    Public Function Add() As Integer
        Dim loGrid As DataGridView = mOwner.InnerGrid
        Dim loArgs As New RowsAddingEventArgs(Math.Max(0, Me.Count - If(loGrid.AllowUserToAddRows, 1, 0)), 1)
        mOwner.RaiseRowsAdding(loArgs)
        If loArgs.Cancel Then Return -1
        If loGrid.DataSource IsNot Nothing Then
            Dim loManager As CurrencyManager = DirectCast(loGrid.BindingContext(loGrid.DataSource, loGrid.DataMember), CurrencyManager)
            loManager.AddNew()
            loManager.EndCurrentEdit()
            Return loManager.Position
        End If
        Return loGrid.Rows.Add()
    End Function

    Public Sub RemoveAt(ByVal index As Integer)
        mOwner.InnerGrid.Rows.RemoveAt(index)
    End Sub

    Public Sub Clear()
        mOwner.InnerGrid.Rows.Clear()
    End Sub

    Public Function GetEnumerator() As IEnumerator(Of Row) Implements IEnumerable(Of Row).GetEnumerator
        Dim loList As New List(Of Row)
        For liIndex As Integer = 0 To Me.Count - 1
            loList.Add(Me(liIndex))
        Next
        Return loList.GetEnumerator()
    End Function

    Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
        Return GetEnumerator()
    End Function
End Class
