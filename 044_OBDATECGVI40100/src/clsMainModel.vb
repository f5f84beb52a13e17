Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV.I40100.dsDaoTableAdapters

''' <summary>
''' MainModel
''' </summary>
''' <remarks>ギフト出荷照会の検索条件と、商品ごとの出荷予定日別の数量の一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN As String = String.Empty
    ''' <summary>出荷予定日（開始 yyyy/MM/dd）</summary>
    Public Property TermDate1 As String = String.Empty
    ''' <summary>出荷予定日（終了 yyyy/MM/dd）</summary>
    Public Property TermDate2 As String = String.Empty
    ''' <summary>集計する数量（全て・予定・済）</summary>
    Public Property SumType As emSumType = emSumType.All
    ''' <summary>一覧（出荷予定日ごとの数量N 列を持つ）</summary>
    Public Property GiftList As DataTable = Nothing

End Class
