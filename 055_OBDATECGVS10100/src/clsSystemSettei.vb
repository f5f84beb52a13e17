''' <summary>
''' 環境設定クラス
''' </summary>
''' <remarks></remarks>
Public Class clsSystemSettei
    ''' <summary>区分名称</summary>
    Private mKbnNm As String = String.Empty
    ''' <summary>コード</summary>
    Private mCd As String = String.Empty
    ''' <summary>内容</summary>
    Private mNaiyou As String = String.Empty
    ''' <summary>
    ''' 区分名称
    ''' </summary>
    Public Property CategoryName() As String
        Get
            ' CategoryName and Code together identify an entry: the search fills Content when both
            ' equal a setting row's 区分名称 and コード_値, and the update step picks the target property
            ' from these two values.
            Return mKbnNm
        End Get
        Set(ByVal Value As String)
            mKbnNm = Value
        End Set
    End Property

    ''' <summary>
    ''' コード
    ''' </summary>
    Public Property Code() As String
        Get
            Return mCd
        End Get
        Set(ByVal Value As String)
            mCd = Value
        End Set
    End Property

    ''' <summary>
    ''' 内容
    ''' </summary>
    Public Property Content() As String
        Get
            ' Starts as an empty string, so an entry that no setting row matched reports an empty
            ' value.
            Return mNaiyou
        End Get
        Set(ByVal Value As String)
            mNaiyou = Value
        End Set
    End Property

End Class
