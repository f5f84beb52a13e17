''' <summary>
''' 整数だけを入力する数値セル（小数点以下の桁数 0、小数点は入力できない）
''' </summary>
Public Class Tcl_Txt_Integer
    Inherits Tcl_Txt_Numeric

    Public Sub New()
        MyBase.New()
        ' No digits after the decimal point are allowed.
        Me.DecimalPlaces = 0
    End Sub

    ''' <summary>
    ''' キー押下時の処理（小数点を受け付けない）
    ''' </summary>
    Protected Overrides Sub Control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The base handler runs first. A period is then marked handled, so it is never entered
        ' even if the base handler let it through.
        MyBase.Control_KeyPress(sender, e)
        If e.KeyChar = "."c Then
            e.Handled = True
        End If
    End Sub
End Class
