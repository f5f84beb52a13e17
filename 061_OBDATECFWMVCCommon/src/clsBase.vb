''' <summary>
''' バス基底クラス
''' 説明      ：画面から呼ばれる処理（チェック、検索、更新）の基底
''' </summary>
''' <remarks>CsActionBus で派生クラスの CsSeveralAction を実行する</remarks>
Public MustInherit Class clsBase

    ''' <summary>
    ''' バスを実行する
    ''' </summary>
    Public Sub CsActionBus()
        CsSeveralAction()
    End Sub

    ''' <summary>
    ''' 派生クラスごとの処理
    ''' </summary>
    Protected MustOverride Sub CsSeveralAction()

End Class
