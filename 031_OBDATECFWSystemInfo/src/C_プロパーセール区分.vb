''' <summary>
''' プロパーセール区分</summary>
Public Class C_プロパーセール区分
    ''' <summary>プロパー商品</summary>
    Public Const プロパー商品 As Integer = 0
    ''' <summary>セール商品</summary>
    Public Const セール商品 As Integer = 1
    ''' <summary>マークダウン商品</summary>
    Public Const マークダウン商品 As Integer = 2
End Class
