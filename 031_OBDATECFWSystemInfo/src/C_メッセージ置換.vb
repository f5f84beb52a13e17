''' <summary>
''' メッセージ置換文字列</summary>
Public Class C_メッセージ置換
    ''' <summary>店舗コード</summary>
    Public Const 店舗コード As String = "(TENPO)"
    ''' <summary>店舗名称</summary>
    Public Const 店舗名称 As String = "店舗"
    ''' <summary>売場コード</summary>
    Public Const 売場コード As String = "(URIBA)"
    ''' <summary>売場名称</summary>
    Public Const 売場名称 As String = "売場"
    ''' <summary>取引先コード</summary>
    Public Const 取引先コード As String = "(TORIHIKISASI)"
    ''' <summary>取引先名称</summary>
    Public Const 取引先名称 As String = "取引先"
    ''' <summary>納品予定日</summary>
    Public Const 納品予定日 As String = "(NOUHINYOTEIBI)"
    ''' <summary>納品場所</summary>
    Public Const 納品場所コード As String = "(NOUHINBASHO)"
    ''' <summary>納品場所</summary>
    Public Const 納品場所コード１ As String = "(NOUHINBASHO1)"
    ''' <summary>納品場所</summary>
    Public Const 納品場所コード２ As String = "(NOUHINBASHO2)"
    ''' <summary>日付</summary>
    Public Const 日付範囲_始 As String = "(START_DATE)"
    ''' <summary>日付</summary>
    Public Const 日付範囲_終 As String = "(END_DATE)"
    ''' <summary>日付</summary>
    Public Const 日付 As String = "(DATE)"
    ''' <summary>文字数</summary>
    Public Const 文字数 As String = "(MOJI_COUNT)"
    ''' <summary>原因表示</summary>
    Public Const 原因 As String = "(GENIN)"
    ''' <summary>件数</summary>
    Public Const 件数1 As String = "(KENSU1)"
    ''' <summary>件数</summary>
    Public Const 件数2 As String = "(KENSU2)"
End Class
