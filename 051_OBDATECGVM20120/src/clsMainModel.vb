' Holds the list screen's search criteria, the search result and the table built for CSV export.
' clsGetProfileListBus validates the criteria and writes ProfileList. clsCSVOutBus then reads
' ProfileList, writes CsvData and returns it from GetCSVData, so one instance serves both business
' classes in that order. Date criteria are kept as typed, and read-only NoSlash views decide
' whether a date was entered. CreateJokyoLst supplies the fixed list of status codes.
Imports OBDATEC.FW.MVCCommon
''' ------------------------------------------------------------------------
''' <summary>
''' 従業員一覧画面の、コントロールの値を保持するModel　Class
''' </summary>
''' <remarks>
''' <para>作成日:2012/08/01</para>
''' </remarks>
''' ------------------------------------------------------------------------
Public Class clsMainModel
    Inherits clsBaseModel

    '小売
    Private mCompanyCd As String = String.Empty
    '店舗
    Private mTenpos As String = String.Empty
    '状況
    Private mJokyo As String = String.Empty
    'グループ
    Private mGroupCd As String = String.Empty
    '型番From
    Private mFKatabanCd As String = String.Empty
    '型番To
    Private mTKatabanCd As String = String.Empty
    'ブランド
    Private mMBrand As String = String.Empty
    '登録対象日From
    Private mFTourokubi As String = String.Empty
    '登録対象日To
    Private mTTourokubi As String = String.Empty
    '有効日From
    Private mFYukobi As String = String.Empty
    '有効日To
    Private mTYukobi As String = String.Empty
    '出力CSV
    Private mCsvData As DataTable

    'プロファイル確認 
    Private mProfileList As dsDao.プロファイル確認DataTable = Nothing

    ''' <summary>連結パラメータを取得または設定します</summary>
    ''' <value>連結パラメータ</value>
    ''' <returns>連結パラメータ</returns>
    ''' <remarks>連結パラメータを取得または設定します</remarks>
    Public Property CompanyCd() As String
        Set(ByVal Value As String)
            mCompanyCd = Value
        End Set
        Get
            Return mCompanyCd
        End Get
    End Property

    ''' <summary>営業所コードを獲得または設定します</summary>
    ''' <value>営業所コード</value>
    ''' <returns>営業所コード</returns>
    ''' <remarks>営業所コードを獲得または設定します</remarks>
    Public Property Tenpos() As String
        Set(ByVal Value As String)
            mTenpos = Value
        End Set
        Get
            Return mTenpos
        End Get
    End Property

    ''' <summary>状況コードを獲得または設定します</summary>
    ''' <value>状況コード</value>
    ''' <returns>状況コード</returns>
    ''' <remarks>状況コードを獲得または設定します</remarks>
    Public Property Jokyo() As String
        Set(ByVal Value As String)
            mJokyo = Value
        End Set
        Get
            Return mJokyo
        End Get
    End Property

    ''' <summary>グループコードを獲得または設定します</summary>
    ''' <value>グループコード</value>
    ''' <returns>グループコード</returns>
    ''' <remarks>グループコードを獲得または設定します</remarks>
    Public Property GroupCd() As String
        Set(ByVal Value As String)
            mGroupCd = Value
        End Set
        Get
            Return mGroupCd
        End Get
    End Property


    ''' <summary>型番Fromを取得または設定します</summary>
    ''' <value>型番From</value>
    ''' <returns>型番From</returns>
    ''' <remarks>型番Fromを取得または設定します</remarks>
    Public Property FKatabanCd() As String
        Set(ByVal Value As String)
            mFKatabanCd = Value
        End Set
        Get
            Return mFKatabanCd
        End Get
    End Property

    ''' <summary>型番Toを取得または設定します</summary>
    ''' <value>型番To</value>
    ''' <returns>型番To</returns>
    ''' <remarks>型番Toを取得または設定します</remarks>
    Public Property TKatabanCd() As String
        Set(ByVal Value As String)
            mTKatabanCd = Value
        End Set
        Get
            Return mTKatabanCd
        End Get
    End Property

    ''' <summary>ブランドを取得または設定します</summary>
    ''' <value>ブランド</value>
    ''' <returns>ブランド</returns>
    ''' <remarks>ブランドを取得または設定します</remarks>
    Public Property MBrand() As String
        Set(ByVal Value As String)
            mMBrand = Value
        End Set
        Get
            Return mMBrand
        End Get
    End Property

    ''' <summary>登録対象日Fromを取得または設定します</summary>
    ''' <value>登録対象日From</value>
    ''' <returns>登録対象日From</returns>
    ''' <remarks>登録対象日Fromを取得または設定します</remarks>
    Public Property FTourokubi() As String
        Set(ByVal Value As String)
            mFTourokubi = Value
        End Set
        Get
            Return mFTourokubi
        End Get
    End Property

    ''' <summary>登録対象日Fromを、「/なし」で取得します</summary>
    ''' <value>登録対象日From</value>
    ''' <returns>登録対象日From</returns>
    ''' <remarks>登録対象日Fromを、「/なし」で取得します</remarks>
    Public ReadOnly Property FtourokubiNoSlash() As String
        Get
            ' Removes every slash and trims both ends. A date mask such as "    /  /  " gives an
            ' empty string, and an entry in yyyy/MM/dd form gives eight digits.
            Return mFTourokubi.Replace("/", "").Trim
        End Get
    End Property

    ''' <summary>登録対象日Toを取得または設定します</summary>
    ''' <value>登録対象日To</value>
    ''' <returns>登録対象日To</returns>
    ''' <remarks>登録対象日Toを取得または設定します</remarks>
    Public Property TTourokubi() As String
        Set(ByVal Value As String)
            mTTourokubi = Value
        End Set
        Get
            Return mTTourokubi
        End Get
    End Property

    ''' <summary>登録対象日Toを、「/なし」で取得します</summary>
    ''' <value>登録対象日To</value>
    ''' <returns>登録対象日To</returns>
    ''' <remarks>登録対象日Toを、「/なし」で取得します</remarks>
    Public ReadOnly Property TTourokubiNoSlash() As String
        Get
            ' These slash-free views serve only to test whether a date was entered. Once a value
            ' is non-empty, the search passes the original text, not this view.
            Return mTTourokubi.Replace("/", "").Trim
        End Get
    End Property

    ''' <summary>有効日Fromを取得または設定します</summary>
    ''' <value>有効日From</value>
    ''' <returns>有効日From</returns>
    ''' <remarks>有効日Fromを取得または設定します</remarks>
    Public Property FYukobi() As String
        Set(ByVal Value As String)
            mFYukobi = Value
        End Set
        Get
            Return mFYukobi
        End Get
    End Property

    ''' <summary>有効日Fromを「/なし」で取得します</summary>
    ''' <value>有効日From</value>
    ''' <returns>有効日From</returns>
    ''' <remarks>有効日Fromを「/なし」で取得します</remarks>
    Public ReadOnly Property FYukobiNoSlash() As String
        Get
            Return mFYukobi.Replace("/", "").Trim
        End Get
    End Property

    ''' <summary>有効日Toを取得または設定します</summary>
    ''' <value>有効日To</value>
    ''' <returns>有効日To</returns>
    ''' <remarks>有効日Toを取得または設定します</remarks>
    Public Property TYukobi() As String
        Set(ByVal Value As String)
            mTYukobi = Value
        End Set
        Get
            Return mTYukobi
        End Get
    End Property

    ''' <summary>有効日Toを、「/なし」で取得します</summary>
    ''' <value>有効日To</value>
    ''' <returns>有効日To</returns>
    ''' <remarks>有効日Toを、「/なし」で取得します</remarks>
    Public ReadOnly Property TYukobiNoSlash() As String
        Get
            Return mTYukobi.Replace("/", "").Trim
        End Get
    End Property

    ''' <summary>
    ''' プロファイル確認クラス
    ''' </summary>
    ''' <remarks>クラスを取得または設定します</remarks>
    Public Property ProfileList() As dsDao.プロファイル確認DataTable
        Set(ByVal Value As dsDao.プロファイル確認DataTable)
            mProfileList = Value
        End Set
        Get
            Return mProfileList
        End Get
    End Property

    ''' <summary>
    ''' 出力CSV
    ''' </summary>
    ''' <remarks>出力CSVを取得または設定します</remarks>
    Public Property CsvData() As DataTable
        Set(ByVal Value As DataTable)
            mCsvData = Value
        End Set
        Get
            Return mCsvData
        End Get
    End Property

    ''' <summary>状況コードのValue を設定します。</summary>
    ''' <remarks>状況コードのValue を設定します。</remarks>
    Public Shared Function CreateJokyoLst() As dsDao.ValueMstDataTable
        ' Builds a new three-row table on each call, with codes "0", "1" and "2" in that order,
        ' each paired with its list display text. The method is Shared, so no model instance is
        ' needed, and the rows are defined in code rather than loaded.
        Dim dtValue As New dsDao.ValueMstDataTable()
        Dim drValue As dsDao.ValueMstRow = Nothing

        ' NewValueMstRow only creates a detached row with the table's schema. AddValueMstRow puts
        ' it into the table, so each row needs both calls.
        drValue = dtValue.NewValueMstRow
        drValue.コード = "0"
        drValue.リスト表示用 = "未設定"
        dtValue.AddValueMstRow(drValue)

        drValue = dtValue.NewValueMstRow
        drValue.コード = "1"
        drValue.リスト表示用 = "未送信"
        dtValue.AddValueMstRow(drValue)

        drValue = dtValue.NewValueMstRow
        drValue.コード = "2"
        drValue.リスト表示用 = "送信済"
        dtValue.AddValueMstRow(drValue)

        Return dtValue
    End Function

End Class
