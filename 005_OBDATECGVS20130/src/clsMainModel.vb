Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>小売・店舗と、その店出場所の一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Private mDeptGLN As String = String.Empty
    ''' <summary>百貨店店舗ＧＬＮ</summary>
    Private mTenpoGLN As String = String.Empty
    ''' <summary>店出場所の一覧</summary>
    Private mMisedashiList As dsDao.店出場所マスタDataTable = Nothing

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN() As String
        Get
            ' This is the company GLN. The SEARCH check tests it, and search and update use it as
            ' the first part of the key. It is empty until set.
            Return mDeptGLN
        End Get
        Set(ByVal value As String)
            mDeptGLN = value
        End Set
    End Property

    ''' <summary>百貨店店舗ＧＬＮ</summary>
    Public Property TenpoGLN() As String
        Get
            ' This is the store GLN, the second part of the key. The SEARCH check tests it only
            ' once DeptGLN is filled.
            Return mTenpoGLN
        End Get
        Set(ByVal value As String)
            mTenpoGLN = value
        End Set
    End Property

    ''' <summary>店出場所の一覧</summary>
    Public Property MisedashiList() As dsDao.店出場所マスタDataTable
        Get
            ' The list is Nothing until a search runs. The PfIsExist functions treat Nothing as no
            ' rows, but PsCheckUpdate and clsUpdateBus loop over it directly, so a search must
            ' have run first.
            Return mMisedashiList
        End Get
        Set(ByVal value As dsDao.店出場所マスタDataTable)
            ' Each search replaces the list, including the reload after an update.
            mMisedashiList = value
        End Set
    End Property

End Class
