Option Strict Off
Option Explicit On

Imports OBDATEC.FW.DBUtil

Namespace dsSyohinMstDaoTableAdapters

    ''' <summary>
    ''' 企業情報マスタ テーブルアダプタ（仕入企業事業所）
    ''' </summary>
    Partial Public Class 企業情報マスタTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        ''' <summary>企業情報マスタを取得する</summary>
        Public Overloads Function Fill(ByVal dataTable As dsSyohinMstDao.企業情報マスタDataTable) As Integer
            Dim loConnection As New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.GV.M20100.My.MySettings.Default.BMSConnectionString)
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand("SELECT 仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業コード, 仕入企業名称, 仕入企業事業所名称, 仕入企業事業所コード FROM 企業情報マスタ", loConnection)
            dataTable.Clear()
            Return New Global.System.Data.OleDb.OleDbDataAdapter(loCmd).Fill(dataTable)
        End Function

    End Class

    ''' <summary>
    ''' 商品マスタ_プロファイル テーブルアダプタ（小売別商品の登録）
    ''' </summary>
    ''' <remarks>clsMultiTblUpdater が GetCommand で取ったコマンドに、GetInsertSQL が対象行の値をパラメータで付ける</remarks>
    Partial Public Class 商品マスタ_プロファイルTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements ILoopControllable

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        ''' <summary>最後に渡したコマンド（GetInsertSQL がパラメータを付ける）</summary>
        Private moLastCommand As Global.System.Data.OleDb.OleDbCommand

        ''' <summary>登録対象</summary>
        Private moTbl As dsSyohinMstDao.商品マスタ_プロファイルDataTable

        ''' <summary>登録する列</summary>
        Private Shared ReadOnly C_登録列 As String() = {"取引先型番", "商品コード_ＧＴＩＮ", "百貨店企業ＧＬＮ", "百貨店店舗ＧＬＮ", "品別番号", "有効日", _
            "百貨店商品コード", "百貨店補助コード", "取引条件コード", "仕入区分", "仕入企業事業所ＧＬＮ", "仕入企業事業所コード", _
            "店別原単価税抜", "店別原単価税込", "原価率", "原価算出区分", "送信ステータス"}

        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.GV.M20100.My.MySettings.Default.BMSConnectionString)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
            End Set
        End Property

        '''<summary>トランザクション</summary>
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbTransaction)
                Me._transaction = value
            End Set
        End Property

        ''' <summary>登録対象を設定する</summary>
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsSyohinMstDao.商品マスタ_プロファイルDataTable)
            moTbl = poUpdateTbl
        End Sub

        ''' <summary>INSERT 文（値はパラメータ、初回作成日・最終更新日は今）</summary>
        Public Function GetInsertSQL(ByVal pintRowIndex As Integer) As String
            moLastCommand.Parameters.Clear()
            For Each lsColumn As String In C_登録列
                moLastCommand.Parameters.AddWithValue(lsColumn, moTbl(pintRowIndex)(lsColumn))
            Next
            moLastCommand.Parameters.AddWithValue("初回作成日", Now)
            moLastCommand.Parameters.AddWithValue("最終更新日", Now)
            Return "INSERT INTO 商品マスタ_プロファイル (" & String.Join(", ", C_登録列) & ", 初回作成日, 最終更新日) VALUES (" & _
                   String.Join(", ", Enumerable.Repeat("?", C_登録列.Length + 2)) & ")"
        End Function

        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements ILoopControllable.GetCountByPk
            Dim loRow As dsSyohinMstDao.商品マスタ_プロファイルRow = moTbl(pintRowIndex)
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand("SELECT COUNT(*) FROM 商品マスタ_プロファイル WHERE 取引先型番 = ? AND 商品コード_ＧＴＩＮ = ? AND 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ? AND 品別番号 = ? AND 有効日 = ?", Me.Connection, Me._transaction)
            loCmd.Parameters.AddWithValue("取引先型番", loRow.取引先型番)
            loCmd.Parameters.AddWithValue("商品コード_ＧＴＩＮ", loRow.商品コード_ＧＴＩＮ)
            loCmd.Parameters.AddWithValue("百貨店企業ＧＬＮ", loRow.百貨店企業ＧＬＮ)
            loCmd.Parameters.AddWithValue("百貨店店舗ＧＬＮ", loRow.百貨店店舗ＧＬＮ)
            loCmd.Parameters.AddWithValue("品別番号", loRow.品別番号)
            loCmd.Parameters.AddWithValue("有効日", loRow.有効日)
            Return CInt(loCmd.ExecuteScalar())
        End Function

        Public Function GetCountTargetRows() As Integer Implements ILoopControllable.GetCountTargetRows
            Return moTbl.Rows.Count
        End Function

        Public Shadows Function BeginTransaction() As System.Data.Common.DbTransaction Implements ILoopControllable.BeginTransaction
            Me.Transaction = Me.Connection.BeginTransaction
            Return Me.Transaction
        End Function

        Public Shadows Sub CloseConnection() Implements ILoopControllable.CloseConnection
            Me.Connection.Close()
        End Sub

        Public Shadows Sub OpenConnection() Implements ILoopControllable.OpenConnection
            Me.Connection.Open()
        End Sub

        ''' <summary>
        ''' Connection を設定したコマンドを取得する（GetInsertSQL がこのコマンドにパラメータを付ける）
        ''' </summary>
        Public Shadows Function GetCommand() As System.Data.Common.DbCommand Implements ILoopControllable.GetCommand
            moLastCommand = MyBase.GetCommand()
            moLastCommand.Connection = Me.Connection
            Return moLastCommand
        End Function

    End Class

End Namespace
