Option Strict Off
Option Explicit On

Namespace dsSyohinMstDaoTableAdapters

    ''' <summary>
    ''' 商品マスタ_プロファイル テーブルアダプタ（商品修正に伴う小売別商品マスタの削除・再送信）
    ''' 説明      ：SetUpdateTarget で渡した対象（型番、JAN）ごとに、削除または送信ステータスを未送信に戻す。
    '''             clsMultiTblUpdater が GetCommand で取ったコマンドに、CreateUpdateSQL が対象の値をパラメータで付ける
    ''' </summary>
    Partial Public Class 商品マスタ_プロファイルTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.ILoopControllable

        ''' <summary>送信ステータス：未送信</summary>
        Private Const C_未送信 As Short = 1

        ''' <summary>
        ''' 更新対象1件（商品コード_ＧＴＩＮ が Nothing のときは型番の全JAN）
        ''' </summary>
        Public Class clsTarget
            Public 取引先型番 As String
            Public 商品コード_ＧＴＩＮ As String
            ''' <summary>True:削除 False:再送信（未送信に戻す）</summary>
            Public 削除 As Boolean
        End Class

        ''' <summary>更新対象</summary>
        Private moTargets As List(Of clsTarget)

        ''' <summary>最後に渡したコマンド（CreateUpdateSQL がパラメータを付ける）</summary>
        Private moLastCommand As Global.System.Data.OleDb.OleDbCommand

        ''' <summary>
        ''' 更新対象を設定する
        ''' </summary>
        Public Sub SetUpdateTarget(ByVal poTargets As List(Of clsTarget))
            moTargets = poTargets
        End Sub

        ''' <summary>
        ''' 対象の DELETE 文または送信ステータスの UPDATE 文（値はパラメータ）
        ''' </summary>
        Public Function CreateUpdateSQL(ByVal pintRowIndex As Integer) As String
            Dim oTarget As clsTarget = moTargets(pintRowIndex)
            Dim sb As New System.Text.StringBuilder

            moLastCommand.Parameters.Clear()
            If oTarget.削除 Then
                sb.Append("DELETE FROM 商品マスタ_プロファイル")
            Else
                sb.Append("UPDATE 商品マスタ_プロファイル SET 送信ステータス = ?")
                moLastCommand.Parameters.AddWithValue("送信ステータス", C_未送信)
            End If
            sb.Append(" WHERE 取引先型番 = ?")
            moLastCommand.Parameters.AddWithValue("取引先型番", oTarget.取引先型番)
            If oTarget.商品コード_ＧＴＩＮ IsNot Nothing Then
                sb.Append(" AND 商品コード_ＧＴＩＮ = ?")
                moLastCommand.Parameters.AddWithValue("商品コード_ＧＴＩＮ", oTarget.商品コード_ＧＴＩＮ)
            End If
            Return sb.ToString
        End Function

        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Dim oTarget As clsTarget = moTargets(pintRowIndex)
            Dim oTbl As New dsSyohinMstDao.商品マスタ_プロファイルDataTable
            If oTarget.商品コード_ＧＴＩＮ Is Nothing Then
                Me.Fill(oTbl, oTarget.取引先型番)
            Else
                Me.FillBy(oTbl, oTarget.取引先型番, oTarget.商品コード_ＧＴＩＮ)
            End If
            Return oTbl.Rows.Count
        End Function

        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return moTargets.Count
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
        ''' Connection を設定したコマンドを取得する（CreateUpdateSQL がこのコマンドにパラメータを付ける）
        ''' </summary>
        Public Shadows Function GetCommand() As System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            moLastCommand = MyBase.GetCommand()
            moLastCommand.Connection = Me.Connection
            Return moLastCommand
        End Function

    End Class

End Namespace
