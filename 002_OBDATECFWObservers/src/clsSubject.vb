''' <summary>
''' Observer の親（通知元）
''' 説明      ：登録した子コントロール（IObserver）に、親の選択内容を通知する
''' </summary>
''' <remarks>
''' 引数に行があれば各子の UpdateObserver を、行がなければ（親が未選択）各子の initObserver を呼ぶ。
''' </remarks>
Public Class clsSubject
    Implements IObservable

    ''' <summary>登録した子（登録順に通知）</summary>
    Private ReadOnly mObservers As New List(Of IObserver)

    ''' <summary>子を登録する（IObserver でないものは登録しない）</summary>
    Public Sub CsAddObserver(ByVal poObserver As Object) Implements IObservable.CsAddObserver
        ' Objects that do not implement IObserver become Nothing here and are ignored without
        ' error.
        Dim oObserver As IObserver = TryCast(poObserver, IObserver)
        ' The Contains test stops the same observer from being registered twice, so each observer
        ' is notified once per call.
        If oObserver IsNot Nothing AndAlso Not mObservers.Contains(oObserver) Then
            mObservers.Add(oObserver)
        End If
    End Sub

    ''' <summary>子の登録を外す</summary>
    Public Sub CsRemoveObserver(ByVal poObserver As IObserver) Implements IObservable.CsRemoveObserver
        ' Removing an observer that is not registered does nothing.
        mObservers.Remove(poObserver)
    End Sub

    ''' <summary>全ての子を初期状態にする</summary>
    Public Sub CsInitObservers() Implements IObservable.CsInitObservers
        ' The loop runs over a snapshot array, so an observer may add or remove registrations
        ' during its callback without breaking the loop.
        For Each oObserver As IObserver In mObservers.ToArray()
            oObserver.initObserver(Me)
        Next
    End Sub

    ''' <summary>全ての子に親の選択内容を通知する</summary>
    ''' <param name="poArgs">親の選択内容（行がなければ子を初期状態にする）</param>
    Public Sub CsNotifyObservers(ByVal poArgs As dsDao.ObserverArgsDataTable) Implements IObservable.CsNotifyObservers
        ' Null or empty arguments mean the parent has no selection, so the children are reset
        ' instead of updated.
        If poArgs Is Nothing OrElse poArgs.Count = 0 Then
            CsInitObservers()
            Exit Sub
        End If
        For Each oObserver As IObserver In mObservers.ToArray()
            oObserver.UpdateObserver(Me, poArgs)
        Next
    End Sub

    ''' <summary>全ての子の登録を外す</summary>
    Public Sub CsClearObservers() Implements IObservable.CsClearObservers
        mObservers.Clear()
    End Sub

End Class
