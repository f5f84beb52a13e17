Namespace Global.OBDATEC.FW.Util

    ''' <summary>
    ''' 入力状態区分
    ''' </summary>
    ''' <remarks>行の状態（-1:編集無、0:編集有、1:新規、2:削除）</remarks>
    Public Enum emInputKbn
        ''' <summary>読み込んだまま</summary>
        編集無 = -1
        ''' <summary>編集した</summary>
        編集有 = 0
        ''' <summary>新規行</summary>
        新規 = 1
        ''' <summary>削除する</summary>
        削除 = 2
    End Enum

End Namespace
