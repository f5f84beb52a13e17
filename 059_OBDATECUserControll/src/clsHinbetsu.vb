''' <summary>
''' 品別番号のキー（百貨店企業ＧＬＮ・百貨店店舗ＧＬＮ・品別番号）
''' </summary>
Public Class clsHinbetsu

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property HKigyoGLN() As String = String.Empty

    ''' <summary>百貨店店舗ＧＬＮ</summary>
    Public Property HTenpoGLN() As String = String.Empty

    ''' <summary>品別番号</summary>
    Public Property Hinbetsu() As String = String.Empty

End Class
