''' <summary>
''' 番号区分</summary>
Public Class C_番号区分
    ''' <summary>納品提案番号</summary>
    Public Const 納品提案番号 As String = "1"
    ''' <summary>仕入伝票番号</summary>
    Public Const 仕入伝票番号 As String = "2"
End Class
