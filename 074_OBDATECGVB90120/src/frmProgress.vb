''' <summary>
''' Progress dialog whose bar and label clsOrderUpdate sets directly while importing.
''' </summary>
Public Class frmProgress

End Class
