''' <summary>
''' Progress dialog whose bar and label clsStockDemandUpdate sets directly while importing.
''' </summary>
Public Class frmProgress

End Class
