' Writes the proposal held in ClsMainModel to the stored 実績ヘダー and 実績明細 tables in one batch.
' GetUpdateHeader builds a single header row from the model's fields, dates and totals, calling
' PfGetTax for the cost tax total, and GetUpdateMeisai builds one detail row per TeianList row.
' Both tables are handed to their table adapters and registered with a clsMultiTblUpdater, as
' update, insert and delete work in update mode or as inserts otherwise, and then run together. A
' clsDBOperateException becomes an error on the model plus a log entry instead of propagating.
Imports OBDATEC.FW.MVCCommon

Public Class clsUpdateBus
    Inherits clsBaseBus(Of ClsMainModel)

    Private mZeiKbn As String = String.Empty

    ''' <summary>
    ''' 更新バスを生成する
    ''' </summary>
    ''' <param name="poModel"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal poModel As ClsMainModel)

        '基底クラスのNewを必ず呼び出すこと
        MyBase.New(poModel)

    End Sub

    ''' <summary>
    ''' 更新内容を指定する
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub CsSeveralAction()

        Dim dtUpdateHeader As dsDao.実績ヘダーDataTable = Nothing
        Dim apUpdateHeader As New dsDaoTableAdapters.実績ヘダーTableAdapter()

        Dim dtUpdateMeisai As dsDao.実績明細DataTable = Nothing
        Dim apUpdateMeisai As New dsDaoTableAdapters.実績明細TableAdapter()


        ' The header is built before the detail rows, and each table is passed to its adapter
        ' before either one is registered with the updater.
        dtUpdateHeader = GetUpdateHeader()
        apUpdateHeader.SetUpdateTarget(dtUpdateHeader)

        dtUpdateMeisai = GetUpdateMeisai()
        apUpdateMeisai.SetUpdateTarget(dtUpdateMeisai)

        Dim mltblUpdater As New OBDATEC.FW.DBUtil.clsMultiTblUpdater

        ' In emSysInputMode.Update each table gets update, insert and delete SQL builders; in any
        ' other mode only the insert builders are registered, header first.
        If moModel.InputMode = emSysInputMode.Update Then
            mltblUpdater.CsAddDelUpsertList(apUpdateHeader, _
                                            AddressOf apUpdateHeader.CreateUpdateSQL, _
                                            AddressOf apUpdateHeader.GetInsertSQL, _
                                            AddressOf apUpdateHeader.CreateDeleteSQL)

            mltblUpdater.CsAddDelUpsertList(apUpdateMeisai, _
                                            AddressOf apUpdateMeisai.CreateUpdateSQL, _
                                            AddressOf apUpdateMeisai.GetInsertSQL, _
                                            AddressOf apUpdateMeisai.CreateDeleteSQL)
        Else
            mltblUpdater.CsAddInsertList(apUpdateHeader, AddressOf apUpdateHeader.GetInsertSQL)
            mltblUpdater.CsAddInsertList(apUpdateMeisai, AddressOf apUpdateMeisai.GetInsertSQL)
        End If


        Try
            ' Header and detail changes run in this single call, after both have been registered.
            mltblUpdater.CsExecuteUpdate()

        Catch ex As FW.CustomException.clsDBOperateException
            ' On a database operation failure the error is placed on the model for the caller,
            ' with a message that the proposal number is already in use; other exception types are
            ' not caught here.
            moModel.SetErrObj(String.Empty, _
                              "rE2032：既に使用されている納品提案番号が発番されました。販売店にお問い合わせて下さい。")

            ' ex.RowIndex indexes the header table to log its 伝票番号; the table built by
            ' GetUpdateHeader holds exactly one row.
            Dim olog As New FW.Logger.clsLogWriter With _
                {.LogKind = "画面操作中", _
                 .LogMsg = String.Format("発行済みの伝票番号です。番号【{0}】", _
                                         dtUpdateHeader(ex.RowIndex).伝票番号)}
            olog.ExecOnlineLog()
        End Try


    End Sub

    ''' <summary>
    ''' ヘッダの更新内容を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUpdateHeader() As dsDao.実績ヘダーDataTable

        ' Builds exactly one header row from the model.
        Dim dtActual As New dsDao.実績ヘダーDataTable
        Dim drActual As dsDao.実績ヘダーRow = Nothing

        drActual = dtActual.New実績ヘダーRow()

        drActual.百貨店企業ＧＬＮ = moModel.CompanyGln
        drActual.百貨店企業コード = moModel.CompanyCode
        drActual.百貨店企業名 = moModel.CompanyName
        drActual.仕入企業ＧＬＮ = moModel.ShiireKigyouGln
        drActual.仕入企業コード = moModel.ShiireKigyouCode
        drActual.仕入企業名 = moModel.ShiireKigyouName
        drActual.送受信ステータス = moModel.Status
        drActual.ダラー単品区分 = moModel.DTKbn
        ' 伝票番号 and 納品提案番号 both take NouhinTeianNo.
        drActual.伝票番号 = moModel.NouhinTeianNo
        drActual.納品提案番号 = moModel.NouhinTeianNo
        drActual.発注集約管理番号 = moModel.HachuSyuuyakuNo
        drActual.販売場所コード = moModel.HanbaiBasyoCode
        drActual.品別番号 = moModel.Hinbetsu
        drActual.売場名 = moModel.UribaMei
        drActual.仕入区分 = moModel.ShiireKbn
        drActual.仕入区分名称 = moModel.ShiireKbnName
        drActual.発注メモ = moModel.HachuMemo

        Dim Temp As DateTime = Nothing
        Dim updateDateTime As String = moModel.NounyuTeianDateTxt

        Dim sOptMsg As String = String.Empty
        ' Converts the yyyy/MM/dd text back into a DateTime held in Temp; the message output
        ' sOptMsg is not read afterwards.
        FW.CommonProc.clsCommonUtil.C_ChangeDateTimeChar(updateDateTime, sOptMsg, Temp)

        drActual.納入提案日 = Temp

        updateDateTime = moModel.HachuKibouDateTxt

        sOptMsg = String.Empty
        FW.CommonProc.clsCommonUtil.C_ChangeDateTimeChar(updateDateTime, sOptMsg, Temp)

        drActual.発注希望日 = Temp

        drActual.発注形態 = moModel.HachuKeitai
        drActual.仕入企業事業所ＧＬＮ = moModel.ShiireKigyouOfficeGln
        drActual.仕入企業事業所コード = moModel.ShiireKigyouOfficeCode
        drActual.販売場所区分 = moModel.HanbaiBasyoKbn
        drActual.店出場所コード = moModel.MisedashiBasyoCode
        drActual.店出場所名 = moModel.MisedashiBasyoName
        drActual.直接納品先ＧＬＮ = moModel.DNouhinBasyoGln
        drActual.直接納品場所名 = moModel.DNouhinBasyoName
        drActual.納入先ＧＬＮ = moModel.NounyuusakiGln
        drActual.納入先名称 = moModel.NounyuusakiName
        drActual.商品出荷元ＧＬＮ = moModel.SyukkamotoGln
        drActual.税区分 = moModel.ZeikuKbn
        ' Decimal.Parse throws on empty or non-numeric text, so Zeirtisu must hold the rate before
        ' an update.
        drActual.税率 = Decimal.Parse(moModel.Zeirtisu)
        ' The totals go through ToString and Decimal.Parse under the same culture, which gives
        ' back the same decimal value.
        drActual.納品提案売価金額合計 = Decimal.Parse(moModel.TeianBaikaTotal.ToString())
        drActual.納品提案原価金額合計 = Decimal.Parse(moModel.TeianGenkaTotal.ToString())
        drActual.納品提案発注数量合計 = Decimal.Parse(moModel.teianSuryouTotal.ToString())

        ' PfGetTax derives the cost tax total from TeianGenkaTotal, Zeirtisu and ZeikuKbn.
        drActual.納品提案原価消費税金額合計 = PfGetTax()

        drActual.入力状態区分 = moModel.入力状態区分

        dtActual.Add実績ヘダーRow(drActual)

        Return dtActual

    End Function

    ''' <summary>
    ''' 明細の更新内容を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUpdateMeisai() As dsDao.実績明細DataTable


        ' Produces one detail row per TeianList row, in list order, each keyed by CompanyGln,
        ' ShiireKigyouGln and NouhinTeianNo.
        Dim dtActualMeisai As New dsDao.実績明細DataTable
        Dim drActualMeisai As dsDao.実績明細Row = Nothing
        Dim sSql As String = String.Empty

        For Each drTeian As dsDao.提案入力Row In moModel.TeianList.Rows

            drActualMeisai = dtActualMeisai.New実績明細Row

            drActualMeisai.百貨店企業ＧＬＮ = moModel.CompanyGln
            drActualMeisai.仕入企業ＧＬＮ = moModel.ShiireKigyouGln
            drActualMeisai.伝票番号 = moModel.NouhinTeianNo

            ' For one special-cased GLN constant, 仕入伝票番号 is Mid(NouhinTeianNo, 7, 6), the six
            ' characters from position 7. A 12-character number "AAAAAA123456" gives "123456"; a
            ' shorter number gives fewer characters, or none.
            If moModel.CompanyGln = FW.CommonProc.clsCommonUtil.近鉄ＧＬＮ Then
                ' 仕入伝票番号を格納
                drActualMeisai.仕入伝票番号 = Mid(moModel.NouhinTeianNo, 7, 6)

                ' 行番号を格納
                drActualMeisai.仕入伝票行番号 = drTeian.行
            End If

            drActualMeisai.百貨店商品コード = drTeian.百貨店商品コード
            drActualMeisai.取引条件コード = drTeian.取引条件コード
            If Not drTeian.Is百貨店商品補助コードNull Then
                drActualMeisai.百貨店商品補助コード = drTeian.百貨店商品補助コード
            End If
            drActualMeisai.取引先型番 = drTeian.型番
            If Not drTeian.Is型番補助Null Then
                drActualMeisai.取引先型番補助 = drTeian.型番補助
            End If
            drActualMeisai.納品提案数量 = drTeian.納品提案数量
            If Not drTeian.Is行Null Then
                drActualMeisai.伝票行番号 = drTeian.行
            End If

            ' Unit prices go to the tax-excluded columns for codes "1", "3" and "4" and to the
            ' tax-included columns for "2"; any other code leaves both price pairs unset.
            If moModel.ZeikuKbn = "1" Then
                drActualMeisai.原単価税抜 = drTeian.原単価
                drActualMeisai.小売指示売単価税抜 = drTeian.売単価
            End If
            If moModel.ZeikuKbn = "2" Then
                drActualMeisai.原単価税込 = drTeian.原単価
                drActualMeisai.小売指示売単価税込 = drTeian.売単価
            End If

            '免税（非課税）の場合

            If moModel.ZeikuKbn = "3" Or moModel.ZeikuKbn = "4" Then
                drActualMeisai.原単価税抜 = drTeian.原単価
                drActualMeisai.小売指示売単価税抜 = drTeian.売単価
            End If

            If Not drTeian.Is商品名称Null Then
                drActualMeisai.商品名称 = drTeian.商品名称
            End If

            ' With DTKbn "J", product attributes are copied wherever they are not null; otherwise
            ' only the order unit fields are set, taken from the model.
            If moModel.DTKbn = "J" Then

                If Not drTeian.IsＪＡＮNull Then
                    drActualMeisai.商品コード_ＧＴＩＮ = drTeian.ＪＡＮ
                End If

                If Not drTeian.Is商品名称半角カナNull Then
                    drActualMeisai.商品名称半角カナ = drTeian.商品名称半角カナ
                End If

                If Not drTeian.Is標準カラーコードNull Then
                    drActualMeisai.標準カラーコード = drTeian.標準カラーコード
                End If
                If Not drTeian.IsメーカーカラーコードNull Then
                    drActualMeisai.メーカーカラーコード = drTeian.メーカーカラーコード
                End If
                If Not drTeian.Isカラー名称半角カナNull Then
                    drActualMeisai.カラー名称半角カナ = drTeian.カラー名称半角カナ
                End If
                If Not drTeian.Isカラー名称Null Then
                    drActualMeisai.カラー名称 = drTeian.カラー名称
                End If
                If Not drTeian.Is共通サイズコードNull Then
                    drActualMeisai.共通サイズコード = drTeian.共通サイズコード
                End If
                If Not drTeian.IsメーカーサイズコードNull Then
                    drActualMeisai.メーカーサイズコード = drTeian.メーカーサイズコード
                End If
                If Not drTeian.Isサイズ名称半角カナNull Then
                    drActualMeisai.サイズ名称半角カナ = drTeian.サイズ名称半角カナ
                End If
                If Not drTeian.Isサイズ名称Null Then
                    drActualMeisai.サイズ名称 = drTeian.サイズ名称
                End If
                If Not drTeian.Is発注単位数Null Then
                    '発注数量÷入数、小数点切り上げ
                    If moModel.CompanyGln = FW.CommonProc.clsCommonUtil.京王ＧＬＮ Then
                        ' For one GLN, the unit count is the quantity divided by pieces per unit,
                        ' rounded up: 25 pieces at 12 per unit give Ceiling(2.083…) = 3.
                        drActualMeisai.発注単位数 = Math.Ceiling(drTeian.納品提案数量 / drTeian.発注単位入数)
                    Else
                        drActualMeisai.発注単位数 = drTeian.発注単位数
                    End If
                End If
                If Not drTeian.Is発注単位入数Null Then
                    drActualMeisai.発注単位入数 = drTeian.発注単位入数
                End If
            Else
                '発注商品マスタは空なので、提案データの発注数量とする
                If moModel.CompanyGln = FW.CommonProc.clsCommonUtil.京王ＧＬＮ Then
                    ' For that same GLN, outside "J" the unit count is the proposed quantity
                    ' itself; other GLNs parse hachuTani, which must then be numeric.
                    drActualMeisai.発注単位数 = drTeian.納品提案数量
                Else
                    drActualMeisai.発注単位数 = decimal.Parse(moModel.hachuTani)
                End If

                drActualMeisai.発注単位入数 = decimal.Parse(moModel.hachuTaniIrisu)
            End If

            ' Each row carries its own 入力状態区分, as set in TeianList, while the header takes the
            ' model-wide value.
            drActualMeisai.入力状態区分 = drTeian.入力状態区分
            drActualMeisai.ダラー単品区分 = moModel.DTKbn
            dtActualMeisai.Add実績明細Row(drActualMeisai)
        Next

        Return dtActualMeisai

    End Function

    ''' <summary>
    ''' 明細の消費税を計算する
    ''' </summary>
    ''' <remarks></remarks>
    Private Function PfGetTax() As Decimal

        ' Computes the consumption tax on the cost total through C_TaxMoneyCalc, which fills the
        ' tax-included, tax-excluded and tax variables; only the tax is returned.
        Dim 納品提案金額 As Decimal = 0
        Dim 消費税率 As Double = 0
        Dim 税込み金額 As Decimal = 0
        Dim 税抜き金額 As Decimal = 0
        Dim 消費税 As Decimal = 0

        ' TryParse of the decimal's own text gives back the same value. The rate on the next line
        ' is parsed with Decimal.Parse and widened to Double, so an empty Zeirtisu throws here as
        ' well.
        Decimal.TryParse(moModel.TeianGenkaTotal.ToString(), 納品提案金額)

        消費税率 = Decimal.Parse(moModel.Zeirtisu)

        OBDATEC.FW.CommonProc.clsCommonUtil.C_TaxMoneyCalc(moModel.ZeikuKbn, 納品提案金額, 消費税率, 税込み金額, 税抜き金額, 消費税)

        PfGetTax = 消費税

    End Function

End Class
