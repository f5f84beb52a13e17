Imports OBDATEC.FW.CommonProc

''' <summary>
''' 一覧の行をキー（各一覧の ValueMember の列）で引き、指定列の値を返す GetAttr を持つ。
''' </summary>
Partial Public Class dsDao

    Partial Public Class コードリストDataTable
        ''' <summary>
        ''' コード が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">コード の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "コード", poKey)
        End Function
    End Class

    Partial Public Class 品別番号マスタDataTable
        ''' <summary>
        ''' 品別番号 が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">品別番号 の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "品別番号", poKey)
        End Function
    End Class

    Partial Public Class 百貨店商品コードマスタDataTable
        ''' <summary>
        ''' 百貨店商品コード が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">百貨店商品コード の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "百貨店商品コード", poKey)
        End Function
    End Class

    Partial Public Class カラーマスタDataTable
        ''' <summary>
        ''' メーカーカラーコード が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">メーカーカラーコード の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "メーカーカラーコード", poKey)
        End Function
    End Class

    Partial Public Class 百貨店情報マスタDataTable
        ''' <summary>
        ''' 百貨店店舗ＧＬＮ が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">百貨店店舗ＧＬＮ の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "百貨店店舗ＧＬＮ", poKey)
        End Function
    End Class

    Partial Public Class 納品場所マスタDataTable
        ''' <summary>
        ''' 納品場所ＧＬＮ が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">納品場所ＧＬＮ の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "納品場所ＧＬＮ", poKey)
        End Function
    End Class

    Partial Public Class 店出場所マスタDataTable
        ''' <summary>
        ''' 店出場所コード が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">店出場所コード の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "店出場所コード", poKey)
        End Function
    End Class

    Partial Public Class 百貨店企業マスタDataTable
        ''' <summary>
        ''' 百貨店企業ＧＬＮ が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">百貨店企業ＧＬＮ の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "百貨店企業ＧＬＮ", poKey)
        End Function
    End Class

    Partial Public Class 販売場所マスタDataTable
        ''' <summary>
        ''' 販売場所コード が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">販売場所コード の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "販売場所コード", poKey)
        End Function
    End Class

    Partial Public Class 取引条件マスタDataTable
        ''' <summary>
        ''' 取引条件 が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">取引条件 の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "取引条件", poKey)
        End Function
    End Class

    Partial Public Class サイズマスタDataTable
        ''' <summary>
        ''' 細分類メーカーサイズコード が値と等しい行の、指定した列の値を返す（行が無ければ空文字）
        ''' </summary>
        ''' <param name="poKey">細分類メーカーサイズコード の値</param>
        ''' <param name="psAttNm">取得する列名</param>
        Public Function GetAttr(ByVal poKey As Object, ByVal psAttNm As String) As String
            Return clsDaoUtil.Getattr(psAttNm, Me, "細分類メーカーサイズコード", poKey)
        End Function
    End Class

End Class
