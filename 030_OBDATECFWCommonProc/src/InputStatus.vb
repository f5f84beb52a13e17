''' <summary>
''' 入力状態区分の値（DataRow の 入力状態区分 列と文字列で比べる）
''' </summary>
''' <remarks>-1:登録済で変更なし 0:変更 1:新規入力 2:削除（clsMultirowUtil.enumRowStatus と同じ）</remarks>
Public NotInheritable Class InputStatus

    ''' <summary>新規に入力した行（JAN などの入力チェックの対象）</summary>
    Public Const Fine As Integer = 1

    Private Sub New()
    End Sub

End Class
