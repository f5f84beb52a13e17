Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 店舗選択 モデル
''' </summary>
''' <remarks>部課（百貨店企業ＧＬＮ）と、その店舗の選択一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Private mDepartCd As String = String.Empty
    ''' <summary>店舗一覧</summary>
    Private mTenpoLst As dsDao.店舗選択テーブルDataTable = Nothing

    ''' <summary>部課（百貨店企業ＧＬＮ）</summary>
    Public Property DepartCd() As String
        Get
            Return mDepartCd
        End Get
        Set(ByVal value As String)
            ' clsGetTenpoBus passes this value to FillByDept; setting it does not clear TenpoLst.
            mDepartCd = value
        End Set
    End Property

    ''' <summary>店舗一覧（選択・品番数つき）</summary>
    Public Property TenpoLst() As dsDao.店舗選択テーブルDataTable
        Get
            ' Nothing before the first load, and then clsGetTenpoBus has no earlier selections to
            ' carry over. After each load it holds the newly read table.
            Return mTenpoLst
        End Get
        Set(ByVal value As dsDao.店舗選択テーブルDataTable)
            mTenpoLst = value
        End Set
    End Property

End Class
