''' <summary>
''' Progress dialog whose bar and label clsPurchaseUpdate sets directly while importing.
''' </summary>
Public Class frmProgress

End Class
