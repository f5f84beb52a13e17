''' <summary>
''' システム設定
''' </summary>
''' <remarks></remarks>
Friend Class C_システム設定
    ''' <summary>税率</summary>
    Friend Const 税率 As String = "税率"
    ''' <summary>プリンタ名</summary>
    Friend Const プリンタ名 As String = "プリンタ名"
    ''' <summary>保存期間</summary>
    Friend Const 保存期間 As String = "保存期間"
    ''' <summary>出荷明細書用</summary>
    Friend Const 出荷明細所用 As String = "出荷明細書用"
    ''' <summary>複写式伝票用</summary>
    Friend Const 複写式伝票用 As String = "複写式伝票用"
    ''' <summary>伝票データ保存期間</summary>
    Friend Const 伝票データ保存期間 As String = "伝票データ保存期間"
    ''' <summary>情報系データ保存期間</summary>
    Friend Const 情報系データ保存期間 As String = "情報系データ保存期間"
    ''' <summary>現行税率</summary>
    Friend Const 現行税率 As String = "現行税率"
    ''' <summary>新税率</summary>
    Friend Const 新税率 As String = "新税率"
    ''' <summary>新税率適用開始日</summary>
    Friend Const 新税率適用開始日 As String = "新税率適用開始日"

    ''' <summary>
    ''' Its value equals its own identifier, like the other constants here; those others are
    ''' compared by exact string equality with the CategoryName and Code of SystemSetteiList entries
    ''' in the update step, so their spelling must match the stored setting keys exactly.
    ''' </summary>
    Friend Const TAX_CHECK As String = "TAX_CHECK"


End Class
