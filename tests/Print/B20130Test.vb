Imports System.Reflection
Imports Xunit
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.GV.B20130

''' <summary>
''' 仕入伝票印刷 (B20130): the pages built from 実績ヘダー/実績明細 (one page per 仕入伝票番号, rows of one
''' 仕入伝票行番号 summed into one line, totals and tax per page) and the printer chosen from システム設定.
''' </summary>
<Collection("WinForms")>
Public Class B20130Test

    Private Const Dept As String = "4900000000001"
    Private Const Shiire As String = "4500000000001"
    Private Const Store As String = "4900000000102"

    Private Shared Sub AddHeader(ByVal psNo As String, ByVal piStatus As Integer, ByVal psZei As String)
        TestDb.Execute("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 百貨店企業コード, 百貨店企業名, 納入先名称, 仕入区分名称, 品別番号, 仕入企業事業所コード, 仕入企業名, 送受信ステータス, ダラー単品区分, 発注日, 納入指定日, 発注希望日, 納入提案日, 税区分, 税率, 納入先ＧＬＮ, 発注メモ) VALUES (?, ?, ?, '012', '百貨店', '本店', '買取', '1234', '12345678', '仕入企業', ?, 'T', #2026/12/01#, #2026/12/05#, #2026/11/20#, #2026/11/25#, ?, 10, ?, 'メモ')",
                       Dept, Shiire, psNo, piStatus, psZei, Store)
    End Sub

    Private Shared Sub AddLine(ByVal psNo As String, ByVal piLine As Integer, ByVal psShiireNo As String, ByVal piShiireLine As Integer, ByVal pnQty As Decimal)
        TestDb.Execute("INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号, 仕入伝票番号, 仕入伝票行番号, 取引先型番, メーカーカラーコード, メーカーサイズコード, [商品コード_ＧＴＩＮ], 商品名称, 原単価税抜, 原単価税込, 小売指示売単価税抜, 小売指示売単価税込, 発注数量, 出荷数量, 納品提案数量) VALUES (?, ?, ?, ?, ?, ?, 'K1', 'C1', 'S1', '4900000000019', '商品名称は十四文字の長さです', 100, 110, 250, 330, ?, ?, ?)",
                       Dept, Shiire, psNo, piLine, psShiireNo, piShiireLine, pnQty, pnQty, pnQty)
    End Sub

    <Fact>
    Public Sub TwoSlipsOfTenAndThreeLinesGiveOnePagePerShiireSlipWithTotalsAndTax()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 伝票行集約方法) VALUES (?, 'J')", Dept)
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 百貨店店舗コード) VALUES (?, ?, '05')", Dept, Store)
        ' D0001: shipped (status 4), tax exclusive, 10 lines that the retailer split into two 仕入伝票 (8 + 2).
        AddHeader("D0001", 4, "1")
        For i As Integer = 1 To 10
            AddLine("D0001", i, If(i <= 8, "S0001", "S0002"), If(i <= 8, i, i - 8), i)
        Next
        ' D0002: proposal confirmed (status 2), tax inclusive, 3 lines from 4 rows (the last two share line 3).
        AddHeader("D0002", 2, "2")
        AddLine("D0002", 1, "S0003", 1, 2D)
        AddLine("D0002", 2, "S0003", 2, 1D)
        AddLine("D0002", 3, "S0003", 3, 1.5D)
        AddLine("D0002", 4, "S0003", 3, 1D)

        Dim prm As New clsSystemStructure.仕入伝票_出荷明細発行 With {.百貨店企業ＧＬＮ = Dept, .仕入企業ＧＬＮ = Shiire, .伝票番号 = {"D0001", "D0002"}}
        Dim pages As List(Of strc伝票印刷ページ) = New clsDenpyoPrinter(prm).GetPrintDataOf実績テーブル(prm)

        Assert.Equal({"S0001", "S0002", "S0003"}, pages.Select(Function(p) p.H_伝票番号).ToArray())
        Assert.Equal({8, 2, 3}, pages.Select(Function(p) p.M_明細.Count).ToArray())

        Dim p1 As strc伝票印刷ページ = pages(0)
        Assert.Equal("012", p1.H_百貨店コード)
        Assert.Equal("05", p1.H_店舗コード)
        Assert.Equal("外税", p1.H_税種)
        Assert.Equal("123456", p1.H_取引先コード)
        Assert.Equal("78", p1.H_ＢＲ)
        Assert.Equal("K1 C1/S1", p1.M_明細(0).M_商品コード_上段)
        Assert.Equal("商品名称は十四", p1.M_明細(0).M_品名_上段)
        Assert.Equal("文字の長さです", p1.M_明細(0).M_品名_下段)
        Assert.Equal("8 ", p1.M_明細(7).M_発注数量)
        Assert.Equal("100  ", p1.M_明細(7).M_原単価)
        Assert.Equal("800", p1.M_明細(7).M_原価金額)
        Assert.Equal("2000", p1.M_明細(7).M_売価金額)
        Assert.Equal("36 ", p1.F_発注数量合計)
        Assert.Equal("3600", p1.F_原価金額合計)
        Assert.Equal("9000", p1.F_売価金額合計)
        Assert.Equal("900", p1.F_税額)
        Assert.Equal("9000", p1.F_税抜金額)
        Assert.Equal("2026/12/01", p1.F_発注日)
        Assert.Equal("2026/12/05", p1.F_納品予定日)

        ' Totals restart on the second 仕入伝票 of the same slip: lines 9 and 10.
        Assert.Equal("19 ", pages(1).F_訂正後数量合計)
        Assert.Equal("4750", pages(1).F_売価金額合計)
        Assert.Equal("475", pages(1).F_税額)

        ' Tax inclusive, at the proposal stage: proposal quantities and the requested dates.
        Dim p3 As strc伝票印刷ページ = pages(2)
        Assert.Equal("内税", p3.H_税種)
        Assert.Equal("25", p3.M_明細(2).M_訂正後数量)
        Assert.Equal("25", p3.M_明細(2).M_発注数量)
        Assert.Equal("110  ", p3.M_明細(2).M_原単価)
        Assert.Equal("55", p3.F_発注数量合計)
        Assert.Equal("605", p3.F_原価金額合計)
        Assert.Equal("1815", p3.F_売価金額合計)
        Assert.Equal("165", p3.F_税額)
        Assert.Equal("1650", p3.F_税抜金額)
        Assert.Equal("2026/11/20", p3.F_発注日)
        Assert.Equal("2026/11/25", p3.F_納品予定日)
    End Sub

    <Fact>
    Public Sub TwoShiireSlipsOfOneLineEachAreNotSummedIntoOnePage()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 伝票行集約方法) VALUES (?, 'J')", Dept)
        ' The retailer split D0003 into two 仕入伝票 of one line each, both numbered line 1.
        AddHeader("D0003", 4, "1")
        AddLine("D0003", 1, "S0004", 1, 2D)
        AddLine("D0003", 2, "S0005", 1, 3D)

        Dim prm As New clsSystemStructure.仕入伝票_出荷明細発行 With {.百貨店企業ＧＬＮ = Dept, .仕入企業ＧＬＮ = Shiire, .伝票番号 = {"D0003"}}
        Dim pages As List(Of strc伝票印刷ページ) = New clsDenpyoPrinter(prm).GetPrintDataOf実績テーブル(prm)
        Assert.Equal({"S0004", "S0005"}, pages.Select(Function(p) p.H_伝票番号).ToArray())
        Assert.Equal({"2 ", "3 "}, pages.Select(Function(p) p.M_明細(0).M_訂正後数量).ToArray())
    End Sub

    <Fact>
    Public Sub ThePrinterIsTheConfiguredOneOrTheDefaultOnceTheUserAgrees()
        TestDb.Fresh()
        Dim oCheck As MethodInfo = GetType(clsDenpyoPrinter).GetMethod("CheckPrinter", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim oName As FieldInfo = GetType(clsDenpyoPrinter).GetField("msPrinterNm", BindingFlags.Instance Or BindingFlags.NonPublic)

        ' No printer named: the user is told to register one, nothing is printed.
        TestDb.Execute("UPDATE システム設定 SET 内容 = '' WHERE 区分名称 = 'プリンタ名' AND コード_値 = '複写式伝票用'")
        Dim oPrinter As New clsDenpyoPrinter()
        Using oAnswerer As New MessageBoxAnswerer(String.Empty)
            Assert.False(CBool(oCheck.Invoke(oPrinter, Nothing)))
            Assert.StartsWith("rE2034", oAnswerer.Texts.Single())
        End Using

        ' A name no installed printer has: with no printer at all it stops; otherwise it asks and
        ' takes the default printer only on OK.
        TestDb.Execute("UPDATE システム設定 SET 内容 = 'NoSuchPrinter' WHERE 区分名称 = 'プリンタ名' AND コード_値 = '複写式伝票用'")
        If Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            Using oAnswerer As New MessageBoxAnswerer(String.Empty)
                Assert.False(CBool(oCheck.Invoke(oPrinter, Nothing)))
                Assert.StartsWith("rE2033", oAnswerer.Texts.Single())
            End Using
        Else
            Using oAnswerer As New MessageBoxAnswerer(String.Empty, DialogResult.Cancel, DialogResult.OK)
                Assert.False(CBool(oCheck.Invoke(oPrinter, Nothing)))
                Assert.True(CBool(oCheck.Invoke(oPrinter, Nothing)))
                Assert.All(oAnswerer.Texts, Sub(s) Assert.StartsWith("rQ1028", s))
                Assert.Equal(New Drawing.Printing.PrinterSettings().PrinterName, CStr(oName.GetValue(oPrinter)))
            End Using
        End If
    End Sub

End Class
