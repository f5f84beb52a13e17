''' <summary>
''' 納品提案番号クラス
''' </summary>
''' <remarks>百貨店企業ごとの納品提案番号の範囲</remarks>
Public Class clsNouhinTeianNo
    ''' <summary>百貨店企業ＧＬＮ</summary>
    Private mHyakkaGLN As String = String.Empty
    ''' <summary>納品提案開始番号</summary>
    Private mNTStartNo As String = String.Empty
    ''' <summary>納品提案終了番号</summary>
    Private mNTEndNo As String = String.Empty

    ''' <summary>
    ''' 百貨店企業ＧＬＮ
    ''' </summary>
    Public Property HyakkaGLN() As String
        Get
            ' Empty until set. PsSearch fills this from each 百貨店企業マスタ row and later finds the
            ' entry again by comparing this value.
            Return mHyakkaGLN
        End Get
        Set(ByVal Value As String)
            mHyakkaGLN = Value
        End Set
    End Property

    ''' <summary>
    ''' 納品提案開始番号
    ''' </summary>
    Public Property NTStartNo() As String
        Get
            ' The number is kept as text, so leading zeros entered in the grid survive. An unset
            ' start number reads as an empty string rather than zero.
            Return mNTStartNo
        End Get
        Set(ByVal Value As String)
            mNTStartNo = Value
        End Set
    End Property

    ''' <summary>
    ''' 納品提案終了番号
    ''' </summary>
    Public Property NTEndNo() As String
        Get
            ' PfGetFormInputModel fills this from the grid, and a blank cell comes through as an
            ' empty string.
            Return mNTEndNo
        End Get
        Set(ByVal Value As String)
            mNTEndNo = Value
        End Set
    End Property

End Class
