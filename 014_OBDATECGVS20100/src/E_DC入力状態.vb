''' <summary>
''' 入力状態区分（グリッドの行の状態）
''' </summary>
''' <remarks>-1:登録済で変更なし 0:変更 1:新規 2:削除</remarks>
Public Enum E_DC入力状態
    ''' <summary>登録済で変更なし</summary>
    更新前 = -1
    ''' <summary>登録済の行を変更した</summary>
    通常 = 0
    ''' <summary>新規に入力した行</summary>
    新規 = 1
    ''' <summary>削除した行</summary>
    削除済み = 2
End Enum
