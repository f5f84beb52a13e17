Imports OBDATEC.FW.CommonProc
Imports Xunit

Public Class clsDtCheckTest

    ''' <summary>A typed table as the screens declare them: 名称 is required, メモ is not.</summary>
    Private Class ItemTable
        Inherits DataTable
        Implements IDtNullCheckable

        ''' <summary>
        ''' Field initializers run in declaration order, so the columns are 名称, 数量 and メモ, the order
        ''' AddItem's positional values fill.
        ''' </summary>
        Public ReadOnly 名称Column As DataColumn = Columns.Add("名称", GetType(String))
        Public ReadOnly 数量Column As DataColumn = Columns.Add("数量", GetType(String))
        Public ReadOnly メモColumn As DataColumn = Columns.Add("メモ", GetType(String))

        ''' <summary>
        ''' Only 名称 and 数量 are required; メモ may be blank.
        ''' </summary>
        Public Function GetNoNullColumns() As List(Of DataColumn) Implements IDtNullCheckable.GetNoNullColumns
            Return New List(Of DataColumn) From {名称Column, 数量Column}
        End Function

        Public Function AddItem(ByVal psName As Object, ByVal psCount As Object, ByVal psMemo As Object) As DataRow
            Return Rows.Add(psName, psCount, psMemo)
        End Function
    End Class

    <Fact>
    Public Sub TableNullCheckStopsAtTheFirstBlankRequiredCell()
        Dim oTbl As New ItemTable
        oTbl.AddItem("シャツ", "1", DBNull.Value)
        ' 数量 holds only spaces; the test expects blank text to count as missing, the same as
        ' DBNull.
        Dim oBad As DataRow = oTbl.AddItem("パンツ", "  ", "メモ")
        oTbl.AddItem(DBNull.Value, DBNull.Value, DBNull.Value)

        Dim oCheck As New clsDtCheck
        ' Rows are checked in order: row 0 passes, row 1 fails on 数量, and the all-null row 2 is
        ' never reached, so ErrRow is oBad and not the later row.
        oCheck.CsCheckRowIsNull(oTbl)
        Assert.True(oCheck.IsInErr)
        Assert.Same(oBad, oCheck.ErrRow)
        Assert.Same(oTbl.数量Column, oCheck.ErrCol)
        Assert.StartsWith("rE1016", oCheck.ErrMsg)

        ' Optional columns may stay blank.
        oBad.Item("数量") = "2"
        oTbl.Rows.RemoveAt(2)
        oCheck = New clsDtCheck
        oCheck.CsCheckRowIsNull(oTbl)
        Assert.False(oCheck.IsInErr)
        Assert.Null(oCheck.ErrRow)
        Assert.Null(oCheck.ErrCol)
    End Sub

    <Fact>
    Public Sub RowCheckReportsABlankRequiredColumnButPassesABlankOptionalOne()
        Dim oTbl As New ItemTable
        Dim oRow As DataRow = oTbl.AddItem("シャツ", "1", DBNull.Value)

        Dim oCheck As New clsDtCheck
        ' The single-row check uses the same required-column list; only a blank in 名称 or 数量 makes
        ' it fail.
        oCheck.CsCheckRow(oTbl, oRow)
        Assert.False(oCheck.IsInErr)

        oRow.Item("名称") = DBNull.Value
        oCheck = New clsDtCheck
        oCheck.CsCheckRow(oTbl, oRow)
        Assert.True(oCheck.IsInErr)
        Assert.Same(oTbl.名称Column, oCheck.ErrCol)
        Assert.Equal(clsDtCheck.menErrType.NULL, CType(oCheck.ErrType, clsDtCheck.menErrType))
    End Sub

    ''' <summary>A cost rate typed with a letter, both fields filled, is refused by the rate's format check.</summary>
    <Fact>
    Public Sub RowCheckReportsACostRateThatIsNotANumber()
        Dim oTbl As New DataTable
        Dim oRate As DataColumn = oTbl.Columns.Add("原価率", GetType(String))
        Dim oDiv As DataColumn = oTbl.Columns.Add("原価入力区分", GetType(String))
        Dim oCal As DataColumn = oTbl.Columns.Add("原価算出区分", GetType(String))
        ' Three checks are registered on the rate column, and a division check and a calculation
        ' check on the other two columns.
        clsDtCheck.SetCheck(oRate, clsDtCheck.原価率入力欄)
        clsDtCheck.SetCheck(oRate, clsDtCheck.原価率Null)
        clsDtCheck.SetCheck(oRate, clsDtCheck.原価率)
        clsDtCheck.SetCheck(oDiv, clsDtCheck.原価入力区分)
        clsDtCheck.SetCheck(oCal, clsDtCheck.原価算出区分)

        For Each strDiv As String In {"01", "02"}
            Dim oCheck As New clsDtCheck
            ' "1O" ends in a letter while the division and calculation fields are both filled;
            ' each of the two divisions gets rE1012.
            oCheck.CsCheckRow(oTbl, oTbl.Rows.Add("1O", strDiv, "1"))
            Assert.True(oCheck.IsInErr)
            Assert.StartsWith("rE1012", oCheck.ErrMsg)
        Next
    End Sub

End Class
