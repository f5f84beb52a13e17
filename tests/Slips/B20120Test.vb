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

End Class
