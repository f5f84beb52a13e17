Namespace dsDaoTableAdapters

    ''' <summary>
    ''' 支払案内ヘダー_法人：画面の選択肢（支払法人、買掛締日）
    ''' </summary>
    Partial Public Class 支払案内ヘダー_法人TableAdapter

        ''' <summary>
        ''' 百貨店企業の支払法人の一覧を取得する
        ''' </summary>
        ''' <param name="pstrDeptGLN">百貨店企業GLN</param>
        ''' <returns>支払法人ＧＬＮ、支払法人名、リスト表示用（支払法人ＧＬＮ順）</returns>
        Public Function GetCorpList(ByVal pstrDeptGLN As String) As DataTable
            ' The query returns one row per 支払法人ＧＬＮ, and MAX picks a single name when a corp
            ' appears with several names.
            Dim objSql As New System.Text.StringBuilder
            With objSql
                .Append("SELECT")
                .Append(" 支払法人ＧＬＮ")
                .Append(",MAX(支払法人名) AS 支払法人名")
                .Append(" FROM [支払案内ヘダー_法人]")
                ' ? is an OleDb positional marker, so parameters must be added in the same order
                ' as the markers appear in the SQL.
                .Append(" WHERE 百貨店企業ＧＬＮ=?")
                .Append(" GROUP BY 支払法人ＧＬＮ")
                .Append(" ORDER BY 支払法人ＧＬＮ")
            End With

            Dim daSub As New OleDb.OleDbDataAdapter
            daSub.SelectCommand = New OleDb.OleDbCommand(objSql.ToString(), Me.Connection)
            ' A Nothing argument is sent as an empty string rather than as a null parameter.
            daSub.SelectCommand.Parameters.Add("百貨店企業ＧＬＮ", OleDb.OleDbType.VarChar).Value = If(pstrDeptGLN, String.Empty)
            Dim dtSub As New DataTable
            daSub.Fill(dtSub)
            dtSub.Columns.Add("リスト表示用", GetType(String))
            For Each r As DataRow In dtSub.Rows
                ' Trim removes the joining space when the name is empty. For example, GLN "123"
                ' with name "ABC" gives "123 ABC", and with a null or empty name it gives "123".
                r("リスト表示用") = (r("支払法人ＧＬＮ").ToString & " " & r("支払法人名").ToString).Trim
            Next
            Return dtSub
        End Function

        ''' <summary>
        ''' 百貨店企業・支払法人の買掛締日の一覧を取得する
        ''' </summary>
        ''' <param name="pstrDeptGLN">百貨店企業GLN</param>
        ''' <param name="pstrCorpGLN">支払法人GLN</param>
        ''' <returns>買掛締日（yyyy/MM/dd、新しい順）</returns>
        Public Function GetCutoffDateList(ByVal pstrDeptGLN As String, ByVal pstrCorpGLN As String) As List(Of String)
            Dim objSql As New System.Text.StringBuilder
            With objSql
                ' DISTINCT removes repeated dates, and DESC puts the newest first, which the form
                ' then selects by index 0.
                .Append("SELECT DISTINCT 買掛締日")
                .Append(" FROM [支払案内ヘダー_法人]")
                .Append(" WHERE 百貨店企業ＧＬＮ=?")
                .Append(" AND 支払法人ＧＬＮ=?")
                .Append(" ORDER BY 買掛締日 DESC")
            End With

            Dim daSub As New OleDb.OleDbDataAdapter
            daSub.SelectCommand = New OleDb.OleDbCommand(objSql.ToString(), Me.Connection)
            With daSub.SelectCommand.Parameters
                ' The order must match the two ? markers: retailer first, then corp.
                .Add("百貨店企業ＧＬＮ", OleDb.OleDbType.VarChar).Value = If(pstrDeptGLN, String.Empty)
                .Add("支払法人ＧＬＮ", OleDb.OleDbType.VarChar).Value = If(pstrCorpGLN, String.Empty)
            End With
            Dim dtSub As New DataTable
            daSub.Fill(dtSub)

            Dim lstDate As New List(Of String)
            For Each r As DataRow In dtSub.Rows
                ' Null dates are skipped. Every other value becomes yyyy/MM/dd text, which the
                ' form later sends back as CutoffDate.
                If Not IsDBNull(r("買掛締日")) Then lstDate.Add(CDate(r("買掛締日")).ToString("yyyy/MM/dd"))
            Next
            Return lstDate
        End Function

    End Class

End Namespace
