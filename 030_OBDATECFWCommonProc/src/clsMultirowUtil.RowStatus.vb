''' <summary>
''' clsMultirowUtil：行の入力状態
''' </summary>
Partial Public Class clsMultirowUtil

    ''' <summary>
    ''' 入力状態区分（CsChangeStyle の色分けと同じ値）
    ''' </summary>
    ''' <remarks>-1:デフォルト色 0:更新 1:新規 2:非表示</remarks>
    Public Enum enumRowStatus
        ''' <summary>-1：読み込んだまま、または入力前</summary>
        未入力 = -1
        ''' <summary>0：入力で変わった行</summary>
        新規行
        ''' <summary>1：新たに加えた行</summary>
        更新済行
        ''' <summary>2：削除した行</summary>
        削除済行
    End Enum

End Class
