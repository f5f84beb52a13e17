Imports Xunit
Imports S20100 = OBDATEC.GV.S20100

''' <summary>
''' 店舗情報登録 (S20100): the check bus's rules and the update bus on a fresh database (new, edited and
''' deleted rows by 入力状態区分), read back through the search bus.
''' </summary>
<Collection("WinForms")>
Public Class S20100Test

    Private Const DEPT As String = "4900000000001"

    ''' <summary>
    ''' The store code is the GLN from index 10, its last three digits: "4900000000101" gives "101".
    ''' 主キー補助 defaults to 1, and the tests give a deleted row 2, so a re-entered row with the same
    ''' GLN differs from it in that column.
    ''' </summary>
    Private Shared Function AddStore(ByVal poTable As S20100.dsDao.百貨店情報マスタDataTable, ByVal psGLN As String, ByVal psName As String,
                                     ByVal piStatus As Integer, Optional ByVal piKeyHojo As Integer = 1) As S20100.dsDao.百貨店情報マスタRow
        Dim oRow As S20100.dsDao.百貨店情報マスタRow = poTable.New百貨店情報マスタRow()
        oRow.百貨店店舗ＧＬＮ = psGLN
        oRow.百貨店店舗コード = psGLN.Substring(10)
        oRow.百貨店店舗名 = psName
        oRow.百貨店店舗略称名 = psName
        oRow.入力状態区分 = piStatus
        oRow.主キー補助 = piKeyHojo
        poTable.Add百貨店情報マスタRow(oRow)
        Return oRow
    End Function

    ''' <summary>
    ''' Runs the check bus in the given mode and returns its message, which is empty when the check
    ''' passes.
    ''' </summary>
    Private Shared Function Check(ByVal poModel As S20100.clsMainModel, ByVal penMode As S20100.E_Mode) As String
        Dim oBus As New S20100.clsCheckBus(poModel, penMode)
        oBus.CsActionBus()
        Return oBus.Model.ModelMsg
    End Function

    Private Shared Function Search() As S20100.dsDao.百貨店情報マスタDataTable
        Dim oBus As New S20100.clsSearchBus(New S20100.clsMainModel With {.DeptGLN = DEPT})
        oBus.CsActionBus()
        Return oBus.Model.TenpoList
    End Function

    <Fact>
    Public Sub CheckBusNeedsARetailerAStoreGlnAndNoTwoLiveRowsWithOneGln()
        Dim oModel As New S20100.clsMainModel
        ' Without a retailer GLN, even a search is refused with rE1016.
        Assert.StartsWith("rE1016", Check(oModel, S20100.E_Mode.検索))
        oModel.DeptGLN = DEPT
        Assert.Equal(String.Empty, Check(oModel, S20100.E_Mode.検索))

        oModel.TenpoList = New S20100.dsDao.百貨店情報マスタDataTable
        AddStore(oModel.TenpoList, "4900000000101", "本店", -1)
        Dim oDeleted As S20100.dsDao.百貨店情報マスタRow = AddStore(oModel.TenpoList, "4900000000102", "支店", 2, 2)
        AddStore(oModel.TenpoList, "4900000000102", "新支店", 0)
        ' Two rows share GLN ...102, but one is deleted (2), so only one is live and the check
        ' passes.
        Assert.Equal(String.Empty, Check(oModel, S20100.E_Mode.確定))

        ' The deleted row made live again duplicates the GLN.
        oDeleted.入力状態区分 = 0
        Assert.StartsWith("rE1046", Check(oModel, S20100.E_Mode.確定))

        ' Set back to deleted so the closing checks below see no duplicate.
        oDeleted.入力状態区分 = 2

        ' Closing asks only while a row is not as loaded.
        Assert.StartsWith("rQ1013", Check(oModel, S20100.E_Mode.閉じる))
        ' -1 marks a row as loaded; once every row is -1, nothing is left to ask about.
        For Each oRow As S20100.dsDao.百貨店情報マスタRow In oModel.TenpoList
            oRow.入力状態区分 = -1
        Next
        Assert.Equal(String.Empty, Check(oModel, S20100.E_Mode.閉じる))
    End Sub

    ''' <summary>A new store row without 店舗コード, 店舗名称 or 店舗略称 (the template's blue headers) is refused at 確定 with rE1016.</summary>
    <Fact>
    Public Sub CheckBusRefusesANewStoreWithoutItsCodeNameOrShortName()
        Dim oModel As New S20100.clsMainModel With {.DeptGLN = DEPT, .TenpoList = New S20100.dsDao.百貨店情報マスタDataTable}
        Dim oRow As S20100.dsDao.百貨店情報マスタRow = AddStore(oModel.TenpoList, "4900000000101", "本店", 1)
        Assert.Equal(String.Empty, Check(oModel, S20100.E_Mode.確定))
        For Each strColumn As String In {"百貨店店舗コード", "百貨店店舗名", "百貨店店舗略称名"}
            ' Each column is blanked on its own and then restored, so each refusal comes from that
            ' one column.
            Dim strKept As String = CStr(oRow(strColumn))
            oRow(strColumn) = String.Empty
            Assert.StartsWith("rE1016", Check(oModel, S20100.E_Mode.確定))
            oRow(strColumn) = strKept
        Next
    End Sub

    <Fact>
    Public Sub UpdateBusInsertsUpdatesAndDeletesByInputState()
        TestDb.Fresh()
        Dim oTable As New S20100.dsDao.百貨店情報マスタDataTable
        AddStore(oTable, "4900000000101", "本店", 1)
        AddStore(oTable, "4900000000102", "支店", 1)
        AddStore(oTable, "4900000000103", "別館", 1)
        ' All three rows are new (1) and get inserted.
        Call New S20100.clsUpdateBus(New S20100.clsMainModel With {.DeptGLN = DEPT, .TenpoList = oTable}).CsActionBus()

        oTable = Search()
        Assert.Equal(3, oTable.Count)
        ' Every row read back is marked as loaded (-1).
        Assert.All(oTable, Sub(r) Assert.Equal(-1, r.入力状態区分))

        ' Edit one, delete one, leave one; a deleted store entered again is written back.
        oTable(0).百貨店店舗名 = "本店改"
        oTable(0).入力状態区分 = 0
        oTable(1).入力状態区分 = 2
        oTable(1).主キー補助 = 2
        ' This name change is not marked, because the status stays -1, so it is not written: 別館 is
        ' still stored.
        oTable(2).百貨店店舗名 = "変更しない"
        ' The re-entered ...102 (new, 主キー補助 1) sits beside its deleted row (主キー補助 2); the result
        ' shows it stored under its new name.
        AddStore(oTable, "4900000000102", "支店再", 0)
        Call New S20100.clsUpdateBus(New S20100.clsMainModel With {.DeptGLN = DEPT, .TenpoList = oTable}).CsActionBus()

        Dim oRows As DataTable = TestDb.Query("SELECT 百貨店店舗ＧＬＮ, 百貨店店舗名, 百貨店企業ＧＬＮ FROM 百貨店情報マスタ ORDER BY 百貨店店舗ＧＬＮ")
        ' Still three rows, because 102 was deleted and then written again.
        Assert.Equal(3, oRows.Rows.Count)
        Assert.Equal("本店改", oRows.Rows(0)("百貨店店舗名"))
        Assert.Equal("支店再", oRows.Rows(1)("百貨店店舗名"))
        Assert.Equal("別館", oRows.Rows(2)("百貨店店舗名"))
        ' AddStore never sets the retailer GLN on a row, so the stored value comes from the
        ' model's DeptGLN.
        Assert.Equal(DEPT, oRows.Rows(0)("百貨店企業ＧＬＮ"))

        ' Deleted only.
        oTable = Search()
        ' Whichever store is third in the search, deleting it leaves two.
        oTable(2).入力状態区分 = 2
        Call New S20100.clsUpdateBus(New S20100.clsMainModel With {.DeptGLN = DEPT, .TenpoList = oTable}).CsActionBus()
        Assert.Equal(2, Search().Count)
    End Sub

End Class
