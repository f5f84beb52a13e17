Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 小売別商品修正 モデル
''' </summary>
''' <remarks>登録商品の検索条件・検索結果、選択した型番の小売別商品（プロファイル）と型番オプションを持つ</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

#Region "検索条件"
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
    ''' <summary>共通サイズコード（細分類）</summary>
    Public Property SaibunruiCd As String = String.Empty
    ''' <summary>メーカーサイズコード</summary>
    Public Property SizeCd As String = String.Empty
#End Region

#Region "小売"
    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DepartCd As String = String.Empty
    ''' <summary>百貨店企業コード（表示用）</summary>
    Public Property DepartCd_disp As String = String.Empty
    ''' <summary>百貨店企業名</summary>
    Public Property DepartN As String = String.Empty
    ''' <summary>店舗選択（C10110）で選んだ店舗一覧</summary>
    Public Property TenpoLst As OBDATEC.GV.C10110.dsDao.店舗選択テーブルDataTable = Nothing
    ''' <summary>品別番号マスタ（品別コンボの一覧）</summary>
    Public Property HinbetsuMst As OBDATEC.UserControll.dsDao.品別番号マスタDataTable = Nothing
#End Region

#Region "検索結果"
    ''' <summary>登録商品一覧（単品・型番）</summary>
    Public Property Catalog As dsSyohinMstDao.単品_型番DataTable = Nothing
    ''' <summary>型番オプション（商品マスタ_カタログ_企業別）</summary>
    Public Property CatalogKigyo As dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable = Nothing
    ''' <summary>型番オプションの変更有無</summary>
    Public Property bIsKataOptChanged As Boolean = False
    ''' <summary>小売別商品一覧（プロファイル情報）</summary>
    Public Property Profile As dsSyohinMstDao.プロファイル情報DataTable = Nothing
    ''' <summary>店別JANオプション</summary>
    Public Property TenbetuJAN As dsSyohinMstDao.店別JANオプションDataTable = Nothing
#End Region

End Class
