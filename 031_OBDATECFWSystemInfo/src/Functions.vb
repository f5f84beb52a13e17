''' <summary>
''' 画面の入力モード（モデルの InputMode と比べる）
''' </summary>
Public Enum Functions As Integer
    ''' <summary>入力完了画面</summary>
    NyuuryoKanryouGamen = 2
End Enum
