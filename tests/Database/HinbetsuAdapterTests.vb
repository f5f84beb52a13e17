Imports OBDATEC.UserControll
Imports OBDATEC.UserControll.dsDaoTableAdapters
Imports Xunit

''' <summary>
''' 059's 品別番号マスタTableAdapter filling its typed table through the OleDb stand-in.
''' </summary>
Public Class HinbetsuAdapterTests

    <Fact>
    Public Sub AdapterFillsAStoresHinbetsuAndTheOnesCommonToAllChosenStores()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 百貨店情報マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ) VALUES ('D1', 'S1'), ('D1', 'S2')")
        TestDb.Execute("INSERT INTO 品別番号マスタ (百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 売場名称) VALUES ('D1', 'S1', '101', '婦人服'), ('D1', 'S2', '101', '紳士服'), ('D1', 'S2', '102', '靴')")
        Dim ta As New 品別番号マスタTableAdapter
        Dim t As dsDao.品別番号マスタDataTable = ta.GetDataByDeptTen("D1", "S2")
        Assert.Equal({"101 紳士服", "102 靴"}, t.AsEnumerable().Select(Function(r) CStr(r("リスト表示用"))).ToArray())
        ' Stores S1 and S2 share only 101; its name is the one of the first store.
        Dim common As New dsDao.品別番号マスタDataTable
        ta.CsFillByDeptComTenpoAll(common, "D1", "S1,S2")
        Assert.Equal(1, common.Rows.Count)
        Assert.Equal("101 婦人服", common.Rows(0)("リスト表示用"))
    End Sub

End Class
