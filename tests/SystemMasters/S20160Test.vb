Imports Xunit
Imports S20160 = OBDATEC.GV.S20160
Imports OBDATEC.FW.DataAccess.Dao.ｍ販売場所

''' <summary>
''' 販売場所登録 (S20160): the check bus's rules and the update bus on a fresh database (new, edited and
''' deleted rows by 入力状態区分), read back through the model the update bus reloads.
''' </summary>
<Collection("WinForms")>
Public Class S20160Test

    Private Const DEPT As String = "4900000000001"

    Private Shared Function AddPlace(ByVal poTable As dsDao.販売場所マスタDataTable, ByVal psCode As String, ByVal psName As String,
                                     ByVal piStatus As Integer, Optional ByVal piKeyHojo As Integer = 1) As dsDao.販売場所マスタRow
        Dim oRow As dsDao.販売場所マスタRow = poTable.New販売場所マスタRow()
        oRow.販売場所コード = psCode
        oRow.販売場所名称 = psName
        oRow.入力状態区分 = piStatus
        oRow.主キー補助 = piKeyHojo
        poTable.Add販売場所マスタRow(oRow)
        Return oRow
    End Function

    <Fact>
    Public Sub CheckBusNeedsARetailerAndNoTwoLiveRowsWithOneCode()
        Dim oModel As New S20160.clsMainModel
        Dim oBus As New S20160.clsCheckBus(oModel, 1)
        oBus.CsActionBus()
        Assert.StartsWith("rE1016", oModel.ModelMsg)

        oModel.NouhinbasyoList = New dsDao.販売場所マスタDataTable
        AddPlace(oModel.NouhinbasyoList, "001", "婦人", -1)
        Dim oDeleted = AddPlace(oModel.NouhinbasyoList, "002", "紳士", 2, 2)
        Dim oNew = AddPlace(oModel.NouhinbasyoList, "002", "紳士服", 1)
        oBus = New S20160.clsCheckBus(oModel, 2)
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)

        oDeleted.入力状態区分 = 0
        oBus.CsActionBus()
        Assert.StartsWith("rE1046", oModel.ModelMsg)

        oBus = New S20160.clsCheckBus(oModel, 3)
        Assert.True(oBus.PfIsExistChangedRow())
        Assert.False(oBus.PfIsExistCheckedRow())
        oNew.選択 = True
        Assert.True(oBus.PfIsExistCheckedRow())
    End Sub

    <Fact>
    Public Sub UpdateBusInsertsUpdatesAndDeletesByInputState()
        TestDb.Fresh()
        Dim oModel As New S20160.clsMainModel With {.DeptGLN = DEPT, .NouhinbasyoList = New dsDao.販売場所マスタDataTable}
        AddPlace(oModel.NouhinbasyoList, "001", "婦人", 1)
        AddPlace(oModel.NouhinbasyoList, "002", "紳士", 1)
        Dim oBus As New S20160.clsUpdateBus(oModel)
        oBus.CsActionBus()
        Dim oList As dsDao.販売場所マスタDataTable = oBus.Model.NouhinbasyoList
        Assert.Equal(2, oList.Count)
        Assert.All(oList, Sub(r) Assert.Equal(-1, r.入力状態区分))

        oList(0).販売場所名称 = "婦人服"
        oList(0).入力状態区分 = 0
        oList(1).入力状態区分 = 2
        oList(1).主キー補助 = 2
        AddPlace(oList, "002", "紳士服", 0)
        AddPlace(oList, "003", "子供", 1)
        oBus = New S20160.clsUpdateBus(oBus.Model)
        oBus.CsActionBus()

        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称 FROM 販売場所マスタ ORDER BY 販売場所コード")
        Assert.Equal(3, oRows.Rows.Count)
        Assert.Equal("婦人服", oRows.Rows(0)("販売場所名称"))
        Assert.Equal("紳士服", oRows.Rows(1)("販売場所名称"))
        Assert.Equal(DEPT, oRows.Rows(2)("百貨店企業ＧＬＮ"))
        Assert.Equal(3, oBus.Model.NouhinbasyoList.Count)
    End Sub

End Class
