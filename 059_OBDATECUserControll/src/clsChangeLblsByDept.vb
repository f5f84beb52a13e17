''' <summary>
''' 部課（百貨店企業）によって画面のラベルを切り替える
''' </summary>
Public Class clsChangeLblsByDept

    ''' <summary>
    ''' 品別番号のラベルを必須項目の表示（青・太字）にする
    ''' </summary>
    ''' <param name="poLabel">品別番号のラベル</param>
    Public Sub setLblHin(ByVal poLabel As Label)
        poLabel.ForeColor = Color.Blue
        poLabel.Font = New System.Drawing.Font(poLabel.Font.FontFamily, poLabel.Font.Size, FontStyle.Bold)
    End Sub

End Class
