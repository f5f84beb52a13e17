Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>店頭在庫照会の検索条件と、店舗ごとの在庫数量の一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN As String = String.Empty
    ''' <summary>選択した在庫店舗ＧＬＮ</summary>
    Public Property TenpoList As List(Of String) = New List(Of String)
    ''' <summary>品別番号</summary>
    Public Property HinbetsuNo As String = String.Empty
    ''' <summary>型番</summary>
    Public Property Kataban As String = String.Empty
    ''' <summary>在庫日付（yyyy/MM/dd）</summary>
    Public Property ZaikoYMD As String = String.Empty
    ''' <summary>仕入区分</summary>
    Public Property ShiireKbn As String = String.Empty
    ''' <summary>数量区分（0:帳簿在庫 1:棚卸在庫）</summary>
    Public Property SuuryoKbn As Integer = 0
    ''' <summary>在庫一覧（店舗ＧＬＮごとの数量列を持つ）</summary>
    Public Property ZaikoList As dsDao.店頭在庫履歴DataTable = Nothing
    ''' <summary>CSV出力データ</summary>
    Public Property CsvData As DataTable = Nothing

End Class
