Imports OBDATEC.FW.DataAccess.Dao.ｍ販売場所
Imports Xunit

Public Class HanbaibasyoDaoTest

    Public Sub New()
        TestDb.Fresh()
    End Sub

    <Fact>
    Public Sub ACodeDeletedAndAddedAgainKeepsTheNewRow()
        ' The row under GLN 'X' has the same code, so it shows that both loading and DelUpsert are
        ' scoped to the GLN passed in.
        TestDb.Execute("INSERT INTO 販売場所マスタ (百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称) VALUES ('G', '01', '旧売場')")
        TestDb.Execute("INSERT INTO 販売場所マスタ (百貨店企業ＧＬＮ, 販売場所コード, 販売場所名称) VALUES ('X', '01', '他の小売')")
        Dim oAdapter As New Dao.販売場所マスタTableAdapter
        Dim oTbl As dsDao.販売場所マスタDataTable = oAdapter.GetData("G")
        Assert.Equal(1, oTbl.Count)
        ' A row loaded from the database comes back with 入力状態区分 -1, which differs from the 0/1/2
        ' states a screen sets.
        Assert.Equal(-1, oTbl(0).入力状態区分)

        ' As S20160 does: the loaded row is marked deleted and renumbered, the same code is added again.
        oTbl(0).入力状態区分 = 2
        oTbl(0).主キー補助 = 2
        Dim oNew As dsDao.販売場所マスタRow = oTbl.New販売場所マスタRow()
        oNew.販売場所コード = "01"
        oNew.販売場所名称 = "新売場"
        oTbl.Add販売場所マスタRow(oNew)
        ' The table holds both a deleted row and an added row with code "01"; the result shows the
        ' deletion ran before the insert, because the new name survives.
        oAdapter.DelUpsert("G", oTbl)

        Dim oNow As DataTable = TestDb.Query("SELECT 百貨店企業ＧＬＮ, 販売場所名称 FROM 販売場所マスタ ORDER BY 百貨店企業ＧＬＮ")
        Assert.Equal({"G:新売場", "X:他の小売"}, oNow.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString() & ":" & r(1).ToString()).ToArray())
    End Sub

End Class
