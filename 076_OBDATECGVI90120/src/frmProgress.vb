''' <summary>
''' Progress dialog whose bar and label clsSalesDataUpdate sets directly while importing.
''' </summary>
Public Class frmProgress

End Class
