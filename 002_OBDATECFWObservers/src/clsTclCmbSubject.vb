Imports GrapeCity.Win.MultiRow

''' <summary>
''' Observer の親になる MultiRow のコンボセル
''' 説明      ：値が変わったら（グリッドの CellValueChanged に CsCellValueChanged を追加しておく）、
'''             PfCreateArg で作った引数を同じ行の登録した子セルに通知する
''' </summary>
''' <remarks>子は行ごとのセルに AddObserver で登録する</remarks>
Public Class clsTclCmbSubject
    Inherits ComboBoxCell

    ''' <summary>子への通知（セルごと）</summary>
    Private moSubject As New clsSubject

    ''' <summary>
    ''' 子セルを登録する
    ''' </summary>
    ''' <param name="poObserver">子（IObserver）</param>
    Public Sub AddObserver(ByVal poObserver As Object)
        moSubject.CsAddObserver(poObserver)
    End Sub

    ''' <summary>
    ''' 子に渡す引数を作る
    ''' </summary>
    ''' <returns>選択内容（未選択なら行なし）</returns>
    Protected Overridable Function PfCreateArg() As dsDao.ObserverArgsDataTable
        Return New dsDao.ObserverArgsDataTable
    End Function

    ''' <summary>
    ''' グリッドの CellValueChanged：変わったセルがこのクラスなら子に通知する
    ''' </summary>
    ''' <param name="sender">GcMultiRow</param>
    ''' <param name="e">変わったセル</param>
    Public Shared Sub CsCellValueChanged(ByVal sender As Object, ByVal e As CellEventArgs)
        Dim oGrid As GcMultiRow = TryCast(sender, GcMultiRow)
        If oGrid Is Nothing OrElse e.RowIndex < 0 OrElse e.CellIndex < 0 Then Exit Sub
        Dim oCell As clsTclCmbSubject = TryCast(oGrid.Rows(e.RowIndex).Cells(e.CellIndex), clsTclCmbSubject)
        If oCell IsNot Nothing Then
            oCell.moSubject.CsNotifyObservers(oCell.PfCreateArg())
        End If
    End Sub

    ''' <summary>複製は子の登録を持たない</summary>
    Public Overrides Function Clone() As Object
        Dim oCopy As clsTclCmbSubject = DirectCast(MyBase.Clone(), clsTclCmbSubject)
        oCopy.moSubject = New clsSubject
        Return oCopy
    End Function

End Class
