Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>支払案内照会の検索条件と、支払案内のヘダー・明細・CSV出力データ</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN As String = String.Empty
    ''' <summary>支払法人ＧＬＮ</summary>
    Public Property CorpGLN As String = String.Empty
    ''' <summary>買掛締日（yyyy/MM/dd）</summary>
    Public Property CutoffDate As String = String.Empty
    ''' <summary>計上店舗ＧＬＮ（空はすべての店舗）</summary>
    Public Property TenpoGLN As String = String.Empty
    ''' <summary>支払案内ヘダー（事業者登録番号１・２の列を持つ）</summary>
    Public Property HeaderData As dsDao.支払案内ヘダー_法人DataTable = Nothing
    ''' <summary>支払案内明細</summary>
    Public Property MeisaiData As dsDao.支払案内明細DataTable = Nothing
    ''' <summary>CSV出力データ</summary>
    Public Property CsvData As dsDao.支払案内照会CsvDataTable = Nothing
    ''' <summary>確認を更新した件数</summary>
    Public Property UpdateCount As Integer = 0

    ''' <summary>
    ''' 確認を変えた明細（確認と旧確認が違う行）
    ''' </summary>
    Public Function GetChangedMeisai() As dsDao.支払案内明細DataTable
        ' The result is a new table of copies. ImportRow keeps each copied row's RowState and
        ' original values, which DataAdapter.Update uses to decide what to write.
        Dim loChanged As New dsDao.支払案内明細DataTable
        ' Before any search this returns an empty table, so callers can test Rows.Count without a
        ' null check.
        If MeisaiData Is Nothing Then Return loChanged
        For Each loRow As dsDao.支払案内明細Row In MeisaiData
            ' Deleted rows are skipped because reading their current values would throw.
            If loRow.RowState = DataRowState.Deleted Then Continue For
            ' A null flag counts as False, so null against False is not a change. For example, 確認
            ' True with 旧確認 null compares True with False, and the row is included.
            Dim lbNew As Boolean = Not loRow.Is確認Null AndAlso loRow.確認
            Dim lbOld As Boolean = Not loRow.Is旧確認Null AndAlso loRow.旧確認
            If lbNew <> lbOld Then loChanged.ImportRow(loRow)
        Next
        Return loChanged
    End Function

End Class
