' Holds the state of one screen model: the position of a cell with an error in the multi-row
' detail grid, string values for header and detail fields, cached master tables, and the header
' and detail data tables. setErrTbl records an error by passing the fixed control name to the base
' class's SetErrObj and storing the row and cell indexes that ErrRowIndex and ErrCellIndex then
' expose. Every other member is a plain property over its own backing field, and nothing in the
' class ties one property to another. Table properties hold references, so changes made through a
' returned table are seen by every holder of it.
Imports OBDATEC.GV.C10100.dsDao
Imports OBDATEC.UserControll.dsDao
Imports OBDATEC.GV.C10100

''' <summary>
''' The only behaviour here beyond storing values is the inherited SetErrObj call made from
''' setErrTbl.
''' </summary>
Public Class clsMainModel
    Inherits OBDATEC.FW.MVCCommon.clsBaseModel
    ''' <summary>
    ''' Both error indexes start at -1 before any error is recorded. Nothing in this class sets them
    ''' back to -1, so a caller that needs that state again must assign it through the properties.
    ''' </summary>
    Private mErrRowIndex As Integer = -1
    Private mErrCellIndex As Integer = -1
    Public Sub New()

    End Sub

    ''' <summary>
    ''' The cell index comes before the row index, the reverse of the field order. For example,
    ''' setErrTbl("msg", 3, 5) leaves ErrRowIndex at 5 and ErrCellIndex at 3. The control name is
    ''' always CTRL_行部マルチロウ, so this method records errors only against the detail grid control.
    ''' </summary>
    Public Sub setErrTbl(ByVal psMsgNm As String, _
                           ByVal piCellIndex As Integer, _
                           ByVal piRowIndex As Integer)
        '   エラーのあるコントロール名称をセットする。
        MyBase.SetErrObj(CTRL_行部マルチロウ, psMsgNm)
        '   エラーとなっているセル位置をセットする。
        mErrRowIndex = piRowIndex
        ' The indexes are stored without range checks, so a negative or too-large value passes
        ' unchanged to whoever reads ErrRowIndex and ErrCellIndex.
        mErrCellIndex = piCellIndex
    End Sub

#Region "エラーセル"
    ''' <summary>
    ''' Reads and writes the same field that setErrTbl sets, so writing here replaces the row
    ''' recorded by the last setErrTbl call, and the reverse.
    ''' </summary>
    Public Property ErrRowIndex() As Integer
        Get
            Return mErrRowIndex
        End Get
        Set(value As Integer)
            mErrRowIndex = value
        End Set
    End Property

    ''' <summary>
    ''' Shares its field with the piCellIndex argument of setErrTbl; whichever of the two writes
    ''' last decides the value read back.
    ''' </summary>
    Public Property ErrCellIndex() As Integer
        Get
            Return mErrCellIndex
        End Get
        Set(value As Integer)
            mErrCellIndex = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' VB allows this constant to be declared after its use in setErrTbl. Changing its value
    ''' changes the control name that every setErrTbl call passes to SetErrObj.
    ''' </summary>
    Public Const CTRL_行部マルチロウ As String = "Tbl_Row"
#Region "プロパティ"
    '■ロジック利用時
    Private mDept As String = String.Empty
    ''' <summary>
    ''' Dept, DeptCd and DeptNm are separate fields with nothing keeping them in step, so setting
    ''' DeptCd does not update DeptNm or Dept.
    ''' </summary>
    Private mDeptCd As String = String.Empty
    Private mDeptNm As String = String.Empty
    ''' <summary>
    ''' [vw_SyohinMtr:UQ_品別番号履歴]用：部
    ''' </summary>
    Public Property Dept() As String
        Get
            Return mDept
        End Get
        Set(ByVal value As String)
            mDept = value
        End Set
    End Property
    ''' <summary>
    ''' 百貨店CD(Hidden)　※百貨店選択ds
    ''' </summary>
    Public Property DeptCd() As String
        Get
            Return mDeptCd
        End Get
        Set(ByVal value As String)
            mDeptCd = value
        End Set
    End Property
    ''' <summary>
    ''' 1行目:百貨店
    ''' </summary>
    Public Property DeptNm() As String
        Get
            Return mDeptNm
        End Get
        Set(ByVal value As String)
            mDeptNm = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing, so readers must check for Nothing before touching rows until a table has
    ''' been assigned.
    ''' </summary>
    Private mdtTenpo As OBDATEC.UserControll.dsDao.百貨店情報マスタDataTable = Nothing
    Public Property Tenpo() As OBDATEC.UserControll.dsDao.百貨店情報マスタDataTable
        Get
            Return mdtTenpo
        End Get
        Set(ByVal value As OBDATEC.UserControll.dsDao.百貨店情報マスタDataTable)
            mdtTenpo = value
        End Set
    End Property
    Private mHatyuKeitai As String = String.Empty
    ''' <summary>
    ''' [明細タイトル行:ヘッダインターフェース:発注形態]:名称
    ''' </summary>
    Public Property HatyuKeitai() As String
        Get
            Return mHatyuKeitai
        End Get
        Set(ByVal value As String)
            mHatyuKeitai = value
        End Set
    End Property

    Private mZeiKbn As String = String.Empty
    ''' <summary>
    ''' [明細行:VIEW:税区分]:名称
    ''' </summary>
    Public Property ZeiKbn() As String
        Get
            Return mZeiKbn
        End Get
        Set(ByVal value As String)
            mZeiKbn = value
        End Set
    End Property
    Private mZeiritu As String = String.Empty
    ''' <summary>
    ''' [明細タイトル行:ヘッダインターフェース:税率]
    ''' </summary>
    Public Property Zeiritu() As String
        Get
            Return mZeiritu
        End Get
        Set(ByVal value As String)
            mZeiritu = value
        End Set

    End Property

    Private mHanbaiBasyo As String = String.Empty

    ''' <summary>
    ''' [ヘッダ:ヘッダインターフェース:販売場所]
    ''' </summary>
    Public Property HanbaiBasyo() As String
        Get
            Return mHanbaiBasyo
        End Get
        Set(ByVal value As String)
            mHanbaiBasyo = value
        End Set

    End Property

    Private mNounyuKiboubi As String = String.Empty

    ''' <summary>
    ''' [明細タイトル行:ヘッダインターフェース:納入希望日]
    ''' </summary>
    Public Property NounyuKiboubi() As String
        Get
            Return mNounyuKiboubi
        End Get
        Set(ByVal value As String)
            mNounyuKiboubi = value
        End Set

    End Property

    Private mHatyuSyuyakuBangou As String = String.Empty

    ''' <summary>
    ''' [明細タイトル行:ヘッダインターフェース:発注集約番号]
    ''' </summary>
    Public Property HatyuSyuyakuBangou() As String
        Get
            Return mHatyuSyuyakuBangou
        End Get
        Set(ByVal value As String)
            mHatyuSyuyakuBangou = value
        End Set

    End Property

    Private mSirKbn As String = String.Empty
    Private mSirKbnNm As String = String.Empty

    ''' <summary>
    ''' [明細行:VIEW:仕入区分]
    ''' </summary>
    Public Property SirKbn() As String
        Get
            Return mSirKbn
        End Get
        Set(ByVal value As String)
            mSirKbn = value
        End Set

    End Property

    ''' <summary>
    ''' [明細行:VIEW:仕入区分名称]
    ''' </summary>
    Public Property SirKbnNm() As String
        Get
            Return mSirKbnNm
        End Get
        Set(ByVal value As String)
            mSirKbnNm = value
        End Set

    End Property

    Private mHatyuKiboubi As String = String.Empty

    ''' <summary>
    ''' [ヘッダ:ヘッダインターフェース:発注希望日]
    ''' </summary>
    Public Property HatyuKiboubi() As String
        Get
            Return mHatyuKiboubi
        End Get
        Set(ByVal value As String)
            mHatyuKiboubi = value
        End Set
    End Property


    Private mTekiyou As String = String.Empty

    ''' <summary>
    ''' [ヘッダ:ヘッダインターフェース:摘要]
    ''' </summary>
    Public Property Tekiyou() As String
        Get
            Return mTekiyou
        End Get
        Set(ByVal value As String)
            mTekiyou = value
        End Set
    End Property


    Private mNouhinSuryo As String = String.Empty
    ''' <summary>
    ''' [明細行:ヘッダインターフェース:納品数量]
    ''' </summary>
    Public Property NouhinSuryo() As String
        Get
            Return mNouhinSuryo
        End Get
        Set(ByVal value As String)
            mNouhinSuryo = value
        End Set
    End Property
    ''' <summary>
    ''' Shares its description with HanbaiBasyo but has its own field, so writing one never changes
    ''' the other.
    ''' </summary>
    Private mHanbaibasyoKbn As String = String.Empty
    ''' <summary>
    ''' [ヘッダ:ヘッダインターフェース:販売場所]
    ''' </summary>
    Public Property HanbaibasyoKbn() As String
        Get
            Return mHanbaibasyoKbn
        End Get
        Set(ByVal value As String)
            mHanbaibasyoKbn = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the same table object that was assigned, not a copy, so rows a caller
    ''' adds after assignment are visible through this property.
    ''' </summary>
    Private mdtSelectedItem As OBDATEC.GV.C10100.dsDao.商品選択DataTable = Nothing
    ''' <summary>
    ''' Form選択データ
    '''   ↓
    '''   キーを編集:
    '''     ↓
    '''     設定項目列を制御し、１行追加する。:
    '''       ●製品コードの設定
    '''       ●編集した品別番号キーを設定
    '''       ●型式の設定
    '''       ●品名の設定
    ''' </summary>
    Public Property SelectedItems() As OBDATEC.GV.C10100.dsDao.商品選択DataTable
        Get
            Return mdtSelectedItem
        End Get
        Set(ByVal value As OBDATEC.GV.C10100.dsDao.商品選択DataTable)
            mdtSelectedItem = value
        End Set
    End Property
#Region "マスタ"
    ''' <summary>
    ''' This and the other master caches start as Nothing and are filled only by whoever assigns
    ''' them; this class never loads or refreshes them.
    ''' </summary>
    Private mdtHinTbl As OBDATEC.UserControll.dsDao.品別番号マスタDataTable = Nothing
    ''' <summary>
    ''' [品別番号マスタ] 品別マスタキャッシュ
    ''' </summary>
    Public Property HinTbl() As OBDATEC.UserControll.dsDao.品別番号マスタDataTable
        Get
            Return mdtHinTbl
        End Get
        Set(value As OBDATEC.UserControll.dsDao.品別番号マスタDataTable)
            mdtHinTbl = value
        End Set
    End Property

    Private mdtNouTbl As OBDATEC.UserControll.dsDao.納品場所マスタDataTable = Nothing
    ''' <summary>
    ''' [納品場所マスタ] 納品場所マスタキャッシュ
    ''' </summary>
    Public Property NouTbl() As OBDATEC.UserControll.dsDao.納品場所マスタDataTable
        Get
            Return mdtNouTbl
        End Get
        Set(value As OBDATEC.UserControll.dsDao.納品場所マスタDataTable)
            mdtNouTbl = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as an empty string, like the other string properties, so readers see String.Empty
    ''' rather than Nothing until a value is assigned.
    ''' </summary>
    Private mDenpyoNo As String = String.Empty
    ''' <summary>
    ''' [ヘッダインターフェース] 伝票NO
    ''' </summary>
    Public Property DenpyoNo() As String
        Get
            Return mDenpyoNo
        End Get
        Set(ByVal value As String)
            mDenpyoNo = value
        End Set
    End Property

    Private mdtMiseTbl As OBDATEC.UserControll.dsDao.店出場所マスタDataTable = Nothing
    ''' <summary>
    ''' [店出場所マスタ] 店出場所マスタキャッシュ
    ''' </summary>
    Public Property MiseTbl() As OBDATEC.UserControll.dsDao.店出場所マスタDataTable
        Get
            Return mdtMiseTbl
        End Get
        Set(ByVal value As OBDATEC.UserControll.dsDao.店出場所マスタDataTable)
            mdtMiseTbl = value
        End Set
    End Property
#End Region

#Region "ヘッダ情報"

    ''' <summary>
    ''' The setter stores the header table exactly as passed, without applying the 20-line or
    ''' 65-character layout described in its summary.
    ''' </summary>
    Private mdtHeadSource As dsDao.dtヘッダDataTable = Nothing
    ''' <summary>
    ''' Also starts as Nothing. The header and detail tables are independent fields, so assigning
    ''' one neither replaces nor checks the other.
    ''' </summary>
    Private mdtRowSource As dsDao.dt明細DataTable = Nothing
    ''' <summary>
    ''' [ヘッダ:情報]
    '''   担当者
    '''   納品場所
    '''   備考
    '''   改行コードヘッダ行以降　MAX　20行まで設定可能
    '''   　但し一行改行を入力された場合は除外(trimして改行が一文字になっている場合はカウントしない)
    '''   １行に半角65文字設定可能
    '''   　但し「,」で区切り何項目目で６５文字を超えた場合は、
    '''   　６５文字に含まれる最後の項目を１行目に、それ以降を２行目として処理する
    ''' </summary>
    Public Property HeadSource() As dsDao.dtヘッダDataTable
        Get
            Return mdtHeadSource
        End Get
        Set(ByVal value As dsDao.dtヘッダDataTable)
            mdtHeadSource = value
        End Set
    End Property


    ''' <summary>
    ''' [明細:情報] 
    '''   型式:型式
    '''   品名:品別番号に設定されている部分を取得
    '''   数量
    ''' </summary>
    ''' <value>dt明細DataTable</value>
    ''' <returns>dt明細DataTable</returns>
    Public Property RowSource() As dsDao.dt明細DataTable
        Get
            Return mdtRowSource
        End Get
        Set(ByVal value As dsDao.dt明細DataTable)
            ' Assigning Nothing here is accepted and leaves RowSource returning Nothing to later
            ' readers.
            mdtRowSource = value
        End Set

    End Property
#End Region
#End Region


End Class
