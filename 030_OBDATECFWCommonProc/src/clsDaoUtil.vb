''' <summary>
''' Looks up one column value from the first row of a DataTable that matches a filter, returning an
''' empty string when no row matches or no filter can be built. Two overloads build a RowFilter
''' expression, one from a single column and value and one by joining dictionary entries with AND.
''' Both put each value in quotes, double any single quotes inside it, and pass the result to the
''' string-filter overload. A private helper treats Nothing, DBNull and values whose text is empty
''' as missing.
''' </summary>
Public Class clsDaoUtil

#Region "公開関数"
    ''' <summary>
    ''' 取得結果から属性値の１件取得します　（intellisense対応）
    ''' </summary>
    ''' <param name="psGetAttNm">取得属性の列名</param>
    ''' <param name="pdtGetTbl">取得元datatable</param>
    ''' <param name="psFilter">条件</param>
    ''' <returns>属性値(or String.Empty)</returns>
    ''' <remarks></remarks>
    Public Shared Function Getattr(ByVal psGetAttNm As String, _
                            ByVal pdtGetTbl As DataTable, _
                            ByVal psFilter As String) As String
        Dim ret As String = String.Empty

        ' Filtering a copy leaves the caller's DefaultView and its RowFilter unchanged. The first
        ' row in the view's current order is the one read.
        Dim dview As DataView = pdtGetTbl.Copy.DefaultView
        dview.RowFilter = psFilter

        '取得結果チェック
        If dview.Count = 0 Then
            Return String.Empty
        End If

        '取得結果から属性値の１件取得します（intellisense対応）
        Return dview(0)(psGetAttNm).ToString

    End Function

    ''' <summary>
    ''' 取得結果から属性値の１件取得します（intellisense対応）
    ''' </summary>
    ''' <param name="psGetAttNm">取得属性</param>
    ''' <param name="pdtGetTbl"></param>
    ''' <param name="psFilterColNm"></param>
    ''' <param name="poFilterVal"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Getattr(ByVal psGetAttNm As String, _
                            ByVal pdtGetTbl As DataTable, _
                            ByVal psFilterColNm As String, _
                            ByVal poFilterVal As Object) As String

        Dim lswhere As String = String.Empty

        If IsNullOrEmptyOrDbNull(psFilterColNm) Then
            Return String.Empty
        End If

        If poFilterVal Is Nothing Then
            Return String.Empty
        End If

        ' Every value is compared as quoted text. Example: column CODE with value O'Brien gives
        ' CODE='O''Brien'.
        lswhere = psFilterColNm & "='" & poFilterVal.ToString.Replace("'", "''") & "'"

        Return Getattr(psGetAttNm, pdtGetTbl, lswhere)

    End Function

    ''' <summary>
    ''' 取得結果から属性値の１件取得します(AND条件）
    ''' </summary>
    ''' <param name="psGetAttNm"></param>
    ''' <param name="pdtGetTbl"></param>
    ''' <param name="psFilters"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Getattr(ByVal psGetAttNm As String, _
                            ByVal pdtGetTbl As DataTable, _
                            ByVal psFilters As Dictionary(Of String, Object)) As String

        Dim ls As String = String.Empty
        Dim lswhere As String = String.Empty

        For Each fil As KeyValuePair(Of String, Object) In psFilters
            ' Entries with missing values are skipped rather than matched against empty. If every
            ' entry is skipped, the check below returns an empty string instead of searching with
            ' no filter.
            If IsNullOrEmptyOrDbNull(fil.Value) Then
                Continue For
            End If
            ls = fil.Key & "='" & fil.Value.ToString.Replace("'", "''") & "'"
            ' Only the first condition goes in without AND. For example, {A:1, B:2} gives A='1'
            ' AND B='2'.
            If String.IsNullOrEmpty(lswhere) Then
                lswhere = lswhere & ls
            Else
                lswhere = lswhere & " AND " & ls
            End If
        Next

        If String.IsNullOrEmpty(lswhere) Then
            Return String.Empty
        End If

        Return Getattr(psGetAttNm, pdtGetTbl, lswhere)
    End Function

#End Region

#Region "内部関数"
    ''' <summary>
    ''' null or DbNull or Emptyチェック
    ''' </summary>
    ''' <param name="poFilterVal"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function IsNullOrEmptyOrDbNull(ByVal poFilterVal As Object) As Boolean

        If poFilterVal Is Nothing Then
            Return True
        End If

        If IsDBNull(poFilterVal) Then
            Return True
        End If

        ' The test uses ToString, so any object whose text is empty also counts as missing.
        If String.IsNullOrEmpty(poFilterVal.ToString) Then
            Return True
        End If

        Return False

    End Function

#End Region

End Class
