Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>小売・店舗・品別番号と、その取引条件マスタの一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Private mDeptGLN As String = String.Empty
    ''' <summary>百貨店店舗ＧＬＮ</summary>
    Private mTenpoGLN As String = String.Empty
    ''' <summary>品別番号</summary>
    Private mHinbetsuNo As String = String.Empty
    ''' <summary>取引条件マスタの一覧</summary>
    Private mTorihikiList As dsDao.取引条件マスタDataTable = Nothing

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN() As String
        Get
            ' The backing field starts as an empty string rather than Nothing, so an unselected
            ' company reaches the search check's IsNullOrEmpty as "".
            Return mDeptGLN
        End Get
        Set(ByVal value As String)
            mDeptGLN = value
        End Set
    End Property

    ''' <summary>百貨店店舗ＧＬＮ</summary>
    Public Property TenpoGLN() As String
        Get
            Return mTenpoGLN
        End Get
        Set(ByVal value As String)
            mTenpoGLN = value
        End Set
    End Property

    ''' <summary>品別番号</summary>
    Public Property HinbetsuNo() As String
        Get
            ' It is empty until set from the number combo; the search check reports it only after
            ' company and store are both present.
            Return mHinbetsuNo
        End Get
        Set(ByVal value As String)
            mHinbetsuNo = value
        End Set
    End Property

    ''' <summary>取引条件マスタの一覧</summary>
    Public Property TorihikiList() As dsDao.取引条件マスタDataTable
        Get
            ' This is Nothing until a search has run; the check bus and the form test for Nothing
            ' before reading it.
            Return mTorihikiList
        End Get
        Set(ByVal value As dsDao.取引条件マスタDataTable)
            ' The form assigns the grid's own DataSource table here, so the rows edited in the
            ' grid are the same objects that are checked and saved.
            mTorihikiList = value
        End Set
    End Property

End Class
