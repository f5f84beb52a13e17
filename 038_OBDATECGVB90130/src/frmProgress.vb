''' <summary>
''' Progress dialog whose bar and label clsReceivingUpdate sets directly while importing.
''' </summary>
Public Class frmProgress

End Class
