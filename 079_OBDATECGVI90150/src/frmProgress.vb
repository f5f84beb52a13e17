''' <summary>
''' Progress dialog whose bar and label clsSalesDataSUpdate sets directly while importing.
''' </summary>
Public Class frmProgress

End Class
