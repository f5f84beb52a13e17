''' <summary>
''' 小売別商品の表示値（コンボに値を入れ直すまで退避する）
''' </summary>
''' <remarks>品別番号・百貨店商品コード・取引条件コードと原価</remarks>
Public Class clsProfileValue

    ''' <summary>品別番号</summary>
    Public Property Hinban As String = String.Empty
    ''' <summary>百貨店商品コード</summary>
    Public Property HsyouhinCd As String = String.Empty
    ''' <summary>取引条件コード</summary>
    Public Property Torihikijouken As String = String.Empty
    ''' <summary>原価（原価率・店別原単価税込・店別原単価税抜の順。どれも無ければ空）</summary>
    Public Property Genka As Object = Nothing

End Class
