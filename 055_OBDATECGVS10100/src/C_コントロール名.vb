''' <summary>
''' 画面のコントロール名
''' </summary>
''' <remarks></remarks>
Friend Class C_コントロール名

    ''' <summary>共通取引先</summary>
    Friend Const TXT_KYOTSUTORIHIKISAKI As String = "Txt_KyotsuTorihikisaki"
    ''' <summary>共通取引先</summary>
    Friend Const TXT_KYOTSUTORIHIKISAKI2 As String = "Txt_KyotsuTorihikisaki2"
    ''' <summary>仕入企業ＧＬＮ</summary>
    Friend Const TXT_SHIIREKIGYOGLN As String = "Txt_ShiireKigyoGLN"
    ''' <summary>仕入企業名</summary>
    Friend Const TXT_SHIIREKIGYONM As String = "Txt_ShiireKigyoNm"
    ''' <summary>仕入企業事業所ＧＬＮ</summary>
    Friend Const TXT_SHIIREKIGYO_J_GLN As String = "Txt_ShiireKigyo_J_GLN"
    ''' <summary>仕入企業事業所名</summary>
    Friend Const TXT_SHIIREKIGYO_J_NM As String = "Txt_ShiireKigyo_J_Nm"
    ''' <summary>出荷元ＧＬＮ</summary>
    Friend Const TXT_SHUKKAMOTOGLN As String = "Txt_ShukkaMotoGLN"
    ''' <summary>商品カテゴリー</summary>
    Friend Const CMB_ITEMCATEGORY As String = "Cmb_ItemCategory"
    ''' <summary>担当者名</summary>
    Friend Const TXT_TANTOUSHANM As String = "Txt_TantoushaNm"
    ''' <summary>電話番号</summary>
    Friend Const TXT_TELNO As String = "Txt_TelNo"
    ''' <summary>プリンター出荷</summary>
    Friend Const CMB_PRINTER_SHUKKA As String = "Cmb_Printer_Shukka"
    ''' <summary>プリンター複写</summary>
    Friend Const CMB_PRINTER_FUKUSHA As String = "Cmb_Printer_Fukusha"
    ''' <summary>伝票データ保存期間</summary>
    Friend Const TXT_DENPYODATAKEEP As String = "Txt_DenpyoDataKeep"
    ''' <summary>情報系データ保存期間</summary>
    Friend Const TXT_JOUHOUDATAKEEP As String = "Txt_JouhouDataKeep"
    ''' <summary>現行税率</summary>
    Friend Const TXT_TAXNOW As String = "Txt_TaxNow"
    ''' <summary>新税率</summary>
    Friend Const TXT_TAXNEW As String = "Txt_TaxNew"
    ''' <summary>新税率適用開始日</summary>
    Friend Const TXT_TAXTEKIYOUBI As String = "Txt_TaxTekiyoubi"
    ''' <summary>ＪＡＮメーカーコード</summary>
    Friend Const LST_JANMAKERCD As String = "Lst_JANMakerCd"

End Class
