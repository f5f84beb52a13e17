' Holds the inputs of the before/after code entry screen. There are three codes to convert from
' (BefHinbetsu, BefHSyohin, BefTrjk) and three codes to convert to. The new effective date is kept
' both as typed (AfYukobi) and as parsed (AfYukobiDt). clsCheckChangeCdBus reads the Bef and Af
' strings, treats an empty one as missing, and writes AfYukobiDt only after AfYukobi parses as a
' date. The model also keeps the search criteria carried over from the first screen under the same
' property names as clsMainModel. Every property stores and returns its field without conversion
' or checks.
Imports OBDATEC.FW.MVCCommon

''' ------------------------------------------------------------------------
''' <summary>
''' 変換前変換後コード入力画面のModel　Class
''' </summary>
''' <remarks>
''' <para>作成日:2012/08/20</para>
''' </remarks>
''' ------------------------------------------------------------------------
Public Class clsChangeCodeModel
    Inherits clsBaseModel

    ''' <summary>
    ''' The string fields start as String.Empty rather than Nothing, so the String.IsNullOrEmpty
    ''' checks see an unset value the same way as a cleared one.
    ''' </summary>
    Private mBefHinbetsu As String = String.Empty                  '前品別番号
    Private mBefHSyohin As String = String.Empty                   '前百貨店商品コード
    Private mBefTrjk As String = String.Empty                      '前取引条件
    Private mAfYukobi As String = String.Empty                     '新有効日
    ''' <summary>
    ''' Nothing on a DateTime is its default value, DateTime.MinValue. The field keeps that value
    ''' until the check sets it from a valid AfYukobi, so read it only after a check run that
    ''' reached the date step.
    ''' </summary>
    Private mAfYukobiDt As DateTime = Nothing                      '新有効日＿型変換後
    Private mAfHinbetsu As String = String.Empty                   '新品別番号
    Private mAfHSyohin As String = String.Empty                    '新百貨店商品コード
    Private mAfTrjk As String = String.Empty                       '新取引先条件
    '先頭画面持っていた値を保存
    Private mCompanyCd As String = String.Empty         '連結パラメータ
    Private mTenpos As String = String.Empty            '営業所コード
    Private mGroupCd As String = String.Empty           'グループコード
    Private mFKatabanCd As String = String.Empty        '型番From
    Private mTKatabanCd As String = String.Empty        '型番To
    Private mMBrand As String = String.Empty            'メーカーブランド
    Private mFTourokubi As String = String.Empty        '登録対象日From
    Private mTTourokubi As String = String.Empty        '登録対象日To
    Private mFYukobi As String = String.Empty           '有効日From
    Private mTYukobi As String = String.Empty           '有効日To
    ''' <summary>仕入区分項目を取得を設定します</summary>
    Private mGenkaInputKbn As String = String.Empty
    ''' <summary>原価区分項目を取得を設定します</summary>
    Private mGenkaCalKbn As String = String.Empty
    ''' <summary>原価率項目を取得を設定します</summary>
    Private mGenkaritsu As Decimal = 0

    ''' <summary>
    ''' 連結パラメータを取得を設定します
    ''' </summary>
    ''' <remarks>連結パラメータを取得または設定します</remarks>
    Public Property CompanyCd() As String
        Set(ByVal Value As String)
            ' No property here validates on set. Validation is done by clsCheckChangeCdBus, which
            ' reads only the Bef and Af values and leaves these carried-over criteria untouched.
            mCompanyCd = Value
        End Set
        Get
            Return mCompanyCd
        End Get
    End Property

    ''' <summary>
    ''' 営業所コードを取得を設定します
    ''' </summary>
    ''' <remarks>営業所コードを取得または設定します</remarks>
    Public Property Tenpos() As String
        Set(ByVal Value As String)
            mTenpos = Value
        End Set
        Get
            Return mTenpos
        End Get
    End Property

    ''' <summary>
    ''' グループコードを取得を設定します
    ''' </summary>
    ''' <remarks>グループコードを取得または設定します</remarks>
    Public Property GroupCd() As String
        Set(ByVal Value As String)
            mGroupCd = Value
        End Set
        Get
            Return mGroupCd
        End Get
    End Property

    ''' <summary>
    ''' 型番Fromを取得を設定します
    ''' </summary>
    ''' <remarks>型番Fromを取得または設定します</remarks>
    Public Property FKatabanCd() As String
        Set(ByVal Value As String)
            mFKatabanCd = Value
        End Set
        Get
            Return mFKatabanCd
        End Get
    End Property

    ''' <summary>
    ''' 型番Toを取得を設定します
    ''' </summary>
    ''' <remarks>型番Toを取得または設定します</remarks>
    Public Property TKatabanCd() As String
        Set(ByVal Value As String)
            mTKatabanCd = Value
        End Set
        Get
            Return mTKatabanCd
        End Get
    End Property

    ''' <summary>
    ''' ブランドを取得を設定します
    ''' </summary>
    ''' <remarks>ブランドを取得または設定します</remarks>
    Public Property MBrand() As String
        Set(ByVal Value As String)
            mMBrand = Value
        End Set
        Get
            Return mMBrand
        End Get
    End Property

    ''' <summary>
    ''' 登録対象日Fromを取得を設定します
    ''' </summary>
    ''' <remarks>登録対象日Fromを取得または設定します</remarks>
    Public Property FTourokubi() As String
        Set(ByVal Value As String)
            mFTourokubi = Value
        End Set
        Get
            Return mFTourokubi
        End Get
    End Property

    ''' <summary>
    ''' 登録対象日Toを取得を設定します
    ''' </summary>
    ''' <remarks>登録対象日Toを取得または設定します</remarks>
    Public Property TTourokubi() As String
        Set(ByVal Value As String)
            mTTourokubi = Value
        End Set
        Get
            Return mTTourokubi
        End Get
    End Property

    ''' <summary>
    ''' 有効日Fromを取得を設定します
    ''' </summary>
    ''' <remarks>有効日Fromを取得または設定します</remarks>
    Public Property FYukobi() As String
        Set(ByVal Value As String)
            mFYukobi = Value
        End Set
        Get
            Return mFYukobi
        End Get
    End Property

    ''' <summary>
    ''' 有効日Toを取得を設定します
    ''' </summary>
    ''' <remarks>有効日Toを取得または設定します</remarks>
    Public Property TYukobi() As String
        Set(ByVal Value As String)
            mTYukobi = Value
        End Set
        Get
            Return mTYukobi
        End Get
    End Property
    ''' <summary>仕入区分項目を取得を設定します</summary>
    ''' <value>仕入区分項目を設定します</value>
    ''' <returns>仕入区分項目を取得します</returns>
    ''' <remarks>仕入区分項目を取得または設定します</remarks>
    Public Property GenkaInputKbn() As String
        Set(ByVal Value As String)
            mGenkaInputKbn = Value
        End Set
        Get
            Return mGenkaInputKbn
        End Get
    End Property

    ''' <summary>原価区分項目を取得を設定します</summary>
    ''' <value>原価区分項目を設定します</value>
    ''' <returns>原価区分項目を取得します</returns>
    ''' <remarks>原価区分項目を取得または設定します</remarks>
    Public Property GenkaCalKbn() As String
        Set(ByVal Value As String)
            mGenkaCalKbn = Value
        End Set
        Get
            Return mGenkaCalKbn
        End Get
    End Property

    ''' <summary>原価率項目を取得を設定します</summary>
    ''' <value>原価率項目を設定します</value>
    ''' <returns>原価率項目を取得します</returns>
    ''' <remarks>原価率項目を取得または設定します</remarks>
    Public Property Genkaritsu() As Decimal
        Set(ByVal Value As Decimal)
            ' Genkaritsu is a Decimal that starts at 0, so an unset rate reads the same as an
            ' entered rate of zero.
            mGenkaritsu = Value
        End Set
        Get
            Return mGenkaritsu
        End Get
    End Property

    ''' <summary>
    ''' 前品別番号のValue を設定します。
    ''' </summary>
    Public Property BefHinbetsu() As String
        Set(ByVal Value As String)
            ' BefHinbetsu, BefHSyohin and BefTrjk together name the code set to convert from. The
            ' check rejects the entry when all three equal their Af counterparts.
            mBefHinbetsu = Value
        End Set
        Get
            Return mBefHinbetsu
        End Get
    End Property

    ''' <summary>
    ''' 前百貨店商品コードのValue を設定します。
    ''' </summary>
    Public Property BefHSyohin() As String
        Set(ByVal Value As String)
            mBefHSyohin = Value
        End Set
        Get
            Return mBefHSyohin
        End Get
    End Property

    ''' <summary>
    ''' 前取引条件のValue を設定します。
    ''' </summary>
    Public Property BefTrjk() As String
        Set(ByVal Value As String)
            mBefTrjk = Value
        End Set
        Get
            Return mBefTrjk
        End Get
    End Property

    ''' <summary>
    ''' 新有効日のValue を設定します。
    ''' </summary>
    Public Property AfYukobi() As String
        Set(ByVal Value As String)
            ' AfYukobi is the raw text of the new effective date. It stays as entered even after a
            ' successful parse, and the parsed value goes to AfYukobiDt.
            mAfYukobi = Value
        End Set
        Get
            Return mAfYukobi
        End Get
    End Property

    ''' <summary>
    ''' 新有効日Dtのvalue を設定します。
    ''' </summary>
    Public Property AfYukobiDt() As DateTime
        Set(ByVal Value As DateTime)
            ' Written by clsCheckChangeCdBus.PsCheck with the DateTime produced by
            ' C_ChangeDateTimeChar. If the check stops earlier, on a missing before-code, an empty
            ' date or an invalid date, the previous value remains.
            mAfYukobiDt = Value
        End Set
        Get
            Return mAfYukobiDt
        End Get
    End Property

    ''' <summary>
    ''' 新品別番号のValue を設定します。
    ''' </summary>
    Public Property AfHinbetsu() As String
        Set(ByVal Value As String)
            ' The control bound to CTRL_新品別番号 is also where the all-codes-equal error is reported,
            ' not only the error for an empty AfHinbetsu.
            mAfHinbetsu = Value
        End Set
        Get
            Return mAfHinbetsu
        End Get
    End Property

    ''' <summary>
    ''' 新百貨店商品コードのValue を設定します。
    ''' </summary>
    Public Property AfHSyohin() As String
        Set(ByVal Value As String)
            mAfHSyohin = Value
        End Set
        Get
            Return mAfHSyohin
        End Get
    End Property

    ''' <summary>
    ''' 新取引先条件のValue を設定します。
    ''' </summary>
    Public Property AfTrjk() As String
        Set(ByVal Value As String)
            ' AfTrjk is the last required field checked. An empty value here ends the check before
            ' the same-code comparison runs.
            mAfTrjk = Value
        End Set
        Get
            Return mAfTrjk
        End Get
    End Property

End Class
