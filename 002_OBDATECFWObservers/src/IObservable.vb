''' <summary>
''' Subject side of an observer contract: register, remove, initialize and clear observers, and push
''' ObserverArgsDataTable arguments to them.
''' </summary>
Public Interface IObservable

    Sub CsAddObserver(ByVal poObserver As Object)
    Sub CsRemoveObserver(ByVal poObserver As IObserver)

    Sub CsInitObservers()

    Sub CsNotifyObservers(ByVal poArgs As dsDao.ObserverArgsDataTable)
    Sub CsClearObservers()

End Interface
