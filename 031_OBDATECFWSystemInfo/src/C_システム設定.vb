''' <summary>
''' システム設定区分</summary>
''' <remarks>システム設定マスタ内コードではない</remarks>
Public Class C_システム設定
    ''' <summary>税率</summary>
    Public Const 区分_税率 As String = "税率"
    ''' <summary>システム設定</summary>
    Public Const 区分_システム設定 As String = "システム設定"
    ''' <summary>プリンタ名設定</summary>
    Public Const 区分_プリンタ名 As String = "プリンタ名"
    ''' <summary>現行税率</summary>
    Public Const コード_現行税率 As String = "現行税率"
    ''' <summary>新税率</summary>
    Public Const コード_新税率 As String = "新税率"
    ''' <summary>新税率適用開始日</summary>
    Public Const コード_新税率適用開始日 As String = "新税率適用開始日"
    ''' <summary>複写式伝票用</summary>
    Public Const コード_複写式伝票用 As String = "複写式伝票用"
    ''' <summary>チェック用</summary>
    Public Const TAX_CHECK As String = "TAX_CHECK"
End Class
