Option Strict Off
Option Explicit On

Namespace dsSyohinMstDaoTableAdapters

    ''' <summary>
    ''' 商品マスタ_カタログ_型番 テーブルアダプタ（新規登録）
    ''' 説明      ：SetUpdateTarget で渡した型番の行を追加する。clsMultiTblUpdater が GetCommand で取ったコマンドに、
    '''             GetInsertSQL が行の値をパラメータで付ける
    ''' </summary>
    Partial Public Class 商品マスタ_カタログ_型番TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable

        ''' <summary>処理対象データテーブル</summary>
        Private moUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable

        ''' <summary>最後に渡したコマンド（GetInsertSQL がパラメータを付ける）</summary>
        Private moLastCommand As Global.System.Data.OleDb.OleDbCommand

        ''' <summary>
        ''' 更新処理対象のデータテーブル設定
        ''' </summary>
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_型番DataTable)
            moUpdateTbl = poUpdateTbl
        End Sub

        ''' <summary>
        ''' 指定行の INSERT 文（全列、値はパラメータ）
        ''' </summary>
        Public Function GetInsertSQL(ByVal pintRowIndex As Integer) As String
            Dim drw As dsSyohinMstDao.商品マスタ_カタログ_型番Row = moUpdateTbl(pintRowIndex)
            Dim sbCols As New System.Text.StringBuilder
            Dim sbVals As New System.Text.StringBuilder

            moLastCommand.Parameters.Clear()
            For Each oCol As DataColumn In moUpdateTbl.Columns
                If sbCols.Length > 0 Then
                    sbCols.Append(", ")
                    sbVals.Append(", ")
                End If
                sbCols.Append(oCol.ColumnName)
                sbVals.Append("?")
                moLastCommand.Parameters.AddWithValue(oCol.ColumnName, drw(oCol))
            Next
            Return "INSERT INTO 商品マスタ_カタログ_型番 (" & sbCols.ToString & ") VALUES (" & sbVals.ToString & ")"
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
        ''' Connection を設定したコマンドを取得する（GetInsertSQL がこのコマンドにパラメータを付ける）
        ''' </summary>
        Public Shadows Function GetCommand() As System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            moLastCommand = MyBase.GetCommand()
            moLastCommand.Connection = Me.Connection
            Return moLastCommand
        End Function

    End Class

End Namespace
