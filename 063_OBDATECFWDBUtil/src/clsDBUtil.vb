''' <summary>
''' DB 更新ユーティリティ
''' 説明      ：1つのテーブルアダプタの更新対象テーブルを、1トランザクションで行ごとに更新する
''' </summary>
Public Class clsDBUtil

    ''' <summary>
    ''' 行番号から SQL を作る関数
    ''' </summary>
    ''' <param name="rowIndex">更新対象テーブルの行番号</param>
    Public Delegate Function CreateSQLAction(ByVal rowIndex As Integer) As String

    ''' <summary>
    ''' 入力状態区分が削除の行は削除し、それ以外の行は DB にあれば更新・なければ追加する
    ''' </summary>
    ''' <param name="poAdapter">更新対象テーブルを設定したアダプタ</param>
    ''' <param name="poUpdate">UPDATE 文を作る関数</param>
    ''' <param name="poInsert">INSERT 文を作る関数</param>
    ''' <param name="poDelete">DELETE 文を作る関数</param>
    Public Shared Sub DelUpsert(ByVal poAdapter As IUpDelInsertable, ByVal poUpdate As CreateSQLAction, ByVal poInsert As CreateSQLAction, ByVal poDelete As CreateSQLAction)
        Dim oUpdater As New clsMultiTblUpdater
        oUpdater.CsAddDelUpsertList(poAdapter, poUpdate, poInsert, poDelete)
        oUpdater.CsExecuteUpdate()
    End Sub

    ''' <summary>
    ''' 各行を、DB にあれば更新・なければ追加する
    ''' </summary>
    ''' <param name="poAdapter">更新対象テーブルを設定したアダプタ</param>
    ''' <param name="poUpdate">UPDATE 文を作る関数</param>
    ''' <param name="poInsert">INSERT 文を作る関数</param>
    Public Shared Sub Upsert(ByVal poAdapter As ILoopControllable, ByVal poUpdate As CreateSQLAction, ByVal poInsert As CreateSQLAction)
        Dim oUpdater As New clsMultiTblUpdater
        oUpdater.CsAddUpsertList(poAdapter, poUpdate, poInsert)
        oUpdater.CsExecuteUpdate()
    End Sub

End Class
