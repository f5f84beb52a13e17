' Holds every value shown on the settings screen as a string, plus three lists, and carries them
' between the search step, the update step and the table adapters. clsSearchBus fills the supplier
' fields and the JAN code list, and it fills Content and number ranges only on entries already in
' SystemSetteiList and NouhinTeianNo, so those two lists need entries before a search.
' clsUpdateBus hands this object to each table adapter, then copies printer, tax rate and
' retention values out of SystemSetteiList into the flat properties. Strings start empty and lists
' start as empty lists, so readers see Nothing only if a caller assigns it.
Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks></remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>共通取引先コンボボックス</summary>
    Private mKyotsuTorihikisaki As String = String.Empty           '【出荷】
    ''' <summary>
    ''' Receiving-side counterpart of the shipping-side field just above; the two are stored
    ''' independently and both start as an empty string.
    ''' </summary>
    Private mKyotsuTorihikisaki2 As String = String.Empty          '【入荷】
    ''' <summary>仕入企業ＧＬＮ</summary>
    Private mShiirekigyoGLN As String = String.Empty
    ''' <summary>仕入企業コード</summary>
    Private mShiirekigyoCd As String = String.Empty
    ''' <summary>仕入企業名称</summary>
    Private mShiirekigyoNm As String = String.Empty
    ''' <summary>仕入企業事業所名称（漢字）</summary>
    Private mShiirekigyo_J_Nm As String = String.Empty
    ''' <summary>仕入企業事業所ＧＬＮ</summary>
    Private mShiirekigyo_J_GLN As String = String.Empty
    ''' <summary>仕入企業事業所コード</summary>
    Private mShiirekigyo_J_Cd As String = String.Empty
    ''' <summary>商品出荷元ＧＬＮ</summary>
    Private mShukkaMotoGLN As String = String.Empty
    ''' <summary>商品カテゴリー</summary>
    Private mCategory As String = String.Empty
    ''' <summary>担当者名</summary>
    Private mTantoushaNm As String = String.Empty
    ''' <summary>電話番号</summary>
    Private mTelNo As String = String.Empty
    ''' <summary>プリンター出荷</summary>
    Private mPrinter_Shukka As String = String.Empty
    ''' <summary>プリンター複写</summary>
    Private mPrinter_Fukusha As String = String.Empty
    ''' <summary>伝票データ保存期間</summary>
    Private mDenpyouDataKeep As String = String.Empty
    ''' <summary>情報系データ保存期間</summary>
    Private mJouhouDataKeep As String = String.Empty
    ''' <summary>現行税率</summary>
    Private mTaxNow As String = String.Empty
    ''' <summary>新税率</summary>
    Private mTaxNew As String = String.Empty
    ''' <summary>新税率適用開始日</summary>
    Private mTax_Tekiyoubi As String = String.Empty
    ''' <summary>システム設定格納</summary>
    Private mSystemSetteiList As New List(Of clsSystemSettei)
    ''' <summary>ＪＡＮメーカーコード格納</summary>
    Private mJANMakerCdList As New List(Of String)
    ''' <summary>納品提案番号格納</summary>
    Private mNouhinTeianNo As New List(Of clsNouhinTeianNo)
    ''' <summary>仕入企業ＧＬＮ格納</summary>
    Private mShiirekigyoGLN_Before As String = String.Empty
    ''' <summary>仕入企業事業所ＧＬＮ格納</summary>
    Private mShiirekigyo_J_GLN_Before As String = String.Empty
    ''' <summary>
    ''' 共通取引先（出荷）
    ''' </summary>
    Public Property KyoTsuTorihikisaki() As String
        Get
            Return mKyotsuTorihikisaki
        End Get
        Set(value As String)
            mKyotsuTorihikisaki = value
        End Set
    End Property
    ''' <summary>
    ''' 共通取引先（入荷）
    ''' </summary>
    Public Property KyoTsuTorihikisaki2() As String
        Get
            Return mKyotsuTorihikisaki2
        End Get
        Set(value As String)
            mKyotsuTorihikisaki2 = value
        End Set
    End Property

    ''' <summary>
    ''' 仕入企業ＧＬＮ
    ''' </summary>
    Public Property ShiirekigyoGLN() As String
        Get
            ' The search overwrites this for each 企業情報マスタ row, so when there are several rows the
            ' last one read wins; it is assigned without a null check.
            Return mShiirekigyoGLN
        End Get
        Set(ByVal value As String)
            mShiirekigyoGLN = value
        End Set
    End Property

    ''' <summary>
    ''' 仕入企業コード
    ''' </summary>
    Public Property ShiirekigyoCd() As String
        Get
            Return mShiirekigyoCd
        End Get
        Set(ByVal value As String)
            mShiirekigyoCd = value
        End Set
    End Property
    ''' <summary>
    ''' 仕入企業名称
    ''' </summary>
    Public Property ShiirekigyoNm() As String
        Get
            Return mShiirekigyoNm
        End Get
        Set(ByVal value As String)
            mShiirekigyoNm = value
        End Set
    End Property

    ''' <summary>
    ''' 事業所漢字名称
    ''' </summary>
    Public Property Shiirekigyo_J_Nm() As String
        Get
            Return mShiirekigyo_J_Nm
        End Get
        Set(value As String)
            mShiirekigyo_J_Nm = value
        End Set
    End Property

    ''' <summary>
    ''' 事業所ＧＬＮ
    ''' </summary>
    Public Property Shiirekigyo_J_GLN() As String
        Get
            Return mShiirekigyo_J_GLN
        End Get
        Set(value As String)
            mShiirekigyo_J_GLN = value
        End Set
    End Property


    ''' <summary>
    ''' 事業所コード
    ''' </summary>
    Public Property Shiirekigyo_J_Cd() As String
        Get
            Return mShiirekigyo_J_Cd
        End Get
        Set(value As String)
            mShiirekigyo_J_Cd = value
        End Set
    End Property

    ''' <summary>
    ''' 商品出荷元ＧＬＮ
    ''' </summary>
    Public Property ShukkaMotoGLN() As String
        Get
            ' The search assigns this only when that row's shipper column is not null, so a null
            ' leaves either the empty default or a value from an earlier row.
            Return mShukkaMotoGLN
        End Get
        Set(ByVal value As String)
            mShukkaMotoGLN = value
        End Set
    End Property

    ''' <summary>
    ''' 商品カテゴリ－
    ''' </summary>
    Public Property Category() As String
        Get
            Return mCategory
        End Get
        Set(ByVal value As String)
            mCategory = value
        End Set
    End Property

    ''' <summary>
    ''' 担当者
    ''' </summary>
    Public Property TantoushaNm() As String
        Get
            Return mTantoushaNm
        End Get
        Set(ByVal value As String)
            mTantoushaNm = value
        End Set
    End Property

    ''' <summary>
    ''' 電話番号
    ''' </summary>
    Public Property TelNo() As String
        Get
            Return mTelNo
        End Get
        Set(ByVal value As String)
            mTelNo = value
        End Set
    End Property

    ''' <summary>
    ''' 出荷明細書用プリンター
    ''' </summary>
    Public Property Printer_Shukka() As String
        Get
            ' The update step fills this from the SystemSetteiList entry with category プリンタ名 and
            ' code 出荷明細書用, not the search step.
            Return mPrinter_Shukka
        End Get
        Set(value As String)
            mPrinter_Shukka = value
        End Set
    End Property

    ''' <summary>
    ''' 複写プリンター
    ''' </summary>
    Public Property Printer_Fukusha() As String
        Get
            ' Filled the same way from the entry with code 複写式伝票用.
            Return mPrinter_Fukusha
        End Get
        Set(value As String)
            mPrinter_Fukusha = value
        End Set
    End Property

    ''' <summary>
    ''' 伝票データ保存期間
    ''' </summary>
    Public Property DenpyouDataKeep() As String
        Get
            ' Retention periods are kept as raw strings, and nothing in this class parses or
            ' range-checks them.
            Return mDenpyouDataKeep
        End Get
        Set(ByVal value As String)
            mDenpyouDataKeep = value
        End Set
    End Property

    ''' <summary>
    ''' 情報系データ保存期間
    ''' </summary>
    Public Property JouhouDataKeep() As String
        Get
            Return mJouhouDataKeep
        End Get
        Set(ByVal value As String)
            mJouhouDataKeep = value
        End Set
    End Property
    ''' <summary>
    ''' 現行税率
    ''' </summary>
    Public Property TaxNow() As String
        Get
            ' Example: an entry with category 税率, code 現行税率 and Content "8" makes the update step
            ' set this to "8"; no numeric conversion happens here.
            Return mTaxNow
        End Get
        Set(ByVal value As String)
            mTaxNow = value
        End Set
    End Property

    ''' <summary>
    ''' 新税率
    ''' </summary>
    Public Property TaxNew() As String
        Get
            Return mTaxNew
        End Get
        Set(ByVal value As String)
            mTaxNew = value
        End Set
    End Property

    ''' <summary>
    ''' 新税率適用開始日
    ''' </summary>
    Public Property Tax_Tekiyoubi() As String
        Get
            ' Stored as the setting's text, not as a Date, so its format is whatever the settings
            ' table holds.
            Return mTax_Tekiyoubi
        End Get
        Set(ByVal value As String)
            mTax_Tekiyoubi = value
        End Set
    End Property

    ''' <summary>環境設定のリスト</summary>
    Public Property SystemSetteiList() As List(Of clsSystemSettei)
        Get
            ' The search changes Content only on entries already in this list, matched on both
            ' CategoryName and Code; an empty list stays empty after a search.
            Return mSystemSetteiList
        End Get
        Set(ByVal Value As List(Of clsSystemSettei))
            ' Assigning a new list replaces the reference, so code still holding the old list will
            ' not see later changes.
            mSystemSetteiList = Value
        End Set
    End Property


    ''' <summary>ＪＡＮメーカーコードのリスト</summary>
    Public Property JANMakerCdList() As List(Of String)
        Get
            ' The search appends sorted codes to whatever list this returns without clearing it
            ' first, so earlier contents stay at the front.
            Return mJANMakerCdList
        End Get
        Set(ByVal Value As List(Of String))
            mJANMakerCdList = Value
        End Set
    End Property

    ''' <summary>提案番号のリスト</summary>
    Public Property NouhinTeianNo() As List(Of clsNouhinTeianNo)
        Get
            ' The search sets NTStartNo and NTEndNo on entries whose HyakkaGLN equals a 百貨店企業マスタ
            ' row's GLN; entries with no matching row keep their previous numbers.
            Return mNouhinTeianNo
        End Get
        Set(ByVal Value As List(Of clsNouhinTeianNo))
            mNouhinTeianNo = Value
        End Set
    End Property

    ''' <summary>
    ''' 仕入企業ＧＬＮ
    ''' </summary>
    Public Property ShiirekigyoGLN_Before() As String
        Get
            ' Kept apart from ShiirekigyoGLN; neither clsSearchBus nor clsUpdateBus writes this
            ' field, so it holds only what a caller assigns.
            Return mShiirekigyoGLN_Before
        End Get
        Set(ByVal value As String)
            mShiirekigyoGLN_Before = value
        End Set
    End Property

    ''' <summary>
    ''' 事業所ＧＬＮ
    ''' </summary>
    Public Property Shiirekigyo_J_GLN_Before() As String
        Get
            ' Likewise kept apart from Shiirekigyo_J_GLN: the search overwrites that property and
            ' leaves this one alone.
            Return mShiirekigyo_J_GLN_Before
        End Get
        Set(ByVal value As String)
            mShiirekigyo_J_GLN_Before = value
        End Set
    End Property

End Class
