' Builds and inserts product-master profile rows when the Update button is pressed.
' CsSeveralAction calls GetUpdateTable, which pairs every selected row of moModel.Catalog with
' every row of moModel.Profile and adds supplier data from the first row of the company master.
' The resulting table is handed to a table adapter, registered for insert with clsMultiTblUpdater,
' and executed. If that adapter reports a failed row, ErrKizonData receives a message that
' identifies the row.
Imports OBDATEC.FW.DBUtil
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.frmBase
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.CustomException

Public Class clsUpdateProfileBus
    Inherits clsBaseBus(Of clsMainModel)
    Private mdsSelectedCatalog As dsSyohinMstDao.単品_型番DataTable = Nothing
    Private mdsSelectedProfile As dsSyohinMstDao.プロファイル情報DataTable = Nothing

    Private mErrKizonData As String = String.Empty
    ''' <summary>
    ''' Stays empty unless CsSeveralAction caught a clsDBOperateException from its own adapter. It
    ''' then holds three CrLf-separated lines with the failing row's key values.
    ''' </summary>
    Public Property ErrKizonData() As String
        Get
            Return mErrKizonData
        End Get
        Set(ByVal value As String)
            mErrKizonData = value
        End Set
    End Property

    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub
    ''' <summary>
    ''' [このイベントで処理を完結]
    ''' Updateボタン押下時の処理を行う。
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim udtUpdateTbl As dsSyohinMstDao.商品マスタ_プロファイルDataTable = Nothing
        Dim udtTableAdapter As New dsSyohinMstDaoTableAdapters.商品マスタ_プロファイルTableAdapter
        Dim clsMtU As New clsMultiTblUpdater

        ' The table is fully built before the adapter is given it. CsAddInsertList registers the
        ' adapter's GetInsertSQL so that CsExecuteUpdate inserts these rows.
        udtUpdateTbl = GetUpdateTable()
        udtTableAdapter.SetUpdateTarget(udtUpdateTbl)
        clsMtU.CsAddInsertList(udtTableAdapter, AddressOf udtTableAdapter.GetInsertSQL)
        Try
            clsMtU.CsExecuteUpdate()
        Catch ex As clsDBOperateException
            ' ex.RowIndex is used as an index into udtUpdateTbl, which matches because this same
            ' table was set as the adapter's update target.
            If ex.Adapter Is udtTableAdapter Then
                ' The label for 品別番号 comes from moModel.HinN rather than a fixed string.
                mErrKizonData = "【型番】" + udtUpdateTbl.Item(ex.RowIndex).取引先型番 + "【JAN】" + udtUpdateTbl.Item(ex.RowIndex).商品コード_ＧＴＩＮ + ControlChars.CrLf _
                + "【店舗】" + udtUpdateTbl.Item(ex.RowIndex).店舗コード + "【有効日】" + CStr(udtUpdateTbl.Item(ex.RowIndex).有効日) + ControlChars.CrLf _
                + "【" + moModel.HinN + "】" + udtUpdateTbl.Item(ex.RowIndex).品別番号
            End If
        End Try
    End Sub

    Private Function GetUpdateTable() As dsSyohinMstDao.商品マスタ_プロファイルDataTable
        Dim udtUpdateTbl As dsSyohinMstDao.商品マスタ_プロファイルDataTable = New dsSyohinMstDao.商品マスタ_プロファイルDataTable
        Dim udtUpdateRow As dsSyohinMstDao.商品マスタ_プロファイルRow = Nothing

        Dim paramtbl As dsSyohinMstDao.企業情報マスタDataTable = New dsSyohinMstDao.企業情報マスタDataTable
        Dim paramadapter As dsSyohinMstDaoTableAdapters.企業情報マスタTableAdapter = New dsSyohinMstDaoTableAdapters.企業情報マスタTableAdapter
        Dim sireGLN As String = String.Empty
        Dim sireTuCD As String = String.Empty

        ' Only Item(0) is read afterwards, so the company master must return at least one row or
        ' the indexing throws.
        paramadapter.Fill(paramtbl)

        sireGLN = paramtbl.Item(0).仕入企業事業所ＧＬＮ
        ' A null code is stored as an empty string, so every generated row gets a non-null value.
        If Not paramtbl.Item(0).Is仕入企業事業所コードNull Then
            sireTuCD = paramtbl.Item(0).仕入企業事業所コード
        Else
            sireTuCD = String.Empty
        End If

        ' This builds a cross product: 2 selected catalog rows and 3 profile rows give 6 rows.
        For Each row As dsSyohinMstDao.単品_型番Row In moModel.Catalog.Rows
            If row.選択 Then
                For Each profileRow As dsSyohinMstDao.プロファイル情報Row In moModel.Profile.Rows
                    udtUpdateRow = udtUpdateTbl.New商品マスタ_プロファイルRow
                    udtUpdateRow.取引先型番 = row.取引先型番
                    udtUpdateRow.商品コード_ＧＴＩＮ = row.商品コード_ＧＴＩＮ
                    udtUpdateRow.百貨店企業ＧＬＮ = moModel.DepartCd
                    udtUpdateRow.百貨店店舗ＧＬＮ = profileRow.店舗GLN
                    udtUpdateRow.品別番号 = profileRow.品別番号
                    ' 有効日 is text parsed with the current culture; unparsable text throws here.
                    udtUpdateRow.有効日 = DateTime.Parse(profileRow.有効日)

                    udtUpdateRow.百貨店商品コード = profileRow.百貨店商品コード
                    If Not profileRow.Is百貨店商品補助コードNull Then
                        udtUpdateRow.百貨店補助コード = profileRow.百貨店商品補助コード
                    End If
                    udtUpdateRow.取引条件コード = profileRow.取引条件コード
                    udtUpdateRow.仕入区分 = profileRow.仕入区分

                    udtUpdateRow.仕入企業事業所ＧＬＮ = sireGLN
                    udtUpdateRow.仕入企業事業所コード = sireTuCD
                    udtUpdateRow.原価算出区分 = profileRow.原価算出区分
                    ' When 原価 is null, no cost column is set on the row.
                    If Not profileRow.Is原価Null Then
                        ' "01" means 原価 is a unit cost stored directly. Any other value treats it
                        ' as a rate: it is stored in 原価率 and converted with JAN売価 by
                        ' C_CostPriceCalc.
                        If profileRow.原価入力区分 = "01" Then
                            ' 税区分 "2" fills the tax-inclusive column, and any other value fills
                            ' the tax-exclusive one.
                            If row.税区分 <> "2" Then
                                udtUpdateRow.店別原単価税抜 = profileRow.原価
                            Else
                                udtUpdateRow.店別原単価税込 = profileRow.原価
                            End If
                        Else
                            Dim dGentanka As Decimal
                            udtUpdateRow.原価率 = profileRow.原価
                            clsCommonUtil.C_CostPriceCalc(profileRow.原価算出区分, row.JAN売価, profileRow.原価, dGentanka)
                            If row.税区分 <> "2" Then
                                udtUpdateRow.店別原単価税抜 = dGentanka
                            Else
                                udtUpdateRow.店別原単価税込 = dGentanka
                            End If
                        End If
                    End If

                    ' Every generated row starts with 送信ステータス 1.
                    udtUpdateRow.送信ステータス = 1
                    udtUpdateRow.店舗コード = profileRow.店舗コード
                    udtUpdateTbl.Add商品マスタ_プロファイルRow(udtUpdateRow)
                Next
            End If
        Next

        Return udtUpdateTbl
    End Function

End Class
