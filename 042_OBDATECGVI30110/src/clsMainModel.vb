Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>売上商品別集計照会の検索条件と一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN As String = String.Empty
    ''' <summary>選択した計上店舗ＧＬＮ</summary>
    Public Property TenpoList As List(Of String) = New List(Of String)
    ''' <summary>品別番号</summary>
    Public Property HinbetsuNo As String = String.Empty
    ''' <summary>売上日（開始 yyyy/MM/dd）</summary>
    Public Property TermDate1 As String = String.Empty
    ''' <summary>売上日（終了 yyyy/MM/dd）</summary>
    Public Property TermDate2 As String = String.Empty
    ''' <summary>売上商品別集計の一覧（表示用の列を持つ）</summary>
    Public Property SalesList As DataTable = Nothing

End Class
