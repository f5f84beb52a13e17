Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 登録処理クラス
''' </summary>
''' <remarks>
''' 店舗ごとに納品提案番号を発番し、1店舗1伝票（実績ヘダー1行・明細行ごとに実績明細1行）を1トランザクションで登録する。
''' </remarks>
Public Class clsUpdateBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>送受信ステータス：未送信</summary>
    Private Const C_未送信 As Short = 1

    ''' <summary>ダラー単品区分：単品</summary>
    Private Const C_単品 As String = "J"

    ''' <summary>
    ''' 更新バスを生成する
    ''' </summary>
    ''' <param name="poModel"></param>
    Public Sub New(ByVal poModel As clsMainModel)
        ' poModel is the model the base bus works on; CsSeveralAction reads and writes it through
        ' moModel.
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 登録処理
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Header and detail rows for every store are gathered in these two tables first, and the
        ' database is touched only after the loop has finished.
        Dim dtHeader As New dsDao.実績ヘダーDataTable
        Dim dtMeisai As New dsDao.実績明細DataTable
        Dim apHeader As New dsDaoTableAdapters.実績ヘダーTableAdapter
        Dim apMeisai As New dsDaoTableAdapters.実績明細TableAdapter
        ' The supplier company values written on every header and detail row come from the first
        ' row of this configured table, so that table must hold at least one row.
        Dim drCompany As DataRow = clsAppConfig.Get仕入企業テーブル.Rows(0)

        ' Each store gets its own slip: with TenpoCount 3, three proposal numbers are issued and
        ' three header rows are added. The number is stored in the model before PsAddTenpo runs
        ' because that method reads it from moModel.DenpyoNo.
        For liTenpo As Integer = 0 To moModel.HeadSource.TenpoCount - 1
            moModel.DenpyoNo = clsCommonUtil.Cf_納品提案番号取得(moModel.Dept)
            PsAddTenpo(liTenpo, drCompany, dtHeader, dtMeisai)
        Next

        ' The filled tables are handed to the adapters, and both adapters are then registered for
        ' insert with one multi-table updater, header first and detail second.
        apHeader.SetUpdateTarget(dtHeader)
        apMeisai.SetUpdateTarget(dtMeisai)

        Dim mltblUpdater As New OBDATEC.FW.DBUtil.clsMultiTblUpdater
        mltblUpdater.CsAddInsertList(apHeader, AddressOf apHeader.GetInsertSQL)
        mltblUpdater.CsAddInsertList(apMeisai, AddressOf apMeisai.GetInsertSQL)

        Try
            ' Only the database-operation exception is caught here, and any other exception
            ' reaches the caller.
            mltblUpdater.CsExecuteUpdate()

        Catch ex As FW.CustomException.clsDBOperateException
            ' A number already in use stops the whole registration; nothing is written.
            moModel.SetErrObj(String.Empty, _
                              "rE2032：既に使用されている納品提案番号が発番されました。販売店にお問い合わせて下さい。")

            ' After the loop, moModel.DenpyoNo holds the number issued for the last store, so that
            ' is the number the log records.
            Dim olog As New FW.Logger.clsLogWriter With _
                {.LogKind = "画面操作中", _
                 .LogMsg = String.Format("発行済みの伝票番号です。番号【{0}】", moModel.DenpyoNo)}
            olog.ExecOnlineLog()
        End Try

    End Sub

    ''' <summary>
    ''' 1店舗分の実績ヘダー・実績明細の行を作る（伝票番号は moModel.DenpyoNo）
    ''' </summary>
    Private Sub PsAddTenpo(ByVal piTenpo As Integer, ByVal pdrCompany As DataRow, _
                           ByVal pdtHeader As dsDao.実績ヘダーDataTable, ByVal pdtMeisai As dsDao.実績明細DataTable)
        Dim oHead As dsDao.dtヘッダDataTable = moModel.HeadSource
        Dim oRows As dsDao.dt明細DataTable = moModel.RowSource
        Dim drHeader As dsDao.実績ヘダーRow = pdtHeader.New実績ヘダーRow
        Dim dcBaika As Decimal = 0
        Dim dcGenka As Decimal = 0
        Dim dcSuryo As Decimal = 0
        Dim dcZeikomi As Decimal = 0
        Dim dcZeinuki As Decimal = 0
        Dim dcTax As Decimal = 0
        ' The picker's selection is copied before filtering, so setting RowFilter for each line
        ' never changes a view of the model's own table.
        Dim oView As DataView = moModel.SelectedItems.Copy.DefaultView

        ' Every row of RowSource becomes a detail line for this store, numbered from 1 in table
        ' order, and a line whose quantity for this store is zero still gets a line.
        For liRow As Integer = 0 To oRows.Rows.Count - 1
            Dim drRow As dsDao.dt明細Row = oRows(liRow)
            Dim drMeisai As dsDao.実績明細Row = pdtMeisai.New実績明細Row
            ' The cost price and the delivery quantity are read for this store only, from the same
            ' line.
            Dim dcGentanka As Decimal = oRows.GentankaVal(drRow, piTenpo)
            Dim dcNousu As Decimal = oRows.NouhinSuryoVal(drRow, piTenpo)

            ' The picker's row for this product and store gives the codes.
            oView.RowFilter = String.Format("{0} = '{1}' AND {2} = '{3}'", _
                                            moModel.SelectedItems.商品コード_ＧＴＩＮColumn.ColumnName, drRow.JANコード.Replace("'", "''"), _
                                            moModel.SelectedItems.百貨店店舗ＧＬＮColumn.ColumnName, oHead.TenpoVal(piTenpo).Replace("'", "''"))

            drMeisai.百貨店企業ＧＬＮ = moModel.Dept
            drMeisai.仕入企業ＧＬＮ = pdrCompany("仕入企業ＧＬＮ").ToString
            drMeisai.伝票番号 = moModel.DenpyoNo
            drMeisai.伝票行番号 = liRow + 1
            ' At least one picker row must match the filter. When several rows match, the last one
            ' supplies the department store product code and the trade condition code.
            drMeisai.百貨店商品コード = oView(oView.Count - 1)("百貨店商品コード").ToString
            drMeisai.取引条件コード = oView(oView.Count - 1)("取引条件コード").ToString
            drMeisai.商品コード_ＧＴＩＮ = drRow.JANコード
            drMeisai.取引先型番 = drRow.型番
            drMeisai.商品名称 = drRow.商品名称
            ' "2" is tax-included; the other classes fill the tax-excluded prices.
            If moModel.ZeiKbn = "2" Then
                drMeisai.原単価税込 = dcGentanka
                drMeisai.小売指示売単価税込 = drRow.売単価
            Else
                drMeisai.原単価税抜 = dcGentanka
                drMeisai.小売指示売単価税抜 = drRow.売単価
            End If
            drMeisai.納品提案数量 = dcNousu
            ' When the first matching picker row has no order unit, 発注単位数 is left unset on the
            ' detail line.
            If Not IsDBNull(oView(0)("発注単位数")) Then
                drMeisai.発注単位数 = CInt(oView(0)("発注単位数"))
            End If
            ' CShort throws OverflowException when 入数 lies outside the Short range.
            drMeisai.発注単位入数 = CShort(drRow.入数)
            drMeisai.仕入区分 = moModel.SirKbn
            pdtMeisai.Add実績明細Row(drMeisai)

            ' The selling total uses 売単価 whatever the tax class is. For example, price 1,000 ×
            ' quantity 3 adds 3,000 to dcBaika and 3 to dcSuryo.
            dcBaika += drRow.売単価 * dcNousu
            dcGenka += dcGentanka * dcNousu
            dcSuryo += dcNousu
        Next

        ' The header is filled after the loop so that the three totals include every line.
        drHeader.百貨店企業ＧＬＮ = moModel.Dept
        drHeader.百貨店企業コード = moModel.DeptCd
        drHeader.百貨店企業名 = moModel.DeptNm
        drHeader.仕入企業ＧＬＮ = pdrCompany("仕入企業ＧＬＮ").ToString
        drHeader.仕入企業コード = pdrCompany("仕入企業コード").ToString
        drHeader.仕入企業名 = pdrCompany("仕入企業名称").ToString
        drHeader.送受信ステータス = C_未送信
        drHeader.ダラー単品区分 = C_単品
        ' The proposal number doubles as the slip number.
        drHeader.伝票番号 = moModel.DenpyoNo
        drHeader.納品提案番号 = moModel.DenpyoNo
        drHeader.発注集約管理番号 = moModel.HatyuSyuyakuBangou
        drHeader.販売場所コード = moModel.HanbaiBasyo
        drHeader.品別番号 = oHead.HinVal(piTenpo)
        drHeader.仕入区分 = moModel.SirKbn
        drHeader.仕入区分名称 = moModel.SirKbnNm
        ' Both dates are parsed with the current culture, and text that cannot be parsed throws
        ' FormatException before any row is written.
        drHeader.納入提案日 = Date.Parse(moModel.NounyuKiboubi)
        drHeader.発注希望日 = Date.Parse(moModel.HatyuKiboubi)
        drHeader.発注形態 = moModel.HatyuKeitai
        drHeader.発注メモ = moModel.Tekiyou
        drHeader.仕入企業事業所ＧＬＮ = pdrCompany("仕入企業事業所ＧＬＮ").ToString
        drHeader.仕入企業事業所コード = pdrCompany("仕入企業事業所コード").ToString
        drHeader.販売場所区分 = moModel.HanbaibasyoKbn
        drHeader.店出場所コード = oHead.MiseVal(piTenpo)
        drHeader.店出場所名 = oHead.MiseNmVal(piTenpo)
        drHeader.売場名 = oHead.HinNmVal(piTenpo)
        drHeader.直接納品先ＧＬＮ = oHead.NouVal(piTenpo)
        drHeader.直接納品場所名 = oHead.NouNmVal(piTenpo)
        drHeader.納入先ＧＬＮ = oHead.TenpoVal(piTenpo)
        drHeader.納入先名称 = oHead.TenpoNmVal(piTenpo)
        drHeader.商品出荷元ＧＬＮ = pdrCompany("商品出荷元ＧＬＮ").ToString
        drHeader.税区分 = moModel.ZeiKbn
        ' The tax rate string must parse as a Decimal, because it feeds the tax calculation below.
        drHeader.税率 = Decimal.Parse(moModel.Zeiritu)
        drHeader.納品提案売価金額合計 = dcBaika
        drHeader.納品提案原価金額合計 = dcGenka
        drHeader.納品提案発注数量合計 = dcSuryo
        ' Tax is worked out once from the cost total, not summed per line.
        clsCommonUtil.C_TaxMoneyCalc(moModel.ZeiKbn, dcGenka, drHeader.税率, dcZeikomi, dcZeinuki, dcTax)
        drHeader.納品提案原価消費税金額合計 = dcTax
        ' The header row is added only after its detail lines, so a store whose line loop throws
        ' adds no header.
        pdtHeader.Add実績ヘダーRow(drHeader)
    End Sub

End Class
