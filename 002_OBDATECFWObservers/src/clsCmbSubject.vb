''' <summary>
''' Observer の親になるコンボボックス
''' 説明      ：選択が変わったら、PfCreateArg で作った引数を登録した子コントロールに通知する
''' </summary>
''' <remarks>派生コンボ（小売・店舗など）は PfCreateArg で選択内容を引数にする</remarks>
Public Class clsCmbSubject
    Inherits ComboBox

    ''' <summary>子への通知</summary>
    Protected ReadOnly moSubject As New clsSubject

    ''' <summary>
    ''' 子コントロールを登録する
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

    ''' <summary>選択が変わったら子に通知する</summary>
    Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
        MyBase.OnSelectedIndexChanged(e)
        moSubject.CsNotifyObservers(PfCreateArg())
    End Sub

End Class
