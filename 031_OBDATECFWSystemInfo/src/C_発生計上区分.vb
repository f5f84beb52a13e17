''' <summary>
''' 発生計上区分</summary>
Public Class C_発生計上区分
    ''' <summary>未決</summary>
    Public Const 未決 As String = "1"
    ''' <summary>発生時計上</summary>
    Public Const 発生時計上 As String = "2"
    ''' <summary>未決分事後計上</summary>
    Public Const 未決分事後計上 As String = "3"
End Class
