Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Xunit
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 明細書発行 (B20120, reused by B20140/B20150): the form opened with slips shows only their lines, with
''' the quantity of the slip list's status.
''' </summary>
<Collection("WinForms")>
Public Class B20120Test

    <Fact>
    Public Sub TheFormShowsTheLinesOfTheGivenSlips()
        SlipData.FreshWithCompany()
        SlipData.AddSlip("D0001", 3, #2026/12/01#)
        SlipData.AddSlip("D0002", 3, #2026/12/02#)
        SlipData.AddSlip("D0003", 3, #2026/12/03#)
        Dim data As New clsSystemStructure.仕入伝票_出荷明細発行 With {.百貨店企業ＧＬＮ = SlipData.Dept, .仕入企業ＧＬＮ = SlipData.Shiire, .伝票番号 = {"D0001", "D0003"}, .送信ステータス = 3}
        Using frm As New OBDATEC.GV.B20140.frmMain(data)
            frm.Show()
            Application.DoEvents()
            Dim dt As DataTable = frm.MeisaiData
            Assert.Equal(4, dt.Rows.Count)
            Assert.Equal("D0003", dt.Rows(3)("伝票番号").ToString)
            Assert.Equal(10D, CDec(dt.Rows(0)("数量")))
            Assert.Equal(1000D, CDec(dt.Rows(0)("原価金額")))
            frm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The page drawn on the print surface Mono makes for a print job (a PostScript A4 page, where runs of Latin
    ''' letters stay strings): each line's slip number and cost amount is on it, not only the title.
    ''' </summary>
    <Fact>
    Public Sub ThePrintedPageHoldsEveryLine()
        SlipData.FreshWithCompany()
        SlipData.AddSlip("D0001", 3, #2026/12/01#)
        SlipData.AddSlip("D0002", 3, #2026/12/02#)
        Dim data As New clsSystemStructure.仕入伝票_出荷明細発行 With {.百貨店企業ＧＬＮ = SlipData.Dept, .仕入企業ＧＬＮ = SlipData.Shiire, .伝票番号 = {"D0001", "D0002"}, .送信ステータス = 3}
        Dim strPs As String = Path.Combine(Path.GetTempPath(), "B20120Test.ps")
        Using frm As New OBDATEC.GV.B20150.frmMain(data)
            frm.Show()
            Application.DoEvents()
            Dim oSurface As Object() = {strPs, 595, 842, 300.0, 300.0, IntPtr.Zero}
            GetType(Graphics).Assembly.GetType("System.Drawing.Printing.PrintingServicesUnix").GetMethod("GdipGetPostScriptGraphicsContext", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, oSurface)
            Using g As Graphics = Graphics.FromHdc(CType(oSurface(5), IntPtr))
                Dim oPage As MethodInfo = GetType(OBDATEC.GV.B20120.frmMain).GetMethod("PsPrintPage", BindingFlags.Instance Or BindingFlags.NonPublic)
                oPage.Invoke(frm, {frm, New PrintPageEventArgs(g, New Rectangle(100, 100, 627, 969), New Rectangle(0, 0, 827, 1169), Nothing)})
            End Using
            frm.Close()
        End Using
        Dim strPage As String = File.ReadAllText(strPs)
        File.Delete(strPs)
        For Each strValue As String In {"(D0001)", "(D0002)", "(1000)", "(500)"}
            Assert.Equal(2, Regex.Matches(strPage, Regex.Escape(strValue)).Count)
        Next
    End Sub

    ''' <summary>
    ''' 閉じる closes B20140 after 印刷, as it opens from B20100 (modal). The steps run one per timer tick, the timer
    ''' stopped while a step runs (the print question's own loop would tick it too); a third tick gives up.
    ''' </summary>
    <Fact>
    Public Sub CloseClosesTheStatementAfterPrinting()
        SlipData.FreshWithCompany()
        SlipData.AddSlip("D0001", 3, #2026/12/01#)
        Dim data As New clsSystemStructure.仕入伝票_出荷明細発行 With {.百貨店企業ＧＬＮ = SlipData.Dept, .仕入企業ＧＬＮ = SlipData.Shiire, .伝票番号 = {"D0001"}, .送信ステータス = 3}
        Using oAsk As New MessageBoxAnswerer("検品納入明細書発行", DialogResult.OK)
            Using frm As New OBDATEC.GV.B20140.frmMain(data), oTimer As New Timer With {.Interval = 100}
                Dim intStep As Integer = 0
                AddHandler oTimer.Tick, Sub(sender, e)
                                            oTimer.Stop()
                                            intStep += 1
                                            If intStep = 1 Then
                                                DirectCast(frm.Controls.Find("Btn_Print", True)(0), Button).PerformClick()
                                            ElseIf intStep = 2 Then
                                                DirectCast(frm.Controls.Find("Btn_Close", True)(0), Button).PerformClick()
                                            Else
                                                frm.DialogResult = DialogResult.Abort
                                            End If
                                            oTimer.Start()
                                        End Sub
                oTimer.Start()
                Assert.Equal(DialogResult.Cancel, frm.ShowDialog())
                ' Where no printer is installed, the print's error follows the question.
                Assert.StartsWith("rQ1003", oAsk.Texts(0))
            End Using
        End Using
    End Sub

End Class
