Imports System.Data.Common

''' <summary>
''' 行ごとに SQL を実行して更新するテーブルアダプタ
''' </summary>
''' <remarks>
''' 更新対象テーブルは各アダプタの SetUpdateTarget（型付きテーブル）で設定する。
''' コマンドとトランザクションは System.Data.Common の基底型で返す（実体は各アセンブリの OleDb 型）。
''' </remarks>
Public Interface ILoopControllable

    ''' <summary>接続を開く</summary>
    Sub OpenConnection()
    ''' <summary>接続を閉じる</summary>
    Sub CloseConnection()
    ''' <summary>接続でトランザクションを開始する</summary>
    Function BeginTransaction() As DbTransaction
    ''' <summary>アダプタの接続を設定したコマンドを返す</summary>
    Function GetCommand() As DbCommand
    ''' <summary>更新対象テーブルの行数</summary>
    Function GetCountTargetRows() As Integer
    ''' <summary>更新対象テーブルの指定行と同じ主キーの、DB 上の件数</summary>
    Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer

End Interface
