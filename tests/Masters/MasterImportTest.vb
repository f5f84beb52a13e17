Imports System.IO
Imports Xunit

''' <summary>
''' 各種マスタ取込 (M40100) from its screen: a product master CSV is checked record by record and
''' written in one transaction only when no record failed.
''' </summary>
<Collection("WinForms")>
Public Class MasterImportTest

    Private Const TITLE As String = "各種マスタ取込"

    ''' <summary>A fresh database (its code lists as shipped) holding the company, colour and size one product record refers to.</summary>
    Private Shared Sub PrepareDatabase()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 商品カテゴリー) VALUES (?, ?, ?)", "4900000000001", "4900000000002", "1")
        TestDb.Execute("INSERT INTO カラーマスタ (メーカーカラーコード, 標準カラーコード, カラー名称, カラー名称半角カナ) VALUES (?, ?, ?, ?)", "RED", "10", "赤", "ｱｶ")
        TestDb.Execute("INSERT INTO サイズマスタ (細分類コード, メーカーサイズコード, 共通サイズコード, サイズ名称, サイズ名称半角カナ) VALUES (?, ?, ?, ?, ?)", "12", "M", "12M01", "Ｍ", "M")
    End Sub

    ''' <summary>One product record of 80 items (style KT001, one JAN in RED / size 12-M at the current tax rate 10).</summary>
    Private Shared Function ProductRecord(ByVal psKataban As String, ByVal psJanBody As String, ByVal psColor As String) As String
        Dim strItems(79) As String
        For i As Integer = 0 To 79
            strItems(i) = String.Empty
        Next
        strItems(0) = psKataban
        strItems(2) = "テスト型番"
        strItems(3) = "1"
        strItems(4) = "テスト商品"
        strItems(9) = "2026/01/01"
        strItems(10) = "2026/12/31"
        strItems(12) = "1000"
        strItems(13) = "01"
        strItems(14) = "BR1"
        strItems(15) = "1"
        strItems(40) = "1"
        strItems(41) = "10"
        strItems(42) = "2026/01/01"
        strItems(48) = "0"
        strItems(49) = OBDATEC.FW.CommonProc.clsCommonUtil.CfCH_AddCheckDegit(psJanBody)
        strItems(50) = "テスト"
        strItems(52) = "テスト単品"
        strItems(54) = psColor
        strItems(55) = "12"
        strItems(56) = "M"
        Return String.Join(",", strItems)
    End Function

    ''' <summary>Imports the records as a product master from the screen; returns the error list and the message boxes.</summary>
    Private Shared Function Import(ByVal poBoxes As List(Of String), ByVal ParamArray psRecords() As String) As List(Of String)
        Return ImportAs("rBtn_Itemmst", poBoxes, psRecords)
    End Function

    ''' <summary>Imports the records as the master of the named radio button; an exception box is answered too.</summary>
    Private Shared Function ImportAs(ByVal psMaster As String, ByVal poBoxes As List(Of String), ByVal ParamArray psRecords() As String) As List(Of String)
        Dim strFile As String = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "syohin.csv")
        File.WriteAllLines(strFile, psRecords, System.Text.Encoding.Default)
        Using oForm As New OBDATEC.GV.M40100.frmMain
            oForm.Show()
            DirectCast(oForm.Controls.Find(psMaster, True)(0), RadioButton).Checked = True
            oForm.Controls.Find("Lbl_ReferenceFile", True)(0).Text = strFile
            Using oAnswerer As New MessageBoxAnswerer(TITLE), oFault As New MessageBoxAnswerer("frmProgress")
                DirectCast(oForm.Controls.Find("Btn_Taking", True)(0), Button).PerformClick()
                poBoxes.AddRange(oAnswerer.Texts)
            End Using
            Return DirectCast(oForm.Controls.Find("Lbx_ErrBox", True)(0), ListBox).Items.Cast(Of String).ToList()
        End Using
    End Function

    <Fact>
    Public Sub GoodProductFileIsWrittenWithTheColourAndSizeNames()
        PrepareDatabase()
        Dim lstBoxes As New List(Of String)

        Dim lstErrors As List(Of String) = Import(lstBoxes, ProductRecord("KT001", "490123456789", "RED"), ProductRecord("KT001", "490123456790", "RED"))

        Assert.Empty(lstErrors)
        Assert.Equal({"rI1001：処理が終了しました。"}, lstBoxes.ToArray())
        Assert.Equal("テスト商品", TestDb.Query("SELECT 商品名称 FROM 商品マスタ_カタログ_型番 WHERE 取引先型番 = ?", "KT001").Rows(0)(0))
        Dim oTanpin As DataTable = TestDb.Query("SELECT 商品コード_ＧＴＩＮ, カラー名称, 共通サイズコード FROM 商品マスタ_カタログ_単品 WHERE 取引先型番 = ? ORDER BY 商品コード_ＧＴＩＮ", "KT001")
        Assert.Equal(2, oTanpin.Rows.Count)
        Assert.Equal("4901234567894", oTanpin.Rows(0)(0))
        Assert.Equal("赤", oTanpin.Rows(0)(1))
        Assert.Equal("12M01", oTanpin.Rows(1)(2))
    End Sub

    ''' <summary>The same maker size under another classification does not lend the item its common size code.</summary>
    <Fact>
    Public Sub SizeIsTakenFromTheRecordsOwnClassification()
        PrepareDatabase()
        TestDb.Execute("DELETE FROM サイズマスタ")
        TestDb.Execute("INSERT INTO サイズマスタ (細分類コード, メーカーサイズコード, 共通サイズコード, サイズ名称, サイズ名称半角カナ) VALUES (?, ?, ?, ?, ?)", "11", "M", "11M01", "Ｍ", "M")
        TestDb.Execute("INSERT INTO サイズマスタ (細分類コード, メーカーサイズコード, 共通サイズコード, サイズ名称, サイズ名称半角カナ) VALUES (?, ?, ?, ?, ?)", "12", "M", "12M01", "Ｍ", "M")

        Assert.Empty(Import(New List(Of String), ProductRecord("KT001", "490123456789", "RED")))
        Assert.Equal("12M01", TestDb.Query("SELECT 共通サイズコード FROM 商品マスタ_カタログ_単品").Rows(0)(0))
    End Sub

    ''' <summary>A size record whose common size code has one character is listed as an error, not thrown.</summary>
    <Fact>
    Public Sub SizeRecordWithAOneCharacterCommonSizeCodeIsListed()
        PrepareDatabase()
        Assert.Contains(ImportAs("rBtn_Sizemst", New List(Of String), "12,L,1,Ｌ,L"), Function(s) s.Contains("上２桁"))
    End Sub

    <Fact>
    Public Sub FileWithABadRecordWritesNothingAndListsTheErrors()
        PrepareDatabase()
        Dim lstBoxes As New List(Of String)

        Dim lstErrors As List(Of String) = Import(lstBoxes, ProductRecord("KT001", "490123456789", "RED"), ProductRecord("KT002", "490123456790", "BLU"), "KT003,1")

        Assert.Equal({"2レコード目の55項目(メーカーカラーコード)がカラーマスタにありません。", "3レコード目の項目数が正しくありません。(項目数:2)"}, lstErrors.ToArray())
        Assert.Single(lstBoxes)
        Assert.StartsWith("rE2024", lstBoxes(0))
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_カタログ_型番").Rows.Count)
        Assert.Equal(0, TestDb.Query("SELECT * FROM 商品マスタ_カタログ_単品").Rows.Count)
    End Sub

    ''' <summary>A record whose tax rate is not a number is listed as a type error; the check does not stop with an exception.</summary>
    <Fact>
    Public Sub NonNumericTaxRateIsListedAsAnError()
        PrepareDatabase()
        Dim lstBoxes As New List(Of String)
        Dim strItems() As String = ProductRecord("KT001", "490123456789", "RED").Split(","c)
        strItems(41) = "1a"

        Using oProgress As New MessageBoxAnswerer("frmProgress")
            Dim lstErrors As List(Of String) = Import(lstBoxes, String.Join(",", strItems))
            Assert.Empty(oProgress.Texts)
            Assert.Equal({"1レコード目の42項目(税率)のデータ型が正しくありません。"}, lstErrors.ToArray())
        End Using
        Assert.Single(lstBoxes)
        Assert.StartsWith("rE2024", lstBoxes(0))
    End Sub

End Class
