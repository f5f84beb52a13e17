Option Strict Off
Option Explicit On

Namespace dsSyohinMstDaoTableAdapters

    ''' <summary>
    ''' 商品マスタ_カタログ_型番_削除 テーブルアダプタ（型番の削除）
    ''' 説明      ：SetUpdateTarget で渡した型番ごとに、型番・単品・企業別・小売別商品マスタ（プロファイル）を削除する。
    '''             clsMultiTblUpdater が GetCommand で取ったコマンドに、各 DELETE 文の作成時に型番をパラメータで付ける
    ''' </summary>
    Partial Public Class 商品マスタ_カタログ_型番_削除TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable

        ''' <summary>処理対象データテーブル</summary>
        Private moUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_型番_削除DataTable

        ''' <summary>最後に渡したコマンド（DELETE 文の作成時にパラメータを付ける）</summary>
        Private moLastCommand As Global.System.Data.OleDb.OleDbCommand

        ''' <summary>
        ''' 更新処理対象のデータテーブル設定
        ''' </summary>
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_型番_削除DataTable)
            moUpdateTbl = poUpdateTbl
        End Sub

        ''' <summary>商品マスタ_カタログ_型番の DELETE 文</summary>
        Public Function GetDeleteKatabanSQL(ByVal pintRowIndex As Integer) As String
            Return PfDeleteSQL("商品マスタ_カタログ_型番", pintRowIndex)
        End Function

        ''' <summary>商品マスタ_カタログ_単品の DELETE 文</summary>
        Public Function GetDeleteTanpinSQL(ByVal pintRowIndex As Integer) As String
            Return PfDeleteSQL("商品マスタ_カタログ_単品", pintRowIndex)
        End Function

        ''' <summary>商品マスタ_カタログ_企業別の DELETE 文</summary>
        Public Function GetDeleteKigyoSQL(ByVal pintRowIndex As Integer) As String
            Return PfDeleteSQL("商品マスタ_カタログ_企業別", pintRowIndex)
        End Function

        ''' <summary>商品マスタ_プロファイルの DELETE 文</summary>
        Public Function GetDeleteProfileSQL(ByVal pintRowIndex As Integer) As String
            Return PfDeleteSQL("商品マスタ_プロファイル", pintRowIndex)
        End Function

        ''' <summary>
        ''' 型番を指定した DELETE 文（型番はパラメータ）
        ''' </summary>
        Private Function PfDeleteSQL(ByVal psTable As String, ByVal pintRowIndex As Integer) As String
            moLastCommand.Parameters.Clear()
            moLastCommand.Parameters.AddWithValue("取引先型番", moUpdateTbl(pintRowIndex).取引先型番)
            Return "DELETE FROM " & psTable & " WHERE 取引先型番 = ?"
        End Function

        ''' <summary>
        ''' 存在チェック用件数取得
        ''' </summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Return Me.GetDataBy(moUpdateTbl(pintRowIndex).取引先型番).Rows.Count
        End Function

        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return moUpdateTbl.Rows.Count
        End Function

        Public Shadows Function BeginTransaction() As System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Transaction = Me.Connection.BeginTransaction
            Return Transaction
        End Function

        Public Shadows Sub CloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            Me.Connection.Close()
        End Sub

        Public Shadows Sub OpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            Me.Connection.Open()
        End Sub

        ''' <summary>
        ''' Connection を設定したコマンドを取得する（DELETE 文の作成時にこのコマンドにパラメータを付ける）
        ''' </summary>
        Public Shadows Function GetCommand() As System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            moLastCommand = MyBase.GetCommand()
            moLastCommand.Connection = Me.Connection
            Return moLastCommand
        End Function

    End Class

End Namespace
