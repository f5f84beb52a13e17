''' <summary>
''' Progress window whose status label and bar the payment import updates.
''' </summary>
Public Class frmProgress

End Class
