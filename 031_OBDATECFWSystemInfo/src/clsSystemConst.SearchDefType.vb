Partial Public Class clsSystemConst

    ''' <summary>
    ''' 検索・チェックの種類（チェックバスに渡す）
    ''' </summary>
    Public Enum emSearchDefType As Integer
        ''' <summary>登録</summary>
        Touroku = 1
    End Enum

End Class
