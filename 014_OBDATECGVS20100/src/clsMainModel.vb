Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>小売（百貨店企業ＧＬＮ）と、その店舗の一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Private mDeptGLN As String = String.Empty
    ''' <summary>店舗の一覧</summary>
    Private mTenpoList As dsDao.百貨店情報マスタDataTable = Nothing

    ''' <summary>
    ''' 百貨店企業ＧＬＮ
    ''' </summary>
    Public Property DeptGLN() As String
        Get
            Return mDeptGLN
        End Get
        Set(ByVal value As String)
            ' clsCheckBus requires this to be non-empty for a search, and clsSearchBus and
            ' clsUpdateBus use it as the 小売 part of every read, delete, update and insert.
            mDeptGLN = value
        End Set
    End Property

    ''' <summary>
    ''' 店舗の一覧
    ''' </summary>
    Public Property TenpoList() As dsDao.百貨店情報マスタDataTable
        Get
            ' Nothing before the first search. In that state the confirm check warns, while the
            ' close check and the update do nothing.
            Return mTenpoList
        End Get
        Set(ByVal value As dsDao.百貨店情報マスタDataTable)
            mTenpoList = value
        End Set
    End Property

End Class
