' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow.v60): the editing controls shown in a cell while it is edited,
' and the DataGridView cell/column that show a MultiRow cell and start these controls.

''' <summary>MultiRow の編集コントロール（持ち主のグリッドを知る）</summary>
Friend Interface IMultiRowEditingControl
    Property GcMultiRow() As GcMultiRow
End Interface

''' <summary>テキストボックスセルの編集コントロール</summary>
<System.ComponentModel.ToolboxItem(False)> _
Public Class TextBoxEditingControl
    Inherits DataGridViewTextBoxEditingControl
    Implements IMultiRowEditingControl

    Public Property GcMultiRow() As GcMultiRow Implements IMultiRowEditingControl.GcMultiRow
End Class

''' <summary>数値セルの編集コントロール（数字を打つテキストボックス）</summary>
<System.ComponentModel.ToolboxItem(False)> _
Public Class NumericUpDownEditingControl
    Inherits DataGridViewTextBoxEditingControl
    Implements IMultiRowEditingControl

    Public Property GcMultiRow() As GcMultiRow Implements IMultiRowEditingControl.GcMultiRow

    ''' <summary>KeyPress の処理の後、数値ボックスの受ける文字（数字、小数点、桁区切り、負号、BackSpace、Ctrl/Alt との組み合わせ）のほかは受けない</summary>
    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        ' Numeric cells are edited here in a plain text box that only filters keystrokes, so there
        ' are no spin buttons and no Minimum or Maximum limit, unlike MultiRow's numeric cell,
        ' which edits in an up-down control.
        MyBase.OnKeyPress(e)
        Dim loFormat As Globalization.NumberFormatInfo = Globalization.NumberFormatInfo.CurrentInfo
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso (Control.ModifierKeys And (Keys.Control Or Keys.Alt)) = Keys.None _
           AndAlso Array.IndexOf({loFormat.NumberDecimalSeparator, loFormat.NumberGroupSeparator, loFormat.NegativeSign}, e.KeyChar.ToString()) < 0 Then e.Handled = True
    End Sub
End Class

''' <summary>マスク付きテキストセルの編集コントロール</summary>
<System.ComponentModel.ToolboxItem(False)> _
Public Class MaskedTextBoxEditingControl
    Inherits MaskedTextBox
    Implements IDataGridViewEditingControl, IMultiRowEditingControl

    Private mGrid As DataGridView
    Private mRowIndex As Integer
    Private mChanged As Boolean

    Public Property GcMultiRow() As GcMultiRow Implements IMultiRowEditingControl.GcMultiRow

    ''' <summary>入力が無ければ空文字、あれば区切り文字込みの文字列</summary>
    Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            Dim leFormat As MaskFormat = Me.TextMaskFormat
            Me.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals
            Dim lsRaw As String = Me.Text
            Me.TextMaskFormat = MaskFormat.IncludeLiterals
            Dim lsText As String = Me.Text
            Me.TextMaskFormat = leFormat
            If lsRaw.Trim() = String.Empty Then Return String.Empty
            Return lsText
        End Get
        Set(ByVal value As Object)
            Me.Text = Convert.ToString(value)
        End Set
    End Property

    Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        Return Me.EditingControlFormattedValue
    End Function

    Public Sub ApplyCellStyleToEditingControl(ByVal style As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        ' Only the font is taken from the cell style here; the cell's back color, fore color and
        ' alignment do not reach this control while it edits.
        Me.Font = style.Font
    End Sub

    Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Get
            Return mGrid
        End Get
        Set(ByVal value As DataGridView)
            mGrid = value
        End Set
    End Property

    Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Get
            Return mRowIndex
        End Get
        Set(ByVal value As Integer)
            mRowIndex = value
        End Set
    End Property

    Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
        Get
            Return mChanged
        End Get
        Set(ByVal value As Boolean)
            mChanged = value
        End Set
    End Property

    Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            Return MyBase.Cursor
        End Get
    End Property

    Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            Return False
        End Get
    End Property

    Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
        Select Case keyData And Keys.KeyCode
            Case Keys.Left, Keys.Right, Keys.Home, Keys.End, Keys.Delete
                Return True
            Case Else
                Return Not dataGridViewWantsInputKey
        End Select
    End Function

    Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        If selectAll Then Me.SelectAll()
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        mChanged = True
        If mGrid IsNot Nothing Then mGrid.NotifyCurrentCellDirty(True)
    End Sub
End Class

''' <summary>コンボボックスセルの編集コントロール（項目は DataSource の表示文字列）</summary>
<System.ComponentModel.ToolboxItem(False)> _
Public Class ComboBoxEditingControl
    Inherits ComboBox
    Implements IDataGridViewEditingControl, IMultiRowEditingControl

    Private mGrid As DataGridView
    Private mRowIndex As Integer
    Private mChanged As Boolean

    Public Property GcMultiRow() As GcMultiRow Implements IMultiRowEditingControl.GcMultiRow

    Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            Return Me.Text
        End Get
        Set(ByVal value As Object)
            Dim lsText As String = Convert.ToString(value)
            Dim liIndex As Integer = Me.FindStringExact(lsText)
            If liIndex >= 0 Then
                Me.SelectedIndex = liIndex
            ElseIf Me.DropDownStyle <> ComboBoxStyle.DropDownList Then
                Me.Text = lsText
            End If
        End Set
    End Property

    Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        Return Me.Text
    End Function

    Public Sub ApplyCellStyleToEditingControl(ByVal style As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        ' As with the masked box, only the font is applied from the cell style.
        Me.Font = style.Font
    End Sub

    Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Get
            Return mGrid
        End Get
        Set(ByVal value As DataGridView)
            mGrid = value
        End Set
    End Property

    Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Get
            Return mRowIndex
        End Get
        Set(ByVal value As Integer)
            mRowIndex = value
        End Set
    End Property

    Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
        Get
            Return mChanged
        End Get
        Set(ByVal value As Boolean)
            mChanged = value
        End Set
    End Property

    Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            Return MyBase.Cursor
        End Get
    End Property

    Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            Return False
        End Get
    End Property

    Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
        Select Case keyData And Keys.KeyCode
            Case Keys.Down, Keys.Up, Keys.PageDown, Keys.PageUp, Keys.F4
                Return True
            Case Else
                Return Not dataGridViewWantsInputKey
        End Select
    End Function

    Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        mTyped = String.Empty
    End Sub

    Private mTyped As String = String.Empty
    Private mTypedAt As Integer

    ''' <summary>リストのみ：間を置かずに打った文字をつなぎ、その全部で始まる最初の項目を選ぶ（合う項目が無ければそのまま、間が空けば打ち直し）</summary>
    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If Me.DropDownStyle <> ComboBoxStyle.DropDownList OrElse Char.IsControl(e.KeyChar) Then
            MyBase.OnKeyPress(e)
            Return
        End If
        If Environment.TickCount - mTypedAt > 1000 Then mTyped = String.Empty
        mTypedAt = Environment.TickCount
        mTyped &= e.KeyChar
        Dim liIndex As Integer = Me.FindString(mTyped)
        If liIndex >= 0 Then Me.SelectedIndex = liIndex
    End Sub

    ''' <summary>
    ''' Tab・Shift+Tab・Enter：グリッドが編集を終えて移る前に、開いたリストを閉じ、閉じた知らせ（ポインタの捕捉を解く）を受け終える
    ''' （移るとこのコントロールは破棄され、そのあとに届く知らせは消えたウィンドウを指して X のエラーになり、プログラムが落ちる）
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If Me.DroppedDown AndAlso ((keyData And Keys.KeyCode) = Keys.Tab OrElse (keyData And Keys.KeyCode) = Keys.Enter) Then
            Me.DroppedDown = False
            Application.DoEvents()
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
        MyBase.OnSelectedIndexChanged(e)
        mChanged = True
        If mGrid IsNot Nothing Then mGrid.NotifyCurrentCellDirty(True)
    End Sub
End Class

''' <summary>MultiRow のセル（チェックボックス・ボタン以外）を表す DataGridView の列</summary>
Friend Class MultiRowColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New MultiRowGridCell())
    End Sub
End Class

''' <summary>MultiRow のセルを表す DataGridView のセル。編集コントロールは原型セルの種類で決まる。</summary>
Friend Class MultiRowGridCell
    Inherits DataGridViewTextBoxCell

    Private ReadOnly Property PrototypeCell() As Cell
        Get
            If Me.OwningColumn Is Nothing Then Return Nothing
            Return TryCast(Me.OwningColumn.Tag, Cell)
        End Get
    End Property

    Public Overrides ReadOnly Property EditType() As Type
        Get
            Dim loCell As Cell = PrototypeCell
            If TypeOf loCell Is NumericUpDownCell Then Return GetType(NumericUpDownEditingControl)
            If TypeOf loCell Is MaskedTextBoxCell Then Return GetType(MaskedTextBoxEditingControl)
            If TypeOf loCell Is ComboBoxCell Then Return GetType(ComboBoxEditingControl)
            ' Every other prototype cell type, and a column whose Tag holds no prototype, edits in
            ' the plain text box, so a cell that MultiRow edits with its own control, such as a
            ' date picker, takes free text here.
            Return GetType(TextBoxEditingControl)
        End Get
    End Property

    ''' <summary>入力された文字列をセルの型ごとに値にする（値にできなければ例外 → DataError）</summary>
    Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, _
                                                  ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, _
                                                  ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
        Dim loGrid As GcMultiRow = DirectCast(Me.DataGridView, MultiRowInnerGrid).Owner
        Dim loCell As Cell = loGrid.Rows(Me.RowIndex).Cells(loGrid.CellIndexOf(Me.ColumnIndex))
        Dim loType As Type = Me.ValueType
        Dim loValue As Object = loCell.ParseText(Convert.ToString(formattedValue), loType)
        If loValue IsNot Nothing AndAlso Not IsDBNull(loValue) AndAlso loType IsNot Nothing AndAlso loType IsNot GetType(Object) _
           AndAlso Not loType.IsInstanceOfType(loValue) Then
            loValue = Convert.ChangeType(loValue, If(Nullable.GetUnderlyingType(loType), loType))
        End If
        Return loValue
    End Function

    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
        Dim loGrid As GcMultiRow = DirectCast(Me.DataGridView, MultiRowInnerGrid).Owner
        Dim loControl As Control = Me.DataGridView.EditingControl
        Dim loCell As Cell = loGrid.Rows(rowIndex).Cells(loGrid.CellIndexOf(Me.ColumnIndex))
        Dim loRaw As Object = loCell.Value

        ' 基底（テキストボックスセル）の初期化は共用の編集コントロールに差し替えるため呼ばない
        If TypeOf loControl Is TextBox Then
            Dim loText As TextBox = DirectCast(loControl, TextBox)
            loText.Text = Convert.ToString(initialFormattedValue)
            If TypeOf loCell Is NumericUpDownCell Then
                ' 編集中は桁区切りなしの数値を出す
                Dim loNum As NumericUpDownCell = DirectCast(loCell, NumericUpDownCell)
                If loRaw Is Nothing OrElse IsDBNull(loRaw) OrElse Convert.ToString(loRaw) = String.Empty Then
                    loText.Text = String.Empty
                Else
                    loText.Text = Convert.ToDecimal(loRaw).ToString("F" & loNum.DecimalPlaces.ToString())
                End If
            ElseIf TypeOf loCell Is TextBoxCell Then
                loText.MaxLength = DirectCast(loCell, TextBoxCell).MaxLength
            End If
            loText.Font = dataGridViewCellStyle.Font
            DirectCast(loControl, IDataGridViewEditingControl).EditingControlDataGridView = Me.DataGridView
            loText.ImeMode = loCell.Style.ImeMode
        ElseIf TypeOf loControl Is MaskedTextBoxEditingControl Then
            Dim loMask As MaskedTextBoxEditingControl = DirectCast(loControl, MaskedTextBoxEditingControl)
            loMask.Mask = DirectCast(loCell, MaskedTextBoxCell).Mask
            loMask.Font = dataGridViewCellStyle.Font
            loMask.Text = Convert.ToString(initialFormattedValue)
        ElseIf TypeOf loControl Is ComboBoxEditingControl Then
            Dim loCombo As ComboBoxEditingControl = DirectCast(loControl, ComboBoxEditingControl)
            Dim loCmbCell As ComboBoxCell = DirectCast(loCell, ComboBoxCell)
            loCombo.Font = dataGridViewCellStyle.Font
            loCombo.DropDownStyle = If(loCmbCell.DropDownStyle = MultiRowComboBoxStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            loCombo.Items.Clear()
            Dim loItems As IList = loCmbCell.ListItems()
            If loItems IsNot Nothing Then
                For Each loItem As Object In loItems
                    loCombo.Items.Add(Convert.ToString(ComboBoxCell.MemberValue(loItem, loCmbCell.DisplayMember)))
                Next
            End If
            If loCmbCell.DropDownWidth > 0 Then loCombo.DropDownWidth = loCmbCell.DropDownWidth
            loCombo.EditingControlFormattedValue = initialFormattedValue
            loCombo.EditingControlValueChanged = False
        End If

        DirectCast(loControl, IMultiRowEditingControl).GcMultiRow = loGrid
        loCell.RaiseInitializeEditingControl(rowIndex, initialFormattedValue)
    End Sub

    Public Overrides Sub DetachEditingControl()
        Dim loGrid As GcMultiRow = DirectCast(Me.DataGridView, MultiRowInnerGrid).Owner
        loGrid.TerminatingEdit = True
        Try
            loGrid.Rows(Me.RowIndex).Cells(loGrid.CellIndexOf(Me.ColumnIndex)).RaiseTerminateEditingControl(Me.RowIndex)
        Finally
            loGrid.TerminatingEdit = False
        End Try
        MyBase.DetachEditingControl()
    End Sub

End Class
