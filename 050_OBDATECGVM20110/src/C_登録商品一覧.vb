''' <summary>
''' 登録商品一覧
''' </summary>
Class C_登録商品一覧

    ''' <summary>
    ''' Each constant here and in the classes below is a fixed string that names a screen element.
    ''' The same field often appears in several classes under different strings, so editing a value
    ''' in one class does not change the others.
    ''' </summary>
    Friend Const 型番オプションボタン As String = "Mrb_KataOption"
    Friend Const 対象選択ボタン As String = "Mrb_Sentaku"

    Friend Const 型番 As String = "Mrt_KatabanCd"
    Friend Const カラーサイズ As String = "Mrt_ColorSize"
    Friend Const JAN As String = "Mrt_JANCd"
    Friend Const JAN売価 As String = "Mrt_JANBaika"
    Friend Const レシート商品名 As String = "Mrt_ReceiptName"
    Friend Const 展開予定開始日 As String = "Mrt_TenkaiKaisi"
    Friend Const 展開予定終了日 As String = "Mrt_TenkaiSyuro"
    Friend Const シーズン As String = "Mrt_Season"
    Friend Const メーカーブランド As String = "Mrt_MakerBrand"
    Friend Const 売価 As String = "Mrt_KatabanBaika"
    Friend Const 税区分 As String = "Mrt_Zeikbn"
    Friend Const 入数 As String = "Mrt_Irisu"
    Friend Const 商品分類標準コード As String = "Mrt_SyohinBunrui"

End Class

''' <summary>
''' 小売別商品一覧一括入力部
''' </summary>
Class C_小売別商品一覧_一括入力

    ''' <summary>
    ''' Each H_ constant starts with "Mhl_" and pairs with an unprefixed constant for the same field
    ''' that starts with "Mht_" or "Mhc_". For example, H_有効日 is "Mhl_Yukobi" and 有効日 is
    ''' "Mht_Yukobi". 一括入力ボタン is the only "Btn_" value.
    ''' </summary>
    Friend Const H_対象チェック As String = "Mhl_Sentaku"
    Friend Const H_店舗 As String = "Mhl_Tenpo"
    Friend Const H_有効日 As String = "Mhl_Yukobi"
    Friend Const H_品別番号 As String = "Mhl_Hinbetsu"
    Friend Const H_百貨店商品コード As String = "Mhl_Hsyohin"
    Friend Const H_百貨店商品補助 As String = "Mhl_HsyohinSub"
    Friend Const H_取引条件 As String = "Mhl_Trjk"
    Friend Const H_仕入区分 As String = "Mhl_SirKbn"
    Friend Const H_原価入力区分 As String = "Mhl_GenkaInputKbn"
    Friend Const H_原価 As String = "Mhl_Genka"
    Friend Const 一括入力ボタン As String = "Btn_SetAll"
    Friend Const 有効日 As String = "Mht_Yukobi"
    Friend Const 品別番号 As String = "Mhc_Hinbetsu"
    Friend Const 百貨店商品コード As String = "Mhc_Hsyohin"
    Friend Const 百貨店商品補助 As String = "Mht_HsyohinSub"
    Friend Const 取引条件 As String = "Mhc_Trjk"
    Friend Const 仕入区分 As String = "Mht_SirKbn"
    Friend Const 原価入力区分 As String = "Mht_GenkaInputKbn"
    Friend Const 原価 As String = "Mht_Genka"
    Friend Const 店別ＧＴＩＮ計画数 As String = "Mht_GTINKeikaku"
    Friend Const リードタイム As String = "Mht_ReadTime"
    Friend Const 発注区分 As String = "Mhc_HatyuKbn"
    Friend Const 基準在庫 As String = "Mht_KijunZaiko"


End Class

''' <summary>
''' 小売別商品一覧部
''' </summary>
Class C_小売別商品一覧

    ''' <summary>
    ''' These strings differ from the bulk-input class for the same fields. For example, 有効日 is
    ''' "Mrt_Yukobi" here and "Mht_Yukobi" there, so the two sets cannot be swapped.
    ''' </summary>
    Friend Const 選択 As String = "Mrc_Select"
    Friend Const 店舗コード As String = "Mrl_TenpoCd"
    Friend Const 店舗名称 As String = "Mrl_TenpoN"
    Friend Const 有効日 As String = "Mrt_Yukobi"
    Friend Const 品別番号 As String = "Mrc_Hinbetsu"
    Friend Const 百貨店商品コード As String = "Mrc_Hsyohin"
    Friend Const 百貨店商品補助 As String = "Mrt_HsyohinSub"
    Friend Const 取引条件 As String = "Mrc_Trjk"
    Friend Const 仕入区分 As String = "Mrt_SirKbn"
    Friend Const 原価入力区分 As String = "Mrt_GenkaInputKbn"
    Friend Const 原価 As String = "Mrt_Genka"
    Friend Const 店別ＧＴＩＮ計画数 As String = "Mrt_GTINKeikaku"
    Friend Const リードタイム As String = "Mrt_ReadTime"
    ''' <summary>
    ''' 発注区分 is the only value in this class with the "Tcl_Cmb_" prefix, and the same string is
    ''' reused in C_店別JANオプション_一覧.
    ''' </summary>
    Friend Const 発注区分 As String = "Tcl_Cmb_HatyuKbn"
    Friend Const 基準在庫 As String = "Mrt_KijunZaiko"


End Class


''' <summary>
''' 店別JANオプション一覧部
''' </summary>
Class C_店別JANオプション_一覧


    ''' <summary>
    ''' These six strings are identical to the values of 店舗コード, 店舗名称, 店別ＧＴＩＮ計画数, リードタイム, 発注区分 and
    ''' 基準在庫 in C_小売別商品一覧, but each class declares them separately.
    ''' </summary>
    Friend Const 店舗_コード As String = "Mrl_TenpoCd"
    Friend Const 店舗_名称 As String = "Mrl_TenpoN"
    Friend Const 店別ＧＴＩＮ計画数 As String = "Mrt_GTINKeikaku"
    Friend Const リードタイム As String = "Mrt_ReadTime"
    Friend Const 発注区分 As String = "Tcl_Cmb_HatyuKbn"
    Friend Const 基準在庫 As String = "Mrt_KijunZaiko"


End Class
