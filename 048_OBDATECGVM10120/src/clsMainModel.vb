' Holds the values passed between the search logic and its callers for one product model: the
' loaded model and item tables, plus one property per field. Every property is a plain get/set
' over a private backing field, with no validation, conversion or change events. Most values are
' kept as strings. The date fields come in pairs, a text form and a Date form, that are stored
' separately, so code that changes one must set the other itself. clsSearchBus reads Kataban and
' then assigns KataTbl and JANList.
Option Explicit On
Option Strict On

Imports OBDATEC.FW.MVCCommon


''' <summary>
'''    クラス名: clsMainModel
''' </summary>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>商品マスタ_カタログ_型番データテーブル</summary>
    Private mKataTbl As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable = Nothing

    ''' <summary> 表示データ</summary>
    Private mJANList As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable = Nothing


    ''' <summary>型番データテーブル</summary>
    Public Property KataTbl As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable
        Get
            ' Returns the same table instance that was stored, so row edits made through the
            ' returned table change the model's data.
            KataTbl = mKataTbl
        End Get
        Set(value As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable)
            ' Starts as Nothing until assigned; each run of clsSearchBus assigns a newly filled
            ' table, replacing any earlier one.
            mKataTbl = value
        End Set
    End Property

    ''' <summary>JANテーブル</summary>
    Public Property JANList As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable
        Get
            ' After a search, the rows here have input state -1 and a JAN price already chosen
            ' from the tax-included or tax-excluded unit price.
            JANList = mJANList
        End Get
        Set(value As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable)
            ' Reading before the first assignment yields Nothing, so a caller that runs before the
            ' search must check for it.
            mJANList = value
        End Set
    End Property


    ''' <summary>型番</summary>
    Private mKataban As String
    ''' <summary>
    ''' Key for both table fills in clsSearchBus, and the default model code for item rows added to
    ''' the loaded table, so it must be set before the search runs.
    ''' </summary>
    Public Property Kataban() As String
        Get
            Kataban = Me.mKataban
        End Get
        Set(ByVal value As String)
            Me.mKataban = value
        End Set
    End Property

    ''' <summary>商品分類コード</summary>
    Private mGroupCd As String
    ''' <summary>
    ''' Like every String property here, it reads as Nothing until assigned, not as an empty string.
    ''' </summary>
    Public Property GroupCd() As String
        Get
            GroupCd = Me.mGroupCd
        End Get
        Set(ByVal value As String)
            Me.mGroupCd = value
        End Set
    End Property

    ''' <summary> 商品名 </summary>
    Private mSyohinN As String
    ''' <summary>
    ''' Stored separately from SyohinNHalf; nothing in this class derives one from the other, so
    ''' both must be assigned when the name changes.
    ''' </summary>
    Public Property SyohinN() As String
        Get
            SyohinN = Me.mSyohinN
        End Get
        Set(ByVal value As String)
            Me.mSyohinN = value
        End Set
    End Property

    ''' <summary> 半角:商品名 </summary>
    Private mSyohinNHalf As String
    ''' <summary>
    ''' Kept apart from the full-width name; no width conversion happens on set.
    ''' </summary>
    Public Property SyohinNHalf() As String
        Get
            SyohinNHalf = Me.mSyohinNHalf
        End Get
        Set(ByVal value As String)
            Me.mSyohinNHalf = value
        End Set
    End Property

    ''' <summary> 商品名型番（混入） </summary>
    Private mKatabanN As String
    ''' <summary>
    ''' Independent of both Kataban and SyohinN; setting either of those leaves this value
    ''' unchanged.
    ''' </summary>
    Public Property KatabanN() As String
        Get
            KatabanN = Me.mKatabanN
        End Get
        Set(ByVal value As String)
            Me.mKatabanN = value
        End Set
    End Property

    ''' <summary>
    ''' 削除予定日
    ''' </summary>
    Private mDelYoteibi As String

    ''' <summary>
    ''' Text form of the deletion date; setting it does not update DelYoteibiDt.
    ''' </summary>
    Public Property DelYoteibi() As String
        Get
            DelYoteibi = Me.mDelYoteibi
        End Get
        Set(ByVal value As String)
            Me.mDelYoteibi = value
        End Set
    End Property

    ''' <summary>
    ''' Until assigned it holds the default Date value (Date.MinValue), so an unset date cannot be
    ''' told apart from a stored one by reading this field alone.
    ''' </summary>
    Private mdtDelYoteibi As Date
    ''' <summary>
    ''' Setting this does not update DelYoteibi, so callers keep the two forms in step themselves.
    ''' </summary>
    Public Property DelYoteibiDt() As Date
        Get
            DelYoteibiDt = Me.mdtDelYoteibi
        End Get
        Set(ByVal Value As Date)
            Me.mdtDelYoteibi = Value
        End Set
    End Property

    ''' <summary>
    ''' 商品有効日（YYYY/MM/DD）
    ''' </summary>
    Private mYukobi As String

    ''' <summary>
    ''' The setter does not check the YYYY/MM/DD form from the summary; any string is stored exactly
    ''' as given.
    ''' </summary>
    Public Property Yukobi() As String
        Get
            Yukobi = Me.mYukobi
        End Get
        Set(ByVal value As String)
            Me.mYukobi = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to Date.MinValue until assigned, like the other Date backing fields.
    ''' </summary>
    Private mdtYukobi As Date
    ''' <summary>
    ''' Date counterpart of Yukobi; note the TypeDt suffix here against the Dt suffix used for the
    ''' deletion date.
    ''' </summary>
    Public Property YukobiTypeDt() As Date
        Get
            YukobiTypeDt = Me.mdtYukobi
        End Get
        Set(ByVal Value As Date)
            Me.mdtYukobi = Value
        End Set
    End Property

    ''' <summary>
    ''' 適用開始日
    ''' </summary>
    Private mTYKaisibi As String

    ''' <summary>
    ''' Nothing here checks that the start is on or before the end; such a check should compare the
    ''' Date forms, because text forms without zero padding may not sort in date order.
    ''' </summary>
    Public Property TYKaisibi() As String
        Get
            TYKaisibi = Me.mTYKaisibi
        End Get
        Set(ByVal value As String)
            Me.mTYKaisibi = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of mTYKaisibi; assigning the text form leaves this at its earlier value.
    ''' </summary>
    Private mdtTYKaisibi As Date
    ''' <summary>
    ''' Date form of the start date; kept separate from TYKaisibi.
    ''' </summary>
    Public Property TYKaisibiTypeDt() As Date
        Get
            TYKaisibiTypeDt = Me.mdtTYKaisibi
        End Get
        Set(ByVal Value As Date)
            Me.mdtTYKaisibi = Value
        End Set
    End Property

    ''' <summary>
    ''' 適用終了日
    ''' </summary>
    Private mTYSyuryobi As String

    ''' <summary>
    ''' Text form of the end date, stored without parsing.
    ''' </summary>
    Public Property TYSyuryobi() As String
        Get
            TYSyuryobi = Me.mTYSyuryobi
        End Get
        Set(ByVal value As String)
            Me.mTYSyuryobi = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to Date.MinValue, so an unset end date compares earlier than any real start date.
    ''' </summary>
    Private mdtTYSyuryobi As Date
    ''' <summary>
    ''' Date form of the end date; set independently of TYSyuryobi.
    ''' </summary>
    Public Property TYSyuryobiTypeDt() As Date
        Get
            TYSyuryobiTypeDt = Me.mdtTYSyuryobi
        End Get
        Set(ByVal Value As Date)
            Me.mdtTYSyuryobi = Value
        End Set
    End Property
    ''' <summary> シーズン </summary>
    Private mSeasonCd As String
    ''' <summary>
    ''' Stored as a code string; no lookup against a code list happens on set.
    ''' </summary>
    Public Property SeasonCd() As String
        Get
            SeasonCd = Me.mSeasonCd
        End Get
        Set(ByVal value As String)
            Me.mSeasonCd = value
        End Set
    End Property

    ''' <summary> 雑誌ブランド </summary>
    Private mMBrand As String
    ''' <summary>
    ''' Plain text value with no link to other fields.
    ''' </summary>
    Public Property MBrand() As String
        Get
            MBrand = Me.mMBrand
        End Get
        Set(ByVal value As String)
            Me.mMBrand = value
        End Set
    End Property

    ''' <summary> 売価 </summary>
    Private mBaika As String
    ''' <summary>
    ''' Held as text, so arithmetic needs a conversion by the caller, and an empty or non-numeric
    ''' value would make such a conversion fail.
    ''' </summary>
    Public Property Baika() As String
        Get
            Baika = Me.mBaika
        End Get
        Set(ByVal value As String)
            Me.mBaika = value
        End Set
    End Property

    ''' <summary> 消費税区分 </summary>
    Private mZeiKbn As String
    ''' <summary>
    ''' Separate from the tax type that clsSearchBus reads from the model table row; that code does
    ''' not read this property when it chooses the JAN price.
    ''' </summary>
    Public Property ZeiKbn() As String
        Get
            ZeiKbn = Me.mZeiKbn
        End Get
        Set(ByVal value As String)
            Me.mZeiKbn = value
        End Set
    End Property

    ''' <summary> 入数 </summary>
    Private mIrisu As String
    ''' <summary>
    ''' String quantity; no numeric range is enforced.
    ''' </summary>
    Public Property Irisu() As String
        Get
            Irisu = Me.mIrisu
        End Get
        Set(ByVal value As String)
            Me.mIrisu = value
        End Set
    End Property

    ''' <summary> 型番_補助コード </summary>
    Private mKatabanHojoCd As String
    ''' <summary>
    ''' Stored independently of Kataban; no combined key is built here.
    ''' </summary>
    Public Property KatabanHojoCd() As String
        Get
            KatabanHojoCd = Me.mKatabanHojoCd
        End Get
        Set(ByVal value As String)
            Me.mKatabanHojoCd = value
        End Set
    End Property

    ''' <summary> 商品分類 </summary>
    Private mSyohinBunruiCd As String
    ''' <summary>
    ''' Separate from GroupCd; neither setter copies its value into the other.
    ''' </summary>
    Public Property SyohinBunruiCd() As String
        Get
            SyohinBunruiCd = Me.mSyohinBunruiCd
        End Get
        Set(ByVal value As String)
            Me.mSyohinBunruiCd = value
        End Set
    End Property


    ''' <summary> 製造元GLN </summary>
    Private mSeizoumotoGLN As String
    ''' <summary>
    ''' Kept as a string, so any leading zeros in the code are kept as given.
    ''' </summary>
    Public Property SeizoumotoGLN() As String
        Get
            SeizoumotoGLN = Me.mSeizoumotoGLN
        End Get
        Set(ByVal value As String)
            Me.mSeizoumotoGLN = value
        End Set
    End Property

    ''' <summary> 商品管理区分 </summary>
    Private mSyohinKanrikbn As String
    ''' <summary>
    ''' Code value stored as given, without checks.
    ''' </summary>
    Public Property SyohinKanrikbn() As String
        Get
            SyohinKanrikbn = Me.mSyohinKanrikbn
        End Get
        Set(ByVal value As String)
            Me.mSyohinKanrikbn = value
        End Set
    End Property

    ''' <summary> プロサイズ・展開区分 </summary>
    Private mProSalekbn As String
    ''' <summary>
    ''' Code value with no dependency on other fields.
    ''' </summary>
    Public Property ProSalekbn() As String
        Get
            ProSalekbn = Me.mProSalekbn
        End Get
        Set(ByVal value As String)
            Me.mProSalekbn = value
        End Set
    End Property


    ''' <summary> 商品カテゴリー </summary>
    Private mSyohinCtg As String
    ''' <summary>
    ''' Independent of the style and single-item classification slots below.
    ''' </summary>
    Public Property SyohinCtg() As String
        Get
            SyohinCtg = Me.mSyohinCtg
        End Get
        Set(ByVal value As String)
            Me.mSyohinCtg = value
        End Set
    End Property

    ''' <summary>材質１</summary>
    Private mSozai1 As String
    ''' <summary>
    ''' Paired with Sozai2 only by name; each is set on its own.
    ''' </summary>
    Public Property Sozai1() As String
        Get
            Sozai1 = Me.mSozai1
        End Get
        Set(ByVal value As String)
            Me.mSozai1 = value
        End Set
    End Property

    ''' <summary> 材質２</summary>
    Private mSozai2 As String
    ''' <summary>
    ''' May hold Nothing while Sozai1 is set.
    ''' </summary>
    Public Property Sozai2() As String
        Get
            Sozai2 = Me.mSozai2
        End Get
        Set(ByVal value As String)
            Me.mSozai2 = value
        End Set
    End Property

    ''' <summary>原産国</summary>
    Private mGensankoku As String
    ''' <summary>
    ''' Text value with no validation.
    ''' </summary>
    Public Property Gensankoku() As String
        Get
            Gensankoku = Me.mGensankoku
        End Get
        Set(ByVal value As String)
            Me.mGensankoku = value
        End Set
    End Property

    ''' <summary>商品スタイル_サブカテゴリー</summary>
    Private mSyohinStyle00 As String
    ''' <summary>
    ''' First of twenty style slots, numbered 00 to 19. Each is an independent string, and no array
    ''' or indexer ties them together, so code that walks them must name each property in turn.
    ''' </summary>
    Public Property SyohinStyle00() As String
        Get
            SyohinStyle00 = Me.mSyohinStyle00
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle00 = value
        End Set
    End Property

    ''' <summary>商品スタイル１</summary>
    Private mSyohinStyle01 As String
    ''' <summary>
    ''' Second style slot; like the others, it reads as Nothing until assigned.
    ''' </summary>
    Public Property SyohinStyle01() As String
        Get
            SyohinStyle01 = Me.mSyohinStyle01
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle01 = value
        End Set
    End Property

    ''' <summary>商品スタイル２</summary>
    Private mSyohinStyle02 As String
    ''' <summary>
    ''' Style slot 02; independent of its neighbours.
    ''' </summary>
    Public Property SyohinStyle02() As String
        Get
            SyohinStyle02 = Me.mSyohinStyle02
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle02 = value
        End Set
    End Property

    ''' <summary>商品スタイル３</summary>
    Private mSyohinStyle03 As String
    ''' <summary>
    ''' Style slot 03.
    ''' </summary>
    Public Property SyohinStyle03() As String
        Get
            SyohinStyle03 = Me.mSyohinStyle03
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle03 = value
        End Set
    End Property

    ''' <summary>商品スタイル４</summary>
    Private mSyohinStyle04 As String
    ''' <summary>
    ''' Style slot 04.
    ''' </summary>
    Public Property SyohinStyle04() As String
        Get
            SyohinStyle04 = Me.mSyohinStyle04
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle04 = value
        End Set
    End Property

    ''' <summary>商品スタイル５</summary>
    Private mSyohinStyle05 As String
    ''' <summary>
    ''' Style slot 05.
    ''' </summary>
    Public Property SyohinStyle05() As String
        Get
            SyohinStyle05 = Me.mSyohinStyle05
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle05 = value
        End Set
    End Property

    ''' <summary>商品スタイル６</summary>
    Private mSyohinStyle06 As String
    ''' <summary>
    ''' Style slot 06.
    ''' </summary>
    Public Property SyohinStyle06() As String
        Get
            SyohinStyle06 = Me.mSyohinStyle06
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle06 = value
        End Set
    End Property

    ''' <summary>商品スタイル７</summary>
    Private mSyohinStyle07 As String
    ''' <summary>
    ''' Style slot 07.
    ''' </summary>
    Public Property SyohinStyle07() As String
        Get
            SyohinStyle07 = Me.mSyohinStyle07
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle07 = value
        End Set
    End Property

    ''' <summary>商品スタイル８</summary>
    Private mSyohinStyle08 As String
    ''' <summary>
    ''' Style slot 08.
    ''' </summary>
    Public Property SyohinStyle08() As String
        Get
            SyohinStyle08 = Me.mSyohinStyle08
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle08 = value
        End Set
    End Property

    ''' <summary>商品スタイル９</summary>
    Private mSyohinStyle09 As String
    ''' <summary>
    ''' Style slot 09.
    ''' </summary>
    Public Property SyohinStyle09() As String
        Get
            SyohinStyle09 = Me.mSyohinStyle09
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle09 = value
        End Set
    End Property

    ''' <summary>商品スタイル１０</summary>
    Private mSyohinStyle10 As String
    ''' <summary>
    ''' Style slot 10.
    ''' </summary>
    Public Property SyohinStyle10() As String
        Get
            SyohinStyle10 = Me.mSyohinStyle10
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle10 = value
        End Set
    End Property

    ''' <summary>商品スタイル１１</summary>
    Private mSyohinStyle11 As String
    ''' <summary>
    ''' Style slot 11.
    ''' </summary>
    Public Property SyohinStyle11() As String
        Get
            SyohinStyle11 = Me.mSyohinStyle11
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle11 = value
        End Set
    End Property

    ''' <summary>商品スタイル１２</summary>
    Private mSyohinStyle12 As String
    ''' <summary>
    ''' Style slot 12.
    ''' </summary>
    Public Property SyohinStyle12() As String
        Get
            SyohinStyle12 = Me.mSyohinStyle12
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle12 = value
        End Set
    End Property

    ''' <summary>商品スタイル１３</summary>
    Private mSyohinStyle13 As String
    ''' <summary>
    ''' Style slot 13.
    ''' </summary>
    Public Property SyohinStyle13() As String
        Get
            SyohinStyle13 = Me.mSyohinStyle13
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle13 = value
        End Set
    End Property


    ''' <summary>商品スタイル１４</summary>
    Private mSyohinStyle14 As String
    ''' <summary>
    ''' Style slot 14.
    ''' </summary>
    Public Property SyohinStyle14() As String
        Get
            SyohinStyle14 = Me.mSyohinStyle14
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle14 = value
        End Set
    End Property

    ''' <summary>商品スタイル１５</summary>
    Private mSyohinStyle15 As String
    ''' <summary>
    ''' Style slot 15.
    ''' </summary>
    Public Property SyohinStyle15() As String
        Get
            SyohinStyle15 = Me.mSyohinStyle15
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle15 = value
        End Set
    End Property

    ''' <summary>商品スタイル１６</summary>
    Private mSyohinStyle16 As String
    ''' <summary>
    ''' Style slot 16.
    ''' </summary>
    Public Property SyohinStyle16() As String
        Get
            SyohinStyle16 = Me.mSyohinStyle16
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle16 = value
        End Set
    End Property

    ''' <summary>商品スタイル１７</summary>
    Private mSyohinStyle17 As String
    ''' <summary>
    ''' Style slot 17.
    ''' </summary>
    Public Property SyohinStyle17() As String
        Get
            SyohinStyle17 = Me.mSyohinStyle17
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle17 = value
        End Set
    End Property

    ''' <summary>商品スタイル１８</summary>
    Private mSyohinStyle18 As String
    ''' <summary>
    ''' Style slot 18.
    ''' </summary>
    Public Property SyohinStyle18() As String
        Get
            SyohinStyle18 = Me.mSyohinStyle18
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle18 = value
        End Set
    End Property

    ''' <summary>商品スタイル１９</summary>
    Private mSyohinStyle19 As String
    ''' <summary>
    ''' Last of the twenty style slots.
    ''' </summary>
    Public Property SyohinStyle19() As String
        Get
            SyohinStyle19 = Me.mSyohinStyle19
        End Get
        Set(ByVal value As String)
            Me.mSyohinStyle19 = value
        End Set
    End Property


    ''' <summary> 税率 </summary>
    Private mZeiritu As Decimal
    ''' <summary>
    ''' Unlike the neighbouring values, this is a Decimal, so it reads 0 until set rather than
    ''' Nothing, and base-10 fractions such as 0.1 are held exactly.
    ''' </summary>
    Public Property Zeiritu() As Decimal
        Get
            Zeiritu = Me.mZeiritu
        End Get
        Set(ByVal value As Decimal)
            Me.mZeiritu = value
        End Set
    End Property

    ''' <summary>発注単位数</summary>
    Private mHattyuTanisu As String
    ''' <summary>
    ''' String quantity; nothing checks it against SaisyoHattyuTani.
    ''' </summary>
    Public Property HattyuTanisu() As String
        Get
            HattyuTanisu = Me.mHattyuTanisu
        End Get
        Set(ByVal value As String)
            Me.mHattyuTanisu = value
        End Set
    End Property

    ''' <summary> 最少発注単位</summary>
    Private mSaisyoHattyuTani As String
    ''' <summary>
    ''' Stored as text, independent of HattyuTanisu and Irisu.
    ''' </summary>
    Public Property SaisyoHattyuTani() As String
        Get
            SaisyoHattyuTani = Me.mSaisyoHattyuTani
        End Get
        Set(ByVal value As String)
            Me.mSaisyoHattyuTani = value
        End Set
    End Property

    ''' <summary> 納入形態</summary>
    Private mNonyuKeitai As String
    ''' <summary>
    ''' Code value stored without validation.
    ''' </summary>
    Public Property NonyuKeitai() As String
        Get
            NonyuKeitai = Me.mNonyuKeitai
        End Get
        Set(ByVal value As String)
            Me.mNonyuKeitai = value
        End Set
    End Property

    ''' <summary>ティーエスキャッチ開始年度 </summary>
    Private mTebkainendo As String
    ''' <summary>
    ''' Year held as a string, so no numeric or range check applies.
    ''' </summary>
    Public Property Tebkainendo() As String
        Get
            Tebkainendo = Me.mTebkainendo
        End Get
        Set(ByVal value As String)
            Me.mTebkainendo = value
        End Set
    End Property


    ''' <summary> 商品分類単品コード00 </summary>
    Private mSyohinTanpin00 As String
    ''' <summary>
    ''' First of twenty single-item classification slots, numbered 00 to 19. Each is an independent
    ''' string, and none is filled from the item table by this class.
    ''' </summary>
    Public Property SyohinTanpin00() As String
        Get
            SyohinTanpin00 = Me.mSyohinTanpin00
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin00 = value
        End Set
    End Property

    ''' <summary> 商品分類単品コード01 </summary>
    Private mSyohinTanpin01 As String
    ''' <summary>
    ''' Slot 01; reads as Nothing until assigned.
    ''' </summary>
    Public Property SyohinTanpin01() As String
        Get
            SyohinTanpin01 = Me.mSyohinTanpin01
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin01 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード02 </summary>
    Private mSyohinTanpin02 As String
    ''' <summary>
    ''' Slot 02.
    ''' </summary>
    Public Property SyohinTanpin02() As String
        Get
            SyohinTanpin02 = Me.mSyohinTanpin02
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin02 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード03 </summary>
    Private mSyohinTanpin03 As String
    ''' <summary>
    ''' Slot 03.
    ''' </summary>
    Public Property SyohinTanpin03() As String
        Get
            SyohinTanpin03 = Me.mSyohinTanpin03
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin03 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード04 </summary>
    Private mSyohinTanpin04 As String
    ''' <summary>
    ''' Slot 04.
    ''' </summary>
    Public Property SyohinTanpin04() As String
        Get
            SyohinTanpin04 = Me.mSyohinTanpin04
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin04 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード05 </summary>
    Private mSyohinTanpin05 As String
    ''' <summary>
    ''' Slot 05.
    ''' </summary>
    Public Property SyohinTanpin05() As String
        Get
            SyohinTanpin05 = Me.mSyohinTanpin05
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin05 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード06 </summary>
    Private mSyohinTanpin06 As String
    ''' <summary>
    ''' Slot 06.
    ''' </summary>
    Public Property SyohinTanpin06() As String
        Get
            SyohinTanpin06 = Me.mSyohinTanpin06
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin06 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード07 </summary>
    Private mSyohinTanpin07 As String
    ''' <summary>
    ''' Slot 07.
    ''' </summary>
    Public Property SyohinTanpin07() As String
        Get
            SyohinTanpin07 = Me.mSyohinTanpin07
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin07 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード08 </summary>
    Private mSyohinTanpin08 As String
    ''' <summary>
    ''' Slot 08.
    ''' </summary>
    Public Property SyohinTanpin08() As String
        Get
            SyohinTanpin08 = Me.mSyohinTanpin08
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin08 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード09 </summary>
    Private mSyohinTanpin09 As String
    ''' <summary>
    ''' Slot 09.
    ''' </summary>
    Public Property SyohinTanpin09() As String
        Get
            SyohinTanpin09 = Me.mSyohinTanpin09
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin09 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード10 </summary>
    Private mSyohinTanpin10 As String
    ''' <summary>
    ''' Slot 10.
    ''' </summary>
    Public Property SyohinTanpin10() As String
        Get
            SyohinTanpin10 = Me.mSyohinTanpin10
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin10 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード11 </summary>
    Private mSyohinTanpin11 As String
    ''' <summary>
    ''' Slot 11.
    ''' </summary>
    Public Property SyohinTanpin11() As String
        Get
            SyohinTanpin11 = Me.mSyohinTanpin11
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin11 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード12 </summary>
    Private mSyohinTanpin12 As String
    ''' <summary>
    ''' Slot 12.
    ''' </summary>
    Public Property SyohinTanpin12() As String
        Get
            SyohinTanpin12 = Me.mSyohinTanpin12
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin12 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード13 </summary>
    Private mSyohinTanpin13 As String
    ''' <summary>
    ''' Slot 13.
    ''' </summary>
    Public Property SyohinTanpin13() As String
        Get
            SyohinTanpin13 = Me.mSyohinTanpin13
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin13 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード14 </summary>
    Private mSyohinTanpin14 As String
    ''' <summary>
    ''' Slot 14.
    ''' </summary>
    Public Property SyohinTanpin14() As String
        Get
            SyohinTanpin14 = Me.mSyohinTanpin14
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin14 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード15 </summary>
    Private mSyohinTanpin15 As String
    ''' <summary>
    ''' Slot 15.
    ''' </summary>
    Public Property SyohinTanpin15() As String
        Get
            SyohinTanpin15 = Me.mSyohinTanpin15
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin15 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード16 </summary>
    Private mSyohinTanpin16 As String
    ''' <summary>
    ''' Slot 16.
    ''' </summary>
    Public Property SyohinTanpin16() As String
        Get
            SyohinTanpin16 = Me.mSyohinTanpin16
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin16 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード17 </summary>
    Private mSyohinTanpin17 As String
    ''' <summary>
    ''' Slot 17.
    ''' </summary>
    Public Property SyohinTanpin17() As String
        Get
            SyohinTanpin17 = Me.mSyohinTanpin17
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin17 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード18 </summary>
    Private mSyohinTanpin18 As String
    ''' <summary>
    ''' Slot 18.
    ''' </summary>
    Public Property SyohinTanpin18() As String
        Get
            SyohinTanpin18 = Me.mSyohinTanpin18
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin18 = value
        End Set
    End Property
    ''' <summary> 商品分類単品コード19 </summary>
    Private mSyohinTanpin19 As String
    ''' <summary>
    ''' Last of the twenty classification slots.
    ''' </summary>
    Public Property SyohinTanpin19() As String
        Get
            SyohinTanpin19 = Me.mSyohinTanpin19
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpin19 = value
        End Set
    End Property

    ''' <summary> 商品分類単品名 </summary>
    Private mSyohinTanpinN As String
    ''' <summary>
    ''' Stored separately from SyohinTanpinNHalf; no conversion links them.
    ''' </summary>
    Public Property SyohinTanpinN() As String
        Get
            SyohinTanpinN = Me.mSyohinTanpinN
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpinN = value
        End Set
    End Property

    ''' <summary> 半角:商品分類単品名 </summary>
    Private mSyohinTanpinNHalf As String
    ''' <summary>
    ''' Set independently of the full-width classification name.
    ''' </summary>
    Public Property SyohinTanpinNHalf() As String
        Get
            SyohinTanpinNHalf = Me.mSyohinTanpinNHalf
        End Get
        Set(ByVal value As String)
            Me.mSyohinTanpinNHalf = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for RSyohinNHalf, kept apart from mSyohinNHalf.
    ''' </summary>
    Private mRSyohinNHalf As String
    ''' <summary>
    ''' Plain get/set with no link to SyohinNHalf.
    ''' </summary>
    Public Property RSyohinNHalf() As String
        Get
            RSyohinNHalf = Me.mRSyohinNHalf
        End Get
        Set(ByVal value As String)
            Me.mRSyohinNHalf = value
        End Set
    End Property

End Class
