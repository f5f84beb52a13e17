Imports System.IO
Imports Xunit
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 商品マスタ確定送信 (M90100 CatalogItemSend.Kakutei, from the menu's M90100 button) with the BizX client stand-in.
''' </summary>
<Collection("BizXClient")>
Public Class CatalogItemSendTest

    ''' <summary>One style with one GTIN, profiled for two stores of the retailer (送信ステータス 1).</summary>
    Private Shared Sub AddProduct(ByVal psGln As String)
        ' Every retailer row gets version 1.3 and 店別商品マスタ '02', which makes the CSV carry one line
        ' per store.
        TestDb.Execute("UPDATE 百貨店企業マスタ SET 商品マスタバージョン = '1.3', 店別商品マスタ = '02'")
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_型番 (取引先型番, 商品名称, 税区分, 税率, 有効日) VALUES ('K001', '商品', '1', 10, ?)", #12/1/2026#)
        TestDb.Execute("INSERT INTO 商品マスタ_カタログ_単品 (取引先型番, 商品コード_ＧＴＩＮ, 小売指示売単価税抜) VALUES ('K001', '4900000000073', 1000)")
        ' Two store GLNs give two profile rows for the same GTIN, both at 送信ステータス 1. These become
        ' the two CSV lines and the log's 件数 of 2.
        For Each strTen As String In {"4900000000118", "4900000000125"}
            TestDb.Execute("INSERT INTO 商品マスタ_プロファイル (取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日, 百貨店商品コード, 取引条件コード, 仕入区分, 店別原単価税抜, 送信ステータス) VALUES ('K001', '4900000000073', ?, ?, '11', ?, 'H1', 'J1', '01', 600, 1)",
                           psGln, strTen, #12/1/2026#)
        Next
    End Sub

    <Fact>
    Public Sub MenuButtonSendsTheChosenRetailersProfiles()
        SendData.Fresh()
        AddProduct(SendData.Dept)
        ' The menu's dialog: choose the retailer in its 小売 combo and press 確定送信.
        Dim oChoose As EventHandler = Sub()
                                          For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                              If oForm.Modal AndAlso oForm.Text = "M90100 商品マスタ確定送信" Then
                                                  oForm.Controls.OfType(Of OBDATEC.UserControll.Cmb_Company).Single().SelectedValue = SendData.Dept
                                                  oForm.Controls.OfType(Of Button).Single(Function(b) b.Text = "確定送信").PerformClick()
                                              End If
                                          Next
                                      End Sub
        ' The working directory is saved here and restored in Finally, so later tests start from
        ' the same directory whatever the menu run changed.
        Dim strDir As String = Environment.CurrentDirectory
        Dim oTexts As List(Of String)
        AddHandler Application.Idle, oChoose
        Try
            Using oMenu As New OBDATEC.GV.Menu.frmMenu, oStart As New MessageBoxAnswerer("メニュー")
                oMenu.Show()
                ' The button is looked up under the first child of Grp_M by its exact text; a
                ' renamed or duplicated button fails the lookup.
                Dim oBtn As Button = oMenu.Controls.Find("Grp_M", True)(0).Controls(0).Controls.OfType(Of Button).Single(Function(b) b.Text = "M90100 商品マスタ確定送信")
                oTexts = SendData.Run(AddressOf oBtn.PerformClick)
            End Using
        Finally
            ' Removing the handler in Finally keeps it from acting on forms opened by later tests.
            RemoveHandler Application.Idle, oChoose
            Environment.CurrentDirectory = strDir
        End Try

        ' Only the completion box is raised; any error box would add a second text.
        Assert.Equal({"rI1024：確定・送信が完了しました。"}, oTexts.ToArray())
        ' After a successful send both profile rows move from status 1 to 2.
        Assert.Equal({"2", "2"}, TestDb.Query("SELECT 送信ステータス FROM 商品マスタ_プロファイル").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray())
        ' The CSV: <type>.<GLN>.<date>.<time>.CSV, one 139-column line per store (店別商品マスタ 02).
        Dim strCsv As String = SendData.WrittenCsv().Single()
        ' The file name is CatalogItem.<retailer GLN>.<8 digits>.<6 digits>.CSV.
        Assert.Matches("^CatalogItem\." & SendData.Dept & "\.\d{8}\.\d{6}\.CSV$", Path.GetFileName(strCsv))
        Dim oRows As String() = File.ReadAllLines(strCsv, System.Text.Encoding.Default)
        ' Two lines for the two stores; oRows(1) is the second store, so f(122) holds
        ' 4900000000125.
        Assert.Equal(2, oRows.Length)
        Dim f As String() = SendData.Fields(oRows(1))
        Assert.Equal(139, f.Length)
        ' The 13-digit GTIN 4900000000073 is written left-padded to 14 digits as 04900000000073.
        Assert.Equal({"1.3", SendData.Shiire, SendData.Dept, "DepartmentStore_CatalogueItem", "K001", "04900000000073", "2", "4900000000125", "H1"},
                     {f(0), f(1), f(3), f(8), f(27), f(82), f(121), f(122), f(124)})
        Assert.Single(SendData.OutOk())

        ' One log row: data type 商品マスタ, count 2 (one per profile row), status A000.
        Dim oLog As DataRow = TestDb.Query("SELECT * FROM 送受信ログ").Rows.Cast(Of DataRow).Single()
        Assert.Equal("商品マスタ", oLog("データ種別").ToString)
        Assert.Equal(2, CInt(oLog("件数")))
        Assert.Equal("A000", oLog("状況").ToString)
    End Sub

    <Fact>
    Public Sub FailedSendRollsBackAndLogsTheErrorCode()
        ' The client conf has no party for this store: the agent answers an error code.
        SendData.Fresh()
        ' The profiles belong to the retailer that has no party, so the send is refused.
        AddProduct(SendData.UnknownDept)

        Dim oTexts As List(Of String) = SendData.Run(Sub() OBDATEC.GV.M90100.CatalogItemSend.Kakutei(
            New clsSystemStructure.商品マスタ確定送信 With {.百貨店企業ＧＬＮ = SendData.UnknownDept, .仕入企業ＧＬＮ = SendData.Shiire}))

        Assert.Single(oTexts)
        ' The only text is the error box, starting with rE2025.
        Assert.StartsWith("rE2025", oTexts(0))
        ' Both rows stay at status 1: the failed send marks nothing as sent.
        Assert.Equal({"1", "1"}, TestDb.Query("SELECT 送信ステータス FROM 商品マスタ_プロファイル").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray())
        Dim oLog As DataRow = TestDb.Query("SELECT * FROM 送受信ログ").Rows.Cast(Of DataRow).Single()
        Assert.Equal("商品マスタ", oLog("データ種別").ToString)
        ' The log keeps a non-empty status other than A000, which is the answered error code.
        Assert.NotEqual("A000", oLog("状況").ToString)
        Assert.NotEqual("", oLog("状況").ToString)
    End Sub

    ''' <summary>A style without catalogue rows stops the run with its error after another style's rows were read: nothing is marked sent.</summary>
    <Fact>
    Public Sub StyleWithoutCatalogueRowsStopsTheRunAndLeavesEveryRowUnsent()
        SendData.Fresh()
        AddProduct(SendData.Dept)
        ' Adds a K002 profile for the same retailer and store at status 1, with no 商品マスタ_カタログ_型番
        ' or 単品 rows behind it.
        TestDb.Execute("INSERT INTO 商品マスタ_プロファイル (取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日, 送信ステータス) VALUES ('K002', '4900000000080', ?, '4900000000118', '11', ?, 1)", SendData.Dept, #12/1/2026#)

        Dim oTexts As List(Of String) = SendData.Run(Sub() OBDATEC.GV.M90100.CatalogItemSend.Kakutei(
            New clsSystemStructure.商品マスタ確定送信 With {.百貨店企業ＧＬＮ = SendData.Dept, .仕入企業ＧＬＮ = SendData.Shiire}))

        Assert.Single(oTexts)
        ' All three rows stay at 1, including the two K001 rows that were read before K002 stopped
        ' the run.
        Assert.Equal({"1", "1", "1"}, TestDb.Query("SELECT 送信ステータス FROM 商品マスタ_プロファイル").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray())
    End Sub

End Class
