Imports Xunit
Imports S20130 = OBDATEC.GV.S20130

''' <summary>
''' 店出場所登録 (S20130): the check bus's rules and the update bus on a fresh database (new, edited and
''' deleted rows by 入力状態区分), read back through the model the update bus reloads.
''' </summary>
<Collection("WinForms")>
Public Class S20130Test

    Private Const DEPT As String = "4900000000001"
    Private Const TENPO As String = "4900000000101"

    Private Shared Function AddSpot(ByVal poTable As S20130.dsDao.店出場所マスタDataTable, ByVal psCode As String, ByVal psName As String,
                                    ByVal piStatus As Integer, Optional ByVal piKeyHojo As Integer = 1) As S20130.dsDao.店出場所マスタRow
        Dim oRow As S20130.dsDao.店出場所マスタRow = poTable.New店出場所マスタRow()
        oRow.店出場所コード = psCode
        oRow.店出場所名称 = psName
        oRow.入力状態区分 = piStatus
        oRow.主キー補助 = piKeyHojo
        poTable.Add店出場所マスタRow(oRow)
        Return oRow
    End Function

    <Fact>
    Public Sub CheckBusNeedsRetailerAndStoreAndNoTwoLiveRowsWithOneCode()
        Dim oModel As New S20130.clsMainModel With {.DeptGLN = DEPT}
        Dim oBus As New S20130.clsCheckBus(oModel, S20130.clsCheckBus.enumChkPtn.SEARCH)
        oBus.CsActionBus()
        Assert.Equal("Cmb_Tenpo", oModel.ModelMsgTarget)

        oModel.MisedashiList = New S20130.dsDao.店出場所マスタDataTable
        AddSpot(oModel.MisedashiList, "01", "正面", -1)
        Dim oDeleted = AddSpot(oModel.MisedashiList, "02", "催事", 2, 2)
        AddSpot(oModel.MisedashiList, "02", "催事場", 1)
        oBus = New S20130.clsCheckBus(oModel, S20130.clsCheckBus.enumChkPtn.UPDATE)
        oBus.CsActionBus()
        Assert.Equal(String.Empty, oModel.ModelMsg)
        Assert.True(oBus.PfIsExistChangedRow())
        Assert.False(oBus.PfIsExistCheckedRow())

        oDeleted.入力状態区分 = 0
        oBus.CsActionBus()
        Assert.StartsWith("rE1046", oModel.ModelMsg)
    End Sub

    <Fact>
    Public Sub UpdateBusInsertsUpdatesAndDeletesByInputState()
        TestDb.Fresh()
        Dim oModel As New S20130.clsMainModel With {.DeptGLN = DEPT, .TenpoGLN = TENPO, .MisedashiList = New S20130.dsDao.店出場所マスタDataTable}
        AddSpot(oModel.MisedashiList, "01", "正面", 1)
        AddSpot(oModel.MisedashiList, "02", "催事", 1)
        Dim oBus As New S20130.clsUpdateBus(oModel)
        oBus.CsActionBus()
        Dim oList As S20130.dsDao.店出場所マスタDataTable = oBus.Model.MisedashiList
        Assert.Equal(2, oList.Count)
        Assert.All(oList, Sub(r) Assert.Equal(-1, r.入力状態区分))

        oList(0).店出場所名称 = "正面入口"
        oList(0).入力状態区分 = 0
        oList(1).入力状態区分 = 2
        AddSpot(oList, "03", "地下", 1)
        oBus = New S20130.clsUpdateBus(oBus.Model)
        oBus.CsActionBus()

        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 店出場所コード, 店出場所名称 FROM 店出場所マスタ ORDER BY 店出場所コード")
        Assert.Equal(2, oRows.Rows.Count)
        Assert.Equal("正面入口", oRows.Rows(0)("店出場所名称"))
        Assert.Equal("03", oRows.Rows(1)("店出場所コード"))
        Assert.Equal(TENPO, oRows.Rows(1)("百貨店店舗ＧＬＮ"))
        Assert.Equal(2, oBus.Model.MisedashiList.Count)
    End Sub

End Class
