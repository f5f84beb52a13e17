''' <summary>
''' 伝票印刷１ページ分のデータ（ヘダー部 H_、明細部 M_、フッタ部 F_）
''' </summary>
Public Structure strc伝票印刷ページ
    ''' <summary>百貨店コード</summary>
    Dim H_百貨店コード As String
    ''' <summary>店舗コード</summary>
    Dim H_店舗コード As String
    ''' <summary>百貨店名-上段</summary>
    Dim H_百貨店名_上段 As String
    ''' <summary>百貨店名-下段</summary>
    Dim H_百貨店名_下段 As String
    ''' <summary>仕入形態</summary>
    Dim H_仕入形態 As String
    ''' <summary>品別番号</summary>
    Dim H_品別番号 As String
    ''' <summary>税種</summary>
    Dim H_税種 As String
    ''' <summary>取引先コード</summary>
    Dim H_取引先コード As String
    ''' <summary>ＢＲ</summary>
    Dim H_ＢＲ As String
    ''' <summary>取引先名-上段</summary>
    Dim H_取引先名_上段 As String
    ''' <summary>取引先名-下段</summary>
    Dim H_取引先名_下段 As String
    ''' <summary>伝票番号</summary>
    Dim H_伝票番号 As String
    ''' <summary>明細</summary>
    Dim M_明細 As List(Of strc伝票印刷明細)
    ''' <summary>発注数量合計</summary>
    Dim F_発注数量合計 As String
    ''' <summary>訂正後数量合計</summary>
    Dim F_訂正後数量合計 As String
    ''' <summary>原価金額合計</summary>
    Dim F_原価金額合計 As String
    ''' <summary>売価金額合計</summary>
    Dim F_売価金額合計 As String
    ''' <summary>税額</summary>
    Dim F_税額 As String
    ''' <summary>税抜金額</summary>
    Dim F_税抜金額 As String
    ''' <summary>発注日</summary>
    Dim F_発注日 As String
    ''' <summary>納品予定日</summary>
    Dim F_納品予定日 As String
    ''' <summary>納品場所</summary>
    Dim F_納品場所 As String
    ''' <summary>店出場所</summary>
    Dim F_店出場所 As String
    ''' <summary>売場名</summary>
    Dim F_売場名 As String
    ''' <summary>担当者</summary>
    Dim F_担当者 As String
    ''' <summary>内線</summary>
    Dim F_内線 As String
    ''' <summary>Ｄ欄（１行目）</summary>
    Dim F_Ｄ欄_1 As String
    ''' <summary>Ｄ欄（２行目）</summary>
    Dim F_Ｄ欄_2 As String
    ''' <summary>Ｄ欄（３行目）</summary>
    Dim F_Ｄ欄_3 As String
End Structure

''' <summary>
''' 伝票印刷の明細１行分のデータ
''' </summary>
Public Structure strc伝票印刷明細
    ''' <summary>商品コード-上段</summary>
    Dim M_商品コード_上段 As String
    ''' <summary>商品コード-下段</summary>
    Dim M_商品コード_下段 As String
    ''' <summary>品名-上段</summary>
    Dim M_品名_上段 As String
    ''' <summary>品名-下段</summary>
    Dim M_品名_下段 As String
    ''' <summary>発注数量</summary>
    Dim M_発注数量 As String
    ''' <summary>訂正後数量</summary>
    Dim M_訂正後数量 As String
    ''' <summary>原単価</summary>
    Dim M_原単価 As String
    ''' <summary>原価金額</summary>
    Dim M_原価金額 As String
    ''' <summary>売単価</summary>
    Dim M_売単価 As String
    ''' <summary>売価金額</summary>
    Dim M_売価金額 As String
End Structure

''' <summary>
''' 伝票の送受信ステータス（実績ヘダー.送受信ステータス）
''' </summary>
Public Enum bte_SOJUSHIN_STATUS As Byte
    ''' <summary>
    ''' 納品提案確定済：発注日・出荷数量がまだ無いので、発注希望日・納入提案日・納品提案数量を印字する
    ''' </summary>
    訂正取消結果 = 2
End Enum
