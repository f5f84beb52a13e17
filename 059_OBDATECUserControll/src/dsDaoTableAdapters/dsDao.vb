Namespace dsDaoTableAdapters

    Partial Public Class 百貨店商品コードマスタTableAdapter

        ''' <summary>
        ''' 複数店舗（カンマ区切り）のすべてに登録されている百貨店商品コードを取得する
        ''' </summary>
        ''' <param name="pdtTbl">取得先</param>
        ''' <param name="psDeptCd">百貨店企業ＧＬＮ</param>
        ''' <param name="psTenpoList">百貨店店舗ＧＬＮのカンマ区切り</param>
        ''' <param name="psHinbetsuCd">品別番号</param>
        Public Function FillByComplexTenpoAll(ByVal pdtTbl As dsDao.百貨店商品コードマスタDataTable, _
                                              ByVal psDeptCd As String, _
                                              ByVal psTenpoList As String, _
                                              ByVal psHinbetsuCd As String) As Integer
            ' The list is split on commas only, with no trimming, so "A, B" yields "A" and " B".
            ' An empty list yields one empty code, and a null list throws before any SQL is built.
            Dim tenpoCodes() As String = psTenpoList.Split(","c)
            ' Builds one positional placeholder per store code, for example three codes give "?,
            ' ?, ?", so the IN clause always has as many slots as parameters added below.
            Dim tenpoMarks As String = String.Join(", ", Enumerable.Repeat("?", tenpoCodes.Length))
            Dim p_strSQL As New System.Text.StringBuilder

            p_strSQL.Append(" SELECT          百貨店企業ＧＬＮ, ")
            ' Rows are merged across stores, so the store column is filled with an empty string
            ' rather than any one store's value.
            p_strSQL.Append("                 '' AS 百貨店店舗ＧＬＮ, ")
            p_strSQL.Append("                 品別番号, ")
            p_strSQL.Append("                 百貨店商品コード, ")
            ' Name and tax class are not grouping columns, so MIN picks one value per code when
            ' the stores disagree.
            p_strSQL.Append("                 MIN(百貨店商品コード名称) AS 百貨店商品コード名称, ")
            p_strSQL.Append("                 MIN(税区分) AS 税区分, ")
            ' Joins the code, a space and the chosen name into the text shown in list controls.
            p_strSQL.Append("                 百貨店商品コード & ' ' & MIN(百貨店商品コード名称) AS リスト表示用 ")
            p_strSQL.Append(" FROM            百貨店商品コードマスタ ")
            p_strSQL.Append(" WHERE           百貨店企業ＧＬＮ = ? AND ")
            p_strSQL.Append("                 品別番号 = ? AND ")
            ' Only placeholders are put into the SQL text; the store values are bound as
            ' parameters below.
            p_strSQL.Append("                 百貨店店舗ＧＬＮ IN (" & tenpoMarks & ") ")
            p_strSQL.Append(" GROUP BY        百貨店企業ＧＬＮ, 品別番号, 百貨店商品コード ")
            ' Keeps a code only if it matched as many rows as there are stores in the list. With
            ' the list "A,B,C", a code held at A, B and C counts 3 and is kept; a code held at A
            ' and B counts 2 and is dropped.
            p_strSQL.Append(" HAVING          COUNT(百貨店店舗ＧＬＮ) = ? ")
            p_strSQL.Append(" ORDER BY        百貨店商品コード ")

            ' Uses the adapter's own Connection; DataAdapter.Fill opens and closes it when it is
            ' closed.
            Dim p_oleDBDa As New OleDb.OleDbDataAdapter(p_strSQL.ToString, Connection)
            ' OLE DB binds "?" parameters by position, not by name, so they must be added in SQL
            ' order: company, product number, each store, then the count. Null company or product
            ' number is sent as an empty string.
            p_oleDBDa.SelectCommand.Parameters.AddWithValue("百貨店企業ＧＬＮ", If(psDeptCd, String.Empty))
            p_oleDBDa.SelectCommand.Parameters.AddWithValue("品別番号", If(psHinbetsuCd, String.Empty))
            For Each tenpoCode As String In tenpoCodes
                p_oleDBDa.SelectCommand.Parameters.AddWithValue("百貨店店舗ＧＬＮ", tenpoCode)
            Next
            ' Added last because the HAVING placeholder is the last "?" in the statement.
            p_oleDBDa.SelectCommand.Parameters.AddWithValue("店舗数", tenpoCodes.Length)
            ' When ClearBeforeFill is False, the fetched rows are added to whatever the table
            ' already holds.
            If Me.ClearBeforeFill Then
                pdtTbl.Clear()
            End If
            ' Returns the number of rows Fill added or refreshed.
            Return p_oleDBDa.Fill(pdtTbl)
        End Function

    End Class

    Partial Public Class 取引条件マスタTableAdapter

        ''' <summary>
        ''' 複数店舗（カンマ区切り）のすべてに登録されている取引条件を取得する
        ''' </summary>
        ''' <param name="pdtTbl">取得先</param>
        ''' <param name="psDeptCd">百貨店企業ＧＬＮ</param>
        ''' <param name="psTenpoList">百貨店店舗ＧＬＮのカンマ区切り</param>
        ''' <param name="psHinbetsuCd">品別番号</param>
        Public Function FillByComplexTenpoAll(ByVal pdtTbl As dsDao.取引条件マスタDataTable, _
                                              ByVal psDeptCd As String, _
                                              ByVal psTenpoList As String, _
                                              ByVal psHinbetsuCd As String) As Integer
            ' Same splitting and placeholder building as the product-code query above; an empty
            ' list gives one empty code.
            Dim tenpoCodes() As String = psTenpoList.Split(","c)
            Dim tenpoMarks As String = String.Join(", ", Enumerable.Repeat("?", tenpoCodes.Length))
            Dim p_strSQL As New System.Text.StringBuilder

            p_strSQL.Append(" SELECT          百貨店企業ＧＬＮ, ")
            ' The store column is empty because each result row stands for all listed stores.
            p_strSQL.Append("                 '' AS 百貨店店舗ＧＬＮ, ")
            p_strSQL.Append("                 品別番号, ")
            p_strSQL.Append("                 取引条件, ")
            p_strSQL.Append("                 MIN(取引条件名称) AS 取引条件名称, ")
            ' These four attributes are not grouped, so MIN chooses one value per condition when
            ' stores differ.
            p_strSQL.Append("                 MIN(仕入区分) AS 仕入区分, ")
            p_strSQL.Append("                 MIN(原価入力区分) AS 原価入力区分, ")
            p_strSQL.Append("                 MIN(原価算出区分) AS 原価算出区分, ")
            p_strSQL.Append("                 MIN(原価率) AS 原価率, ")
            p_strSQL.Append("                 取引条件 & ' ' & MIN(取引条件名称) AS リスト表示用 ")
            p_strSQL.Append(" FROM            取引条件マスタ ")
            p_strSQL.Append(" WHERE           百貨店企業ＧＬＮ = ? AND ")
            p_strSQL.Append("                 品別番号 = ? AND ")
            p_strSQL.Append("                 百貨店店舗ＧＬＮ IN (" & tenpoMarks & ") ")
            p_strSQL.Append(" GROUP BY        百貨店企業ＧＬＮ, 品別番号, 取引条件 ")
            ' Keeps only conditions present at every listed store, for example a count of 2 for
            ' the list "A,B".
            p_strSQL.Append(" HAVING          COUNT(百貨店店舗ＧＬＮ) = ? ")
            p_strSQL.Append(" ORDER BY        取引条件 ")

            Dim p_oleDBDa As New OleDb.OleDbDataAdapter(p_strSQL.ToString, Connection)
            ' Parameter order must follow the "?" order in the SQL: company, product number,
            ' stores, count.
            p_oleDBDa.SelectCommand.Parameters.AddWithValue("百貨店企業ＧＬＮ", If(psDeptCd, String.Empty))
            p_oleDBDa.SelectCommand.Parameters.AddWithValue("品別番号", If(psHinbetsuCd, String.Empty))
            For Each tenpoCode As String In tenpoCodes
                p_oleDBDa.SelectCommand.Parameters.AddWithValue("百貨店店舗ＧＬＮ", tenpoCode)
            Next
            ' The store count feeds the HAVING placeholder.
            p_oleDBDa.SelectCommand.Parameters.AddWithValue("店舗数", tenpoCodes.Length)
            If Me.ClearBeforeFill Then
                pdtTbl.Clear()
            End If
            ' Returns the number of rows Fill added or refreshed in the table.
            Return p_oleDBDa.Fill(pdtTbl)
        End Function

    End Class

End Namespace
