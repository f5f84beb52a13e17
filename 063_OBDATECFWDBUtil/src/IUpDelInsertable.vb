''' <summary>
''' 入力状態区分に応じて削除・更新・追加するテーブルアダプタ
''' </summary>
Public Interface IUpDelInsertable
    Inherits ILoopControllable

    ''' <summary>指定行の UPDATE 文</summary>
    Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String
    ''' <summary>指定行の INSERT 文</summary>
    Function CreateInsertSQL(ByVal pintRowNum As Integer) As String
    ''' <summary>指定行の DELETE 文</summary>
    Function CreateDeleteSQL(ByVal pintRowNum As Integer) As String
    ''' <summary>指定行の入力状態区分（2:削除）</summary>
    Function GetInputJotaiKbn(ByVal pintRowNum As Integer) As Integer

End Interface
