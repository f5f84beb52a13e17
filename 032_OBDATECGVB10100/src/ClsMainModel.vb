' Holds the state of one 納品提案 slip that clsSearchBus and clsUpdateBus share: header attributes as
' strings, dates as text, three decimal totals, the detail rows in a 提案入力 table and the product
' rows picked for a search. clsSearchBus either fills the header fields and TeianList from stored
' 実績ヘダー and 実績明細 rows, or appends SelectedItems rows to TeianList. clsUpdateBus then reads the
' same fields back to build the rows it writes. CompanyGln, ShiireKigyouGln and NouhinTeianNo must
' be set by the caller before either bus runs, since both query or write with them. Every property
' here is a plain get/set over its backing field with no checks.
Imports OBDATEC.FW.MVCCommon

''' <summary>
''' Both buses receive the same instance, so whatever one bus writes into it is what the caller and
''' the next bus read; clsUpdateBus also reports database errors through its SetErrObj.
''' </summary>
Public Class ClsMainModel
    Inherits clsBaseModel

#Region "変数宣言"

    '送受信ステータス
    Private mStatus As Int16
    '電子伝票区分
    Private mDTKbn As String
    '百貨店企業GLN
    Private mCompanyGln As String
    '百貨店企業コード
    Private mCompanyCode As String
    '百貨店企業名
    Private mCompanyName As String
    '仕入企業GLN
    Private mShiireKigyouGln As String
    '仕入企業コード
    Private mShiireKigyouCode As String
    '仕入企業名
    Private mShiireKigyouName As String
    '仕入企業事業所GLN
    Private mShiireKigyouOfficeGln As String
    '仕入企業事業所コード
    Private mShiireKigyouOfficeCode As String
    '商品出荷元GLN
    Private mSyukkamotoGln As String
    '納品提案番号
    Private mNouhinTeianNo As String
    '発注集約管理番号
    Private mHachuSyuyakuNo As String
    '販売場所コード
    Private mHanbaiBasyoCode As String
    '品別番号
    Private mHinbetsu As String
    '売場名
    Private mUribaMei As String
    ''' <summary>
    ''' 仕入区分 code; PsUpdate loads it from the stored header and GetUpdateHeader writes it back to
    ''' the same column.
    ''' </summary>
    Private mShiireKbn As String
    ''' <summary>
    ''' Name for the 仕入区分 code; it is written to the header's 仕入区分名称 on update, but the search bus
    ''' never fills it, so the caller must.
    ''' </summary>
    Private mShiireKbnName As String
    '納入提案日時
    Private mNounyuTeianDate As DateTime
    '発注希望日時
    Private mHachuKibouDate As DateTime
    '納入提案日時文字列
    Private mNouhinTeianDateTxt As String
    '発注希望日時文字列
    Private mHachuKibouDateTxt As String
    '発注形態
    Private mHachuKeitai As String
    '発注メモ
    Private mHachuMemo As String
    ''' <summary>
    ''' 販売場所区分, loaded by PsUpdate from the header and written back unchanged by GetUpdateHeader.
    ''' </summary>
    Private mHanbaiBasyoKbn As String
    ''' <summary>
    ''' 店出場所コード, round-tripped through the header; the name field after it is only written on update
    ''' and is not filled by the search.
    ''' </summary>
    Private mMisedashiBasyoCode As String
    Private mMisedashiBasyoName As String
    ''' <summary>
    ''' 直接納品先ＧＬＮ comes from the stored header in PsUpdate; the name field after it is only written
    ''' on update.
    ''' </summary>
    Private mDNouhinBasyoGln As String
    Private mDNouhinBasyoName As String
    ''' <summary>
    ''' 納入先ＧＬＮ is loaded by PsUpdate; 納入先名称 below goes into the header only on update and must come
    ''' from the caller.
    ''' </summary>
    Private mNounyuusakiGln As String
    Private mNounyuusakiName As String
    '税区分（数値）
    Private mZeikuKbn As String
    '税率
    Private mZeirtisu As String
    '約定金額
    Private mYakujyouKingaku As String
    '発注単位
    Private mHachuTani As String
    '発注単位入数
    Private mhachuTaniIrisu As String

    ''' <summary>
    ''' Sum of proposal quantities. PsUpdate copies the stored 納品提案発注数量合計 into it, and
    ''' GetUpdateHeader writes it back without recomputing it from the TeianList rows.
    ''' </summary>
    Private mTeianSuryouTotal As Decimal
    '納品提案原価金額合計
    Private mTeianGenkaTotal As Decimal
    '納品提案売価金額合計
    Private mTeianBaikaTotal As Decimal
    '入力状態フラグ
    Private mInputMode As Integer
    '入力状態区分
    Private m入力状態区分 As Int16 = -1
    'あいまい検索用データセット
    Private mdtSelectedItem As OBDATEC.GV.C10100.dsDao.商品選択DataTable
    ''' <summary>商品検索の最大数</summary>
    Private mMaxCount As Integer = 0
    '更新フラグ用
    Private mUpdateFlg As Boolean = False
    '提案入力用データセット
    Private mTeianList As dsDao.提案入力DataTable = New dsDao.提案入力DataTable
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 発注ステータス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Status() As Int16
        Get
            ' Int16 status copied as is into the header's 送受信ステータス on update; neither bus changes
            ' it.
            Return mStatus
        End Get
        Set(ByVal value As Int16)
            mStatus = value
        End Set
    End Property
    ''' <summary>
    ''' 入力状態区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property 入力状態区分() As Int16
        Get
            ' The backing field starts at -1 and goes unchanged into the header's 入力状態区分; detail
            ' rows carry their own value, which PsUpdate sets to -1 or 1.
            Return m入力状態区分
        End Get
        Set(ByVal value As Int16)
            m入力状態区分 = value
        End Set
    End Property
    ''' <summary>
    ''' 入力状態フラグ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property InputMode() As Integer
        Get
            ' Compared with emSysInputMode.Update. In that mode PsUpdate marks loaded rows -1 and
            ' clsUpdateBus registers update, insert and delete SQL. In any other mode rows get 1
            ' and only inserts are registered.
            Return mInputMode
        End Get
        Set(ByVal value As Integer)
            mInputMode = value
        End Set
    End Property
    ''' <summary>
    ''' 電子伝票区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DTKbn() As String
        Get
            ' When this is "J", GetUpdateMeisai copies product attributes into each detail row;
            ' for any other value it takes the order units from hachuTani and hachuTaniIrisu
            ' instead. It is also stored as ダラー単品区分 on both the header and the detail rows.
            Return mDTKbn
        End Get
        Set(ByVal value As String)
            mDTKbn = value
        End Set
    End Property
    ''' <summary>
    ''' 百貨店企業GLN
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CompanyGln() As String
        Get
            ' Key for both reads in PsUpdate and for every row written. It is also compared with
            ' GLN constants from clsCommonUtil to switch detail rules in GetUpdateMeisai.
            Return mCompanyGln
        End Get
        Set(ByVal value As String)
            mCompanyGln = value
        End Set
    End Property
    ''' <summary>
    ''' 百貨店企業コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CompanyCode() As String
        Get
            Return mCompanyCode
        End Get
        Set(ByVal value As String)
            mCompanyCode = value
        End Set
    End Property
    ''' <summary>
    ''' 仕入企業GLN
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShiireKigyouGln() As String
        Get
            ' Used as a key for the detail query and written to header and detail rows; PsUpdate
            ' does not load it, so the caller must set it first.
            Return mShiireKigyouGln
        End Get
        Set(ByVal value As String)
            mShiireKigyouGln = value
        End Set
    End Property
    ''' <summary>
    ''' 仕入企業コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShiireKigyouCode() As String
        Get
            Return mShiireKigyouCode
        End Get
        Set(ByVal value As String)
            mShiireKigyouCode = value
        End Set
    End Property
    ''' <summary>
    ''' 仕入企業名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShiireKigyouName() As String
        Get
            Return mShiireKigyouName
        End Get
        Set(ByVal value As String)
            mShiireKigyouName = value
        End Set
    End Property
    ''' <summary>
    ''' 仕入企業事業所GLN
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShiireKigyouOfficeGln() As String
        Get
            Return mShiireKigyouOfficeGln
        End Get
        Set(ByVal value As String)
            mShiireKigyouOfficeGln = value
        End Set
    End Property
    ''' <summary>
    ''' 仕入企業事業所コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShiireKigyouOfficeCode() As String
        Get
            Return mShiireKigyouOfficeCode
        End Get
        Set(ByVal value As String)
            mShiireKigyouOfficeCode = value
        End Set
    End Property
    ''' <summary>
    ''' シュッカモトGLN
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SyukkamotoGln() As String
        Get
            Return mSyukkamotoGln
        End Get
        Set(ByVal value As String)
            mSyukkamotoGln = value
        End Set
    End Property
    ''' <summary>
    ''' 百貨店企業名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CompanyName() As String
        Get
            Return mCompanyName
        End Get
        Set(ByVal value As String)
            mCompanyName = value
        End Set
    End Property
    ''' <summary>
    ''' 納品提案番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NouhinTeianNo() As String
        Get
            ' Written to both 伝票番号 and 納品提案番号. For one special-cased GLN, its characters 7 to 12
            ' also become each detail row's 仕入伝票番号.
            Return mNouhinTeianNo
        End Get
        Set(ByVal value As String)
            mNouhinTeianNo = value
        End Set
    End Property
    ''' <summary>
    ''' 発注集約管理番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HachuSyuuyakuNo() As String
        Get
            Return mHachuSyuyakuNo
        End Get
        Set(ByVal value As String)
            mHachuSyuyakuNo = value
        End Set
    End Property
    ''' <summary>
    ''' 販売場所コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HanbaiBasyoCode() As String
        Get
            Return mHanbaiBasyoCode
        End Get
        Set(ByVal value As String)
            mHanbaiBasyoCode = value
        End Set
    End Property
    ''' <summary>
    ''' 品別番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Hinbetsu() As String
        Get
            Return mHinbetsu
        End Get
        Set(ByVal value As String)
            mHinbetsu = value
        End Set
    End Property
    ''' <summary>
    ''' 売場名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property UribaMei() As String
        Get
            Return mUribaMei
        End Get
        Set(ByVal value As String)
            mUribaMei = value
        End Set
    End Property
    ''' <summary>
    ''' 仕入区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShiireKbn() As String
        Get
            Return mShiireKbn
        End Get
        Set(ByVal value As String)
            mShiireKbn = value
        End Set
    End Property
    ''' <summary>
    ''' 仕入区分名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShiireKbnName() As String
        Get
            Return mShiireKbnName
        End Get
        Set(ByVal value As String)
            mShiireKbnName = value
        End Set
    End Property
    ''' <summary>
    ''' 納品提案日
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NounyuTeianDateTxt() As String
        Get
            ' Text form of the date. PsUpdate writes it as yyyy/MM/dd, and GetUpdateHeader turns
            ' it back into a DateTime with C_ChangeDateTimeChar.
            Return mNouhinTeianDateTxt
        End Get
        Set(ByVal value As String)
            mNouhinTeianDateTxt = value
        End Set
    End Property
    ''' <summary>
    ''' 発注希望日
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HachuKibouDateTxt() As String
        Get
            Return mHachuKibouDateTxt
        End Get
        Set(ByVal value As String)
            mHachuKibouDateTxt = value
        End Set
    End Property
    ''' <summary>
    ''' 発注形態
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HachuKeitai() As String
        Get
            Return mHachuKeitai
        End Get
        Set(ByVal value As String)
            mHachuKeitai = value
        End Set
    End Property
    ''' <summary>
    ''' 発注メモ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HachuMemo() As String
        Get
            Return mHachuMemo
        End Get
        Set(ByVal value As String)
            mHachuMemo = value
        End Set
    End Property
    ''' <summary>
    ''' 販売場所区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HanbaiBasyoKbn() As String
        Get
            Return mHanbaiBasyoKbn
        End Get
        Set(ByVal value As String)
            mHanbaiBasyoKbn = value
        End Set
    End Property
    ''' <summary>
    ''' 店出場所コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property MisedashiBasyoCode() As String
        Get
            Return mMisedashiBasyoCode
        End Get
        Set(ByVal value As String)
            mMisedashiBasyoCode = value
        End Set
    End Property
    ''' <summary>
    ''' 店出場所名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property MisedashiBasyoName() As String
        Get
            Return mMisedashiBasyoName
        End Get
        Set(ByVal value As String)
            mMisedashiBasyoName = value
        End Set
    End Property
    ''' <summary>
    ''' 直接納品先GLN
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DNouhinBasyoGln() As String
        Get
            Return mDNouhinBasyoGln
        End Get
        Set(ByVal value As String)
            mDNouhinBasyoGln = value
        End Set
    End Property
    ''' <summary>
    ''' 直接納品場所名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DNouhinBasyoName() As String
        Get
            Return mDNouhinBasyoName
        End Get
        Set(ByVal value As String)
            mDNouhinBasyoName = value
        End Set
    End Property
    ''' <summary>
    ''' 納入先GLN
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NounyuusakiGln() As String
        Get
            Return mNounyuusakiGln
        End Get
        Set(ByVal value As String)
            mNounyuusakiGln = value
        End Set
    End Property
    ''' <summary>
    ''' 納入先名称
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NounyuusakiName() As String
        Get
            Return mNounyuusakiName
        End Get
        Set(ByVal value As String)
            mNounyuusakiName = value
        End Set
    End Property
    ''' <summary>
    ''' 税区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZeikuKbn() As String
        Get
            ' Tax code string. In PsUpdate, "2" selects tax-included stored prices and any other
            ' code selects tax-excluded ones. In GetUpdateMeisai, "1", "3" and "4" write
            ' tax-excluded columns and "2" writes tax-included ones.
            Return mZeikuKbn
        End Get
        Set(ByVal value As String)
            mZeikuKbn = value
        End Set
    End Property
    ''' <summary>
    ''' 税率
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Zeirtisu() As String
        Get
            ' Tax rate as text. PsUpdate fills it from the decimal 税率, and GetUpdateHeader and
            ' PfGetTax parse it with Decimal.Parse, so it must hold a number before an update;
            ' "10" parses to 10.
            Return mZeirtisu
        End Get
        Set(ByVal value As String)
            mZeirtisu = value
        End Set
    End Property
    ''' <summary>
    ''' 約定金額
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property YakujyouKingaku() As String
        Get
            Return mYakujyouKingaku
        End Get
        Set(ByVal value As String)
            mYakujyouKingaku = value
        End Set
    End Property

    ''' <summary>
    ''' 発注商品項目リスト
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TeianList() As dsDao.提案入力DataTable
        Get
            ' Detail rows of the proposal. PsUpdate replaces the whole table, SearchRow appends to
            ' it, and GetUpdateMeisai turns each row into one 実績明細 row. It starts as an empty
            ' table, so SearchRow can append even without a prior load.
            Return mTeianList
        End Get
        Set(ByVal value As dsDao.提案入力DataTable)
            mTeianList = value
        End Set
    End Property

    '発注単位
    Public Property hachuTani() As String
        Get
            ' Parsed with Decimal.Parse in GetUpdateMeisai when DTKbn is not "J" and the company
            ' GLN is not the special-cased one, so in that case it must be numeric text.
            Return mHachuTani
        End Get
        Set(ByVal value As String)
            mHachuTani = value
        End Set
    End Property
    '発注単位入数
    Public Property hachuTaniIrisu() As String
        Get
            ' Parsed with Decimal.Parse for every detail row whenever DTKbn is not "J".
            Return mhachuTaniIrisu
        End Get
        Set(ByVal value As String)
            mhachuTaniIrisu = value
        End Set
    End Property
    '納品提案発注数量合計
    Public Property teianSuryouTotal() As Decimal
        Get
            Return mTeianSuryouTotal
        End Get
        Set(ByVal value As Decimal)
            mTeianSuryouTotal = value
        End Set
    End Property

    '納品提案原価金額合計
    Public Property TeianGenkaTotal() As Decimal
        Get
            ' Besides filling its own header column, this cost total is the base that PfGetTax
            ' uses for 納品提案原価消費税金額合計.
            Return mTeianGenkaTotal
        End Get
        Set(ByVal value As Decimal)
            mTeianGenkaTotal = value
        End Set
    End Property
    '納品提案売価金額合計
    Public Property TeianBaikaTotal() As Decimal
        Get
            Return mTeianBaikaTotal
        End Get
        Set(ByVal value As Decimal)
            mTeianBaikaTotal = value
        End Set
    End Property
    ''' <summary>商品検索の最大数</summary>
    Public Property MaxCount() As Integer
        Get
            Return mMaxCount
        End Get
        Set(ByVal value As Integer)
            mMaxCount = value
        End Set
    End Property
    ''' <summary>更新フラグ</summary>
    Public Property UpdateFlg() As Boolean
        Get
            Return mUpdateFlg
        End Get
        Set(ByVal value As Boolean)
            mUpdateFlg = value
        End Set
    End Property

    ''' <summary>商品選択</summary>
    Public Property SelectedItems() As OBDATEC.GV.C10100.dsDao.商品選択DataTable
        Get
            ' Product rows picked for a search; the backing field starts as Nothing. SearchRow
            ' reads 25 named columns from it, so it must be set and contain those columns before a
            ' RowSearch run.
            Return mdtSelectedItem
        End Get
        Set(ByVal value As OBDATEC.GV.C10100.dsDao.商品選択DataTable)
            mdtSelectedItem = value
        End Set
    End Property

#End Region

End Class
