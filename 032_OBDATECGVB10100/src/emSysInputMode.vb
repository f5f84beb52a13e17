''' <summary>
''' 画面の入力モード（モデルの InputMode）
''' </summary>
''' <remarks>
''' 0:更新（B20100 から既存の納品提案を開く） 1:新規登録 3:複写（既存の納品提案を元に新しい番号で登録）。
''' 2 は入力完了画面（OBDATEC.FW.SystemInfo.Functions.NyuuryoKanryouGamen）。
''' </remarks>
Public Enum emSysInputMode As Integer
    ''' <summary>更新</summary>
    Update = 0
    ''' <summary>新規登録</summary>
    Regist = 1
    ''' <summary>複写</summary>
    Coppy = 3
End Enum

''' <summary>
''' 登録時に実績ヘダーへ渡す入力状態区分
''' </summary>
Public Enum emNyuryokuKbn As Short
    ''' <summary>既存の伝票を更新する</summary>
    New_Omosyou = 0
    ''' <summary>新しい伝票として追加する</summary>
    Add_Omosyou = 1
End Enum
