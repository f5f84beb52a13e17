''' <summary>
''' clsDtCheck：NULL チェック
''' 説明      ：テーブルが IDtNullCheckable で返す必須列に値があるかを調べる
''' </summary>
Partial Public Class clsDtCheck

    ''' <summary>必須入力エラーのメッセージ</summary>
    Private Const MSG_NULL As String = "rE1016：必須入力項目に入力されていません。"

    ''' <summary>
    ''' テーブルの全行について、必須列（IDtNullCheckable.GetNoNullColumns）が空でないかを調べる
    ''' </summary>
    ''' <param name="poTbl">調べるテーブル</param>
    ''' <remarks>最初に空だった行・列を ErrRow・ErrCol に残して終わる。全て入力済なら ErrRow・ErrCol は Nothing</remarks>
    Public Sub CsCheckRowIsNull(poTbl As DataTable)

        Dim dtNullCheckable As IDtNullCheckable = Nothing
        Dim colList As List(Of DataColumn) = Nothing

        ' A table that does not implement IDtNullCheckable has no required columns. In that case
        ' the method returns without changing ErrRow or ErrCol.
        dtNullCheckable = TryCast(poTbl, IDtNullCheckable)
        If dtNullCheckable IsNot Nothing Then
            colList = dtNullCheckable.GetNoNullColumns
        End If

        If colList IsNot Nothing Then

            For Each rowLoop As DataRow In poTbl.Rows
                ' The error row and column are set before each cell is tested, so when the loop
                ' exits early they already point at the failing cell.
                mdrErrRow = rowLoop
                For Each colLoop As DataColumn In colList
                    mdcErrCol = colLoop
                    ' ToString of DBNull gives an empty string, so null cells and cells holding
                    ' only spaces both count as empty.
                    If IsNullVal(colLoop, rowLoop.Item(colLoop).ToString.Trim) = menNullCheckResult.NG_NULL Then
                        Exit Sub
                    End If
                Next
            Next

            ' This is reached only when no required cell was empty, which includes a table with no
            ' rows.
            mdcErrCol = Nothing
            mdrErrRow = Nothing

        End If

    End Sub

    ''' <summary>
    ''' 1つの値の NULL チェック
    ''' </summary>
    ''' <param name="pdcTarget">値の列</param>
    ''' <param name="psTarget">値（前後の空白を除いたもの）</param>
    ''' <returns>
    ''' menNullCheckResult：NO_NULL（値あり）、OK_NULL（空で、必須列でない）、NG_NULL（空で、列のテーブルの必須列）
    ''' </returns>
    Private Function IsNullVal(pdcTarget As DataColumn, psTarget As String) As Integer

        If Not String.IsNullOrEmpty(psTarget) Then
            Return menNullCheckResult.NO_NULL
        End If

        Dim dtNullCheckable As IDtNullCheckable = TryCast(pdcTarget.Table, IDtNullCheckable)
        ' An empty value in a column that its table does not list as required returns OK_NULL and
        ' leaves the error fields unchanged.
        If dtNullCheckable IsNot Nothing AndAlso dtNullCheckable.GetNoNullColumns.Contains(pdcTarget) Then
            mstrErrMsg = MSG_NULL
            mintErrType = menErrType.NULL
            mIsInErr = True
            Return menNullCheckResult.NG_NULL
        End If

        Return menNullCheckResult.OK_NULL

    End Function

End Class
