' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow.v60): event arguments of the grid and its cells.

''' <summary>セルのイベント引数</summary>
Public Class CellEventArgs
    Inherits EventArgs

    Public Sub New(ByVal sectionIndex As Integer, ByVal cellIndex As Integer, ByVal cellName As String, Optional ByVal scope As CellScope = CellScope.Row)
        Me.RowIndex = sectionIndex
        Me.SectionIndex = sectionIndex
        Me.CellIndex = cellIndex
        Me.CellName = cellName
        Me.Scope = scope
    End Sub

    Public ReadOnly Property RowIndex() As Integer
    Public ReadOnly Property SectionIndex() As Integer
    Public ReadOnly Property CellIndex() As Integer
    Public ReadOnly Property CellName() As String
    Public ReadOnly Property Scope() As CellScope
End Class

''' <summary>取り消せるセルのイベント引数</summary>
Public Class CellCancelEventArgs
    Inherits CellEventArgs

    Public Sub New(ByVal sectionIndex As Integer, ByVal cellIndex As Integer, ByVal cellName As String, Optional ByVal scope As CellScope = CellScope.Row)
        MyBase.New(sectionIndex, cellIndex, cellName, scope)
    End Sub

    Public Property Cancel() As Boolean
End Class

''' <summary>セル検証のイベント引数</summary>
Public Class CellValidatingEventArgs
    Inherits CellCancelEventArgs

    Public Sub New(ByVal sectionIndex As Integer, ByVal cellIndex As Integer, ByVal cellName As String, ByVal formattedValue As Object)
        MyBase.New(sectionIndex, cellIndex, cellName)
        Me.FormattedValue = formattedValue
    End Sub

    Public ReadOnly Property FormattedValue() As Object
End Class

''' <summary>データエラーのイベント引数</summary>
Public Class DataErrorEventArgs
    Inherits CellCancelEventArgs

    Public Sub New(ByVal exception As Exception, ByVal sectionIndex As Integer, ByVal cellIndex As Integer, ByVal cellName As String)
        MyBase.New(sectionIndex, cellIndex, cellName)
        Me.Exception = exception
    End Sub

    Public ReadOnly Property Exception() As Exception
    Public Property ThrowException() As Boolean
End Class

''' <summary>行追加後のイベント引数</summary>
Public Class RowsAddedEventArgs
    Inherits EventArgs

    Public Sub New(ByVal rowIndex As Integer, ByVal rowCount As Integer)
        Me.RowIndex = rowIndex
        Me.RowCount = rowCount
    End Sub

    Public ReadOnly Property RowIndex() As Integer
    Public ReadOnly Property RowCount() As Integer
End Class

''' <summary>行追加前のイベント引数（Cancel で追加を止める）</summary>
Public Class RowsAddingEventArgs
    Inherits System.ComponentModel.CancelEventArgs

    Public Sub New(ByVal rowIndex As Integer, ByVal rowCount As Integer)
        Me.RowIndex = rowIndex
        Me.RowCount = rowCount
    End Sub

    Public ReadOnly Property RowIndex() As Integer
    Public ReadOnly Property RowCount() As Integer
End Class

''' <summary>行削除後のイベント引数</summary>
Public Class RowsRemovedEventArgs
    Inherits EventArgs

    Public Sub New(ByVal rowIndex As Integer, ByVal rowCount As Integer)
        Me.RowIndex = rowIndex
        Me.RowCount = rowCount
    End Sub

    Public ReadOnly Property RowIndex() As Integer
    Public ReadOnly Property RowCount() As Integer
End Class

''' <summary>セル書式設定のイベント引数（Value を書き換えると表示が変わる）</summary>
Public Class CellFormattingEventArgs
    Inherits CellEventArgs

    Public Sub New(ByVal sectionIndex As Integer, ByVal cellIndex As Integer, ByVal cellName As String, ByVal value As Object)
        MyBase.New(sectionIndex, cellIndex, cellName)
        Me.Value = value
    End Sub

    Public Property Value() As Object
    Public Property FormattingApplied() As Boolean
End Class
