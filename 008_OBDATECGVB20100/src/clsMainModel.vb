'******************************************************************************
'*  処理名        : 伝票一覧
'*
'*  ソース名      : clsMainModel.vb
'*　説明          : Model。画面の検索条件、一覧（選択・入力状態区分を含む）、CSV 出力データ
'******************************************************************************
''' <summary>伝票一覧のモデル</summary>
Public Class clsMainModel
    Inherits OBDATEC.FW.MVCCommon.clsBaseModel

#Region "プロパティ"
    ''' <summary>伝票ステータス（1:納品提案修正確定 2:納品提案済確認 3:受注確認/出荷確定 4:出荷済確認 5:検品受領済確認）</summary>
    Public Property Status As Int16
    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property CompanyGln As String = String.Empty
    ''' <summary>日付区分（絞り込む日付の列名。空なら日付で絞り込まない）</summary>
    Public Property DateType As String = String.Empty
    ''' <summary>日付From</summary>
    Public Property FromDate As String = String.Empty
    ''' <summary>日付From（チェック用）</summary>
    Public Property ChFromDate As String = String.Empty
    ''' <summary>日付To</summary>
    Public Property EndDate As String = String.Empty
    ''' <summary>日付To（チェック用）</summary>
    Public Property ChEndDate As String = String.Empty
    ''' <summary>伝票番号</summary>
    Public Property DenpyouNo As String = String.Empty
    ''' <summary>仕入企業ＧＬＮ</summary>
    Public Property ShiireKigyouGln As String = String.Empty
    ''' <summary>伝票一覧</summary>
    Public Property DenpyouList As dsDao.実績ヘダーDataTable
    ''' <summary>CSV 出力データ（検索の種類 2:伝票 3:値札）</summary>
    Public Property CsvData As DataTable
#End Region

    ''' <summary>一覧で選択した伝票の番号</summary>
    Public Function GetSelectedDenpyouNo() As List(Of String)
        ' A list is always returned, empty when DenpyouList is Nothing, so callers can read Count
        ' without a null check.
        Dim lstNo As New List(Of String)
        If DenpyouList Is Nothing Then Return lstNo
        For Each udrRow As dsDao.実績ヘダーRow In DenpyouList
            ' Deleted rows and rows with a null 選択 are skipped. The numbers follow the table's row
            ' order.
            If udrRow.RowState <> DataRowState.Deleted AndAlso Not udrRow.Is選択Null AndAlso udrRow.選択 Then
                ' Numbers are not de-duplicated; if the table repeats a slip number, it appears
                ' more than once.
                lstNo.Add(udrRow.伝票番号)
            End If
        Next
        Return lstNo
    End Function

End Class
