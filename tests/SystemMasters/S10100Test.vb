Imports Xunit
Imports S10100 = OBDATEC.GV.S10100

''' <summary>
''' 環境設定 (S10100): the update bus writes the company, the settings, the JAN maker codes and the
''' proposal-number ranges on a fresh database, read back through the search bus.
''' </summary>
<Collection("WinForms")>
Public Class S10100Test

    ''' <summary>
    ''' Settings are added in a fixed order, printer first and then tax rate, and the readback
    ''' indexes 0 and 1 rely on it; the single proposal-number row is for the retailer the test
    ''' inserts.
    ''' </summary>
    Private Shared Function NewModel(ByVal psShukka As String, ByVal psTaxNow As String) As S10100.clsMainModel
        Dim oModel As New S10100.clsMainModel
        oModel.SystemSetteiList.Add(New S10100.clsSystemSettei With {.CategoryName = "プリンタ名", .Code = "出荷明細書用", .Content = psShukka})
        oModel.SystemSetteiList.Add(New S10100.clsSystemSettei With {.CategoryName = "税率", .Code = "現行税率", .Content = psTaxNow})
        oModel.NouhinTeianNo.Add(New S10100.clsNouhinTeianNo With {.HyakkaGLN = "4900000000001"})
        Return oModel
    End Function

    Private Shared Function Search() As S10100.clsMainModel
        ' The search starts from empty setting contents and one proposal row; the assertions read
        ' what it filled in from the database.
        Dim oBus As New S10100.clsSearchBus(NewModel(Nothing, Nothing))
        oBus.CsActionBus()
        Return oBus.Model
    End Function

    <Fact>
    Public Sub UpdateBusInsertsThenUpdatesInPlaceAndReplacesTheJanCodes()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業名, 納品提案開始番号, 納品提案終了番号) VALUES (?, ?, ?, ?)", "4900000000001", "百貨店", "00001", "99999")

        ' New: nothing stored yet.
        Dim oModel As S10100.clsMainModel = NewModel("PDF", "10")
        oModel.ShiirekigyoGLN = "4500000000001"
        oModel.Shiirekigyo_J_GLN = "4500000000002"
        ' The apostrophe checks that the name is written and read back unchanged.
        oModel.ShiirekigyoNm = "仕入'企業"
        oModel.JANMakerCdList.AddRange({"4512345", "4598765"})
        oModel.NouhinTeianNo(0).NTStartNo = "00100"
        oModel.NouhinTeianNo(0).NTEndNo = "00200"
        Dim oUpBus As New S10100.clsUpdateBus(oModel)
        oUpBus.CsActionBus()
        ' After the write, the bus's model carries the saved printer and tax rate.
        Assert.Equal("PDF", oUpBus.Model.Printer_Shukka)
        Assert.Equal("10", oUpBus.Model.TaxNow)

        Dim oRead As S10100.clsMainModel = Search()
        Assert.Equal("4500000000001", oRead.ShiirekigyoGLN)
        Assert.Equal("仕入'企業", oRead.ShiirekigyoNm)
        Assert.Equal({"4512345", "4598765"}, oRead.JANMakerCdList.ToArray())
        Assert.Equal("PDF", oRead.SystemSetteiList(0).Content)
        Assert.Equal("10", oRead.SystemSetteiList(1).Content)
        Assert.Equal("00100", oRead.NouhinTeianNo(0).NTStartNo)
        Assert.Equal("00200", oRead.NouhinTeianNo(0).NTEndNo)

        ' Edited: a new GLN keyed on the loaded one replaces the row; the JAN list is replaced.
        oModel = NewModel("PDF2", "8")
        oModel.ShiirekigyoGLN = "4500000000009"
        oModel.Shiirekigyo_J_GLN = "4500000000002"
        ' The _Before keys name the stored row, so the edit changes its GLN to ...009 instead of
        ' adding a second row, as the count of one confirms.
        oModel.ShiirekigyoGLN_Before = "4500000000001"
        oModel.Shiirekigyo_J_GLN_Before = "4500000000002"
        ' Only one JAN code is given this time, so the stored pair must be replaced, not extended.
        oModel.JANMakerCdList.Add("4511111")
        Call New S10100.clsUpdateBus(oModel).CsActionBus()

        oRead = Search()
        Assert.Equal("4500000000009", oRead.ShiirekigyoGLN)
        Assert.Equal(1, TestDb.Query("SELECT * FROM 企業情報マスタ").Rows.Count)
        Assert.Equal({"4511111"}, oRead.JANMakerCdList.ToArray())
        Assert.Equal("PDF2", oRead.SystemSetteiList(0).Content)
        ' One matching row shows the printer setting was updated in place.
        Assert.Equal(1, TestDb.Query("SELECT * FROM システム設定 WHERE 区分名称 = 'プリンタ名' AND コード_値 = '出荷明細書用'").Rows.Count)
    End Sub

End Class
