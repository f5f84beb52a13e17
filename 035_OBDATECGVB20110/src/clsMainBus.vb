' Holds the state of a screen that edits a slip's header and detail records, and writes the edited
' totals back to the database. clsMainModel carries the slip keys, the header and detail
' DataTables, the original and changed quantity, cost and selling-price totals, the tax rate and
' tax category, and the memo. clsUpdateBus receives that model in its constructor. Its
' CsSeveralAction copies into the first header row the changed totals, a tax computed from the
' changed cost total, input status 0 and the memo, then hands the header and detail tables to
' their table adapters and runs both updates through one multi-table updater. The model must
' therefore be filled, with at least one header row, before the action runs.
Imports OBDATEC.FW.CommonProc.clsCommonUtil
Imports OBDATEC.FW.CommonProc.clsTypeConverter

Partial Public Class clsMainModel
    Inherits OBDATEC.FW.MVCCommon.clsBaseModel

#Region "定数"
    ''' <summary>
    ''' Labels for the kinds of date; each constant's value is the same text as its own name.
    ''' </summary>
    Private Const C_納入指定日 As String = "納入指定日"
    Private Const C_納入提案日 As String = "納入提案日"
    Private Const C_発注希望日 As String = "発注希望日"
    Private Const C_店出予定日 As String = "店出予定日"
    Private Const C_出荷予定日 As String = "出荷予定日"
    Private Const C_納品予定日 As String = "納品予定日"
    Private Const C_納品検品日 As String = "納品検品日"
    Private Const C_発注日 As String = "発注日"
#End Region

#Region "フィールド"
    ''' <summary>
    ''' Status value, reset to 0 by CsInitPrms, which the constructor calls.
    ''' </summary>
    Private mStatus As Int16

    Private mCompanyGln As String
    ''' <summary>
    ''' Backing field of the Store property, so the property name and the field name differ.
    ''' </summary>
    Private mNounyusakiGln As String
    Private mDenpyouNo As String
    Private mPackageNo As String
    Private mDTKbn As String
    Private mDenpyouName As String
    Private mHeaderGenkaName As String
    Private mHeaderBaikaName As String
    Private mHeaderSuryoName As String
    Private mMeisaiSuryoName As String
    Private mHachuDateName As String
    Private mTeianDateName As String
    ''' <summary>
    ''' Kept apart from mHeaderList; the update action reads only HeaderList, so clsUpdateBus does
    ''' not write this table.
    ''' </summary>
    Private mUperHeaderList As OBDATEC.GV.B20110.dsDao.実績ヘダーDataTable
    ''' <summary>
    ''' Header table edited by the update action: its first row receives the changed totals, the
    ''' tax, the input status and the memo.
    ''' </summary>
    Private mHeaderList As OBDATEC.GV.B20110.dsDao.実績ヘダーDataTable
    ''' <summary>
    ''' Detail table handed to the detail adapter as its update target without being changed by
    ''' CsSeveralAction.
    ''' </summary>
    Private mMeisaiList As OBDATEC.GV.B20110.dsDao.実績明細DataTable
    Private mMemo As String

    ''' <summary>
    ''' Totals as loaded; the update writes only the Changed* totals below into the header.
    ''' </summary>
    Private mTotalSuryo As Decimal
    Private mTotalGenka As Decimal
    Private mTotalBaika As Decimal
    ''' <summary>
    ''' Edited totals that GetUpdateHeader copies into the header's shipment totals;
    ''' ChangedTotalGenka is also the base amount for the tax calculation.
    ''' </summary>
    Private mChangedTotalSuryo As Decimal
    Private mChangedTotalGenka As Decimal
    Private mChangedTotalBaika As Decimal

    Private mChangedTotalTax As String
    ''' <summary>
    ''' Tax rate held as text; PfGetTax parses it as a Double and treats text that does not parse as
    ''' a rate of 0.
    ''' </summary>
    Private mZeirtisu As String
    ''' <summary>
    ''' Tax category passed unchanged to C_TaxMoneyCalc together with the parsed rate.
    ''' </summary>
    Private mZeikuKbn As String

    ''' <summary>
    ''' Starts at -1 until set; the update writes 0 into the header row whatever this value is.
    ''' </summary>
    Private m入力状態区分 As Short = -1
    Private mHinbetsu As String
    Private mShiireKbn As String
#End Region

#Region "プロパティ"
    Public Property TeianDateName() As String
        Get
            Return mTeianDateName
        End Get
        Set(value As String)
            mTeianDateName = value
        End Set
    End Property
    Public Property HachuDateName() As String
        Get
            Return mHachuDateName
        End Get
        Set(value As String)
            mHachuDateName = value
        End Set
    End Property
    ''' <summary>
    ''' ヘッダー原価表示お取扱い品名プロパティ
    ''' </summary>
    Public Property HeaderGenkaName() As String
        Get
            Return mHeaderGenkaName
        End Get
        Set(value As String)
            mHeaderGenkaName = value
        End Set
    End Property
    ''' <summary>
    ''' ヘッダー売価表示お取扱い品名プロパティ
    ''' </summary>
    Public Property HeaderBaikaName() As String
        Get
            Return mHeaderBaikaName
        End Get
        Set(value As String)
            mHeaderBaikaName = value
        End Set
    End Property
    ''' <summary>
    ''' ヘッダー数量表示お取扱い品名プロパティ
    ''' </summary>
    Public Property HeaderSuryoName() As String
        Get
            Return mHeaderSuryoName
        End Get
        Set(value As String)
            mHeaderSuryoName = value
        End Set
    End Property
    ''' <summary>
    ''' 数量表示お取扱い品名プロパティ
    ''' </summary>
    Public Property MeisaiSuryoName() As String
        Get
            Return mMeisaiSuryoName
        End Get
        Set(value As String)
            mMeisaiSuryoName = value
        End Set
    End Property
    ''' <summary>
    ''' ステータスプロパティ
    ''' </summary>
    Public Property Status() As Int16
        Get
            Return mStatus
        End Get
        Set(ByVal Value As Int16)
            mStatus = Value
        End Set
    End Property
    ''' <summary>
    ''' 取引先プロパティ
    ''' </summary>
    Public Property CompanyGln() As String
        Get
            Return mCompanyGln
        End Get
        Set(ByVal Value As String)
            mCompanyGln = Value
        End Set
    End Property
    ''' <summary>
    ''' 納入先プロパティ
    ''' </summary>
    Public Property Store() As String
        Get
            ' Reads and writes mNounyusakiGln.
            Return mNounyusakiGln
        End Get
        Set(ByVal Value As String)
            mNounyusakiGln = Value
        End Set
    End Property
    ''' <summary>
    ''' 伝票番号プロパティ
    ''' </summary>
    Public Property DenpyouNo() As String
        Get
            Return mDenpyouNo
        End Get
        Set(ByVal Value As String)
            mDenpyouNo = Value
        End Set
    End Property
    ''' <summary>
    ''' 伝票名プロパティ
    ''' </summary>
    Public Property DenpyouName() As String
        Get
            Return mDenpyouName
        End Get
        Set(ByVal Value As String)
            mDenpyouName = Value
        End Set
    End Property
    ''' <summary>
    ''' パッケージNOプロパティ
    ''' </summary>
    Public Property PackageNo() As String
        Get
            Return mPackageNo
        End Get
        Set(ByVal Value As String)
            mPackageNo = Value
        End Set
    End Property
    ''' <summary>
    ''' データ区分プロパティ
    ''' </summary>
    Public Property DTKbn() As String
        Get
            Return mDTKbn
        End Get
        Set(ByVal Value As String)
            mDTKbn = Value
        End Set
    End Property
    ''' <summary>
    ''' 伝票メモプロパティ
    ''' </summary>
    Public Property Memo() As String
        Get
            Return mMemo
        End Get
        Set(ByVal Value As String)
            mMemo = Value
        End Set
    End Property
    ''' <summary>
    ''' 一覧データテーブルプロパティ
    ''' </summary>
    Public Property UperHeaderList() As OBDATEC.GV.B20110.dsDao.実績ヘダーDataTable
        Get
            Return mUperHeaderList
        End Get
        Set(ByVal Value As OBDATEC.GV.B20110.dsDao.実績ヘダーDataTable)
            mUperHeaderList = Value
        End Set
    End Property
    ''' <summary>
    ''' 一覧データテーブルプロパティ
    ''' </summary>
    Public Property HeaderList() As OBDATEC.GV.B20110.dsDao.実績ヘダーDataTable
        Get
            Return mHeaderList
        End Get
        Set(ByVal Value As OBDATEC.GV.B20110.dsDao.実績ヘダーDataTable)
            mHeaderList = Value
        End Set
    End Property
    ''' <summary>
    ''' 一覧データテーブルプロパティ
    ''' </summary>
    Public Property MeisaiList() As OBDATEC.GV.B20110.dsDao.実績明細DataTable
        Get
            Return mMeisaiList
        End Get
        Set(ByVal Value As OBDATEC.GV.B20110.dsDao.実績明細DataTable)
            mMeisaiList = Value
        End Set
    End Property
    ''' <summary>
    ''' トータル数量プロパティ
    ''' </summary>
    Public Property TotalSuryo() As Decimal
        Get
            Return mTotalSuryo
        End Get
        Set(ByVal Value As Decimal)
            mTotalSuryo = Value
        End Set
    End Property
    ''' <summary>
    ''' トータル原価プロパティ
    ''' </summary>
    Public Property TotalGenka() As Decimal
        Get
            Return mTotalGenka
        End Get
        Set(ByVal Value As Decimal)
            mTotalGenka = Value
        End Set
    End Property
    ''' <summary>
    ''' トータル売価プロパティ
    ''' </summary>
    Public Property TotalBaika() As Decimal
        Get
            Return mTotalBaika
        End Get
        Set(ByVal Value As Decimal)
            mTotalBaika = Value
        End Set
    End Property
    ''' <summary>
    ''' 変更されたトータル数量プロパティ
    ''' </summary>
    Public Property ChangedTotalSuryo() As Decimal
        Get
            Return mChangedTotalSuryo
        End Get
        Set(ByVal Value As Decimal)
            mChangedTotalSuryo = Value
        End Set
    End Property
    ''' <summary>
    ''' 変更されたトータル原価プロパティ
    ''' </summary>
    Public Property ChangedTotalGenka() As Decimal
        Get
            Return mChangedTotalGenka
        End Get
        Set(ByVal Value As Decimal)
            mChangedTotalGenka = Value
        End Set
    End Property
    ''' <summary>
    ''' 変更されたトータル売価プロパティ
    ''' </summary>
    Public Property ChangedTotalBaika() As Decimal
        Get
            Return mChangedTotalBaika
        End Get
        Set(ByVal Value As Decimal)
            mChangedTotalBaika = Value
        End Set
    End Property
    ''' <summary>
    ''' 税率プロパティ
    ''' </summary>
    Public Property Zeirtisu() As String
        Get
            Return mZeirtisu
        End Get
        Set(ByVal Value As String)
            mZeirtisu = Value
        End Set
    End Property
    ''' <summary>
    ''' 課税区分プロパティ
    ''' </summary>
    Public Property ZeikuKbn() As String
        Get
            Return mZeikuKbn
        End Get
        Set(ByVal Value As String)
            mZeikuKbn = Value
        End Set
    End Property
    ''' <summary>
    ''' 入力状態区分プロパティ
    ''' </summary>
    Public Property 入力状態区分() As Short
        Get
            Return m入力状態区分
        End Get
        Set(ByVal value As Short)
            m入力状態区分 = value
        End Set
    End Property
    ''' <summary>
    ''' 品別プロパティ
    ''' </summary>
    Public Property Hinbetsu() As String

        Get
            Return mHinbetsu
        End Get

        Set(ByVal value As String)
            mHinbetsu = value
        End Set
    End Property
    ''' <summary>
    ''' 仕入区分プロパティ
    ''' </summary>
    Public Property ShiireKbn() As String

        Get
            Return mShiireKbn
        End Get

        Set(ByVal value As String)
            mShiireKbn = value
        End Set
    End Property
#End Region


    ''' <summary>コンストラクタ</summary>
    Public Sub New()
        ' Sets the key fields so a new model starts with status 0 and empty strings instead of
        ' Nothing.
        CsInitPrms()
    End Sub


    ''' <summary>内部変数初期化</summary>
    ''' <remarks></remarks>

    Public Sub CsInitPrms()
        ' Only the status and the three key strings are reset; tables, totals, names, tax fields
        ' and memo keep whatever they held before.
        mStatus = 0
        mCompanyGln = String.Empty
        mNounyusakiGln = String.Empty
        mDenpyouNo = String.Empty

    End Sub

    ''' <summary>モデルの実行状態を格納する変数を初期化する</summary>
    ''' <remarks></remarks>
    Public Sub InitModelMsg()
        '実行状態を格納する変数
        Me.mModelMsgTarget = String.Empty
        Me.mModelMsg = String.Empty
        ' -1 marks the execution state as not yet set, while the target and message become empty
        ' strings.
        Me.mModelStatus = -1
    End Sub
    ''' <summary>
    ''' Only stored and exposed here; nothing in this class reads it.
    ''' </summary>
    Private mHeaderFlg As Boolean = False

    Public Property HeaderFlg As Boolean
        Get
            Return Me.mHeaderFlg
        End Get
        Set(value As Boolean)
            Me.mHeaderFlg = value
        End Set
    End Property
End Class


''' <summary>ビジネスクラス</summary>
Public Class clsUpdateBus

    Inherits OBDATEC.FW.MVCCommon.clsBaseBus(Of clsMainModel)

#Region "列挙子の定義"
    Public Enum menErrStatus As Integer
        ''' <summary>
        ''' Value meaning that input has no error; it is the starting value of mErrNum.
        ''' </summary>
        INPUT_OK = -1
    End Enum
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Starts as INPUT_OK (-1) and is exposed only through the read-only ErrNum.
    ''' </summary>
    Private mErrNum As Integer = CType(menErrStatus.INPUT_OK, Integer)
    Public ReadOnly Property ErrNum() As Integer
        Get
            Return mErrNum
        End Get
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>コンストラクタ</summary>
    Public Sub New(ByVal poModel As clsMainModel)
        ' The base class keeps the model, which the action and helpers below reach as moModel.
        MyBase.new(poModel)
    End Sub
#End Region

#Region "業務アクション群"
    ''' <summary>複数DBアクセス行う処理 クリア状態に画面項目を設定する</summary>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Sub CsSeveralAction()
        ' This is the same instance as the model's table, so the edits GetUpdateHeader makes are
        ' also visible through moModel.HeaderList.
        Dim udtUpHeader As GV.B20110.dsDao.実績ヘダーDataTable = moModel.HeaderList
        Dim tadUpHeader As New GV.B20110.dsDaoTableAdapters.実績ヘダーTableAdapter

        Dim udtUpMeisai As GV.B20110.dsDao.実績明細DataTable = moModel.MeisaiList
        Dim tadUpMeisai As New GV.B20110.dsDaoTableAdapters.実績明細TableAdapter

        ' Must run before SetUpdateTarget so that the adapter receives a header that already
        ' carries the changed totals, tax and memo.
        udtUpHeader = GetUpdateHeader(udtUpHeader)
        tadUpHeader.SetUpdateTarget(udtUpHeader)

        ' Detail rows go to the adapter exactly as the model holds them.
        tadUpMeisai.SetUpdateTarget(udtUpMeisai)

        'トランザクション内で実行セット
        Dim lclsMultiTblUpdater As New OBDATEC.FW.DBUtil.clsMultiTblUpdater
        ' Both adapters are registered, each with its own SQL-building delegate, in one updater,
        ' so header and details are written together by the single execute call below; the header
        ' is added first.
        lclsMultiTblUpdater.CsAddUpdateList(Of OBDATEC.FW.DBUtil.ILoopControllable)(tadUpHeader, New OBDATEC.FW.DBUtil.clsDBUtil.CreateSQLAction(AddressOf tadUpHeader.CreateUpdateSQL))
        lclsMultiTblUpdater.CsAddUpdateList(Of OBDATEC.FW.DBUtil.ILoopControllable)(tadUpMeisai, New OBDATEC.FW.DBUtil.clsDBUtil.CreateSQLAction(AddressOf tadUpMeisai.CreateUpdateSQL))

        'UPDATE実行
        lclsMultiTblUpdater.CsExecuteUpdate()
    End Sub

    ''' <summary>
    ''' ヘッダー更新用データテーブル
    ''' </summary>
    ''' <param name="odtUpHeader"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUpdateHeader(ByVal odtUpHeader As GV.B20110.dsDao.実績ヘダーDataTable) As GV.B20110.dsDao.実績ヘダーDataTable
        '実績ヘダー
        odtUpHeader.Item(0).出荷伝票売価金額合計 = moModel.ChangedTotalBaika                           '出荷伝票売価金額合計                          
        ' Only row 0 is updated, and an empty header table makes Item(0) throw, so the model must
        ' hold at least one header row. The shipment totals take the Changed* values, not the
        ' original totals.
        odtUpHeader.Item(0).出荷伝票原価金額合計 = moModel.ChangedTotalGenka                           '出荷伝票原価金額合計                          
        odtUpHeader.Item(0).出荷伝票発注数量合計 = moModel.ChangedTotalSuryo                           '出荷伝票発注数量合計                          
        ' Tax comes from the changed cost total, the model's rate and the tax category, not from
        ' any amount already stored in the header.
        odtUpHeader.Item(0).出荷伝票原価消費税金額合計 = PfGetTax(moModel.Zeirtisu)                    '出荷伝票原価消費税金額合計                   
        ' Input status is forced to 0 in the header, whatever value the model's 入力状態区分 holds.
        odtUpHeader.Item(0).入力状態区分 = 0
        odtUpHeader.Item(0).発注メモ = moModel.Memo                                                    '発注メモ                             

        ' Returns the same table it was given, changed in place.
        Return odtUpHeader
    End Function

    ''' <summary>
    ''' 明細更新用データテーブル
    ''' </summary>
    ''' <param name="odtUpMeisai"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUPdateMeisai(ByVal odtUpMeisai As GV.B20110.dsDao.実績明細DataTable) As GV.B20110.dsDao.実績明細DataTable
        ' Shortage quantity of the current detail row, recomputed on each pass of the loop.
        Dim inSubtractVal As Decimal = 0

        Dim inShukkasuryo As Decimal = 0
        Dim inTeiseisuryo As Decimal = 0
        ' Loops over the model's detail list, not over the table passed in; each pass creates a
        ' new row from odtUpMeisai's row factory.
        For Each udrMeisai As dsDao.実績明細Row In moModel.MeisaiList
            Dim udrUpMeisai As dsDao.実績明細Row = odtUpMeisai.New実績明細Row
            ' A value that does not parse gives 0, because TryParse sets its result to 0 on
            ' failure; the same holds for the corrected quantity below.
            Decimal.TryParse(udrMeisai.出荷数量.ToString, inShukkasuryo)
            Decimal.TryParse(udrMeisai.訂正後数量.ToString, inTeiseisuryo)
            ' Shortage is shipped minus corrected quantity: shipped 10 and corrected 7 give 3,
            ' while a corrected 12 against a shipped 10 gives -2.
            inSubtractVal = inShukkasuryo - inTeiseisuryo

            udrUpMeisai.欠品数量 = inSubtractVal
            ' The new row takes the input status of the source detail row.
            udrUpMeisai.入力状態区分 = udrMeisai.入力状態区分                                  '編集ができる入力状態区分である
        Next

        Return odtUpMeisai
    End Function

    ''' <summary>
    ''' 税額を算出する
    ''' </summary>
    ''' <returns>税額</returns>
    ''' <remarks></remarks>
    Private Function PfGetTax(ByVal sZeiritsu As String) As Decimal
        ' The rate is a Double because that is the type passed to C_TaxMoneyCalc; the amounts stay
        ' Decimal.
        Dim inZeirtsu As Double = 0        '税率
        Dim inSotozei As Decimal = 0       '外税
        Dim inUtizei As Decimal = 0        '内税
        Dim inTaxmony As Decimal = 0       '税額

        ' Empty or unparseable rate text leaves the rate at 0, since TryParse sets 0 on failure.
        Double.TryParse(sZeiritsu, inZeirtsu)
        inZeirtsu = inZeirtsu     '税率
        ' C_TaxMoneyCalc receives the tax category, the changed cost total and the rate, followed
        ' by the three result variables; of those, only inTaxmony is used afterwards.
        C_TaxMoneyCalc(moModel.ZeikuKbn _
                        , moModel.ChangedTotalGenka _
                        , inZeirtsu _
                        , inSotozei _
                        , inUtizei _
                        , inTaxmony)

        ' Its value becomes the header's cost tax total in GetUpdateHeader.
        Return inTaxmony

    End Function
#End Region


End Class
