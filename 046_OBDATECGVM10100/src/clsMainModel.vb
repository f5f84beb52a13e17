' Holds the state of a product master entry screen as plain get/set properties over private
' fields, plus three routines that each blank a different subset of those fields. The constructor
' runs CsInitPrms, so a new instance starts with the fields listed there at String.Empty and its
' date fields at Date.MinValue. Fields outside that routine keep the language defaults: Nothing
' for strings, 0 for Zeiritu and False for JANJidouFlg. No property validates, converts or links
' values, and each date is stored twice, as text and as Date, with the caller keeping the pair in
' step. Which values survive a reset depends on which clear routine the caller picks, so the order
' of clear and fill calls decides what the screen shows.
Imports OBDATEC.FW.MVCCommon

''' <summary>
''' Inherits clsBaseModel, but nothing in this class overrides or calls a base member; everything
''' below is a field with a pass-through property, plus the clear routines.
''' </summary>
Public Class clsMainModel
    Inherits clsBaseModel

#Region "画面情報プロパティ"

    ''' <summary>
    ''' クラス分け
    ''' </summary>
    Private mGroupCd As String
    ''' <summary>
    ''' The setter stores the value as given, with no trimming or length check. Only CsInitPrms
    ''' resets it, so CsInitPrmsBesidesKataban and CsInitPrms_KataOp leave a chosen value in place.
    ''' </summary>
    Public Property GroupCd() As String
        Get
            Return mGroupCd
        End Get
        Set(ByVal value As String)
            mGroupCd = value
        End Set
    End Property

    ''' <summary>
    ''' 型番
    ''' </summary>
    Private mKatabanCd As String
    ''' <summary>
    ''' Cleared only by CsInitPrms. CsInitPrmsBesidesKataban deliberately leaves it set, so a caller
    ''' can keep the entered value while dropping the JAN data loaded for it.
    ''' </summary>
    Public Property KatabanCd() As String
        Get
            Return mKatabanCd
        End Get
        Set(ByVal value As String)
            mKatabanCd = value
        End Set
    End Property

    ''' <summary>
    ''' 商品名漢字　仕入先漢字名称（全角２０）
    ''' </summary>
    Private mSyohinN As String
    ''' <summary>
    ''' Reset by CsInitPrms, while the half-width counterpart SyohinNHalf is reset only by
    ''' CsInitPrms_KataOp. After CsInitPrms alone the two can disagree, for example SyohinN empty
    ''' while SyohinNHalf still holds the previous item's text.
    ''' </summary>
    Public Property SyohinN() As String
        Get
            Return mSyohinN
        End Get
        Set(ByVal value As String)
            mSyohinN = value
        End Set
    End Property

    ''' <summary>
    ''' 商品名漢字　仕入先漢字名称（半角４０）
    ''' </summary>
    Private mSyohinNHalf As String
    ''' <summary>
    ''' On a new instance this returns Nothing rather than String.Empty, because the constructor's
    ''' CsInitPrms does not touch it; only CsInitPrms_KataOp sets it to String.Empty.
    ''' </summary>
    Public Property SyohinNHalf() As String
        Get
            Return mSyohinNHalf
        End Get
        Set(ByVal value As String)
            mSyohinNHalf = value
        End Set
    End Property

    ''' <summary>
    ''' 型番名称　EMS型番
    ''' </summary>
    Private mKatabanN As String
    ''' <summary>
    ''' Same reset rule as SyohinNHalf: untouched by CsInitPrms, so it is Nothing on a fresh
    ''' instance and String.Empty only after CsInitPrms_KataOp.
    ''' </summary>
    Public Property KatabanN() As String
        Get
            Return mKatabanN
        End Get
        Set(ByVal value As String)
            mKatabanN = value
        End Set
    End Property

    ''' <summary>
    ''' データ抹消予定日
    ''' </summary>
    Private mDelYoteibi As String
    ''' <summary>
    ''' Text form of the date; nothing here parses or formats it, so its content is whatever the
    ''' caller stored, and String.Empty after CsInitPrms.
    ''' </summary>
    Public Property DelYoteibi() As String
        Get
            Return mDelYoteibi
        End Get
        Set(ByVal value As String)
            mDelYoteibi = value
        End Set
    End Property

    ''' <summary>
    ''' データ抹消予定日
    ''' </summary>
    Private mdtDelYoteibi As Date
    ''' <summary>
    ''' Date twin of DelYoteibi. Setting one never updates the other. CsInitPrms resets them
    ''' together to String.Empty and Date.MinValue, so a test for an unset date can compare this
    ''' property with Date.MinValue.
    ''' </summary>
    Public Property DelYoteibiDt() As Date
        Get
            Return mdtDelYoteibi
        End Get
        Set(ByVal value As Date)
            mdtDelYoteibi = value
        End Set
    End Property

    ''' <summary>
    ''' 有効日
    ''' </summary>
    Private mYukobi As String
    ''' <summary>
    ''' Text half of a text/Date pair, reset together with YukobiTypeDt in CsInitPrms.
    ''' </summary>
    Public Property Yukobi() As String
        Get
            Return mYukobi
        End Get
        Set(ByVal value As String)
            mYukobi = value
        End Set
    End Property

    ''' <summary>
    ''' 有効日
    ''' </summary>
    Private mdtYukobi As Date
    ''' <summary>
    ''' Follows the same pairing as DelYoteibiDt. No code here derives it from Yukobi, so a value
    ''' parsed from the text has to be written to this property separately.
    ''' </summary>
    Public Property YukobiTypeDt() As Date
        Get
            Return mdtYukobi
        End Get
        Set(ByVal value As Date)
            mdtYukobi = value
        End Set
    End Property

    ''' <summary>
    ''' TVK開始日
    ''' </summary>
    Private mTYKaisibi As String
    ''' <summary>
    ''' Text form of the start date, reset with TYKaisibiTypeDt by CsInitPrms.
    ''' </summary>
    Public Property TYKaisibi() As String
        Get
            Return mTYKaisibi
        End Get
        Set(ByVal value As String)
            mTYKaisibi = value
        End Set
    End Property

    ''' <summary>
    ''' TVK開始日
    ''' </summary>
    Private mdtTYKaisibi As Date
    ''' <summary>
    ''' The model compares no dates, so any ordering between this start date and TYSyuryobiTypeDt is
    ''' left to the code that fills them.
    ''' </summary>
    Public Property TYKaisibiTypeDt() As Date
        Get
            Return mdtTYKaisibi
        End Get
        Set(ByVal value As Date)
            mdtTYKaisibi = value
        End Set
    End Property

    ''' <summary>
    ''' TVK終了日
    ''' </summary>
    Private mTYSyuryobi As String
    ''' <summary>
    ''' Text form of the end date, cleared alongside TYSyuryobiTypeDt.
    ''' </summary>
    Public Property TYSyuryobi() As String
        Get
            Return mTYSyuryobi
        End Get
        Set(ByVal value As String)
            mTYSyuryobi = value
        End Set
    End Property

    ''' <summary>
    ''' TVK終了日
    ''' </summary>
    Private mdtTYSyuryobi As Date
    ''' <summary>
    ''' Stored independently of TYKaisibiTypeDt. It is Date.MinValue after CsInitPrms, so an end
    ''' date the caller never set also compares equal to Date.MinValue.
    ''' </summary>
    Public Property TYSyuryobiTypeDt() As Date
        Get
            Return mdtTYSyuryobi
        End Get
        Set(ByVal value As Date)
            mdtTYSyuryobi = value
        End Set
    End Property

    ''' <summary>
    ''' SEASON CD
    ''' </summary>
    Private mSeasonCd As String
    ''' <summary>
    ''' Plain text code, reset to String.Empty by CsInitPrms only.
    ''' </summary>
    Public Property SeasonCd() As String
        Get
            Return mSeasonCd
        End Get
        Set(ByVal value As String)
            mSeasonCd = value
        End Set
    End Property

    ''' <summary>
    ''' M-BRAND
    ''' </summary>
    Private mMBrand As String
    ''' <summary>
    ''' Separate from JanMBrand. CsInitPrmsBesidesKataban clears JanMBrand but not this one, so the
    ''' two can hold different values after that call.
    ''' </summary>
    Public Property MBrand() As String
        Get
            Return mMBrand
        End Get
        Set(ByVal value As String)
            mMBrand = value
        End Set
    End Property

    ''' <summary>
    ''' 売価
    ''' </summary>
    Private mBaika As String
    ''' <summary>
    ''' Held as text, not a number. Nothing here parses it, so String.Empty after CsInitPrms stands
    ''' for unset, and any arithmetic needs a conversion by the caller.
    ''' </summary>
    Public Property Baika() As String
        Get
            Return mBaika
        End Get
        Set(ByVal value As String)
            mBaika = value
        End Set
    End Property

    ''' <summary>
    ''' 課税区分
    ''' </summary>
    Private mZeiKbn As String
    ''' <summary>
    ''' ZeiKbn is cleared by CsInitPrms, but the Decimal Zeiritu is cleared by no routine. After a
    ''' reset a caller can see an empty ZeiKbn next to the previous tax rate still held in Zeiritu.
    ''' </summary>
    Public Property ZeiKbn() As String
        Get
            Return mZeiKbn
        End Get
        Set(ByVal value As String)
            mZeiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 入数
    ''' </summary>
    Private mIrisu As String
    ''' <summary>
    ''' Also kept as text. For example, "12" stays the string "12" until the caller converts it, and
    ''' CsInitPrms returns it to String.Empty.
    ''' </summary>
    Public Property Irisu() As String
        Get
            Return mIrisu
        End Get
        Set(ByVal value As String)
            mIrisu = value
        End Set
    End Property

    ''' <summary>
    ''' 型番補助コード
    ''' </summary>
    Private mKatabanHojoCd As String
    ''' <summary>
    ''' Reset by CsInitPrms together with the other key and code fields, so it survives
    ''' CsInitPrmsBesidesKataban.
    ''' </summary>
    Public Property KatabanHojoCd() As String
        Get
            Return mKatabanHojoCd
        End Get
        Set(ByVal value As String)
            mKatabanHojoCd = value
        End Set
    End Property

    ''' <summary>
    ''' 商品分類コード
    ''' </summary>
    Private mSyohinBunruiCd As String
    ''' <summary>
    ''' Plain text code, reset to String.Empty by CsInitPrms only.
    ''' </summary>
    Public Property SyohinBunruiCd() As String
        Get
            Return mSyohinBunruiCd
        End Get
        Set(ByVal value As String)
            mSyohinBunruiCd = value
        End Set
    End Property

    ''' <summary>
    ''' 製造元GLN
    ''' </summary>
    Private mSeizoumotoGLN As String
    ''' <summary>
    ''' Belongs to the group reset only by CsInitPrms_KataOp, so it is Nothing on a fresh instance.
    ''' </summary>
    Public Property SeizoumotoGLN() As String
        Get
            Return mSeizoumotoGLN
        End Get
        Set(ByVal value As String)
            mSeizoumotoGLN = value
        End Set
    End Property

    ''' <summary>
    ''' 商品管理区分
    ''' </summary>
    Private mSyohinKanrikbn As String
    ''' <summary>
    ''' Reset only in CsInitPrms_KataOp; no other routine touches it.
    ''' </summary>
    Public Property SyohinKanrikbn() As String
        Get
            Return mSyohinKanrikbn
        End Get
        Set(ByVal value As String)
            mSyohinKanrikbn = value
        End Set
    End Property

    ''' <summary>
    ''' 自社取扱停止区分
    ''' </summary>
    Private mProSalekbn As String
    ''' <summary>
    ''' Reset only in CsInitPrms_KataOp; no other routine touches it.
    ''' </summary>
    Public Property ProSalekbn() As String
        Get
            Return mProSalekbn
        End Get
        Set(ByVal value As String)
            mProSalekbn = value
        End Set
    End Property

    ''' <summary>
    ''' 商品カテゴリーコード(10
    ''' </summary>
    Private mSyohinCtg As String
    ''' <summary>
    ''' Reset only in CsInitPrms_KataOp. The value is stored unchanged, with no length check.
    ''' </summary>
    Public Property SyohinCtg() As String
        Get
            Return mSyohinCtg
        End Get
        Set(ByVal value As String)
            mSyohinCtg = value
        End Set
    End Property

    ''' <summary>
    ''' 素材1
    ''' </summary>
    Private mSozai1 As String
    ''' <summary>
    ''' Sozai1 and Sozai2 are reset together in CsInitPrms_KataOp and nowhere else.
    ''' </summary>
    Public Property Sozai1() As String
        Get
            Return mSozai1
        End Get
        Set(ByVal value As String)
            mSozai1 = value
        End Set
    End Property

    ''' <summary>
    ''' 素材2
    ''' </summary>
    Private mSozai2 As String
    Public Property Sozai2() As String
        Get
            Return mSozai2
        End Get
        Set(ByVal value As String)
            mSozai2 = value
        End Set
    End Property

    ''' <summary>
    ''' 原産国
    ''' </summary>
    Private mGensankoku As String
    ''' <summary>
    ''' Reset only in CsInitPrms_KataOp, so it is Nothing until that routine runs or a value is set.
    ''' </summary>
    Public Property Gensankoku() As String
        Get
            Return mGensankoku
        End Get
        Set(ByVal value As String)
            mGensankoku = value
        End Set
    End Property

    ''' <summary>
    ''' SyohinStyle00 to SyohinStyle19 are twenty separate fields, not an array, so code that
    ''' handles them in a loop must name each one. All twenty are reset only by CsInitPrms_KataOp.
    ''' </summary>
    Private mSyohinStyle00 As String
    Public Property SyohinStyle00() As String
        Get
            Return mSyohinStyle00
        End Get
        Set(ByVal value As String)
            mSyohinStyle00 = value
        End Set
    End Property

    Private mSyohinStyle01 As String
    Public Property SyohinStyle01() As String
        Get
            Return mSyohinStyle01
        End Get
        Set(ByVal value As String)
            mSyohinStyle01 = value
        End Set
    End Property

    Private mSyohinStyle02 As String
    Public Property SyohinStyle02() As String
        Get
            Return mSyohinStyle02
        End Get
        Set(ByVal value As String)
            mSyohinStyle02 = value
        End Set
    End Property

    Private mSyohinStyle03 As String
    Public Property SyohinStyle03() As String
        Get
            Return mSyohinStyle03
        End Get
        Set(ByVal value As String)
            mSyohinStyle03 = value
        End Set
    End Property

    Private mSyohinStyle04 As String
    Public Property SyohinStyle04() As String
        Get
            Return mSyohinStyle04
        End Get
        Set(ByVal value As String)
            mSyohinStyle04 = value
        End Set
    End Property

    Private mSyohinStyle05 As String
    Public Property SyohinStyle05() As String
        Get
            Return mSyohinStyle05
        End Get
        Set(ByVal value As String)
            mSyohinStyle05 = value
        End Set
    End Property

    Private mSyohinStyle06 As String
    Public Property SyohinStyle06() As String
        Get
            Return mSyohinStyle06
        End Get
        Set(ByVal value As String)
            mSyohinStyle06 = value
        End Set
    End Property

    Private mSyohinStyle07 As String
    Public Property SyohinStyle07() As String
        Get
            Return mSyohinStyle07
        End Get
        Set(ByVal value As String)
            mSyohinStyle07 = value
        End Set
    End Property

    Private mSyohinStyle08 As String
    Public Property SyohinStyle08() As String
        Get
            Return mSyohinStyle08
        End Get
        Set(ByVal value As String)
            mSyohinStyle08 = value
        End Set
    End Property

    Private mSyohinStyle09 As String
    Public Property SyohinStyle09() As String
        Get
            Return mSyohinStyle09
        End Get
        Set(ByVal value As String)
            mSyohinStyle09 = value
        End Set
    End Property

    Private mSyohinStyle10 As String
    Public Property SyohinStyle10() As String
        Get
            Return mSyohinStyle10
        End Get
        Set(ByVal value As String)
            mSyohinStyle10 = value
        End Set
    End Property

    Private mSyohinStyle11 As String
    Public Property SyohinStyle11() As String
        Get
            Return mSyohinStyle11
        End Get
        Set(ByVal value As String)
            mSyohinStyle11 = value
        End Set
    End Property

    Private mSyohinStyle12 As String
    Public Property SyohinStyle12() As String
        Get
            Return mSyohinStyle12
        End Get
        Set(ByVal value As String)
            mSyohinStyle12 = value
        End Set
    End Property

    Private mSyohinStyle13 As String
    Public Property SyohinStyle13() As String
        Get
            Return mSyohinStyle13
        End Get
        Set(ByVal value As String)
            mSyohinStyle13 = value
        End Set
    End Property

    Private mSyohinStyle14 As String
    Public Property SyohinStyle14() As String
        Get
            Return mSyohinStyle14
        End Get
        Set(ByVal value As String)
            mSyohinStyle14 = value
        End Set
    End Property

    Private mSyohinStyle15 As String
    Public Property SyohinStyle15() As String
        Get
            Return mSyohinStyle15
        End Get
        Set(ByVal value As String)
            mSyohinStyle15 = value
        End Set
    End Property

    Private mSyohinStyle16 As String
    Public Property SyohinStyle16() As String
        Get
            Return mSyohinStyle16
        End Get
        Set(ByVal value As String)
            mSyohinStyle16 = value
        End Set
    End Property

    Private mSyohinStyle17 As String
    Public Property SyohinStyle17() As String
        Get
            Return mSyohinStyle17
        End Get
        Set(ByVal value As String)
            mSyohinStyle17 = value
        End Set
    End Property

    Private mSyohinStyle18 As String
    Public Property SyohinStyle18() As String
        Get
            Return mSyohinStyle18
        End Get
        Set(ByVal value As String)
            mSyohinStyle18 = value
        End Set
    End Property

    Private mSyohinStyle19 As String
    Public Property SyohinStyle19() As String
        Get
            Return mSyohinStyle19
        End Get
        Set(ByVal value As String)
            mSyohinStyle19 = value
        End Set
    End Property

    ''' <summary>
    ''' A Decimal that no clear routine resets. It is 0 on construction and afterwards keeps the
    ''' last rate set, across every call to CsInitPrms, CsInitPrmsBesidesKataban and
    ''' CsInitPrms_KataOp.
    ''' </summary>
    Private mZeiritu As Decimal
    Public Property Zeiritu() As Decimal
        Get
            Return mZeiritu
        End Get
        Set(ByVal value As Decimal)
            mZeiritu = value
        End Set
    End Property

    ''' <summary>
    ''' CsInitPrms_KataOp sets this field and SaisyoHattyuTani to Nothing instead of String.Empty. A
    ''' reader that compares with "" will not match after that reset, while String.IsNullOrEmpty
    ''' covers both states.
    ''' </summary>
    Private mHattyuTanisu As String
    Public Property HattyuTanisu() As String
        Get
            Return mHattyuTanisu
        End Get
        Set(ByVal value As String)
            mHattyuTanisu = value
        End Set
    End Property

    ''' <summary>
    ''' Shares the Nothing-on-reset rule described for HattyuTanisu.
    ''' </summary>
    Private mSaisyoHattyuTani As String
    Public Property SaisyoHattyuTani() As String
        Get
            Return mSaisyoHattyuTani
        End Get
        Set(ByVal value As String)
            mSaisyoHattyuTani = value
        End Set
    End Property

    ''' <summary>
    ''' Reset to String.Empty in CsInitPrms_KataOp, unlike the two ordering-unit fields just above
    ''' it.
    ''' </summary>
    Private mNonyuKeitai As String
    Public Property NonyuKeitai() As String
        Get
            Return mNonyuKeitai
        End Get
        Set(ByVal value As String)
            mNonyuKeitai = value
        End Set
    End Property

    ''' <summary>
    ''' Reset to String.Empty in CsInitPrms_KataOp only.
    ''' </summary>
    Private mTebkainendo As String
    Public Property Tebkainendo() As String
        Get
            Return mTebkainendo
        End Get
        Set(ByVal value As String)
            mTebkainendo = value
        End Set
    End Property

    ''' <summary>
    ''' One of the five JAN fields cleared by both CsInitPrms and CsInitPrmsBesidesKataban.
    ''' </summary>
    Private mJanMBrand As String
    Public Property JanMBrand() As String
        Get
            Return mJanMBrand
        End Get
        Set(ByVal value As String)
            mJanMBrand = value
        End Set
    End Property

    ''' <summary>
    ''' Cleared by both CsInitPrms and CsInitPrmsBesidesKataban.
    ''' </summary>
    Private mMinItemCd As String
    Public Property MinItemCd() As String
        Get
            Return mMinItemCd
        End Get
        Set(ByVal value As String)
            mMinItemCd = value
        End Set
    End Property

    ''' <summary>
    ''' A count held as text. It is not computed from SyohinList, so the model does not keep it
    ''' equal to the table's row count.
    ''' </summary>
    Private mJanCnt As String
    Public Property JanCnt() As String
        Get
            Return mJanCnt
        End Get
        Set(ByVal value As String)
            mJanCnt = value
        End Set
    End Property

    ''' <summary>
    ''' Cleared by both CsInitPrms and CsInitPrmsBesidesKataban.
    ''' </summary>
    Private mRSyohinN As String
    Public Property RSyohinN() As String
        Get
            Return mRSyohinN
        End Get
        Set(ByVal value As String)
            mRSyohinN = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike RSyohinN, this is cleared by none of the three routines. It keeps its last value
    ''' across every reset and is Nothing only on a fresh instance.
    ''' </summary>
    Private mRSyohinNHalf As String
    Public Property RSyohinNHalf() As String
        Get
            Return mRSyohinNHalf
        End Get
        Set(ByVal value As String)
            mRSyohinNHalf = value
        End Set
    End Property

    ''' <summary>
    ''' No clear routine touches this Boolean. It is False on construction and then keeps whatever
    ''' was last set.
    ''' </summary>
    Private mJANJidouFlg As Boolean
    Public Property JANJidouFlg() As Boolean
        Get
            Return mJANJidouFlg
        End Get
        Set(ByVal value As Boolean)
            mJANJidouFlg = value
        End Set
    End Property

    ''' <summary>
    ''' Typed JAN DataTable from dsSyohinMstDao, held by reference: the setter stores the caller's
    ''' table itself, so later changes to that table show through this property. CsInitPrms and
    ''' CsInitPrmsBesidesKataban set it to Nothing, so consumers must check for Nothing before
    ''' reading rows.
    ''' </summary>
    Private mdsSyohinList As dsSyohinMstDao.JAN情報DataTable
    Public Property SyohinList() As dsSyohinMstDao.JAN情報DataTable
        Get
            Return mdsSyohinList
        End Get
        Set(ByVal value As dsSyohinMstDao.JAN情報DataTable)
            mdsSyohinList = value
        End Set
    End Property

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' None of the SyohinTanpin properties in this region is reset by CsInitPrms,
    ''' CsInitPrmsBesidesKataban or CsInitPrms_KataOp. Each starts as Nothing and holds its last
    ''' value until a caller overwrites it.
    ''' </summary>
    Private mSyohinTanpinN As String
    Public Property SyohinTanpinN() As String
        Get
            Return mSyohinTanpinN
        End Get
        Set(ByVal value As String)
            mSyohinTanpinN = value
        End Set
    End Property

    ''' <summary>
    ''' Half-width counterpart of SyohinTanpinN with the same no-reset rule.
    ''' </summary>
    Private mSyohinTanpinNHalf As String
    Public Property SyohinTanpinNHalf() As String
        Get
            Return mSyohinTanpinNHalf
        End Get
        Set(ByVal value As String)
            mSyohinTanpinNHalf = value
        End Set
    End Property

    ''' <summary>
    ''' SyohinTanpin00 to SyohinTanpin19 use the same 00 to 19 numbering as SyohinStyle00 to
    ''' SyohinStyle19, again as twenty separate fields that have to be addressed one by one.
    ''' </summary>
    Private mSyohinTanpin00 As String
    Public Property SyohinTanpin00() As String
        Get
            Return mSyohinTanpin00
        End Get
        Set(ByVal value As String)
            mSyohinTanpin00 = value
        End Set
    End Property

    Private mSyohinTanpin01 As String
    Public Property SyohinTanpin01() As String
        Get
            Return mSyohinTanpin01
        End Get
        Set(ByVal value As String)
            mSyohinTanpin01 = value
        End Set
    End Property

    Private mSyohinTanpin02 As String
    Public Property SyohinTanpin02() As String
        Get
            Return mSyohinTanpin02
        End Get
        Set(ByVal value As String)
            mSyohinTanpin02 = value
        End Set
    End Property

    Private mSyohinTanpin03 As String
    Public Property SyohinTanpin03() As String
        Get
            Return mSyohinTanpin03
        End Get
        Set(ByVal value As String)
            mSyohinTanpin03 = value
        End Set
    End Property

    Private mSyohinTanpin04 As String
    Public Property SyohinTanpin04() As String
        Get
            Return mSyohinTanpin04
        End Get
        Set(ByVal value As String)
            mSyohinTanpin04 = value
        End Set
    End Property

    Private mSyohinTanpin05 As String
    Public Property SyohinTanpin05() As String
        Get
            Return mSyohinTanpin05
        End Get
        Set(ByVal value As String)
            mSyohinTanpin05 = value
        End Set
    End Property

    Private mSyohinTanpin06 As String
    Public Property SyohinTanpin06() As String
        Get
            Return mSyohinTanpin06
        End Get
        Set(ByVal value As String)
            mSyohinTanpin06 = value
        End Set
    End Property

    Private mSyohinTanpin07 As String
    Public Property SyohinTanpin07() As String
        Get
            Return mSyohinTanpin07
        End Get
        Set(ByVal value As String)
            mSyohinTanpin07 = value
        End Set
    End Property

    Private mSyohinTanpin08 As String
    Public Property SyohinTanpin08() As String
        Get
            Return mSyohinTanpin08
        End Get
        Set(ByVal value As String)
            mSyohinTanpin08 = value
        End Set
    End Property

    Private mSyohinTanpin09 As String
    Public Property SyohinTanpin09() As String
        Get
            Return mSyohinTanpin09
        End Get
        Set(ByVal value As String)
            mSyohinTanpin09 = value
        End Set
    End Property

    Private mSyohinTanpin10 As String
    Public Property SyohinTanpin10() As String
        Get
            Return mSyohinTanpin10
        End Get
        Set(ByVal value As String)
            mSyohinTanpin10 = value
        End Set
    End Property

    Private mSyohinTanpin11 As String
    Public Property SyohinTanpin11() As String
        Get
            Return mSyohinTanpin11
        End Get
        Set(ByVal value As String)
            mSyohinTanpin11 = value
        End Set
    End Property

    Private mSyohinTanpin12 As String
    Public Property SyohinTanpin12() As String
        Get
            Return mSyohinTanpin12
        End Get
        Set(ByVal value As String)
            mSyohinTanpin12 = value
        End Set
    End Property

    Private mSyohinTanpin13 As String
    Public Property SyohinTanpin13() As String
        Get
            Return mSyohinTanpin13
        End Get
        Set(ByVal value As String)
            mSyohinTanpin13 = value
        End Set
    End Property

    Private mSyohinTanpin14 As String
    Public Property SyohinTanpin14() As String
        Get
            Return mSyohinTanpin14
        End Get
        Set(ByVal value As String)
            mSyohinTanpin14 = value
        End Set
    End Property

    Private mSyohinTanpin15 As String
    Public Property SyohinTanpin15() As String
        Get
            Return mSyohinTanpin15
        End Get
        Set(ByVal value As String)
            mSyohinTanpin15 = value
        End Set
    End Property

    Private mSyohinTanpin16 As String
    Public Property SyohinTanpin16() As String
        Get
            Return mSyohinTanpin16
        End Get
        Set(ByVal value As String)
            mSyohinTanpin16 = value
        End Set
    End Property

    Private mSyohinTanpin17 As String
    Public Property SyohinTanpin17() As String
        Get
            Return mSyohinTanpin17
        End Get
        Set(ByVal value As String)
            mSyohinTanpin17 = value
        End Set
    End Property

    Private mSyohinTanpin18 As String
    Public Property SyohinTanpin18() As String
        Get
            Return mSyohinTanpin18
        End Get
        Set(ByVal value As String)
            mSyohinTanpin18 = value
        End Set
    End Property

    Private mSyohinTanpin19 As String
    Public Property SyohinTanpin19() As String
        Get
            Return mSyohinTanpin19
        End Get
        Set(ByVal value As String)
            mSyohinTanpin19 = value
        End Set
    End Property

#End Region

#Region "クリア関連"

    ''' <summary>
    ''' 初期情報クリア
    ''' </summary>
    ''' <remarks>商品企画開発マスタ登録から読み込み</remarks>
    Public Sub New()
        ' Calling the clear routine here gives every field it lists String.Empty, rather than
        ' Nothing, from the start. The fields it omits stay at Nothing, 0 or False.
        CsInitPrms()
    End Sub


    ''' <summary>
    ''' 初期情報クリア
    ''' </summary>
    ''' <remarks>商品企画開発マスタ登録から読み込み</remarks>
    Public Sub CsInitPrms()

        '変数初期化
        mGroupCd = String.Empty
        ' Fields set by CsInitPrms (23 assignments): the keys, the four text/Date date pairs,
        ' codes, price and quantity text, the JAN fields and SyohinN. It omits everything
        ' CsInitPrms_KataOp resets, as well as RSyohinNHalf, Zeiritu, JANJidouFlg and all
        ' SyohinTanpin properties; even calling both routines leaves those last ones set.
        mKatabanCd = String.Empty
        mYukobi = String.Empty
        ' Each Date field goes to Date.MinValue, the same value an unassigned Date holds, so a
        ' freshly built model and a cleared one look the same to a check against Date.MinValue.
        mdtYukobi = Date.MinValue
        mDelYoteibi = String.Empty
        mdtDelYoteibi = Date.MinValue
        mTYKaisibi = String.Empty
        mdtTYKaisibi = Date.MinValue
        mTYSyuryobi = String.Empty
        mdtTYSyuryobi = Date.MinValue
        mSeasonCd = String.Empty
        mMBrand = String.Empty
        mBaika = String.Empty
        mJanMBrand = String.Empty
        mMinItemCd = String.Empty
        mJanCnt = String.Empty
        mRSyohinN = String.Empty
        ' Drops the reference to the JAN table instead of clearing its rows, so any other holder
        ' of that table keeps its data while this model returns Nothing from SyohinList.
        mdsSyohinList = Nothing
        mIrisu = String.Empty
        mZeiKbn = String.Empty
        mSyohinBunruiCd = String.Empty
        mKatabanHojoCd = String.Empty
        mSyohinN = String.Empty

    End Sub

    ''' <summary>
    ''' 初期情報クリア
    ''' </summary>
    ''' <remarks>商品企画開発マスタ登録から読み込み</remarks>
    Public Sub CsInitPrmsBesidesKataban()

        '変数初期化
        mJanMBrand = String.Empty
        ' Resets only the five JAN fields that CsInitPrms also resets, and keeps GroupCd,
        ' KatabanCd, the dates and the prices. Example: with KatabanCd set and SyohinList holding
        ' rows, after this call KatabanCd is unchanged, JanCnt is String.Empty and SyohinList is
        ' Nothing.
        mMinItemCd = String.Empty
        mJanCnt = String.Empty
        mRSyohinN = String.Empty
        mdsSyohinList = Nothing

    End Sub

    ''' <summary>
    ''' 初期情報クリア
    ''' </summary>
    ''' <remarks>商品企画開発マスタ登録から読み込み</remarks>
    Public Sub CsInitPrms_KataOp()

        '変数初期化
        mSyohinNHalf = String.Empty
        ' Every field from SyohinNHalf through Tebkainendo here is absent from CsInitPrms. No
        ' field is reset by both routines, so calling them in either order gives the same result.
        mKatabanN = String.Empty
        mSeizoumotoGLN = String.Empty
        mSyohinKanrikbn = String.Empty
        mProSalekbn = String.Empty
        mSyohinCtg = String.Empty
        mSozai1 = String.Empty
        mSozai2 = String.Empty
        mGensankoku = String.Empty
        mSyohinStyle00 = String.Empty
        mSyohinStyle01 = String.Empty
        mSyohinStyle02 = String.Empty
        mSyohinStyle03 = String.Empty
        mSyohinStyle04 = String.Empty
        mSyohinStyle05 = String.Empty
        mSyohinStyle06 = String.Empty
        mSyohinStyle07 = String.Empty
        mSyohinStyle08 = String.Empty
        mSyohinStyle09 = String.Empty
        mSyohinStyle10 = String.Empty
        mSyohinStyle11 = String.Empty
        mSyohinStyle12 = String.Empty
        mSyohinStyle13 = String.Empty
        mSyohinStyle14 = String.Empty
        mSyohinStyle15 = String.Empty
        mSyohinStyle16 = String.Empty
        mSyohinStyle17 = String.Empty
        mSyohinStyle18 = String.Empty
        mSyohinStyle19 = String.Empty
        ' These two become Nothing while the other fields in this routine become String.Empty, so
        ' after this call they differ from their neighbours for any reader that tests against "".
        mHattyuTanisu = Nothing
        mSaisyoHattyuTani = Nothing
        mNonyuKeitai = String.Empty
        mTebkainendo = String.Empty

    End Sub

#End Region

End Class
