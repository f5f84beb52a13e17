' Builds and prints carbon-copy slip pages on a fixed form, either from purchase slips in the
' results tables read through ADODB or from dummy pages filled to every field's full width. Run
' first settles a usable printer, which CheckPrinter leaves in msPrinterNm. It then fills
' mlstPageData from one of the two builders. ExecPrint then starts a PrintDocument whose PrintPage
' handler draws one list entry per call, stepping miCurPage. Every value becomes a preformatted,
' width-limited string before printing, so PrintAPage only places text, and PutStr maps form grid
' positions to millimetres and right-aligns numeric columns by padding.
#Region " Imports参照 "

Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.FW.SystemInfo.clsSystemStructure
Imports System.Drawing.Printing
Imports System.Text
Imports OBDATEC.FW.CommonProc


#End Region

Public Class clsDenpyoPrinter
    ''' <summary>
    ''' Print parameters. Its 印字タイプ selects the branch in Run, and its GLNs, slip number list and
    ''' test page count feed the two data builders.
    ''' </summary>
    Private moPrm As 仕入伝票_出荷明細発行

    ''' <summary>
    ''' Detail rows per test page. Real pages take as many rows as their slip has, each drawn two
    ''' grid rows apart starting at row 10.
    ''' </summary>
    Private Const C_最大明細行数 As Integer = 8
    ''' <summary>
    ''' Pages to print, set by Run before ExecPrint. PrintAPage reads entry miCurPage - 1.
    ''' </summary>
    Private mlstPageData As List(Of strc伝票印刷ページ) = Nothing
    ''' <summary>
    ''' 1-based number of the page PrintAPage draws next. ExecPrint resets it to 1 before each print
    ''' job.
    ''' </summary>
    Private miCurPage As Integer = 0
    ''' <summary>
    ''' Printer name chosen by CheckPrinter, either the configured one or the system default.
    ''' ExecPrint relies on it being set first.
    ''' </summary>
    Private msPrinterNm As String = String.Empty

    ''' <summary>
    ''' コンストラクタ（実績テーブル印字中央処理から呼ばれるほう)
    ''' </summary>
    ''' <param name="poPrm"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal poPrm As 仕入伝票_出荷明細発行)
        moPrm.印字タイプ = "仕入伝票"
        ' Run takes the results-table path for any 印字タイプ other than "テスト印字", so the value passed
        ' in here decides the mode.
        moPrm = poPrm
    End Sub

    ''' <summary>
    ''' コンストラクタ(テスト印字中央処理から呼ばれるほう)
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' Starts with empty parameters. The only value Run needs later in this mode is テストページ数,
        ' which it fills from the dialog.
        moPrm = New 仕入伝票_出荷明細発行
        moPrm.印字タイプ = "テスト印字"
    End Sub

    Public Sub Run()

        ' Stops before any data is read when no printer is configured or the user declines the
        ' default printer fallback.
        If Me.CheckPrinter = False Then
            Exit Sub
        End If

        If moPrm.印字タイプ = "テスト印字" Then
            ' The dialog supplies the number of test pages. Closing it without OK prints nothing.
            Dim oFm As New frmTestPageDialog
            oFm.ShowDialog()

            If oFm.IsOkButtonClick = False Then
                Exit Sub
            End If

            moPrm.テストページ数 = oFm.PageCnt
            mlstPageData = GetPrintDataOfテストデータ(moPrm)

        Else
            mlstPageData = GetPrintDataOf実績テーブル(moPrm)
        End If

        ' An empty list ends here, which also keeps PrintAPage from reading entry 0 of an empty
        ' list. This happens when no detail rows match or zero test pages were requested.
        If mlstPageData.Count = 0 Then
            Exit Sub
        End If

        ExecPrint()
    End Sub

    ''' <summary>
    ''' プリンタ名チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckPrinter() As Boolean
        ' Becomes True only when an installed printer's name equals the configured name exactly.
        Dim blnPrinterCheck As Boolean = False

        'システム設定からプリンタ名を取得する
        msPrinterNm = clsAppConfig.Getシステム設定("プリンタ名", "複写式伝票用")

        ' A missing setting is reported as an error rather than treated as a reason to use the
        ' default printer.
        If String.IsNullOrEmpty(msPrinterNm) Then
            MessageBox.Show("rE2034：企業情報登録画面の複写式伝票用プリンタが指定されていません。企業情報登録で出力先プリンタを登録してから印刷してください。")
            Return False
        End If

        'PCに登録されているプリンタの有無を確認する
        For Each strPrinterName As String In PrinterSettings.InstalledPrinters
            If strPrinterName = msPrinterNm Then blnPrinterCheck = True
        Next

        ' Configured printer not found. With no printers at all there is nothing to fall back to;
        ' otherwise the user may accept the default printer.
        If blnPrinterCheck = False Then
            'PCにプリンタが登録されてません！
            If PrinterSettings.InstalledPrinters.Count = 0 Then
                MessageBox.Show("rE2033：ＰＣにプリンタが登録されていません。プリンタを登録してから印刷してください。")
                Return False
            End If

            '通常使うプリンタにする？
            If MessageBox.Show("rQ1028：企業情報登録画面の複写式伝票用プリンタで指定されているプリンタが見つかりません。" & Chr(13) & Chr(10) & "通常使うプリンタに出力しますがよろしいですか？", String.Empty, MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.Cancel Then
                Return False
            End If

            'PCの使用するプリンタ名を設定する
            Dim o新プリンタ As New PrintDocument
            msPrinterNm = o新プリンタ.PrinterSettings.PrinterName
        End If

        Return True
    End Function

    Private Sub ExecPrint()

        ' A new document and handler are created for each job, so PrintPage always reads the
        ' current mlstPageData.
        Dim oPrintDocument As New Drawing.Printing.PrintDocument()
        Dim sPaperLength As String = String.Empty

        AddHandler oPrintDocument.PrintPage, AddressOf PrintAPage

        ' PaperSize takes hundredths of an inch, so 1100 x 600 is an 11 x 6 inch form. The empty
        ' string is only the size name.
        oPrintDocument.DefaultPageSettings.PaperSize = New Printing.PaperSize("", 1100, 600)
        oPrintDocument.PrinterSettings.PrinterName = msPrinterNm
        ' Must be reset before Print, which raises PrintPage once per page, and each call reads
        ' and advances miCurPage.
        miCurPage = 1 '印刷中ページを初期化
        oPrintDocument.Print()

    End Sub

    ''' <summary>
    ''' １ページの印刷処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PrintAPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' miCurPage is 1-based, so page 1 reads list entry 0.
        Dim oData As strc伝票印刷ページ = mlstPageData(miCurPage - 1)

        'ベースライン
        Dim iTopMargin As Integer = 10
        Dim y印字ライン1 As Integer = 0
        Dim y印字ライン2 As Integer = 0
        Dim i明細行 As Integer = 0
        Dim iPageCharCnt As Integer = 0

        ' PutStr converts every position to millimetres to match this page unit.
        e.Graphics.PageUnit = System.Drawing.GraphicsUnit.Millimeter

        'ヘダー部

        PutStr(e.Graphics, 8, 6.5, oData.H_百貨店コード, 1, 0)      '百貨店コード
        PutStr(e.Graphics, 11, 6.5, oData.H_店舗コード, 1, 0)       '店舗コード
        PutStr(e.Graphics, 13, 6.0, oData.H_百貨店名_上段, 1, 0)    '百貨店名-上段
        PutStr(e.Graphics, 13, 7.0, oData.H_百貨店名_下段, 1, 0)    '百貨店名-下段
        PutStr(e.Graphics, 28, 6.6, oData.H_仕入形態, 1, 0, 11)     '仕入形態
        '品別番号
        iPageCharCnt = CInt(Math.Ceiling(10 - oData.H_品別番号.Length / 2))
        ' iPageCharCnt = Ceiling(10 - length / 2) centres the 品別番号 by left padding. A 3-character
        ' value gives Ceiling(8.5) = 9, adding six spaces. A 10-character value gives 5 and stays
        ' unchanged, since PadLeft never shortens a string.
        oData.H_品別番号 = oData.H_品別番号.PadLeft(iPageCharCnt)
        PutStr(e.Graphics, 34.2, 6.7, oData.H_品別番号, 1, 0, 9)

        PutStr(e.Graphics, 57, 6.5, oData.H_税種, 1, 0)             '税種
        PutStr(e.Graphics, 67, 6.5, oData.H_取引先コード, 1, 0)     '取引先コード
        PutStr(e.Graphics, 74, 6.5, oData.H_ＢＲ, 1, 0)             'ＢＲ
        PutStr(e.Graphics, 76, 6.0, oData.H_取引先名_上段, 1, 0)    '取引先名-上段
        PutStr(e.Graphics, 76, 7.0, oData.H_取引先名_下段, 1, 0)    '取引先名-下段
        PutStr(e.Graphics, 96, 6.7, oData.H_伝票番号, 1, 0, 9)      '伝票番号

        '明細部

        For Each oMeisai As strc伝票印刷明細 In oData.M_明細

            ' Detail row n uses grid rows 10 + 2n and 11 + 2n, so eight rows end on row 25, before
            ' the footer totals on row 27. Codes and names use both rows; quantities and amounts
            ' use only the second.
            y印字ライン1 = iTopMargin + (i明細行 * 2)
            y印字ライン2 = y印字ライン1 + 1

            PutStr(e.Graphics, 2, y印字ライン1, oMeisai.M_商品コード_上段, 1, 0)    '商品コード-上段
            PutStr(e.Graphics, 2, y印字ライン2, oMeisai.M_商品コード_下段, 1, 0)    '商品コード-下段
            PutStr(e.Graphics, 26, y印字ライン1, oMeisai.M_品名_上段, 1, 0)         '品名-上段
            PutStr(e.Graphics, 26, y印字ライン2, oMeisai.M_品名_下段, 1, 0)         '品名-下段
            ' Numeric columns pass piRightSet 0 and a width so PutStr right-aligns them.
            ' Quantities carry one implied decimal digit and prices two, and the widths count
            ' those digits.
            PutStr(e.Graphics, 41, y印字ライン2, oMeisai.M_発注数量, 0, 6)          '発注数量
            PutStr(e.Graphics, 50, y印字ライン2, oMeisai.M_訂正後数量, 0, 6)        '訂正後数量
            PutStr(e.Graphics, 62, y印字ライン2, oMeisai.M_原単価, 0, 11)           '原単価
            PutStr(e.Graphics, 73, y印字ライン2, oMeisai.M_原価金額, 0, 9)          '原価金額
            PutStr(e.Graphics, 82, y印字ライン2, oMeisai.M_売単価, 0, 9)            '売単価
            PutStr(e.Graphics, 91, y印字ライン2, oMeisai.M_売価金額, 0, 9)          '売価金額

            i明細行 += 1
        Next

        'フッタ部

        PutStr(e.Graphics, 40, 27, oData.F_発注数量合計, 0, 7)          '発注数量合計
        PutStr(e.Graphics, 49, 27, oData.F_訂正後数量合計, 0, 7)        '訂正後数量合計
        PutStr(e.Graphics, 72, 27, oData.F_原価金額合計, 0, 10)         '原価金額合計
        PutStr(e.Graphics, 90, 27, oData.F_売価金額合計, 0, 10)         '売価金額合計
        PutStr(e.Graphics, 72, 29, oData.F_税額, 0, 10)                 '税額
        PutStr(e.Graphics, 90, 29, oData.F_税抜金額, 0, 10)             '税抜金額
        PutStr(e.Graphics, 2, 29, oData.F_発注日, 1, 0)                 '発注日
        PutStr(e.Graphics, 13, 29, oData.F_納品予定日, 1, 0)            '納品予定日
        PutStr(e.Graphics, 9, 30, oData.F_納品場所, 1, 0, 11)           '納品場所
        PutStr(e.Graphics, 9, 31, oData.F_店出場所, 1, 0, 11)           '店出場所
        PutStr(e.Graphics, 9, 32, oData.F_売場名, 1, 0, 11)             '売場名
        PutStr(e.Graphics, 9, 33, oData.F_担当者, 1, 0, 11)             '担当者
        PutStr(e.Graphics, 9, 34, oData.F_内線, 1, 0, 11)               '内線
        PutStr(e.Graphics, 58, 31.5, oData.F_Ｄ欄_1, 1, 0)              'Ｄ欄
        PutStr(e.Graphics, 58, 32.5, oData.F_Ｄ欄_2, 1, 0)
        PutStr(e.Graphics, 58, 33.5, oData.F_Ｄ欄_3, 1, 0)

        ' Requests another page while entries remain. With 3 pages, calls 1 and 2 set True and
        ' call 3 sets False.
        If miCurPage < mlstPageData.Count Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

        ' Advanced after every page so the next PrintPage call reads the next entry.
        miCurPage += 1
    End Sub

    ''' <summary>
    ''' 実績テーブルから印刷データを取得する
    ''' </summary>
    ''' <param name="poPrm"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetPrintDataOf実績テーブル(ByVal poPrm As 仕入伝票_出荷明細発行) As List(Of strc伝票印刷ページ)

        ' One page is added per distinct 仕入伝票番号 within each requested 伝票番号, in detail-row order.
        Dim lstDataOnPage As New List(Of strc伝票印刷ページ)
        Dim dataOnPage As New strc伝票印刷ページ
        Dim dataMeisai As New strc伝票印刷明細
        ' One connection serves every query below and is closed in Finally, whether the method
        ' returns or rethrows.
        Dim oConn As New ADODB.Connection
        Dim oSb As New StringBuilder
        Dim sブレイク伝票番号_前回 As String = String.Empty
        Dim sブレイク伝票番号_今回 As String = String.Empty

        ' Page totals, reset for each page and added to once per printed detail line.
        Dim d発注数量合計 As Decimal = Decimal.Zero
        Dim d発注数量 As Decimal = Decimal.Zero
        Dim d訂正数量合計 As Decimal = Decimal.Zero
        Dim d訂正数量 As Decimal = Decimal.Zero
        Dim d原価金額合計 As Decimal = Decimal.Zero
        Dim d売価金額合計 As Decimal = Decimal.Zero
        Dim d外税金額 As Decimal = Decimal.Zero
        Dim d消費税 As Decimal = Decimal.Zero
        Dim d原単価 As Decimal = Decimal.Zero
        Dim d発注日 As DateTime = Nothing

        'レコードセットを作成
        Dim oRs実績ヘダー As New ADODB.Recordset
        Dim oRs実績明細 As New ADODB.Recordset
        ' Shared by every lookup query. Each use closes it before the next Open.
        Dim oRs汎用 As New ADODB.Recordset

        '一時変数定義
        Dim s伝票番号_今回 As String = String.Empty
        Dim s伝票番号_前回 As String = String.Empty
        Dim s仕入伝票行番号_今回 As String = String.Empty
        Dim s仕入伝票行番号_前回 As String = String.Empty
        Dim s事業所枝番 As String = String.Empty
        ' The store's row aggregation setting. "J" selects the model/colour/size code layout
        ' unless the header is marked "D".
        Dim s伝票行集約方法 As String = String.Empty

        Try
            oConn.Open(clsAppConfig.GetDB接続文字列)

            '伝票行集約方法は百貨店企業マスタから取得する
            oSb.Length = 0
            ' The aggregation method is read once and applies to every slip in this call.
            oSb.Append("       SELECT  伝票行集約方法 FROM 百貨店企業マスタ ")
            oSb.AppendFormat(" WHERE   百貨店企業ＧＬＮ = '{0}' ", EscapeSql(poPrm.百貨店企業ＧＬＮ))
            oRs汎用.Open(oSb.ToString, oConn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            s伝票行集約方法 = GetStr(oRs汎用.Fields("伝票行集約方法"))
            oRs汎用.Close()

            ' Each requested 伝票番号 gets its own detail and header recordsets, opened and closed
            ' inside this loop.
            For Each s伝票番号 As String In poPrm.伝票番号
                '実績明細からデータ
                oSb.Length = 0
                oSb.Append("       SELECT * FROM 実績明細 ")
                oSb.AppendFormat(" WHERE    百貨店企業ＧＬＮ = '{0}' ", EscapeSql(poPrm.百貨店企業ＧＬＮ))
                oSb.AppendFormat("   AND    仕入企業ＧＬＮ   = '{0}' ", EscapeSql(poPrm.仕入企業ＧＬＮ))
                oSb.AppendFormat("   AND    伝票番号         = '{0}' ", EscapeSql(s伝票番号))
                ' Sorting by slip number and then line number makes the rows of one slip, and of
                ' one line, contiguous, which the break loops below depend on.
                oSb.Append("       ORDER BY 仕入伝票番号, 仕入伝票行番号 ")
                oRs実績明細.Open(oSb.ToString, oConn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)

                'ヘダーデータ
                oSb.Length = 0
                ' Dates come back as formatted text. For status 訂正取消結果 the footer shows 発注希望日 and
                ' 納入提案日, otherwise 発注日 and 納入指定日. The header recordset is never advanced, so every
                ' page of this 伝票番号 takes its header values from its first row.
                oSb.Append("       SELECT Format(発注日, 'yyyy/mm/dd')     as FMT_発注日 ")
                oSb.Append("             ,Format(発注希望日, 'yyyy/mm/dd') as FMT_発注希望日 ")
                oSb.Append("             ,Format(納入提案日, 'yyyy/mm/dd') as FMT_納入提案日 ")
                oSb.Append("             ,Format(納入指定日, 'yyyy/mm/dd') as FMT_納入指定日 ")
                oSb.Append("             ,* ")
                oSb.Append("       FROM   実績ヘダー ")
                oSb.AppendFormat(" WHERE    百貨店企業ＧＬＮ = '{0}' ", EscapeSql(poPrm.百貨店企業ＧＬＮ))
                oSb.AppendFormat("   AND    仕入企業ＧＬＮ   = '{0}' ", EscapeSql(poPrm.仕入企業ＧＬＮ))
                oSb.AppendFormat("   AND    伝票番号         = '{0}' ", EscapeSql(s伝票番号))
                oSb.Append("      ORDER BY 伝票番号 ")
                oRs実績ヘダー.Open(oSb.ToString, oConn, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)

                Do Until oRs実績明細.EOF
                    '仕入伝票番号を設定
                    s伝票番号_今回 = oRs実績明細.Fields("仕入伝票番号").Value.ToString
                    ' Both slip keys start equal, so the detail loop below runs at least once for
                    ' this slip. Each pass of this outer loop builds one page.
                    s伝票番号_前回 = oRs実績明細.Fields("仕入伝票番号").Value.ToString

                    dataOnPage = New strc伝票印刷ページ

                    dataOnPage.H_百貨店コード = Me.GetStr(oRs実績ヘダー.Fields("百貨店企業コード"), 3)
                    dataOnPage.H_百貨店名_上段 = Me.GetStr(oRs実績ヘダー.Fields("百貨店企業名"), 7)
                    dataOnPage.H_百貨店名_下段 = Me.GetStr(oRs実績ヘダー.Fields("納入先名称"), 7)
                    dataOnPage.H_仕入形態 = Me.GetStr(oRs実績ヘダー.Fields("仕入区分名称"), 4)
                    '左ゼロつけはバックエンド
                    dataOnPage.H_品別番号 = Me.GetStr(oRs実績ヘダー.Fields("品別番号"), 10)

                    '事業所コードは前半６Ｂと後半2
                    s事業所枝番 = oRs実績ヘダー.Fields("仕入企業事業所コード").Value.ToString
                    ' The first six characters of the supplier office code become the supplier
                    ' code, and the last two below become the branch: "12345678" gives "123456"
                    ' and "78". Substring expects at least six characters.
                    s事業所枝番 = s事業所枝番.Substring(0, 6)
                    dataOnPage.H_取引先コード = Me.GetStr(s事業所枝番, 6)
                    s事業所枝番 = oRs実績ヘダー.Fields("仕入企業事業所コード").Value.ToString
                    s事業所枝番 = s事業所枝番.Substring(s事業所枝番.Length - 2, 2)
                    dataOnPage.H_ＢＲ = Me.GetStr(s事業所枝番, 2)
                    ' The supplier name wraps over two header lines, characters 0-8 and 9-17.
                    ' GetStr turns DBNull into an empty string.
                    dataOnPage.H_取引先名_上段 = Me.GetStr(oRs実績ヘダー.Fields("仕入企業名"), 0, 9)
                    dataOnPage.H_取引先名_下段 = Me.GetStr(oRs実績ヘダー.Fields("仕入企業名"), 9, 18)
                    dataOnPage.H_伝票番号 = Me.GetStr(oRs実績明細.Fields("仕入伝票番号"), 0, 13)

                    '百貨店店舗コードは百貨店情報マスタから取得する
                    oSb.Length = 0
                    oSb.Append("       SELECT 百貨店店舗コード ")
                    oSb.Append("       FROM   百貨店情報マスタ ")
                    oSb.AppendFormat(" WHERE  百貨店企業ＧＬＮ = '{0}'", EscapeSql(oRs実績ヘダー.Fields("百貨店企業ＧＬＮ").Value.ToString))
                    oSb.AppendFormat("   AND  百貨店店舗ＧＬＮ = '{0}'", EscapeSql(oRs実績ヘダー.Fields("納入先ＧＬＮ").Value.ToString))
                    ' If no store row matches, H_店舗コード is left unset on this page.
                    oRs汎用.Open(oSb.ToString, oConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
                    If oRs汎用.EOF = False Then
                        dataOnPage.H_店舗コード = Me.GetStr(oRs汎用.Fields("百貨店店舗コード"), 2)
                    End If
                    oRs汎用.Close()

                    '税区分
                    oSb.Length = 0
                    oSb.Append("      SELECT 内容 FROM コードリスト")
                    ' Looks up the display text for the header's 税区分 in the code list.
                    oSb.Append("      WHERE  区分 = 0 AND 番号 = 19")
                    oSb.AppendFormat("  AND  コード = '{0}'", EscapeSql(oRs実績ヘダー.Fields("税区分").Value.ToString))

                    oRs汎用.Open(oSb.ToString, oConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
                    If oRs汎用.EOF = False Then
                        dataOnPage.H_税種 = Me.GetStr(oRs汎用.Fields("内容"), 3)
                    End If
                    oRs汎用.Close()


                    '合計を０で初期化
                    d原価金額合計 = Decimal.Zero
                    ' Totals restart for each page, so footer sums cover only this slip.
                    d売価金額合計 = Decimal.Zero
                    d訂正数量合計 = Decimal.Zero
                    d発注数量合計 = Decimal.Zero

                    '明細のシフトループ
                    dataOnPage.M_明細 = New List(Of strc伝票印刷明細)
                    ' Middle loop: one pass per 仕入伝票行番号, ending at EOF or when the slip number
                    ' changes.
                    Do Until oRs実績明細.EOF = True Or s伝票番号_前回 <> s伝票番号_今回

                        s伝票番号_前回 = s伝票番号_今回
                        ' Each pass builds one printed line. For the code layout, "D" on the
                        ' header wins; otherwise aggregation "J" uses model, colour and size with
                        ' the GTIN below; any other case uses store code plus condition code, with
                        ' the name taken from the store product master.
                        dataMeisai = New strc伝票印刷明細

                        Dim sWork商品コード As String = String.Empty
                        Dim sWork品名 As String = String.Empty
                        Dim iWork品名桁数 As Integer = 0
                        ' Math.Floor(7.5) is 7, so the product name is split at characters 7 and
                        ' 14 in the branches that use it.
                        iWork品名桁数 = CInt(Math.Floor(7.5))

                        '商品コード
                        If oRs実績ヘダー.Fields("ダラー単品区分").Value.ToString = "D" Then
                            dataMeisai.M_商品コード_上段 = Me.GetStr(String.Format("{0}-{1}", _
                                                                             oRs実績明細.Fields("百貨店商品コード").Value.ToString, _
                                                                             oRs実績明細.Fields("取引条件コード").Value.ToString), 24)

                            dataMeisai.M_商品コード_下段 = Me.GetStr(oRs実績明細.Fields("百貨店商品補助コード"), 24)

                            'UPDATE 2010.08.04 品名には型番一覧
                            dataMeisai.M_品名_上段 = Me.GetStr(oRs実績明細.Fields("取引先型番"), 15)
                            ' Characters 15-29 of the model number continue on the lower name
                            ' line.
                            dataMeisai.M_品名_下段 = Me.GetStr(oRs実績明細.Fields("取引先型番"), 15, 30)
                        ElseIf s伝票行集約方法 = "J" Then
                            dataMeisai.M_商品コード_上段 = Me.GetStr(String.Format("{0} {1}/{2}", _
                                                                                   oRs実績明細.Fields("取引先型番").Value.ToString, _
                                                                                   oRs実績明細.Fields("メーカーカラーコード").Value.ToString, _
                                                                                   oRs実績明細.Fields("メーカーサイズコード").Value.ToString), 24)

                            dataMeisai.M_商品コード_下段 = Me.GetStr(oRs実績明細.Fields("商品コード_ＧＴＩＮ"), 24)

                            dataMeisai.M_品名_上段 = Me.GetStr(oRs実績明細.Fields("商品名称"), iWork品名桁数)
                            dataMeisai.M_品名_下段 = Me.GetStr(oRs実績明細.Fields("商品名称"), iWork品名桁数, iWork品名桁数 * 2)
                        Else

                            '②・⑤分類の百貨店単品区分は実績商品コードに取引条件コードを付加して申し送り
                            'その他　９分類商品コードのまま申し送り
                            dataMeisai.M_商品コード_上段 = Me.GetStr(String.Format("{0}-{1}", _
                                                                             oRs実績明細.Fields("百貨店商品コード").Value.ToString, _
                                                                             oRs実績明細.Fields("取引条件コード").Value.ToString), 22)
                            ' This layout has no second code line.
                            dataMeisai.M_商品コード_下段 = String.Empty

                            oSb.Length = 0
                            oSb.Append("       SELECT 百貨店商品コード名称 ")
                            oSb.Append("       FROM   百貨店商品コードマスタ ")
                            oSb.AppendFormat(" WHERE  百貨店企業ＧＬＮ = '{0}'", EscapeSql(oRs実績ヘダー.Fields("百貨店企業ＧＬＮ").Value.ToString))
                            oSb.AppendFormat("   AND  百貨店店舗ＧＬＮ = '{0}'", EscapeSql(oRs実績ヘダー.Fields("納入先ＧＬＮ").Value.ToString))
                            oSb.AppendFormat("   AND  品別番号         = '{0}'", EscapeSql(oRs実績ヘダー.Fields("品別番号").Value.ToString))
                            oSb.AppendFormat("   AND  百貨店商品コード = '{0}'", EscapeSql(oRs実績明細.Fields("百貨店商品コード").Value.ToString))
                            oRs汎用.Open(oSb.ToString, oConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
                            If oRs汎用.EOF = False Then
                                ' s事業所枝番 only holds the looked-up product name here. It is empty
                                ' when no master row matches.
                                s事業所枝番 = oRs汎用.Fields("百貨店商品コード名称").Value.ToString
                            Else
                                s事業所枝番 = String.Empty
                            End If
                            oRs汎用.Close()

                            dataMeisai.M_品名_上段 = Me.GetStr(s事業所枝番, iWork品名桁数)
                            dataMeisai.M_品名_下段 = Me.GetStr(s事業所枝番, iWork品名桁数, iWork品名桁数 * 2)

                        End If

                        '売単価 '税区分を見て持ち出しデータを判定する
                        dataMeisai.M_売単価 = IIf(oRs実績ヘダー.Fields("税区分").Value.ToString = "2" _
                                        , oRs実績明細.Fields("小売指示売単価税込").Value.ToString _
                                        , oRs実績明細.Fields("小売指示売単価税抜").Value.ToString).ToString

                        '原単価  '税区分を見て持ち出し項目を判断する
                        d原単価 = Decimal.Parse(IIf(oRs実績ヘダー.Fields("税区分").Value.ToString = "2" _
                                                  , oRs実績明細.Fields("原単価税込").Value.ToString _
                                                  , oRs実績明細.Fields("原単価税抜").Value.ToString).ToString)

                        ' 税区分 "2" takes the tax-included retail and cost prices; any other value
                        ' takes the tax-excluded ones. The cost price is printed with two implied
                        ' decimals: 1200 gives "120000", and DeleteRightZero makes it "1200  ",
                        ' while 1234.5 gives "123450" and stays as is.
                        dataMeisai.M_原単価 = (d原単価 * 100).ToString("0")
                        dataMeisai.M_原単価 = DeleteRightZero(dataMeisai.M_原単価.ToString, 2)

                        '発注数量
                        d訂正数量 = Decimal.Zero
                        d発注数量 = Decimal.Zero

                        ' Both line keys start equal, so the inner loop reads at least one row.
                        s仕入伝票行番号_前回 = oRs実績明細.Fields("仕入伝票行番号").Value.ToString
                        s仕入伝票行番号_今回 = oRs実績明細.Fields("仕入伝票行番号").Value.ToString

                        ' Inner loop: every row sharing this 仕入伝票行番号 is summed into one printed
                        ' line, stopping at EOF, a new line number or a new slip.
                        Do Until oRs実績明細.EOF Or s仕入伝票行番号_前回 <> s仕入伝票行番号_今回 Or s伝票番号_前回 <> s伝票番号_今回

                            ' For status 訂正取消結果, both quantities come from 納品提案数量. Otherwise the
                            ' corrected quantity is 出荷数量 and the ordered quantity is 発注数量. Empty
                            ' values count as 0.
                            If oRs実績ヘダー.Fields("送受信ステータス").Value.ToString = CInt(bte_SOJUSHIN_STATUS.訂正取消結果).ToString Then

                                d訂正数量 = (d訂正数量 + Decimal.Parse(IIf(String.IsNullOrEmpty(oRs実績明細.Fields("納品提案数量").Value.ToString), 0, oRs実績明細.Fields("納品提案数量").Value).ToString))

                                d発注数量 = (d発注数量 + Decimal.Parse(IIf(String.IsNullOrEmpty(oRs実績明細.Fields("納品提案数量").Value.ToString), 0, oRs実績明細.Fields("納品提案数量").Value).ToString))
                            Else
                                d訂正数量 = (d訂正数量 + Decimal.Parse(IIf(String.IsNullOrEmpty(oRs実績明細.Fields("出荷数量").Value.ToString), 0, oRs実績明細.Fields("出荷数量").Value).ToString))

                                d発注数量 = (d発注数量 + Decimal.Parse(IIf(String.IsNullOrEmpty(oRs実績明細.Fields("発注数量").Value.ToString), 0, oRs実績明細.Fields("発注数量").Value).ToString))
                            End If

                            ' Keys advance only while a row exists. At EOF they keep their last
                            ' values, and the EOF test ends all three loops.
                            oRs実績明細.MoveNext()

                            If oRs実績明細.EOF = False Then
                                s仕入伝票行番号_前回 = s仕入伝票行番号_今回
                                s仕入伝票行番号_今回 = oRs実績明細.Fields("仕入伝票行番号").Value.ToString

                                s伝票番号_前回 = s伝票番号_今回
                                s伝票番号_今回 = oRs実績明細.Fields("仕入伝票番号").Value.ToString

                            End If
                        Loop

                        ' One implied decimal: 12 becomes "120" and then "12 ", while 12.5 stays
                        ' "125".
                        dataMeisai.M_訂正後数量 = DeleteRightZero((d訂正数量 * 10).ToString("0"), 1)

                        dataMeisai.M_発注数量 = DeleteRightZero((d発注数量 * 10).ToString("0"), 1)

                        '原価金額=原単価＊終了時の数量
                        dataMeisai.M_原価金額 = (d原単価 * d訂正数量).ToString("0")

                        '売価金額=小売指示売単価*終了時の数量
                        dataMeisai.M_売価金額 = (Decimal.Parse(dataMeisai.M_売単価) * d訂正数量).ToString("0")

                        '合計を計算
                        d訂正数量合計 = (d訂正数量合計 + d訂正数量)
                        ' The line amounts above multiply the unrounded cost price, and the parsed
                        ' retail price string, by the corrected quantity; 150.5 × 3 = 451.5 is
                        ' then formatted with no decimals. The cost total adds each unrounded
                        ' product, while the retail total adds each formatted line amount.
                        d発注数量合計 = (d発注数量合計 + d発注数量)
                        d原価金額合計 = (d原価金額合計 + (d原単価 * d訂正数量))
                        d売価金額合計 = (d売価金額合計 + Decimal.Parse(dataMeisai.M_売価金額))

                        dataOnPage.M_明細.Add(dataMeisai)
                    Loop

                    '伝票毎にフッタを外処理
                    '発注日
                    dataOnPage.F_発注日 = IIf(oRs実績ヘダー.Fields("送受信ステータス").Value.ToString _
                                                               = CInt(bte_SOJUSHIN_STATUS.訂正取消結果).ToString _
                                                          , oRs実績ヘダー.Fields("FMT_発注希望日").Value _
                                                          , oRs実績ヘダー.Fields("FMT_発注日").Value).ToString
                    '納品予定日
                    dataOnPage.F_納品予定日 = IIf(oRs実績ヘダー.Fields("送受信ステータス").Value.ToString _
                                                             = CInt(bte_SOJUSHIN_STATUS.訂正取消結果).ToString _
                                                        , oRs実績ヘダー.Fields("FMT_納入提案日").Value _
                                                        , oRs実績ヘダー.Fields("FMT_納入指定日").Value).ToString
                    '納品場所
                    dataOnPage.F_納品場所 = Me.GetStr(oRs実績ヘダー.Fields("直接納品場所名"), 9)
                    '店出場所
                    dataOnPage.F_店出場所 = Me.GetStr(oRs実績ヘダー.Fields("店出場所名"), 9)
                    '売場名
                    dataOnPage.F_売場名 = Me.GetStr(oRs実績ヘダー.Fields("売場名"), 9)
                    '担当者
                    dataOnPage.F_担当者 = Me.GetStr(oRs実績ヘダー.Fields("発注担当者名"), 9)
                    '内線
                    dataOnPage.F_内線 = Me.GetStr(oRs実績ヘダー.Fields("発注担当電話番号"), 16)
                    'Ｄ欄
                    dataOnPage.F_Ｄ欄_1 = Me.GetStr(oRs実績ヘダー.Fields("発注メモ"), 20)
                    ' The order memo fills three 20-character footer lines: characters 0-19, 20-39
                    ' and 40-59. Anything beyond that is not printed.
                    dataOnPage.F_Ｄ欄_2 = Me.GetStr(oRs実績ヘダー.Fields("発注メモ"), 20, 40)
                    dataOnPage.F_Ｄ欄_3 = Me.GetStr(oRs実績ヘダー.Fields("発注メモ"), 40, 60)

                    '1行しか持てないフッタ項目
                    '発注数量合計
                    dataOnPage.F_発注数量合計 = Me.DeleteRightZero((d発注数量合計 * 10).ToString("0"), 1)

                    '訂正後数量
                    dataOnPage.F_訂正後数量合計 = Me.DeleteRightZero((d訂正数量合計 * 10).ToString("0"), 1)

                    '原価金額合計
                    dataOnPage.F_原価金額合計 = d原価金額合計.ToString("0")

                    '売価金額合計
                    dataOnPage.F_売価金額合計 = d売価金額合計.ToString("0")

                    '税額
                    '税抜金額
                    Call clsCommonUtil.C_TaxMoneyCalc(oRs実績ヘダー.Fields("税区分").Value.ToString, d売価金額合計, CDbl(Decimal.Parse(oRs実績ヘダー.Fields("税率").Value.ToString)), Nothing, d外税金額, d消費税)

                    ' d外税金額 and d消費税 were passed to the tax calculation together with the tax
                    ' class, the retail total and the header tax rate. Their values afterwards
                    ' print as the tax-excluded amount and the tax.
                    dataOnPage.F_税額 = d消費税.ToString("0")
                    dataOnPage.F_税抜金額 = d外税金額.ToString("0")

                    '最終データでなければ改ページ
                    If oRs実績明細.EOF = False Then
                        ' The detail cursor already rests on the next slip's first row, so the
                        ' next page pass starts there without another MoveNext.
                        s伝票番号_今回 = oRs実績明細.Fields("仕入伝票番号").Value.ToString
                    End If

                    'すでに次の伝票になっている状態で戻る 
                    lstDataOnPage.Add(dataOnPage)

                Loop
                ' Closed per 伝票番号 so the same recordset objects can reopen for the next requested
                ' slip.
                oRs実績明細.Close()
                oRs実績ヘダー.Close()

            Next


            Return lstDataOnPage

        Catch ex As Exception
            ' Rethrows unchanged; the Finally block still closes the connection.
            Throw
        Finally
            oConn.Close()
        End Try

    End Function

    ''' <summary>
    ''' テストデータから帳票用データを作成する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetPrintDataOfテストデータ(ByVal poPrm As 仕入伝票_出荷明細発行) As List(Of strc伝票印刷ページ)
        ' One page per requested test page. Each field is filled to full width with "9" for
        ' digits, full-width "Ｎ" for text and "X" for codes, using the same widths the real data
        ' is cut to.
        Dim lstPrintPage As New List(Of strc伝票印刷ページ)
        Dim oPage1 As New strc伝票印刷ページ
        Dim oData As New strc伝票印刷明細
        Dim iPgCnt As Integer = 0
        Dim iLnCnt As Integer = 0

        ' A テストページ数 of 0 gives an empty list, which Run treats as nothing to print.
        For iPgCnt = 0 To poPrm.テストページ数 - 1

            oPage1 = New strc伝票印刷ページ

            oPage1.H_百貨店コード = New String("9", 3)
            oPage1.H_店舗コード = New String("9", 2)
            oPage1.H_百貨店名_上段 = New String("Ｎ", 7)
            oPage1.H_百貨店名_下段 = New String("Ｎ", 7)
            oPage1.H_仕入形態 = New String("Ｎ", 4)
            oPage1.H_品別番号 = New String("9", 10)
            oPage1.H_税種 = New String("Ｎ", 3)
            oPage1.H_取引先コード = New String("9", 6)
            oPage1.H_ＢＲ = New String("9", 2)
            oPage1.H_取引先名_上段 = New String("Ｎ", 9)
            oPage1.H_取引先名_下段 = New String("Ｎ", 9)
            oPage1.H_伝票番号 = New String("9", 13)

            oPage1.M_明細 = New List(Of strc伝票印刷明細)

            ' Exactly C_最大明細行数 rows, filling detail grid rows 10 to 25.
            For iLnCnt = 0 To C_最大明細行数 - 1
                oData = New strc伝票印刷明細
                oData.M_商品コード_上段 = New String("X", 24)
                oData.M_商品コード_下段 = New String("X", 24)
                oData.M_品名_上段 = New String("X", 15)
                oData.M_品名_下段 = New String("X", 15)
                ' Lengths equal the right-alignment widths PrintAPage passes: 6 for quantities, 11
                ' for the cost price and 9 for the amounts.
                oData.M_発注数量 = "999990"
                oData.M_訂正後数量 = "999990"
                oData.M_原単価 = "99999999900"
                oData.M_原価金額 = "999999999"
                oData.M_売単価 = "999999999"
                oData.M_売価金額 = "999999999"
                oPage1.M_明細.Add(oData)
            Next

            ' Footer totals likewise match their widths of 7 and 10.
            oPage1.F_発注数量合計 = "9999990"
            oPage1.F_訂正後数量合計 = "9999990"
            oPage1.F_原価金額合計 = "9999999999"
            oPage1.F_売価金額合計 = "9999999999"
            oPage1.F_税額 = "9999999999"
            oPage1.F_税抜金額 = "9999999999"
            oPage1.F_発注日 = "9999/99/99"
            oPage1.F_納品予定日 = "9999/99/99"
            oPage1.F_納品場所 = New String("Ｎ", 9)
            oPage1.F_店出場所 = New String("Ｎ", 9)
            oPage1.F_売場名 = New String("Ｎ", 9)
            oPage1.F_担当者 = New String("Ｎ", 9)
            oPage1.F_内線 = New String("9", 16)
            oPage1.F_Ｄ欄_1 = New String("Ｎ", 20)
            oPage1.F_Ｄ欄_2 = New String("Ｎ", 20)
            oPage1.F_Ｄ欄_3 = New String("Ｎ", 20)

            lstPrintPage.Add(oPage1)
        Next

        Return lstPrintPage
    End Function

    ''' <summary>
    ''' DBNull becomes an empty string; any other value uses its ToString.
    ''' </summary>
    Private Function GetStr(ByVal poField As ADODB.Field) As String

        If IsDBNull(poField.Value) Then
            Return String.Empty
        End If

        Return poField.Value.ToString
    End Function

    ''' <summary>
    ''' Keeps characters from 0 up to, but not including, piEndPt.
    ''' </summary>
    Private Function GetStr(ByVal psBefore As String, ByVal piEndPt As Integer) As String
        Return Me.GetStr(psBefore, 0, piEndPt)
    End Function

    Private Function GetStr(ByVal psField As ADODB.Field, ByVal piEndPt As Integer) As String
        Return Me.GetStr(Me.GetStr(psField), 0, piEndPt)
    End Function

    Private Function GetStr(ByVal poField As ADODB.Field, ByVal piStartPt As Integer, ByVal piEndPt As Integer) As String

        Return Me.GetStr(Me.GetStr(poField), piStartPt, piEndPt)

    End Function

    ''' <summary>
    ''' Returns characters from piStartPt up to, but not including, piEndPt, clipped at the string's
    ''' end. "ABCDEFGHIJKL" with (0, 9) gives "ABCDEFGHI", with (9, 18) gives "JKL" and with (15,
    ''' 30) gives an empty string. Null or empty input gives an empty string.
    ''' </summary>
    Private Function GetStr(ByVal psBefore As String, ByVal piStartPt As Integer, ByVal piEndPt As Integer) As String

        Dim sAfter As String = String.Empty

        If String.IsNullOrEmpty(psBefore) Then
            Return sAfter
        End If

        ' A start past the end returns empty before Substring is reached. A start equal to the
        ' length yields an empty substring below.
        If piStartPt > psBefore.Length Then
            Return sAfter
        End If

        If piEndPt < psBefore.Length Then
            sAfter = psBefore.Substring(piStartPt, piEndPt - piStartPt)
            Return sAfter
        Else
            sAfter = psBefore.Substring(piStartPt, psBefore.Length - piStartPt)
            Return sAfter
        End If

    End Function

    ''' <summary>
    ''' SQL文字列リテラル用に単一引用符をエスケープする
    ''' </summary>
    ''' <param name="psValue">対象文字列</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function EscapeSql(ByVal psValue As String) As String
        ' Doubling each single quote keeps the value inside its quoted SQL literal: a'b becomes
        ' a''b.
        Return Replace(psValue, "'", "''")
    End Function

    ''' <summary>
    ''' 右ゼロをスペースに変換
    ''' </summary>
    ''' <param name="psTarget">処理対象</param>
    ''' <param name="piLeng">桁数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DeleteRightZero(ByVal psTarget As String, ByVal piLeng As Integer) As String

        ' Blanks the last piLeng characters when they are all zeros, keeping the length so
        ' right-aligned columns stay in place: ("1500", 2) gives "15  ".
        Dim sAfter As String = String.Empty

        '伝票イメージをベースに、文字列置換を行う
        If String.IsNullOrEmpty(psTarget) Then
            ' Null or empty input is returned as is. A lone "0" gets a single trailing space
            ' whatever piLeng is.
            Return psTarget
        ElseIf psTarget = "0" Then
            Return psTarget + " "
        ElseIf psTarget.Substring(psTarget.Length - piLeng, piLeng) = New String("0", piLeng) Then
            Return psTarget.Substring(0, psTarget.Length - piLeng) + New String(" ", piLeng)
        End If

        Return psTarget
    End Function

    ''' <summary>
    ''' 文字列出力処理
    ''' </summary>
    ''' <param name="g"></param>
    ''' <param name="pnXPoint"></param>
    ''' <param name="pnYPoint"></param>
    ''' <param name="psPrintStr"></param>
    ''' <param name="piRightSet"></param>
    ''' <param name="CharX"></param>
    ''' <param name="piFontPt"></param>
    ''' <remarks></remarks>
    Public Sub PutStr(ByVal g As Graphics _
                    , ByVal pnXPoint As Single _
                    , ByVal pnYPoint As Single _
                    , ByVal psPrintStr As String _
                    , Optional ByVal piRightSet As Integer = 1 _
                    , Optional ByVal CharX As Integer = 0 _
                    , Optional ByVal piFontPt As Single = 14)

        ' Font size is in points, independent of the page unit. The default is 14, and callers
        ' pass 11 or 9 for narrow fields.
        Using drawFont As New System.Drawing.Font("ＭＳ ゴシック", piFontPt, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point)

        ' piRightSet 0 right-aligns within CharX characters by left padding; any other value draws
        ' the string as given.
        If piRightSet = 0 Then
            psPrintStr = psPrintStr.PadLeft(CharX)
        End If

        ' Converts form grid positions to millimetres: columns are 2.535 mm apart starting at 12.5
        ' mm, and rows are 4.22 mm apart starting at 0. Column 26, row 10 lands at 73.34 mm, 37.98
        ' mm.
        pnXPoint = 2.535 * (pnXPoint - 2) + 12.5
        pnYPoint = 4.22 * (pnYPoint - 1) + 0

        ' Mono's GDI+ applies no PageUnit to text: it draws in the print surface's points, with the
        ' font sized for a 96 dpi screen. There the point goes in 1/96 inch, on a world scaled by
        ' 72/96 (set, not multiplied: Mono keeps one Graphics for all pages).
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            g.Transform = New Drawing2D.Matrix(72 / 96.0F, 0, 0, 72 / 96.0F, 0, 0)
            ' Millimetres to 1/96 inch: 25.4 mm becomes 96, and 73.34 mm becomes about 277.2.
            pnXPoint = pnXPoint * 96 / 25.4F
            pnYPoint = pnYPoint * 96 / 25.4F
        End If

        g.DrawString(psPrintStr, drawFont, Brushes.Black, pnXPoint, pnYPoint)
        End Using

    End Sub

End Class
