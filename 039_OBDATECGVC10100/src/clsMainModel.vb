Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 商品選択 モデル
''' </summary>
''' <remarks>画面の抽出条件と、検索結果・選択済みの商品を持つ</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

#Region "抽出条件"
    ''' <summary>型番（前方一致）</summary>
    Public Property Kataban As String = String.Empty
    ''' <summary>メーカーカラーコード</summary>
    Public Property Color As String = String.Empty
    ''' <summary>メーカーサイズコード</summary>
    Public Property Size As String = String.Empty
    ''' <summary>共通サイズコード（細分類・前方一致）</summary>
    Public Property Saibunrui As String = String.Empty
    ''' <summary>ＪＡＮ（開始）</summary>
    Public Property JanFrom As String = String.Empty
    ''' <summary>ＪＡＮ（終了）</summary>
    Public Property JanTo As String = String.Empty
    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGln As String = String.Empty
    ''' <summary>百貨店店舗ＧＬＮ</summary>
    Public Property TenpoGln As String = String.Empty
    ''' <summary>品別番号</summary>
    Public Property Hinbetsu As String = String.Empty
    ''' <summary>税区分</summary>
    Public Property ZekKbn As String = String.Empty
    ''' <summary>仕入区分</summary>
    Public Property SirKbn As String = String.Empty
    ''' <summary>税率</summary>
    Public Property Zeiritu As String = String.Empty
    ''' <summary>店舗・品別の組（設定時は TenpoGln・Hinbetsu に代えて使う）</summary>
    Public Property SQLArg As dsDao.SQLArgumentDataTable = Nothing
#End Region

#Region "商品"
    ''' <summary>一覧に表示している検索結果</summary>
    Public Property ViewTbl As dsDao.商品選択DataTable = Nothing
    ''' <summary>これまでの検索で選択した商品（検索をまたいで集約する）</summary>
    Public Property ItemSelectTbl As dsDao.商品選択DataTable = Nothing
    ''' <summary>呼出元に渡す選択商品</summary>
    Public Property SelectedTbl As dsDao.商品選択DataTable = Nothing
#End Region

    ''' <summary>
    ''' 一覧で選択されている行を、集約テーブルに加える
    ''' </summary>
    ''' <remarks>検索・選択の両バスが使う。集約テーブルが無ければ作る</remarks>
    Friend Sub CollectSelectedRows()
        ' The table is created on first use, so either bus can call this before any search has
        ' collected rows.
        If ItemSelectTbl Is Nothing Then
            ItemSelectTbl = New dsDao.商品選択DataTable
        End If
        If ViewTbl Is Nothing Then
            Exit Sub
        End If
        For Each loRow As dsDao.商品選択Row In ViewTbl
            If loRow.RowState = DataRowState.Deleted Then
                Continue For
            End If
            ' PfIsCollected skips rows already held, so the same product ticked in two searches is
            ' kept once; ImportRow copies the row together with its values.
            If Not loRow.Is選択Null AndAlso loRow.選択 AndAlso Not PfIsCollected(loRow) Then
                ItemSelectTbl.ImportRow(loRow)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 同じ商品（ＪＡＮ・店舗・品別・百貨店商品コード・取引条件）が集約テーブルにあるか
    ''' </summary>
    Private Function PfIsCollected(ByVal poRow As dsDao.商品選択Row) As Boolean
        For Each loRow As dsDao.商品選択Row In ItemSelectTbl
            ' The five columns are compared with Object.Equals, so two null (DBNull) cells count
            ' as equal. Each call scans the whole collected table.
            If Object.Equals(loRow(ItemSelectTbl.商品コード_ＧＴＩＮColumn), poRow(ViewTbl.商品コード_ＧＴＩＮColumn)) AndAlso _
               Object.Equals(loRow(ItemSelectTbl.百貨店店舗ＧＬＮColumn), poRow(ViewTbl.百貨店店舗ＧＬＮColumn)) AndAlso _
               Object.Equals(loRow(ItemSelectTbl.品別番号Column), poRow(ViewTbl.品別番号Column)) AndAlso _
               Object.Equals(loRow(ItemSelectTbl.百貨店商品コードColumn), poRow(ViewTbl.百貨店商品コードColumn)) AndAlso _
               Object.Equals(loRow(ItemSelectTbl.取引条件コードColumn), poRow(ViewTbl.取引条件コードColumn)) Then
                Return True
            End If
        Next
        Return False
    End Function

End Class
