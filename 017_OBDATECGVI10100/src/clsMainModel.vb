Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>仕入計上照会（伝票一覧）の検索条件と、伝票一覧・CSV出力データ</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ（部課）</summary>
    Public Property DeptGLN As String = String.Empty
    ''' <summary>計上店舗ＧＬＮ（空はすべての店舗）</summary>
    Public Property TenpoGLN As String = String.Empty
    ''' <summary>計上日（開始、yyyy/MM/dd）</summary>
    Public Property Keijobi1 As String = String.Empty
    ''' <summary>計上日（終了、yyyy/MM/dd。空は開始日の一日）</summary>
    Public Property Keijobi2 As String = String.Empty
    ''' <summary>伝票番号</summary>
    Public Property DenpyoNo As String = String.Empty
    ''' <summary>発注番号</summary>
    Public Property HattyuNo As String = String.Empty
    ''' <summary>仕入取引区分（コード）</summary>
    Public Property SirToriKbn As String = String.Empty
    ''' <summary>品別の名称（部課ごとの品別番号の見出し）</summary>
    Public Property HinbanName As String = String.Empty
    ''' <summary>伝票一覧</summary>
    Public Property DenpyoList As dsDao.仕入計上照会_伝票一覧DataTable = Nothing
    ''' <summary>CSV出力データ</summary>
    Public Property CsvData As dsDao.仕入計上照会CsvDataTable = Nothing

End Class
