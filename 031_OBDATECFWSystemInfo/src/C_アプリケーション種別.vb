''' <summary>
''' アプリケーション種別</summary>
Public Class C_アプリケーション種別
    ''' <summary>Iteran</summary>
    Public Const Iteran As String = "2"
    ''' <summary>Bmsol</summary>
    Public Const Bmsol As String = "1"
    ''' <summary>BmsolLite</summary>
    Public Const BmsolLite As String = "3"
End Class
