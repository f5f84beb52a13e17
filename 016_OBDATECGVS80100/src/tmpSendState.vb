Partial Public Class tmpSendState

End Class
