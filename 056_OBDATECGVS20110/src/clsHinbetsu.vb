''' <summary>
''' 品別番号クラス
''' </summary>
''' <remarks>削除する品別番号（小売・店舗・品別番号）</remarks>
Public Class clsHinbetsu
    ''' <summary>百貨店企業ＧＬＮ</summary>
    Private mHKigyoGLN As String = String.Empty
    ''' <summary>百貨店店舗ＧＬＮ</summary>
    Private mHTenpoGLN As String = String.Empty
    ''' <summary>品別番号</summary>
    Private mHinbetsu As String = String.Empty

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property HKigyoGLN() As String
        Get
            ' Together with HTenpoGLN and Hinbetsu, this is one of the three keys passed to each
            ' DeleteByDeptTenHin call in clsUpdateBus.
            Return mHKigyoGLN
        End Get
        Set(ByVal value As String)
            mHKigyoGLN = value
        End Set
    End Property

    ''' <summary>百貨店店舗ＧＬＮ</summary>
    Public Property HTenpoGLN() As String
        Get
            Return mHTenpoGLN
        End Get
        Set(ByVal value As String)
            mHTenpoGLN = value
        End Set
    End Property

    ''' <summary>品別番号</summary>
    Public Property Hinbetsu() As String
        Get
            ' Defaults to an empty string, so an unset number is passed on as empty text rather
            ' than Nothing.
            Return mHinbetsu
        End Get
        Set(ByVal value As String)
            mHinbetsu = value
        End Set
    End Property

End Class
