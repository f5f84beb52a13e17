Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 小売別商品登録 モデル
''' </summary>
''' <remarks>登録商品の検索条件・検索結果と、選んだ店舗に登録する小売別商品（プロファイル）</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>グループコード</summary>
    Public Property GroupCd As String = String.Empty
    ''' <summary>型番（開始）</summary>
    Public Property FKatabanCd As String = String.Empty
    ''' <summary>型番（終了）</summary>
    Public Property TKatabanCd As String = String.Empty
    ''' <summary>メーカーブランド</summary>
    Public Property Mbrand As String = String.Empty
    ''' <summary>メーカーカラーコード</summary>
    Public Property ColorCd As String = String.Empty
    ''' <summary>メーカーサイズコード</summary>
    Public Property SizeCd As String = String.Empty
    ''' <summary>サイズの細分類コード</summary>
    Public Property SaibunruiCd As String = String.Empty
    ''' <summary>売価</summary>
    Public Property Baika As String = String.Empty
    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DepartCd As String = String.Empty
    ''' <summary>小売の品別番号の名称（エラー表示用）</summary>
    Public Property HinN As String = String.Empty
    ''' <summary>登録商品一覧（単品・型番、選択つき）</summary>
    Public Property Catalog As dsSyohinMstDao.単品_型番DataTable = Nothing
    ''' <summary>店舗ごとの登録内容</summary>
    Public Property Profile As dsSyohinMstDao.プロファイル情報DataTable = Nothing

End Class
