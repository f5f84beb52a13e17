Imports System.ComponentModel
Imports System.Data.Common
Imports System.Reflection

''' <summary>
''' テーブルアダプタ基底クラス
''' 説明      ：型付き DataSet のテーブルアダプタ（各画面の dsDaoTableAdapters）の基底。コマンドの生成と接続・トランザクションの操作を持つ
''' </summary>
''' <remarks>
''' OLE DB の型はアダプタを持つアセンブリのもの（System.Data.OleDb）を使う。
''' 戻り値は System.Data.Common の基底型で、実体は派生クラスのアセンブリの OleDbCommand / OleDbTransaction。
''' 接続はアダプタの Connection プロパティのもの。
''' </remarks>
Public Class BaseTableAdapter
    Inherits Component

    ''' <summary>アダプタのアセンブリの OLE DB コマンド型名</summary>
    Private Const OLEDB_COMMAND As String = "System.Data.OleDb.OleDbCommand"
    ''' <summary>接続のプロパティ名</summary>
    Private Const PROP_CONNECTION As String = "Connection"
    ''' <summary>トランザクションのプロパティ名</summary>
    Private Const PROP_TRANSACTION As String = "Transaction"

    ''' <summary>
    ''' 新しいコマンドを返す（接続は呼び出し側で設定する）
    ''' </summary>
    Public Function GetCommand() As DbCommand
        ' Looks the command type up by name in the assembly of the runtime (derived) adapter type;
        ' passing True makes it throw when no such type is found there.
        Dim oType As Type = Me.GetType().Assembly.GetType(OLEDB_COMMAND, True)
        ' Creates the command with its parameterless constructor, so it has no connection, text or
        ' transaction yet.
        Return DirectCast(Activator.CreateInstance(oType), DbCommand)
    End Function

    ''' <summary>
    ''' SQL を設定した新しいコマンドを返す（接続は呼び出し側で設定する）
    ''' </summary>
    ''' <param name="psSql">SQL</param>
    Public Function GetCommand(ByVal psSql As String) As DbCommand
        ' Reuses the overload above, so the same type lookup applies.
        Dim oCmd As DbCommand = GetCommand()
        oCmd.CommandText = psSql
        Return oCmd
    End Function

    ''' <summary>アダプタの接続を開く</summary>
    Public Sub OpenConnection()
        ' The connection is reached through reflection; DbConnection.Open throws if the connection
        ' is already open.
        PfConnection().Open()
    End Sub

    ''' <summary>アダプタの接続を閉じる</summary>
    Public Sub CloseConnection()
        PfConnection().Close()
    End Sub

    ''' <summary>
    ''' アダプタの接続でトランザクションを開始し、アダプタのコマンドに設定する
    ''' </summary>
    Public Function BeginTransaction() As DbTransaction
        ' The connection must already be open, for example through OpenConnection, or
        ' BeginTransaction throws.
        Dim oTran As DbTransaction = PfConnection().BeginTransaction()
        ' Stores the transaction in the derived adapter's Transaction property so that its
        ' commands run inside it.
        PfProperty(PROP_TRANSACTION).SetValue(Me, oTran, Nothing)
        Return oTran
    End Function

    ''' <summary>アダプタの接続</summary>
    Private Function PfConnection() As DbConnection
        ' Reads the derived class's Connection property and casts it to the common base type.
        Return DirectCast(PfProperty(PROP_CONNECTION).GetValue(Me, Nothing), DbConnection)
    End Function

    ''' <summary>派生クラス（デザイナ生成部分）のプロパティ</summary>
    Private Function PfProperty(ByVal psName As String) As PropertyInfo
        ' NonPublic is included so that Friend properties, such as those in the generated
        ' adapters, are found; if there is no match, the result is Nothing.
        Return Me.GetType().GetProperty(psName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
    End Function

End Class
