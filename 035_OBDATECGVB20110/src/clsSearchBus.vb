'******************************************************************************
'*  処理名        : 伝票明細
'*
'*  ソース名      : clsSearchBus.vb
'*　説明          : 1伝票のヘダーと明細を読み込み、画面表示用の列と合計をモデルに設定する
'******************************************************************************
''' <summary>検索ビジネスクラス</summary>
Public Class clsSearchBus
    Inherits OBDATEC.FW.MVCCommon.clsBaseBus(Of clsMainModel)

    ''' <summary>ダラー単品区分：ダラー</summary>
    Private Const C_ダラー As String = "D"

#Region "コンストラクタ"
    ''' <summary>コンストラクタ</summary>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub
#End Region

#Region "業務アクション群"
    ''' <summary>伝票のヘダーと明細を読み込む</summary>
    ''' <remarks>該当する伝票がないときは rE1040 をモデルに設定する</remarks>
    Protected Overrides Sub CsSeveralAction()
        Dim udtHeader As New dsDao.実績ヘダーDataTable
        Dim udtMeisai As New dsDao.実績明細DataTable
        Dim tadHeader As New dsDaoTableAdapters.実績ヘダーTableAdapter
        Dim tadMeisai As New dsDaoTableAdapters.実績明細TableAdapter

        ' Earlier messages are cleared first, so only an error from this search is left in the
        ' model.
        moModel.InitModelMsg()
        ' The header is selected by company GLN and slip number, and only its first row is used
        ' below.
        tadHeader.Fill(udtHeader, moModel.CompanyGln, moModel.DenpyouNo)
        If udtHeader.Count = 0 Then
            moModel.SetErrObj(String.Empty, "rE1040：該当レコードが存在しません。")
            Exit Sub
        End If

        'ヘダー表示用の列
        Dim udrHeader As dsDao.実績ヘダーRow = udtHeader(0)
        ' PfJoin joins the code and the name with one space and skips a null value. For example,
        ' code "123" with a null name gives "123".
        udrHeader.表示用_百貨店企業 = PfJoin(udrHeader, "百貨店企業コード", "百貨店企業名")
        udrHeader.表示用_納入先 = PfJoin(udrHeader, "納入先ＧＬＮ", "納入先名称")
        udrHeader.表示用_品別番号 = PfJoin(udrHeader, "品別番号", "売場名")
        udrHeader.表示用_仕入区分 = PfJoin(udrHeader, "仕入区分", "仕入区分名称")
        udrHeader.表示用_販売場所 = PfJoin(udrHeader, "販売場所コード", "販売場所区分")
        udrHeader.表示用_店出場所 = PfJoin(udrHeader, "店出場所コード", "店出場所名")
        udrHeader.表示用_納品場所 = PfJoin(udrHeader, "直接納品先ＧＬＮ", "直接納品場所名")
        udrHeader.表示用_発注形態 = PfJoin(udrHeader, "発注形態")
        udrHeader.表示用_税区分 = PfJoin(udrHeader, "税区分")
        udrHeader.表示用_伝票番号 = PfGetDenpyouNo(udrHeader)
        udrHeader.入力状態区分 = -1
        ' AcceptChanges makes the header Unchanged, so the display values set above are not
        ' counted as edits.
        udtHeader.AcceptChanges()

        ' Values the caller already set are kept, and the header fills only the ones that are
        ' empty.
        If String.IsNullOrEmpty(moModel.DTKbn) Then moModel.DTKbn = PfJoin(udrHeader, "ダラー単品区分")
        If String.IsNullOrEmpty(moModel.ZeikuKbn) Then moModel.ZeikuKbn = PfJoin(udrHeader, "税区分")
        If String.IsNullOrEmpty(moModel.Zeirtisu) AndAlso Not udrHeader.Is税率Null Then moModel.Zeirtisu = udrHeader.税率.ToString
        ' The memo is always replaced with the header's value, unlike the three fields above.
        moModel.Memo = PfJoin(udrHeader, "発注メモ")

        '明細（原価・売価は出荷数量から計算する列）
        tadMeisai.Fill(udtMeisai, udrHeader.百貨店企業ＧＬＮ, udrHeader.仕入企業ＧＬＮ, udrHeader.伝票番号)
        ' These expression columns follow the display prices and 出荷数量. For example, unit 500 ×
        ' quantity 4 gives 原価 2,000.
        If Not udtMeisai.Columns.Contains("原価") Then
            udtMeisai.Columns.Add("原価", GetType(Decimal), "表示用_原単価 * 出荷数量")
            udtMeisai.Columns.Add("売価", GetType(Decimal), "表示用_売単価 * 出荷数量")
        End If
        For Each udrMeisai As dsDao.実績明細Row In udtMeisai
            udrMeisai.表示用_行番号 = udrMeisai.伝票行番号
            ' The column used for 数量 depends on moModel.Status, so Status must be set before this
            ' bus runs.
            udrMeisai.数量 = PfGetSuryo(udrMeisai)
            ' A line that has not been shipped starts with 出荷数量 equal to 数量, so its shortage
            ' begins at 0.
            If udrMeisai.Is出荷数量Null Then udrMeisai.出荷数量 = udrMeisai.数量
            ' The display prices come only from the tax-excluded columns, and a null price shows
            ' as 0.
            udrMeisai.表示用_原単価 = If(udrMeisai.IsNull("原単価税抜"), 0D, CDec(udrMeisai("原単価税抜")))
            udrMeisai.表示用_売単価 = If(udrMeisai.Is小売指示売単価税抜Null, 0D, udrMeisai.小売指示売単価税抜)
            ' For example, 数量 10 with 出荷数量 7 gives 欠品数量 3.
            udrMeisai.欠品数量 = udrMeisai.数量 - udrMeisai.出荷数量
            udrMeisai.入力状態区分 = -1
        Next
        udtMeisai.AcceptChanges()

        ' One table backs both header lists, so the two header grids show the same rows.
        moModel.HeaderList = udtHeader
        moModel.UperHeaderList = udtHeader
        moModel.MeisaiList = udtMeisai
        moModel.HeaderFlg = True

        '合計
        moModel.TotalSuryo = PfSum(udtMeisai, "出荷数量")
        ' The totals come from the expression columns. The Changed totals start equal to them, and
        ' the form later recalculates only the Changed ones.
        moModel.TotalGenka = PfSum(udtMeisai, "原価")
        moModel.TotalBaika = PfSum(udtMeisai, "売価")
        moModel.ChangedTotalSuryo = moModel.TotalSuryo
        moModel.ChangedTotalGenka = moModel.TotalGenka
        moModel.ChangedTotalBaika = moModel.TotalBaika
    End Sub

    ''' <summary>ステータスごとの数量（2:納品提案 5:受入確定 それ以外:発注）</summary>
    Private Function PfGetSuryo(ByVal udrMeisai As dsDao.実績明細Row) As Decimal
        ' Status 1 or 2 selects 納品提案数量, status 5 selects 納品受入確定数量, and any other status selects
        ' 発注数量. A null value in the chosen column counts as 0.
        Dim strCol As String = "発注数量"
        Select Case moModel.Status
            Case 1, 2
                strCol = "納品提案数量"
            Case 5
                strCol = "納品受入確定数量"
        End Select
        If udrMeisai.IsNull(strCol) Then Return 0D
        Return CDec(udrMeisai(strCol))
    End Function

    ''' <summary>ステータスごとに表示する伝票番号（2:納品提案番号 4:出荷伝票番号 それ以外:発注伝票番号）</summary>
    Private Function PfGetDenpyouNo(ByVal udrHeader As dsDao.実績ヘダーRow) As String
        ' Status 1 or 2 selects 納品提案番号, status 4 selects 出荷伝票番号, and any other status selects
        ' 発注伝票番号. A null value falls back to 伝票番号.
        Dim strCol As String = "発注伝票番号"
        Select Case moModel.Status
            Case 1, 2
                strCol = "納品提案番号"
            Case 4
                strCol = "出荷伝票番号"
        End Select
        If udrHeader.IsNull(strCol) Then Return udrHeader.伝票番号
        Return udrHeader(strCol).ToString
    End Function

    ''' <summary>列の値を空白区切りでつなぐ（DBNull は除く）</summary>
    Private Shared Function PfJoin(ByVal poRow As DataRow, ByVal ParamArray psCols() As String) As String
        Dim lstVal As New List(Of String)
        For Each strCol As String In psCols
            ' A column missing from the table is skipped just like a null one, so when every
            ' column is absent the result is an empty string.
            If poRow.Table.Columns.Contains(strCol) AndAlso Not poRow.IsNull(strCol) Then lstVal.Add(poRow(strCol).ToString)
        Next
        Return String.Join(" ", lstVal)
    End Function

    ''' <summary>列の合計</summary>
    Private Shared Function PfSum(ByVal poTbl As DataTable, ByVal psCol As String) As Decimal
        Dim decSum As Decimal = 0
        For Each loRow As DataRow In poTbl.Rows
            ' Null cells are skipped, so an empty table or an all-null column sums to 0.
            If Not loRow.IsNull(psCol) Then decSum += CDec(loRow(psCol))
        Next
        Return decSum
    End Function
#End Region

End Class
