' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow.v60): the cell types.
' A template cell is a prototype; every grid row holds clones of the template row's cells, whose Value
' reads and writes the hosting DataGridView's cell (or the bound DataRowView's column named by DataField).

Imports System.ComponentModel

''' <summary>
''' セルの基本クラス。テンプレート上では原型、行上では行ごとの複製。
''' </summary>
Public MustInherit Class Cell
    Implements ICloneable

    Private mName As String = String.Empty
    Private mDataField As String = String.Empty
    Private mLocation As Point
    Private mSize As Size = New Size(80, 21)
    Private mStyle As CellStyle
    Private mValue As Object
    Private mReadOnly As Boolean
    Private mEnabled As Boolean = True
    Private mVisible As Boolean = True

    ''' <summary>このセルを持つセクション（テンプレートの行・ヘッダー、またはグリッドの行）</summary>
    Friend Section As Section

    Protected Sub New()
        Me.Style = New CellStyle()
    End Sub

    Public Property Name() As String
        Get
            Return mName
        End Get
        Set(ByVal value As String)
            mName = If(value, String.Empty)
        End Set
    End Property

    Public Property DataField() As String
        Get
            Return mDataField
        End Get
        Set(ByVal value As String)
            mDataField = If(value, String.Empty)
        End Set
    End Property

    Public Property Location() As Point
        Get
            Return mLocation
        End Get
        Set(ByVal value As Point)
            mLocation = value
        End Set
    End Property

    Public Property Size() As Size
        Get
            Return mSize
        End Get
        Set(ByVal value As Size)
            mSize = value
            Dim loRow As Row = GridRow()
            If loRow IsNot Nothing Then loRow.GcMultiRow.SetColumnWidth(Me.CellIndex, value.Width)
        End Set
    End Property

    Public ReadOnly Property Left() As Integer
        Get
            Return mLocation.X
        End Get
    End Property

    Public ReadOnly Property Top() As Integer
        Get
            Return mLocation.Y
        End Get
    End Property

    Public Property Width() As Integer
        Get
            Return mSize.Width
        End Get
        Set(ByVal value As Integer)
            Me.Size = New Size(value, mSize.Height)
        End Set
    End Property

    Public Property Height() As Integer
        Get
            Return mSize.Height
        End Get
        Set(ByVal value As Integer)
            Me.Size = New Size(mSize.Width, value)
        End Set
    End Property

    Public Property Style() As CellStyle
        Get
            Return mStyle
        End Get
        Set(ByVal value As CellStyle)
            If value Is Nothing Then value = New CellStyle()
            ' 設計時は複数セルで同じスタイルを共有しうるため、セルごとに複製して持つ
            If value.Owner IsNot Nothing AndAlso value.Owner IsNot Me Then value = DirectCast(value.Clone(), CellStyle)
            value.Owner = Me
            mStyle = value
            Invalidate()
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return mReadOnly
        End Get
        Set(ByVal value As Boolean)
            mReadOnly = value
            ApplyReadOnly()
        End Set
    End Property

    Public Property Enabled() As Boolean
        Get
            Return mEnabled
        End Get
        Set(ByVal value As Boolean)
            mEnabled = value
            ApplyReadOnly()
        End Set
    End Property

    Public Property Visible() As Boolean
        Get
            Return mVisible
        End Get
        Set(ByVal value As Boolean)
            mVisible = value
            Invalidate()
        End Set
    End Property

    Public Property Selectable() As Boolean = True
    Public Property TabStop() As Boolean = True
    Public Property TabIndex() As Integer
    Public Property ResizeMode() As ResizeMode
    Public Property Ellipsis() As MultiRowEllipsisMode
    Public Property SelectionMode() As MultiRowSelectionMode

    ''' <summary>セルの値。行上のセルではグリッドの値（連結時はデータ行の列）を読み書きする。</summary>
    Public Property Value() As Object
        Get
            Dim loRow As Row = GridRow()
            If loRow IsNot Nothing Then Return loRow.GetCellValue(Me)
            Return mValue
        End Get
        Set(ByVal value As Object)
            Dim loRow As Row = GridRow()
            If loRow IsNot Nothing Then
                loRow.SetCellValue(Me, value)
            Else
                mValue = value
                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>テンプレート上の値（非連結セルの初期表示値）</summary>
    Friend ReadOnly Property TemplateValue() As Object
        Get
            Return mValue
        End Get
    End Property

    ''' <summary>表示される文字列</summary>
    Public ReadOnly Property DisplayText() As String
        Get
            Dim loRow As Row = GridRow()
            Return FormatText(Me.Value, If(loRow Is Nothing, -1, loRow.Index))
        End Get
    End Property

    ''' <summary>編集中の値を含めた表示値（チェックボックスは Boolean）</summary>
    Public ReadOnly Property EditedFormattedValue() As Object
        Get
            Dim loRow As Row = GridRow()
            If loRow IsNot Nothing Then Return loRow.GridRowCell(Me).EditedFormattedValue
            If TypeOf Me Is CheckBoxCell Then Return Object.Equals(mValue, True)
            Return Me.DisplayText
        End Get
    End Property

    Public Property Selected() As Boolean
        Get
            Dim loRow As Row = GridRow()
            If loRow Is Nothing Then Return False
            Return loRow.GridRowCell(Me).Selected
        End Get
        Set(ByVal value As Boolean)
            Dim loRow As Row = GridRow()
            If loRow IsNot Nothing Then loRow.GridRowCell(Me).Selected = value
        End Set
    End Property

    ''' <summary>セルを持つグリッド</summary>
    Public ReadOnly Property GcMultiRow() As GcMultiRow
        Get
            If Section Is Nothing Then Return Nothing
            Return Section.GcMultiRow
        End Get
    End Property

    Public ReadOnly Property RowIndex() As Integer
        Get
            Dim loRow As Row = GridRow()
            Return If(loRow Is Nothing, -1, loRow.Index)
        End Get
    End Property

    Public ReadOnly Property CellIndex() As Integer
        Get
            If Section Is Nothing Then Return -1
            Return Section.Cells.IndexOf(Me)
        End Get
    End Property

    ''' <summary>幅を delta だけ変える（行上のセルならグリッドの列幅も）</summary>
    Public Sub HorizontalResize(ByVal delta As Integer)
        Me.Width = mSize.Width + delta
        If Section IsNot Nothing AndAlso Not TypeOf Section Is Row Then Invalidate()
    End Sub

    Public Overridable Function Clone() As Object Implements ICloneable.Clone
        Dim loCopy As Cell = DirectCast(Me.MemberwiseClone(), Cell)
        loCopy.Section = Nothing
        loCopy.mStyle = Nothing
        loCopy.Style = DirectCast(mStyle.Clone(), CellStyle)
        Return loCopy
    End Function

    ''' <summary>セルから離れたとき</summary>
    Protected Overridable Sub OnLeave(ByVal e As CellEventArgs)
    End Sub

    ''' <summary>表示値の書式設定時。e.Value を書き換えて表示を変えられる。</summary>
    Protected Overridable Sub OnCellFormatting(ByVal e As CellFormattingEventArgs)
    End Sub

    ''' <summary>編集コントロールの初期化（グリッドの EditingControl がこのセルの編集コントロール）</summary>
    Protected Overridable Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal formattedValue As Object, ByVal style As CellStyle)
    End Sub

    ''' <summary>編集の終わり（編集コントロールがセルから外される前）</summary>
    Protected Overridable Sub TerminateEditingControl(ByVal rowIndex As Integer)
    End Sub

    ''' <summary>編集コントロールの位置と大きさ</summary>
    Protected Overridable Function GetEditingControlBounds(ByVal cellBounds As Rectangle, ByVal rowIndex As Integer) As Rectangle
        Return cellBounds
    End Function

    ''' <summary>値を表示文字列にする（型ごとの書式）</summary>
    Protected Friend Overridable Function FormatValue(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
        If Not String.IsNullOrEmpty(mStyle.Format) AndAlso TypeOf value Is IFormattable Then
            Return DirectCast(value, IFormattable).ToString(mStyle.Format, Nothing)
        End If
        Return value.ToString()
    End Function

    ''' <summary>編集で入力された文字列を値にする</summary>
    Protected Friend Overridable Function ParseText(ByVal text As String, ByVal valueType As Type) As Object
        If String.IsNullOrEmpty(text) Then Return DBNull.Value
        If valueType Is Nothing OrElse valueType Is GetType(String) OrElse valueType Is GetType(Object) Then Return text
        Return TypeDescriptor.GetConverter(valueType).ConvertFromString(text)
    End Function

    ''' <summary>OnCellFormatting を通した表示文字列</summary>
    Friend Function FormatText(ByVal value As Object, ByVal piRowIndex As Integer) As String
        If TypeOf Me Is RowHeaderCell Then Return DirectCast(Me, RowHeaderCell).RowText(piRowIndex)
        Dim e As New CellFormattingEventArgs(piRowIndex, Me.CellIndex, Me.Name, value)
        Me.OnCellFormatting(e)
        Return FormatValue(e.Value)
    End Function

    Friend Sub RaiseLeave(ByVal e As CellEventArgs)
        Me.OnLeave(e)
    End Sub

    Friend Sub RaiseInitializeEditingControl(ByVal rowIndex As Integer, ByVal formattedValue As Object)
        Me.InitializeEditingControl(rowIndex, formattedValue, mStyle)
    End Sub

    Friend Sub RaiseTerminateEditingControl(ByVal rowIndex As Integer)
        Me.TerminateEditingControl(rowIndex)
    End Sub

    Friend Function RaiseGetEditingControlBounds(ByVal cellBounds As Rectangle, ByVal rowIndex As Integer) As Rectangle
        Return Me.GetEditingControlBounds(cellBounds, rowIndex)
    End Function

    ''' <summary>グリッドの行上にあるとき、その行</summary>
    Friend Function GridRow() As Row
        Dim loRow As Row = TryCast(Section, Row)
        If loRow Is Nothing OrElse Not loRow.IsAttached Then Return Nothing
        Return loRow
    End Function

    ''' <summary>表示の更新を求める</summary>
    Friend Sub Invalidate()
        If Section Is Nothing Then Return
        Dim loRow As Row = GridRow()
        If loRow IsNot Nothing Then
            loRow.InvalidateCell(Me)
        ElseIf Section.GcMultiRow IsNot Nothing AndAlso Section.Template IsNot Nothing Then
            Section.GcMultiRow.TemplateCellChanged(Me)
        End If
    End Sub

    Private Sub ApplyReadOnly()
        Dim loRow As Row = GridRow()
        If loRow IsNot Nothing Then
            loRow.GridRowCell(Me).ReadOnly = mReadOnly OrElse Not mEnabled OrElse Me.IsDisplayOnly
        End If
    End Sub

    ''' <summary>入力を受け付けないセル（ラベル・ヘッダー）</summary>
    Friend Overridable ReadOnly Property IsDisplayOnly() As Boolean
        Get
            Return False
        End Get
    End Property
End Class

''' <summary>テキストボックスセル</summary>
Public Class TextBoxCell
    Inherits Cell

    Public Property MaxLength() As Integer = 32767
    Public Property Multiline() As Boolean
End Class

''' <summary>ラベルセル（表示のみ）</summary>
Public Class LabelCell
    Inherits Cell

    Friend Overrides ReadOnly Property IsDisplayOnly() As Boolean
        Get
            Return True
        End Get
    End Property
End Class

''' <summary>ヘッダーセル</summary>
Public Class HeaderCell
    Inherits Cell

    Public Property FlatStyle() As FlatStyle = FlatStyle.Standard
    Public ReadOnly Property FlatAppearance() As MultiRowFlatButtonAppearance = New MultiRowFlatButtonAppearance()

    Friend Overrides ReadOnly Property IsDisplayOnly() As Boolean
        Get
            Return True
        End Get
    End Property
End Class

''' <summary>フラット表示の外観（保持のみ）</summary>
Public Class MultiRowFlatButtonAppearance
    Public Property BorderColor() As Color = Color.Empty
End Class

''' <summary>列ヘッダーセル</summary>
Public Class ColumnHeaderCell
    Inherits HeaderCell
End Class

''' <summary>行ヘッダーセル。ValueFormat の %1% は行番号（1 から）になる。</summary>
Public Class RowHeaderCell
    Inherits HeaderCell

    Public Property ValueFormat() As String = String.Empty

    Friend Function RowText(ByVal piRowIndex As Integer) As String
        If piRowIndex < 0 OrElse String.IsNullOrEmpty(ValueFormat) Then Return String.Empty
        Return ValueFormat.Replace("%1%", (piRowIndex + 1).ToString())
    End Function
End Class

''' <summary>チェックボックスセル</summary>
Public Class CheckBoxCell
    Inherits Cell

    Public Property CheckAlign() As ContentAlignment = ContentAlignment.MiddleLeft
    Public Property Text() As String = String.Empty
    Public Property ThreeState() As Boolean
End Class

''' <summary>ボタンセル。ボタンの文字は Value。</summary>
Public Class ButtonCell
    Inherits Cell

    Public Property FlatStyle() As FlatStyle = FlatStyle.Standard
End Class

''' <summary>数値入力セル</summary>
Public Class NumericUpDownCell
    Inherits Cell

    Public Property DecimalPlaces() As Integer
    Public Property Minimum() As Decimal = Decimal.MinValue
    Public Property Maximum() As Decimal = Decimal.MaxValue
    Public Property Increment() As Decimal = 1D
    Public Property ThousandsSeparator() As Boolean
    Public Property InterceptArrowKeys() As Boolean = True
    Public Property ShowSpinButton() As CellButtonVisibility = CellButtonVisibility.ShowForCurrentCell

    Protected Friend Overrides Function FormatValue(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
        If Not String.IsNullOrEmpty(Me.Style.Format) Then Return MyBase.FormatValue(value)
        Dim ldValue As Decimal
        If TypeOf value Is String Then
            If Not Decimal.TryParse(DirectCast(value, String), ldValue) Then Return DirectCast(value, String)
        Else
            Try
                ldValue = Convert.ToDecimal(value)
            Catch ex As Exception
                Return value.ToString()
            End Try
        End If
        Return ldValue.ToString(If(ThousandsSeparator, "N", "F") & DecimalPlaces.ToString())
    End Function

    Protected Friend Overrides Function ParseText(ByVal text As String, ByVal valueType As Type) As Object
        If String.IsNullOrEmpty(text) Then Return DBNull.Value
        ' 数値ボックスは離れるとき拒まない：数でない文字列は編集前の値に戻し、Minimum・Maximum の外は近いほうの限りにする
        Dim ldValue As Decimal
        If Not Decimal.TryParse(text, Globalization.NumberStyles.Number, Nothing, ldValue) Then Return Me.Value
        ldValue = Math.Min(Math.Max(ldValue, Minimum), Maximum)
        If valueType Is Nothing OrElse valueType Is GetType(Object) OrElse valueType Is GetType(String) Then Return ldValue
        Return Convert.ChangeType(ldValue, valueType)
    End Function
End Class

''' <summary>マスク付きテキストセル</summary>
Public Class MaskedTextBoxCell
    Inherits Cell

    Public Property Mask() As String = String.Empty

    Protected Friend Overrides Function FormatValue(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
        If TypeOf value Is Date AndAlso String.IsNullOrEmpty(Me.Style.Format) Then
            Return DirectCast(value, Date).ToString("yyyy/MM/dd")
        End If
        Return MyBase.FormatValue(value)
    End Function
End Class

''' <summary>コンボボックスセル。Value は ValueMember の値、表示は DisplayMember。</summary>
Public Class ComboBoxCell
    Inherits Cell

    Public Property DataSource() As Object
    Public Property DisplayMember() As String = String.Empty
    Public Property ValueMember() As String = String.Empty
    Public Property DropDownStyle() As MultiRowComboBoxStyle = MultiRowComboBoxStyle.DropDownList
    Public Property DropDownWidth() As Integer = -1

    ''' <summary>リストの項目（DataSource の一覧）</summary>
    Friend Function ListItems() As IList
        If DataSource Is Nothing Then Return Nothing
        Return ListBindingHelper.GetList(DataSource, String.Empty)
    End Function

    Friend Shared Function MemberValue(ByVal poItem As Object, ByVal psMember As String) As Object
        If String.IsNullOrEmpty(psMember) Then Return poItem
        Dim loProp As PropertyDescriptor = TypeDescriptor.GetProperties(poItem).Find(psMember, True)
        If loProp Is Nothing Then Return Nothing
        Return loProp.GetValue(poItem)
    End Function

    ''' <summary>選んだ表示文字列に対応する値</summary>
    Protected Friend Overrides Function ParseText(ByVal text As String, ByVal valueType As Type) As Object
        Dim loItems As IList = ListItems()
        If loItems IsNot Nothing Then
            For Each loItem As Object In loItems
                If Convert.ToString(MemberValue(loItem, DisplayMember)) = text Then Return MemberValue(loItem, ValueMember)
            Next
        End If
        Return MyBase.ParseText(text, valueType)
    End Function

    ''' <summary>値に対応する表示文字列</summary>
    Protected Friend Overrides Function FormatValue(ByVal value As Object) As String
        Dim loItems As IList = ListItems()
        If loItems Is Nothing OrElse value Is Nothing OrElse IsDBNull(value) Then Return MyBase.FormatValue(value)
        For Each loItem As Object In loItems
            If Object.Equals(MemberValue(loItem, ValueMember), value) OrElse _
               String.Equals(Convert.ToString(MemberValue(loItem, ValueMember)), Convert.ToString(value)) Then
                Return Convert.ToString(MemberValue(loItem, DisplayMember))
            End If
        Next
        Return MyBase.FormatValue(value)
    End Function
End Class
