Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>小売・選択店舗と、その品別番号の一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Private mDeptGLN As String = String.Empty
    ''' <summary>選択店舗（'GLN','GLN' の形）</summary>
    Private mTenpoGLN As String = String.Empty
    ''' <summary>検索時の選択店舗（'GLN','GLN' の形）</summary>
    Private mSearchTenpoGLN As String = String.Empty
    ''' <summary>品別番号の一覧</summary>
    Private mHinbetsuList As dsDao.品別番号マスタ全店DataTable = Nothing
    ''' <summary>削除する品別番号</summary>
    Private mDeleteHinbetsuList As New List(Of clsHinbetsu)

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN() As String
        Get
            ' The PageCheck check requires this to be non-empty. clsUpdateBus also writes it into
            ' rows whose 百貨店企業ＧＬＮ is null.
            Return mDeptGLN
        End Get
        Set(ByVal value As String)
            mDeptGLN = value
        End Set
    End Property

    ''' <summary>選択店舗（'GLN','GLN' の形）</summary>
    Public Property TenpoGLN() As String
        Get
            ' This is passed to CfGetDataByDeptTenpoAll. clsUpdateBus overwrites it with
            ' SearchTenpoGLN before reading the list again.
            Return mTenpoGLN
        End Get
        Set(ByVal value As String)
            mTenpoGLN = value
        End Set
    End Property

    ''' <summary>検索時の選択店舗（確定後の再表示に使う）</summary>
    Public Property SearchTenpoGLN() As String
        Get
            ' This keeps the store selection of the last search, so the list shown after 確定 has
            ' the same stores.
            Return mSearchTenpoGLN
        End Get
        Set(ByVal value As String)
            mSearchTenpoGLN = value
        End Set
    End Property

    ''' <summary>品別番号の一覧</summary>
    Public Property HinbetsuList() As dsDao.品別番号マスタ全店DataTable
        Get
            ' Nothing until the first search. The checks handle Nothing separately, but
            ' clsUpdateBus clones it and needs it to be set.
            Return mHinbetsuList
        End Get
        Set(ByVal value As dsDao.品別番号マスタ全店DataTable)
            mHinbetsuList = value
        End Set
    End Property

    ''' <summary>削除する品別番号</summary>
    Public Property DeleteHinbetsuList() As List(Of clsHinbetsu)
        Get
            ' Starts as an empty list. clsUpdateBus runs three dependent-master deletes for each
            ' entry.
            Return mDeleteHinbetsuList
        End Get
        Set(ByVal value As List(Of clsHinbetsu))
            mDeleteHinbetsuList = value
        End Set
    End Property

End Class
