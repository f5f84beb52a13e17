Imports Xunit
Imports M30100 = OBDATEC.GV.M30100
Imports M30110 = OBDATEC.GV.M30110

''' <summary>
''' カラーマスタ (M30100) and サイズマスタ (M30110): the check buses' rules and the input buses on a
''' fresh database, read back through the search buses.
''' </summary>
<Collection("WinForms")>
Public Class ColorSizeMasterTest

    ''' <summary>
    ''' 標準カラーコード is only set when given, so passing Nothing leaves it null. 主キー補助 defaults to 1.
    ''' </summary>
    Private Shared Function AddColor(ByVal poTable As M30100.dsDao.カラーマスタDataTable, ByVal psCode As String, ByVal psHyojun As String,
                                     ByVal psName As String, ByVal piStatus As Integer, Optional ByVal piKeyHojo As Integer = 1) As M30100.dsDao.カラーマスタRow
        Dim oRow As M30100.dsDao.カラーマスタRow = poTable.NewカラーマスタRow()
        oRow.メーカーカラーコード = psCode
        If psHyojun IsNot Nothing Then oRow.標準カラーコード = psHyojun
        oRow.カラー名称 = psName
        oRow.入力状態区分 = piStatus
        oRow.主キー補助 = piKeyHojo
        poTable.AddカラーマスタRow(oRow)
        Return oRow
    End Function

    Private Shared Function AddSize(ByVal poTable As M30110.dsDao.サイズマスタDataTable, ByVal psSaibunrui As String, ByVal psCode As String,
                                    ByVal psKyotsu As String, ByVal psName As String, ByVal piStatus As Integer) As M30110.dsDao.サイズマスタRow
        Dim oRow As M30110.dsDao.サイズマスタRow = poTable.NewサイズマスタRow()
        oRow.細分類コード = psSaibunrui
        oRow.メーカーサイズコード = psCode
        oRow.共通サイズコード = psKyotsu
        oRow.サイズ名称 = psName
        oRow.入力状態区分 = piStatus
        poTable.AddサイズマスタRow(oRow)
        Return oRow
    End Function

    ''' <summary>
    ''' The table goes into a new model, and the check bus runs in the given mode. The message it
    ''' leaves is returned, which is empty when every rule passes.
    ''' </summary>
    Private Shared Function CheckColor(ByVal poTable As M30100.dsDao.カラーマスタDataTable, ByVal piMode As Integer) As String
        Dim oBus As New M30100.clsCheckBus(New M30100.clsMainModel With {.ColorList = poTable}, piMode)
        oBus.CsActionBus()
        Return oBus.Model.ModelMsg
    End Function

    Private Shared Function CheckSize(ByVal poTable As M30110.dsDao.サイズマスタDataTable, ByVal piMode As Integer) As String
        Dim oBus As New M30110.clsCheckBus(New M30110.clsMainModel With {.SizeList = poTable}, piMode)
        oBus.CsActionBus()
        Return oBus.Model.ModelMsg
    End Function

    <Fact>
    Public Sub ColorConfirmCheckRejectsADuplicateOrMissingCodeButNotADeletedOne()
        ' Two rows share BLU, but one has status 2 and 主キー補助 2, and mode 1 still passes. A
        ' status-2 row takes no part in the duplicate check.
        Dim oTable As New M30100.dsDao.カラーマスタDataTable
        AddColor(oTable, "RED", "10", "赤", -1)
        Dim oDeleted As M30100.dsDao.カラーマスタRow = AddColor(oTable, "BLU", "20", "青", 2, 2)
        AddColor(oTable, "BLU", "21", "紺", 0)
        Assert.Equal(String.Empty, CheckColor(oTable, 1))

        ' The same code on two live rows.
        oDeleted.入力状態区分 = 0
        ' Once the status-2 row is set to 0, both BLU rows count, which gives rE1046.
        Assert.StartsWith("rE1046", CheckColor(oTable, 1))

        ' 標準カラーコード is required.
        oDeleted.入力状態区分 = 2
        ' Restoring status 2 removes the duplicate, so rE1016 comes only from GRN's missing
        ' 標準カラーコード.
        AddColor(oTable, "GRN", Nothing, "緑", 1)
        Assert.StartsWith("rE1016", CheckColor(oTable, 1))
    End Sub

    <Fact>
    Public Sub CloseCheckAsksOnlyWhenARowChanged()
        Dim oTable As New M30100.dsDao.カラーマスタDataTable
        Dim oRow As M30100.dsDao.カラーマスタRow = AddColor(oTable, "RED", "10", "赤", -1)
        ' Mode 2 passes while the only row keeps its loaded status -1. Setting it to 0 makes the
        ' check ask rQ1013.
        Assert.Equal(String.Empty, CheckColor(oTable, 2))
        oRow.入力状態区分 = 0
        Assert.StartsWith("rQ1013", CheckColor(oTable, 2))
    End Sub

    <Fact>
    Public Sub SizeConfirmCheckWantsTheSubcategoryAsTheCommonSizeCodePrefix()
        Dim oTable As New M30110.dsDao.サイズマスタDataTable
        ' Subcategory 12 with common code 12M01 passes.
        Dim oRow As M30110.dsDao.サイズマスタRow = AddSize(oTable, "12", "M", "12M01", "Ｍ", 1)
        Assert.Equal(String.Empty, CheckSize(oTable, 1))

        oRow.共通サイズコード = "13M01"
        ' The prefix 13 does not match subcategory 12, which gives rE1539.
        Assert.StartsWith("rE1539", CheckSize(oTable, 1))

        oRow.共通サイズコード = "12"
        ' A common code of only the subcategory "12" is refused with rE1012.
        Assert.StartsWith("rE1012", CheckSize(oTable, 1))

        oRow.共通サイズコード = "12M01"
        ' The second row is renumbered to 主キー補助 2 and given maker size M under the same
        ' subcategory. That repeats the first row's code and gives rE1046.
        Dim oSecond As M30110.dsDao.サイズマスタRow = AddSize(oTable, "12", "L", "12L01", "Ｌ", 1)
        oSecond.主キー補助 = 2
        oSecond.メーカーサイズコード = "M"
        Assert.StartsWith("rE1046", CheckSize(oTable, 1))
    End Sub

    <Fact>
    Public Sub ColorInputBusWritesNewChangedAndDeletedRowsAndSearchReadsThemBack()
        TestDb.Fresh()
        Dim oModel As New M30100.clsMainModel
        Dim oSearch As New M30100.clsSerchBus(oModel)
        ' Searching an empty database gives the model an empty ColorList, and the new rows are
        ' added to it.
        oSearch.CsActionBus()
        Dim oTable As M30100.dsDao.カラーマスタDataTable = oModel.ColorList
        AddColor(oTable, "RED", "10", "赤", 1)
        AddColor(oTable, "BLU", "20", "青", 1)
        Call New M30100.clsInputBus(oModel).CsActionBus()

        ' After the write, the search is read into a new list again. It returns the codes sorted,
        ' and every row has status -1.
        oSearch.CsActionBus()
        oTable = oModel.ColorList
        Assert.Equal({"BLU", "RED"}, oTable.Select(Function(r) r.メーカーカラーコード).ToArray())
        Assert.All(oTable, Sub(r) Assert.Equal(-1, r.入力状態区分))

        ' RED edited, BLU deleted and entered again as a new row (the screen renumbers the deleted
        ' row's 主キー補助 and marks the new one 0).
        Dim oRed As M30100.dsDao.カラーマスタRow = oTable.First(Function(r) r.メーカーカラーコード = "RED")
        ' The status values drive the write. RED at 0 is updated, and BLU at 2 with 主キー補助 2 is
        ' deleted, while a new BLU at 0 is added.
        oRed.カラー名称 = "朱"
        oRed.入力状態区分 = 0
        Dim oBlu As M30100.dsDao.カラーマスタRow = oTable.First(Function(r) r.メーカーカラーコード = "BLU")
        oBlu.入力状態区分 = 2
        oBlu.主キー補助 = 2
        AddColor(oTable, "BLU", "21", "紺", 0)
        Call New M30100.clsInputBus(oModel).CsActionBus()

        Dim oStored As DataTable = TestDb.Query("SELECT メーカーカラーコード, 標準カラーコード, カラー名称 FROM カラーマスタ ORDER BY メーカーカラーコード")
        ' Two rows remain: the old BLU was replaced by 21/紺, and RED holds its new name 朱.
        Assert.Equal(2, oStored.Rows.Count)
        Assert.Equal({"BLU", "21", "紺"}, oStored.Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
        Assert.Equal({"RED", "10", "朱"}, oStored.Rows(1).ItemArray.Select(Function(v) v.ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub SizeInputBusWritesTheSearchedSubcategoryOnly()
        TestDb.Fresh()
        ' A subcategory-13 row exists before the search, which is limited to subcategory 12.
        TestDb.Execute("INSERT INTO サイズマスタ (細分類コード, メーカーサイズコード, 共通サイズコード, サイズ名称) VALUES (?, ?, ?, ?)", "13", "M", "13M", "他")
        Dim oModel As New M30110.clsMainModel With {.SaiBunrui = "12"}
        Dim oSearch As New M30110.clsSerchBus(oModel)
        oSearch.CsActionBus()
        Assert.Equal(0, oModel.SizeList.Count)

        ' A row added to the searched list takes its subcategory from the search.
        Dim oRow As M30110.dsDao.サイズマスタRow = oModel.SizeList.NewサイズマスタRow()
        oRow.メーカーサイズコード = "M"
        oRow.共通サイズコード = "12M01"
        oRow.サイズ名称 = "Ｍ"
        oModel.SizeList.AddサイズマスタRow(oRow)
        ' A row just created in the searched list is expected to have status 1 without the test
        ' setting it.
        Assert.Equal(1, oRow.入力状態区分)
        Call New M30110.clsInputBus(oModel).CsActionBus()

        oSearch.CsActionBus()
        ' Searching subcategory 12 again finds the written row, and the subcategory-13 row still
        ' has its own name 他.
        Assert.Equal("12M01", oModel.SizeList.Single().共通サイズコード)
        Assert.Equal("他", TestDb.Query("SELECT サイズ名称 FROM サイズマスタ WHERE 細分類コード = ? AND メーカーサイズコード = ?", "13", "M").Rows(0)(0))
    End Sub

End Class
