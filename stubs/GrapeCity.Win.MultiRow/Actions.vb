' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow.v60): the horizontal scroll actions the screens run.

''' <summary>グリッドに対する操作</summary>
Public Interface IAction
    Function CanExecute(ByVal target As GcMultiRow) As Boolean
    Sub Execute(ByVal target As GcMultiRow)
End Interface

''' <summary>スクロール操作</summary>
Public NotInheritable Class ScrollActions
    Private Sub New()
    End Sub

    ''' <summary>HorizontalScrollCount だけ右へ</summary>
    Public Shared ReadOnly Property ScrollRight() As IAction = New HorizontalScrollAction(1)
    ''' <summary>HorizontalScrollCount だけ左へ</summary>
    Public Shared ReadOnly Property ScrollLeft() As IAction = New HorizontalScrollAction(-1)
    ''' <summary>左端へ</summary>
    Public Shared ReadOnly Property HorizontalScrollToFirstPage() As IAction = New HorizontalScrollAction(0)

    Private Class HorizontalScrollAction
        Implements IAction

        Private ReadOnly mDirection As Integer

        Public Sub New(ByVal piDirection As Integer)
            mDirection = piDirection
        End Sub

        Public Function CanExecute(ByVal target As GcMultiRow) As Boolean Implements IAction.CanExecute
            Return target IsNot Nothing
        End Function

        Public Sub Execute(ByVal target As GcMultiRow) Implements IAction.Execute
            If target Is Nothing Then Return
            If mDirection = 0 Then
                target.SetHorizontalOffset(0)
            Else
                target.SetHorizontalOffset(target.HorizontalOffset + mDirection * target.HorizontalScrollCount)
            End If
        End Sub
    End Class
End Class

''' <summary>並べ替えの項目</summary>
Public Class SortItem
    Public Sub New(ByVal cellName As String)
        Me.New(cellName, SortOrder.Ascending)
    End Sub

    Public Sub New(ByVal cellName As String, ByVal direction As SortOrder)
        Me.CellName = cellName
        Me.Direction = direction
    End Sub

    Public Property CellName() As String
    Public Property Direction() As SortOrder
End Class
