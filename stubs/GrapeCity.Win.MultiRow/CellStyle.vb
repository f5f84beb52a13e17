' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow.v60): cell styles, borders and lines.
' Colours, font, alignment and Format are shown by the hosting DataGridView; the other properties are stored only.

''' <summary>
''' セルの表示スタイル。背景色・前景色・フォント・配置・書式は表示に使い、他は保持のみ。
''' </summary>
Public Class CellStyle
    Implements ICloneable

    Private mBackColor As Color = Color.Empty
    Private mForeColor As Color = Color.Empty
    Private mFont As Font
    Private mTextAlign As MultiRowContentAlignment = MultiRowContentAlignment.NotSet
    Private mFormat As String = String.Empty

    ''' <summary>このスタイルを持つセル（変更時に再描画する）</summary>
    Friend Owner As Cell

    Public Sub New()
    End Sub

    Public Property BackColor() As Color
        Get
            Return mBackColor
        End Get
        Set(ByVal value As Color)
            mBackColor = value
            Changed()
        End Set
    End Property

    Public Property ForeColor() As Color
        Get
            Return mForeColor
        End Get
        Set(ByVal value As Color)
            mForeColor = value
            Changed()
        End Set
    End Property

    Public Property Font() As Font
        Get
            Return mFont
        End Get
        Set(ByVal value As Font)
            mFont = value
            Changed()
        End Set
    End Property

    Public Property TextAlign() As MultiRowContentAlignment
        Get
            Return mTextAlign
        End Get
        Set(ByVal value As MultiRowContentAlignment)
            mTextAlign = value
            Changed()
        End Set
    End Property

    Public Property Format() As String
        Get
            Return mFormat
        End Get
        Set(ByVal value As String)
            mFormat = If(value, String.Empty)
            Changed()
        End Set
    End Property

    ''' <summary>
    ''' ImeMode is only stored in this stub, whereas MultiRow applies it to the input method while
    ''' the cell is being edited.
    ''' </summary>
    Public Property ImeMode() As ImeMode = ImeMode.NoControl
    ''' <summary>
    ''' Border, the disabled and selection colours, the gradient and the pattern are kept here but
    ''' nothing draws them, whereas MultiRow paints cells with them.
    ''' </summary>
    Public Property Border() As Border
    Public Property DisabledBackColor() As Color = Color.Empty
    Public Property DisabledForeColor() As Color = Color.Empty
    Public Property SelectionBackColor() As Color = Color.Empty
    Public Property SelectionForeColor() As Color = Color.Empty
    Public Property GradientDirection() As GradientDirection
    Public Property GradientStyle() As GradientStyle
    Public Property ImageAlign() As ContentAlignment
    Public Property ImeSentenceMode() As ImeSentenceMode
    Public Property LineAdjustment() As LineAdjustment
    Public Property Margin() As Padding
    Public Property Padding() As Padding
    Public Property Multiline() As MultiRowTriState
    Public Property PatternColor() As Color = Color.Empty
    Public Property PatternStyle() As MultiRowHatchStyle
    Public Property TextAdjustment() As TextAdjustment
    Public Property TextAngle() As Single
    Public Property TextEffect() As TextEffect
    Public Property TextImageRelation() As MultiRowTextImageRelation
    Public Property TextIndent() As Integer
    Public Property TextVertical() As MultiRowTriState
    Public Property UseCompatibleTextRendering() As MultiRowTriState
    Public Property WordWrap() As MultiRowTriState

    Private Sub Changed()
        If Owner IsNot Nothing Then Owner.Invalidate()
    End Sub

    ''' <summary>配置を DataGridView の配置に変換する</summary>
    Friend Shared Function ToGridAlignment(ByVal pAlign As MultiRowContentAlignment) As DataGridViewContentAlignment
        Select Case pAlign
            Case MultiRowContentAlignment.TopLeft : Return DataGridViewContentAlignment.TopLeft
            Case MultiRowContentAlignment.TopCenter : Return DataGridViewContentAlignment.TopCenter
            Case MultiRowContentAlignment.TopRight : Return DataGridViewContentAlignment.TopRight
            Case MultiRowContentAlignment.MiddleLeft : Return DataGridViewContentAlignment.MiddleLeft
            Case MultiRowContentAlignment.MiddleCenter : Return DataGridViewContentAlignment.MiddleCenter
            Case MultiRowContentAlignment.MiddleRight : Return DataGridViewContentAlignment.MiddleRight
            Case MultiRowContentAlignment.BottomLeft : Return DataGridViewContentAlignment.BottomLeft
            Case MultiRowContentAlignment.BottomCenter : Return DataGridViewContentAlignment.BottomCenter
            Case MultiRowContentAlignment.BottomRight : Return DataGridViewContentAlignment.BottomRight
            Case Else : Return DataGridViewContentAlignment.NotSet
        End Select
    End Function

    Public Overridable Function Clone() As Object Implements ICloneable.Clone
        Dim loCopy As CellStyle = DirectCast(Me.MemberwiseClone(), CellStyle)
        loCopy.Owner = Nothing
        Return loCopy
    End Function
End Class

''' <summary>
''' 名前付きスタイル（名前を保持するだけ）
''' </summary>
Public Class NamedCellStyle
    Inherits CellStyle

    Public Sub New(ByVal name As String)
        Me.Name = name
    End Sub

    Public Property Name() As String
End Class

''' <summary>
''' セルの罫線（保持のみ）
''' </summary>
Public Class Border
    Public Property Outline() As Line
    Public Property Top() As Line
    Public Property Bottom() As Line
    Public Property Left() As Line
    Public Property Right() As Line
End Class

''' <summary>
''' 罫線の線種と色
''' </summary>
Public Structure Line
    Public Sub New(ByVal style As LineStyle, ByVal color As Color)
        Me.Style = style
        Me.Color = color
    End Sub

    Public Property Style() As LineStyle
    Public Property Color() As Color
End Structure
