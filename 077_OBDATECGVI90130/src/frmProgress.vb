''' <summary>
''' Progress dialog whose bar and label clsInventoryUpdate sets directly while importing.
''' </summary>
Public Class frmProgress

End Class
