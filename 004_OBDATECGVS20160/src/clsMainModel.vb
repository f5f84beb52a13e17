Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.DataAccess.Dao.ｍ販売場所

''' <summary>
''' MainModel
''' </summary>
''' <remarks>小売と、その販売場所の一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Private mDeptGLN As String = String.Empty
    ''' <summary>販売場所の一覧</summary>
    Private mNouhinbasyoList As dsDao.販売場所マスタDataTable = Nothing

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN() As String
        Get
            ' This is the company GLN that search and update pass to the adapter. It is an empty
            ' string until set.
            Return mDeptGLN
        End Get
        Set(ByVal value As String)
            mDeptGLN = value
        End Set
    End Property

    ''' <summary>販売場所の一覧</summary>
    Public Property NouhinbasyoList() As dsDao.販売場所マスタDataTable
        Get
            ' The list is Nothing until the first search; the PfIsExist functions return False in
            ' that case.
            Return mNouhinbasyoList
        End Get
        Set(ByVal value As dsDao.販売場所マスタDataTable)
            ' clsSearchBus replaces the whole list after each search, and after each update
            ' through its reload.
            mNouhinbasyoList = value
        End Set
    End Property

End Class
