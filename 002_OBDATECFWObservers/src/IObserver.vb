''' <summary>
''' Observer side: receives updates with the sender and an ObserverArgsDataTable, or initialization
''' with the sender only.
''' </summary>
Public Interface IObserver

    Sub UpdateObserver(ByVal poSender As Object, ByVal poArg As dsDao.ObserverArgsDataTable)
    Sub initObserver(ByVal poSender As Object)

End Interface
