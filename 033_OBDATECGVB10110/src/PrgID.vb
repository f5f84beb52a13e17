''' <summary>
''' チェック処理の種別（clsCheckBus）
''' </summary>
Public Enum CheckPrgID As Integer
    ''' <summary>店舗追加ボタン</summary>
    Add = 1
    ''' <summary>商品追加ボタン</summary>
    AddItem = 2
    ''' <summary>一括入力ボタン</summary>
    AllChange = 3
    ''' <summary>登録ボタン</summary>
    Update = 4
End Enum

''' <summary>
''' 検索処理の種別（clsSearchBus の menSearchType の値）
''' </summary>
Public Enum SearchPrgID As Integer
    ''' <summary>店舗追加（ヘッダ部）</summary>
    Add = clsSearchBus.menSearchType.HeadSearch
    ''' <summary>商品追加（明細部）</summary>
    AddItem = clsSearchBus.menSearchType.RowSearch
End Enum
