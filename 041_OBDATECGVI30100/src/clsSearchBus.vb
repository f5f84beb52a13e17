' Builds the on-screen grid and the CSV export for a daily receipt-based sales summary over the
' model's TermDate1 to TermDate2 range. The constructor fixes a check type, and CsSeveralAction
' dispatches on it. Search loads item rows and per-day rows through two table adapters, then lays
' them out with one column triple per day. It stores both raw tables and the grid table on the
' model. CsvOut rebuilds an export table from those stored raw tables, using a longer layout when
' IsTanpin is true, and GetCSVData hands that table to the CSV output interface, so CsvOut depends
' on an earlier Search on the same model.
Imports OBDATEC.GV.I30100.clsMainModel.menFunctionType
Imports OBDATEC.GV.I30100.clsMainModel.menGridType

Public Class clsSearchBus
    Inherits OBDATEC.FW.MVCCommon.clsBaseBus(Of clsMainModel)
    Implements OBDATEC.GV.C10130.ICSVOutput

    ''' <summary>処理タイプ</summary>
    Public Enum menCheckType
        ''' <summary>
        ''' Passed to the constructor as a plain integer; a value other than these two makes
        ''' CsSeveralAction do nothing after the message reset.
        ''' </summary>
        Search = 1
        CsvOut = 2
    End Enum

    ''' <summary>処理タイプ</summary>
    Private mCheckType As Integer

    ''' <summary>コンストラクタ</summary>
    ''' <param name="pintCheckType">処理タイプ</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal pintCheckType As Integer)
        MyBase.New(poModel)
        mCheckType = pintCheckType
    End Sub

    ''' <summary>処理実行</summary>
    Protected Overrides Sub CsSeveralAction()

        Call moModel.InitModelMsg()

        Select Case mCheckType
            Case menCheckType.Search            '検索処理
                Call PsGetListData()
            Case menCheckType.CsvOut            'CSV出力処理
                ' Both export branches read the same stored TanpinData and DailyData; IsTanpin
                ' only decides which descriptive columns the export carries.
                If moModel.IsTanpin Then
                    Call PsGetCsvDataTanpin()
                Else
                    Call PsGetCsvDataDollar()
                End If
        End Select

    End Sub

    ''' <summary>CSV出力データ</summary>
    Public Function GetCSVData() As DataTable Implements OBDATEC.GV.C10130.ICSVOutput.GetCSVData
        ' Only a CsvOut run assigns CsvData, so this returns the table built by the most recent
        ' such run.
        Return moModel.CsvData
    End Function

#Region "データ取得・整形関連"
    ''' <summary>一覧データを取得します。</summary>
    Private Sub PsGetListData()

        Dim dt As DataTable
        Dim dtTanpin As dsDao2.日別売上レシート集計_単品DataTable
        Dim dtDaily As dsDao2.日別売上レシート集計_日別DataTable
        Dim dr As DataRow
        Dim drDailys() As DataRow
        Dim drDaily As dsDao2.日別売上レシート集計_日別Row
        Dim dtTermDate1 As Date
        Dim dtTermDate2 As Date
        Dim intDateCount As Integer = 0
        ' Ten to the power zero is 1, so the Floor calls below just drop the fraction without
        ' shifting decimals: 12.7 becomes 12 and -1.5 becomes -2.
        Dim multiply As Double = Math.Pow(10.0, 0)

        '取得
        dtTanpin = New dsDao2.日別売上レシート集計_単品DataTable
        With New dsDao2TableAdapters.日別売上レシート集計_単品TableAdapter
            .Fill(dtTanpin, moModel)
        End With

        dtDaily = New dsDao2.日別売上レシート集計_日別DataTable
        With New dsDao2TableAdapters.日別売上レシート集計_日別TableAdapter
            .Fill(dtDaily, moModel)
        End With

        '整形
        dt = dtTanpin.Copy
        dt.Columns.Add("型番他")
        ' DateTime.Parse uses the current culture and throws if either term string is not a date.
        dtTermDate1 = DateTime.Parse(moModel.TermDate1)
        dtTermDate2 = DateTime.Parse(moModel.TermDate2)

        ' Adds one numbered triple per calendar day, both ends included; a three-day range yields
        ' suffixes 1, 2 and 3, and a start after the end adds none.
        Do Until dtTermDate1 > dtTermDate2
            intDateCount += 1

            dt.Columns.Add("合計売上数量" & intDateCount, GetType(Decimal))
            dt.Columns.Add("合計実売金額税抜" & intDateCount, GetType(Decimal))
            dt.Columns.Add("合計実売金額税込" & intDateCount, GetType(Decimal))

            dtTermDate1 = dtTermDate1.AddDays(1)
        Loop

        ' Reset because the loop above moved it past TermDate2; it is the base used below to turn
        ' each sale date into a column suffix.
        dtTermDate1 = DateTime.Parse(moModel.TermDate1)

        For Each dr In dt.Rows

            If moModel.IsTanpin Then
                dr.Item("型番他") = String.Format("{0}／{1}／{2}", _
                                                  dr.Item("取引先型番"), _
                                                  dr.Item("カラー名称"), _
                                                  dr.Item("サイズ名称"))
            Else
                ' Non-item rows label themselves by store product code and trade condition code,
                ' and the GTIN is blanked in this grid copy only.
                dr.Item("商品コード_ＧＴＩＮ") = DBNull.Value
                dr.Item("型番他") = String.Format("{0}／{1}", _
                                                  dr.Item("百貨店商品コード"), _
                                                  dr.Item("取引条件コード"))
            End If

            ' Finds the daily rows for this item row by six key columns; text keys are quoted,
            ' while the two unit prices are compared as numbers.
            drDailys = dtDaily.Select(String.Format("商品コード='{0}' AND 計上店舗ＧＬＮ='{1}' AND 品別番号='{2}' AND 実売単価税抜={3} AND 実売単価税込={4} AND 売上取引区分='{5}'", _
                                                    dr.Item("商品コード"), _
                                                    dr.Item("計上店舗ＧＬＮ"), _
                                                    dr.Item("品別番号"), _
                                                    dr.Item("実売単価税抜"), _
                                                    dr.Item("実売単価税込"), _
                                                    dr.Item("売上取引区分")))

            If Not dr.Item("帳簿在庫数量").Equals(DBNull.Value) Then
                ' Truncates the stock quantity and writes it back as text.
                dr.Item("帳簿在庫数量") = (Math.Floor((Double.Parse(dr.Item("帳簿在庫数量").ToString) * multiply))).ToString
            End If

            For Each drDaily In drDailys
                ' Day offset from the range start plus one: a sale on the third day gives 2 + 1 =
                ' 3. A sale date outside the range names a column that was never added, so daily
                ' rows must fall within TermDate1 to TermDate2.
                intDateCount = drDaily.売上日.Subtract(dtTermDate1).Days + 1

                dr.Item("合計売上数量" & intDateCount) = drDaily.合計売上数量

                ' Re-reads the value just assigned, so a null daily quantity stays null and only
                ' non-null quantities are truncated; the two amounts are copied as they are.
                If Not dr.Item("合計売上数量" & intDateCount).Equals(DBNull.Value) Then
                    dr.Item("合計売上数量" & intDateCount) = (Math.Floor((Double.Parse(dr.Item("合計売上数量" & intDateCount).ToString) * multiply))).ToString
                End If

                dr.Item("合計実売金額税抜" & intDateCount) = drDaily.合計実売金額税抜
                dr.Item("合計実売金額税込" & intDateCount) = drDaily.合計実売金額税込
            Next
        Next

        '画面表示用データをモデルに格納
        moModel.TanpinData = dtTanpin
        ' The raw tables are kept so the CSV routines rebuild export rows from them rather than
        ' from the formatted grid.
        moModel.DailyData = dtDaily
        moModel.ListData = dt

    End Sub

    ''' <summary>
    ''' Builds the item-level export: thirteen fixed columns, then quantity, tax-excluded and
    ''' tax-included columns for each day, filled from the tables the last Search stored.
    ''' </summary>
    Private Sub PsGetCsvDataTanpin()
        Dim dtTanpin As dsDao2.日別売上レシート集計_単品DataTable = moModel.TanpinData
        Dim dtDaily As dsDao2.日別売上レシート集計_日別DataTable = moModel.DailyData
        Dim drDaily As dsDao2.日別売上レシート集計_日別Row
        Dim dt As New DataTable
        Dim drNew As DataRow
        Dim drDailys() As DataRow
        Dim dtTermDate1 As Date
        Dim dtTermDate2 As Date

        dt.Columns.Add("百貨店企業名")
        dt.Columns.Add("取引先型番")
        dt.Columns.Add("カラー名称")
        dt.Columns.Add("サイズ名称")
        dt.Columns.Add("商品コード_ＧＴＩＮ")
        dt.Columns.Add("店舗コード")
        dt.Columns.Add("計上店舗名")
        dt.Columns.Add("品別番号")
        dt.Columns.Add("実売単価税抜", GetType(Decimal))
        dt.Columns.Add("実売単価税込", GetType(Decimal))
        dt.Columns.Add("取引区分")
        dt.Columns.Add("在庫日付", GetType(Date))
        dt.Columns.Add("帳簿在庫数量", GetType(Decimal))

        dtTermDate1 = DateTime.Parse(moModel.TermDate1)
        dtTermDate2 = DateTime.Parse(moModel.TermDate2)
        Do Until dtTermDate1 > dtTermDate2

            ' Day columns are named by month and day only, so a range longer than a year repeats a
            ' name and Columns.Add throws; the same format strings locate these columns when rows
            ' are filled.
            dt.Columns.Add(dtTermDate1.ToString("MM/dd(数量)"), GetType(Decimal))
            dt.Columns.Add(dtTermDate1.ToString("MM/dd(税抜金額)"), GetType(Decimal))
            dt.Columns.Add(dtTermDate1.ToString("MM/dd(税込金額)"), GetType(Decimal))

            dtTermDate1 = dtTermDate1.AddDays(1)
        Loop

        For Each drTanpin As dsDao2.日別売上レシート集計_単品Row In dtTanpin.Rows
            drNew = dt.NewRow

            ' Indexes 0 to 12 must stay aligned with the order in which the fixed columns were
            ' added above; the day columns start at index 13.
            drNew(0) = drTanpin.Item("百貨店企業名")
            drNew(1) = drTanpin.Item("取引先型番")
            drNew(2) = drTanpin.Item("カラー名称")
            drNew(3) = drTanpin.Item("サイズ名称")
            drNew(4) = drTanpin.Item("商品コード_ＧＴＩＮ")
            drNew(5) = drTanpin.Item("百貨店店舗コード")
            drNew(6) = drTanpin.Item("百貨店店舗略称名")
            drNew(7) = drTanpin.Item("品別番号")
            drNew(8) = drTanpin.Item("実売単価税抜")
            drNew(9) = drTanpin.Item("実売単価税込")
            drNew(10) = drTanpin.Item("取引区分_表示用")
            drNew(11) = drTanpin.Item("在庫日付")
            drNew(12) = drTanpin.Item("帳簿在庫数量")

            ' Each day starts at zero, so days with no matching daily row export 0 rather than an
            ' empty field.
            dtTermDate1 = DateTime.Parse(moModel.TermDate1)
            dtTermDate2 = DateTime.Parse(moModel.TermDate2)
            Do Until dtTermDate1 > dtTermDate2

                drNew(dtTermDate1.ToString("MM/dd(数量)")) = 0
                drNew(dtTermDate1.ToString("MM/dd(税抜金額)")) = 0
                drNew(dtTermDate1.ToString("MM/dd(税込金額)")) = 0

                dtTermDate1 = dtTermDate1.AddDays(1)
            Loop

            drDailys = dtDaily.Select(String.Format("商品コード='{0}' AND 計上店舗ＧＬＮ='{1}' AND 品別番号='{2}' AND 実売単価税抜={3} AND 実売単価税込={4} AND 売上取引区分='{5}'", _
                                                       drTanpin.Item("商品コード"), _
                                                       drTanpin.Item("計上店舗ＧＬＮ"), _
                                                       drTanpin.Item("品別番号"), _
                                                       drTanpin.Item("実売単価税抜"), _
                                                       drTanpin.Item("実売単価税込"), _
                                                       drTanpin.Item("売上取引区分")))

            For Each drDaily In drDailys
                ' Overwrites that day's zero with the daily totals; the column is found by the
                ' sale date's month/day text, so the date must lie in the range.
                drNew(drDaily.売上日.ToString("MM/dd(数量)")) = drDaily.合計売上数量
                drNew(drDaily.売上日.ToString("MM/dd(税抜金額)")) = drDaily.合計実売金額税抜
                drNew(drDaily.売上日.ToString("MM/dd(税込金額)")) = drDaily.合計実売金額税込
            Next

            dt.Rows.Add(drNew)
        Next

        'CSV出力用データをモデルに格納
        moModel.CsvData = dt

    End Sub

    ''' <summary>
    ''' Same flow as PsGetCsvDataTanpin with eleven fixed columns: the store product code and trade
    ''' condition code replace model number, colour, size and GTIN, and the day columns start at
    ''' index 11.
    ''' </summary>
    Private Sub PsGetCsvDataDollar()
        Dim dtTanpin As dsDao2.日別売上レシート集計_単品DataTable = moModel.TanpinData
        Dim dtDaily As dsDao2.日別売上レシート集計_日別DataTable = moModel.DailyData
        Dim drDaily As dsDao2.日別売上レシート集計_日別Row
        Dim dt As New DataTable
        Dim drNew As DataRow
        Dim drDailys() As DataRow
        Dim dtTermDate1 As Date
        Dim dtTermDate2 As Date

        dt.Columns.Add("百貨店企業名")
        dt.Columns.Add("百貨店商品コード")
        dt.Columns.Add("取引条件コード")
        dt.Columns.Add("店舗コード")
        dt.Columns.Add("計上店舗名")
        dt.Columns.Add("品別番号")
        dt.Columns.Add("実売単価税抜", GetType(Decimal))
        dt.Columns.Add("実売単価税込", GetType(Decimal))
        dt.Columns.Add("取引区分")
        dt.Columns.Add("在庫日付", GetType(Date))
        dt.Columns.Add("帳簿在庫数量", GetType(Decimal))

        dtTermDate1 = DateTime.Parse(moModel.TermDate1)
        dtTermDate2 = DateTime.Parse(moModel.TermDate2)
        Do Until dtTermDate1 > dtTermDate2

            dt.Columns.Add(dtTermDate1.ToString("MM/dd(数量)"), GetType(Decimal))
            dt.Columns.Add(dtTermDate1.ToString("MM/dd(税抜金額)"), GetType(Decimal))
            dt.Columns.Add(dtTermDate1.ToString("MM/dd(税込金額)"), GetType(Decimal))

            dtTermDate1 = dtTermDate1.AddDays(1)
        Loop

        For Each drTanpin As dsDao2.日別売上レシート集計_単品Row In dtTanpin.Rows
            drNew = dt.NewRow

            ' Indexes 0 to 10 follow the order of the fixed columns added above.
            drNew(0) = drTanpin.Item("百貨店企業名")
            drNew(1) = drTanpin.Item("百貨店商品コード")
            drNew(2) = drTanpin.Item("取引条件コード")
            drNew(3) = drTanpin.Item("百貨店店舗コード")
            drNew(4) = drTanpin.Item("百貨店店舗略称名")
            drNew(5) = drTanpin.Item("品別番号")
            drNew(6) = drTanpin.Item("実売単価税抜")
            drNew(7) = drTanpin.Item("実売単価税込")
            drNew(8) = drTanpin.Item("取引区分_表示用")
            drNew(9) = drTanpin.Item("在庫日付")
            drNew(10) = drTanpin.Item("帳簿在庫数量")

            dtTermDate1 = DateTime.Parse(moModel.TermDate1)
            dtTermDate2 = DateTime.Parse(moModel.TermDate2)
            Do Until dtTermDate1 > dtTermDate2

                ' Zero defaults, as in the item export, so days without sales still show 0.
                drNew(dtTermDate1.ToString("MM/dd(数量)")) = 0
                drNew(dtTermDate1.ToString("MM/dd(税抜金額)")) = 0
                drNew(dtTermDate1.ToString("MM/dd(税込金額)")) = 0

                dtTermDate1 = dtTermDate1.AddDays(1)
            Loop

            drDailys = dtDaily.Select(String.Format("商品コード='{0}' AND 計上店舗ＧＬＮ='{1}' AND 品別番号='{2}' AND 実売単価税抜={3} AND 実売単価税込={4} AND 売上取引区分='{5}'", _
                                                       drTanpin.Item("商品コード"), _
                                                       drTanpin.Item("計上店舗ＧＬＮ"), _
                                                       drTanpin.Item("品別番号"), _
                                                       drTanpin.Item("実売単価税抜"), _
                                                       drTanpin.Item("実売単価税込"), _
                                                       drTanpin.Item("売上取引区分")))

            For Each drDaily In drDailys
                drNew(drDaily.売上日.ToString("MM/dd(数量)")) = drDaily.合計売上数量
                drNew(drDaily.売上日.ToString("MM/dd(税抜金額)")) = drDaily.合計実売金額税抜
                drNew(drDaily.売上日.ToString("MM/dd(税込金額)")) = drDaily.合計実売金額税込
            Next

            ' Rows are added in TanpinData order, so the export keeps the order in which the item
            ' adapter filled that table.
            dt.Rows.Add(drNew)
        Next

        'CSV出力用データをモデルに格納
        moModel.CsvData = dt

    End Sub
#End Region

End Class
