Imports JalvoRia.VBBarCode4

''' <summary>
''' 013 のバーコードコントロールの例: JAN-13 と QR コードを 1 つのウィンドウに表示します。
''' </summary>
Module Program
    ''' <summary>
    ''' Everything is built before Application.Run; nothing in Main runs after the window closes.
    ''' </summary>
    Sub Main()
        Dim frm As New Form With {.Text = "BarCodeControl の例", .ClientSize = New Size(560, 300), .BackColor = Color.White}

        Dim jan As New BarCodeControl With {.Location = New Point(20, 20)}
        jan.Zoom = 200
        jan.Value = "490123456789"       ' チェックデジット 4 は自動で付加されます
        frm.Controls.Add(jan)

        Dim qr As New BarCodeControl With {.Location = New Point(340, 20)}
        qr.Type = BarCodeType.QRCode
        qr.Element = 1.0                 ' セルの大きさ(mm)
        ' The text ends in 4901234567894: the twelve digits given to jan plus the check digit 4 it
        ' appends, so both codes carry one number.
        qr.Value = "OBDATEC QR 4901234567894"
        frm.Controls.Add(qr)

        Application.Run(frm)
    End Sub
End Module
