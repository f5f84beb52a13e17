Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV.I40100.dsDaoTableAdapters

''' <summary>
''' ギフト出荷照会 検索
''' </summary>
''' <remarks>
''' 商品ごとに１行、出荷予定日ごとの数量を数量1…数量N（開始日が1）に並べ、累計（済・予定・合計）と最新の在庫を付ける。
''' 日ごとの数量は、集計区分が全てなら済と予定の和、予定・済ならその数量だけ（数えるものがない商品は載せない）
''' </remarks>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        ' Both reads take the model as their condition. loDaily gives per-day rows with 済数量 and
        ' 予定数量, and loStock gives the stock rows matched to products below.
        Dim loTa As New 実績明細TableAdapter
        Dim loDaily As New DataTable
        loTa.Fill(loDaily, moModel)
        Dim loStock As New DataTable
        loTa.FillStock(loStock, moModel)

        Dim ldFrom As Date = CDate(moModel.TermDate1)
        ' The day count includes both ends: a start on the 1st and an end on the 7th gives 6 + 1 =
        ' 7 columns, 数量1 to 数量7. This relies on the check having confirmed both dates.
        Dim liDays As Integer = CDate(moModel.TermDate2).Subtract(ldFrom).Days + 1

        Dim loList As New DataTable("ギフト出荷")
        loList.Columns.Add("商品コード_ＧＴＩＮ", GetType(String))
        loList.Columns.Add("取引先型番", GetType(String))
        loList.Columns.Add("商品名称", GetType(String))
        loList.Columns.Add("売単価", GetType(Decimal))
        loList.Columns.Add("累計済", GetType(Decimal))
        loList.Columns.Add("累計予定", GetType(Decimal))
        loList.Columns.Add("累計合計", GetType(Decimal))
        loList.Columns.Add("在庫日付", GetType(Date))
        loList.Columns.Add("帳簿在庫数量", GetType(Decimal))
        For i As Integer = 1 To liDays
            loList.Columns.Add("数量" & i, GetType(Decimal))
        Next

        ' Keyed by the GTIN text, so each product gets one row, and rows appear in the order
        ' products first appear in loDaily.
        Dim loRows As New Dictionary(Of String, DataRow)
        For Each loDay As DataRow In loDaily.Rows
            ' A null quantity counts as 0 for both kinds.
            Dim ldSumi As Decimal = If(IsDBNull(loDay("済数量")), 0D, CDec(loDay("済数量")))
            Dim ldYotei As Decimal = If(IsDBNull(loDay("予定数量")), 0D, CDec(loDay("予定数量")))
            Dim ldQty As Decimal
            ' Plan counts only 予定, Result counts only 済, and anything else counts their sum.
            Select Case moModel.SumType
                Case emSumType.Plan
                    ldQty = ldYotei
                Case emSumType.Result
                    ldQty = ldSumi
                Case Else
                    ldQty = ldSumi + ldYotei
            End Select
            ' Zero quantities are skipped before any product row is made, so a product whose every
            ' day counts zero is not listed.
            If ldQty = 0D Then Continue For

            Dim lsJan As String = loDay("商品コード_ＧＴＩＮ").ToString
            Dim loRow As DataRow = Nothing
            If Not loRows.TryGetValue(lsJan, loRow) Then
                loRow = loList.NewRow
                loRow("商品コード_ＧＴＩＮ") = lsJan
                loRow("取引先型番") = loDay("取引先型番")
                loRow("商品名称") = loDay("商品名称")
                loRow("売単価") = loDay("売単価")
                loRow("累計済") = 0D
                loRow("累計予定") = 0D
                loRow("累計合計") = 0D
                ' Single quotes are doubled for the Select filter, so O'A becomes 'O''A'. Only the
                ' first matching stock row is used. With no match, both stock columns stay DBNull.
                Dim loStockRow() As DataRow = loStock.Select(String.Format("商品コード_ＧＴＩＮ = '{0}'", lsJan.Replace("'", "''")))
                If loStockRow.Length > 0 Then
                    loRow("在庫日付") = loStockRow(0)("在庫日付")
                    loRow("帳簿在庫数量") = loStockRow(0)("帳簿在庫数量")
                End If
                loList.Rows.Add(loRow)
                loRows.Add(lsJan, loRow)
            End If

            ' The running totals add only the counted kinds. Under Plan, 累計済 stays 0; under
            ' Result, 累計予定 stays 0. Under All, a day with 済 3 and 予定 2 adds 3, 2 and 5.
            loRow("累計済") = CDec(loRow("累計済")) + If(moModel.SumType = emSumType.Plan, 0D, ldSumi)
            loRow("累計予定") = CDec(loRow("累計予定")) + If(moModel.SumType = emSumType.Result, 0D, ldYotei)
            loRow("累計合計") = CDec(loRow("累計合計")) + ldQty
            ' The column number is the days since the start plus 1, so the start day maps to 数量1
            ' and the third day to 数量3.
            Dim lsCol As String = "数量" & (CDate(loDay("出荷予定日")).Subtract(ldFrom).Days + 1)
            ' An empty cell is read as 0 before adding, so several rows for the same product and
            ' day add up, and days with nothing counted stay blank.
            loRow(lsCol) = If(IsDBNull(loRow(lsCol)), 0D, CDec(loRow(lsCol))) + ldQty
        Next
        loList.AcceptChanges()

        moModel.GiftList = loList
    End Sub

End Class
