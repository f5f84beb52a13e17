' A MultiRow numeric cell that works as a plain right-aligned number box, with no spin buttons, no
' arrow-key stepping, thousands separators and a minimum of zero. InitializeEditingControl
' attaches Control_KeyPress to the grid's editing control for the edit session, and
' TerminateEditingControl detaches it. Control_KeyPress filters the typed keys. When the cell
' loses focus, OnLeave parses the shown text as a Decimal and writes it into the cell and into its
' bound DataRowView column. GetDecimalPrice is a standalone helper that counts the significant
' decimal places in a string.
Imports OBDATEC.FW.CommonProc
Public Class Tcl_Txt_Numeric
    Inherits GrapeCity.Win.MultiRow.NumericUpDownCell

    Protected mbAutoDecimalFlg As Boolean

    Public Property AutoDecimalSetting() As Boolean
        Get
            Return Me.mbAutoDecimalFlg
        End Get
        Set(ByVal value As Boolean)
            Me.mbAutoDecimalFlg = value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        Me.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.Style.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.ThousandsSeparator = True
        Me.Minimum = 0
        ' With arrow keys not intercepted, Up and Down no longer step the value.
        Me.InterceptArrowKeys = False
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As GrapeCity.Win.MultiRow.CellEventArgs)
        MyBase.OnLeave(e)

        With Me.GcMultiRow.Rows(e.RowIndex)
            ' The value is only written back when the shown text differs from the string form of
            ' the stored value, so leaving an unchanged cell does nothing. Decimal.Parse throws if
            ' the text is not a number in the current culture.
            If .Cells(e.CellName).DisplayText <> String.Empty AndAlso .Cells(e.CellName).DisplayText <> clsMultirowUtil.GetCellValToString(.Cells(e.CellName)) Then
                .Cells(e.CellName).Value = Decimal.Parse(.Cells(e.CellName).DisplayText)

                If Not Me.GcMultiRow.Rows(e.RowIndex).DataBoundItem Is Nothing And Not String.IsNullOrEmpty(.Cells(e.CellName).DataField) Then

                    ' The bound row's column is set as well, so the data source holds the parsed
                    ' value and not only the cell.
                    DirectCast(Me.GcMultiRow.Rows(e.RowIndex).DataBoundItem, System.Data.DataRowView)(.Cells(e.CellName).DataField) = Decimal.Parse(.Cells(e.CellName).DisplayText)

                End If
            End If
        End With
    End Sub

    Protected Overrides Function GetEditingControlBounds(ByVal cellBounds As System.Drawing.Rectangle, ByVal rowIndex As Integer) As System.Drawing.Rectangle
        Dim inflateY As Integer = 0

        ' The editor is widened past the cell's right edge by the system vertical scroll-bar
        ' width.
        Dim ret As Rectangle = New Rectangle(cellBounds.Location, _
                                             New Size(cellBounds.Width + System.Windows.Forms.SystemInformation.VerticalScrollBarWidth, cellBounds.Height))
        ' The editor shrinks vertically by a step that grows with row height. Height 20 gives
        ' floor 1 and inflateY -3, which moves the top down 3 and cuts the height by 6. Height 40
        ' gives -13, which cuts 26. Below 20, floor is 0 and inflateY is +7, so the box grows by
        ' 14.
        inflateY = (-1 * (3 + (Math.Floor(CDbl(cellBounds.Height) / 20) - 1) * 10))
        ret.Inflate(0, inflateY)
        Return ret
    End Function

    '仮想メソッド(GC提供)のオーバーラード
    '子セルの制御をする 
    Protected Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, _
                                     ByVal formattedValue As Object, _
                                     ByVal style As GrapeCity.Win.MultiRow.CellStyle)

        '子セル(上部の入力テキストボックス)のKeyPressイベントの登録
        RemoveHandler Me.GcMultiRow.EditingControl.KeyPress, AddressOf Me.Control_KeyPress
        ' Removing first, and removing again in TerminateEditingControl when editing ends, keeps
        ' exactly one handler attached to the editing control.
        AddHandler Me.GcMultiRow.EditingControl.KeyPress, AddressOf Me.Control_KeyPress

        '仮想メソッド(GC提供)のコール
        MyBase.InitializeEditingControl(rowIndex, formattedValue, style)

    End Sub

    '子セルのKeyPressイベントの解除
    Protected Overrides Sub TerminateEditingControl(ByVal rowIndex As Integer)
        If Me.GcMultiRow IsNot Nothing AndAlso Me.GcMultiRow.EditingControl IsNot Nothing Then
            RemoveHandler Me.GcMultiRow.EditingControl.KeyPress, AddressOf Me.Control_KeyPress
        End If
        MyBase.TerminateEditingControl(rowIndex)
    End Sub

    Protected Overridable Sub Control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim mrTmp As GrapeCity.Win.MultiRow.GcMultiRow = DirectCast(sender, GrapeCity.Win.MultiRow.NumericUpDownEditingControl).GcMultiRow

        Dim lsBuf As String = String.Empty
        Dim lsBufValue As String = String.Empty
        Dim lsBufKeyChar As String = String.Empty


        '数字のみ入力
        If Not mrTmp Is Nothing Then

            ' This check must come first because its Else resets Handled to False, while the later
            ' checks only ever set it to True.
            If e.KeyChar = "."c And mrTmp.EditingControl.Text.IndexOf(".") <> -1 Then
                '小数点は一つまで
                e.Handled = True
            Else
                e.Handled = False
            End If

            Dim i As Integer = 1

            For i = 0 To 9
                ' StrConv with vbWide gives the full-width form of each digit, so full-width 0-9
                ' are rejected while ordinary digits pass.
                If CStr(e.KeyChar) = StrConv(i.ToString, vbWide) Then
                    e.Handled = True
                End If
            Next

            If e.KeyChar = ","c Then
                e.Handled = True
            End If

            lsBufKeyChar = New String(e.KeyChar, 1)
            lsBuf = mrTmp.EditingControl.Text & e.KeyChar
        End If

    End Sub

    ''' <summary>
    ''' Returns the offset of the last non-zero character after the point, which ignores trailing
    ''' zeros. For "12.3400" the point is at 2, and positions 3 and 4 set num to 1 and then 2, so
    ''' the result is 2. Both "5." and strings with no point return 0.
    ''' </summary>
    Public Shared Function GetDecimalPrice(ByVal psTarget As String) As Integer
        Dim i As Integer = 0
        Dim num As Integer = 0
        If psTarget.IndexOf(".") <> -1 Then
            For i = psTarget.IndexOf(".") To psTarget.Length - 1
                If psTarget.Substring(i, 1) <> "0" Then
                    num = i - psTarget.IndexOf(".")
                End If
            Next
            Return num
        Else
            Return 0
        End If

    End Function
  
End Class
