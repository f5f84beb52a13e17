Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters

    '''<summary>
    '''「実績ヘダー」テーブルアダプタ
    '''</summary>
    '''<remarks>
    '''納品提案の伝票ヘッダ（1伝票1行）。
    '''更新 SQL は clsMultiTblUpdater が行ごとに呼ぶ。値は直前に GetCommand で渡したコマンドに ? の順でパラメータとして設定する。
    '''</remarks>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 実績ヘダーTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.IUpDelInsertable

        '''<summary>主キー列</summary>
        Private Shared ReadOnly C_キー As String() = {"百貨店企業ＧＬＮ", "仕入企業ＧＬＮ", "伝票番号"}

        '''<summary>主キー以外の更新列</summary>
        Private Shared ReadOnly C_項目 As String() = {"百貨店企業コード", "百貨店企業名", "仕入企業コード", "仕入企業名", "送受信ステータス", "ダラー単品区分", "納品提案番号", "発注集約管理番号", "販売場所コード", "品別番号", "売場名", "仕入区分", "仕入区分名称", "発注メモ", "納入提案日", "発注希望日", "発注形態", "仕入企業事業所ＧＬＮ", "仕入企業事業所コード", "販売場所区分", "店出場所コード", "店出場所名", "直接納品先ＧＬＮ", "直接納品場所名", "納入先ＧＬＮ", "納入先名称", "商品出荷元ＧＬＮ", "税区分", "税率", "納品提案売価金額合計", "納品提案原価金額合計", "納品提案発注数量合計", "納品提案原価消費税金額合計"}

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        '''<summary>更新対象テーブル</summary>
        Private moUpdateTbl As dsDao.実績ヘダーDataTable = Nothing

        '''<summary>最後に GetCommand で渡したコマンド（更新 SQL のパラメータを設定する）</summary>
        Private moCommand As Global.System.Data.OleDb.OleDbCommand = Nothing

        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(My.MySettings.Default.BMSConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property

        '''<summary>トランザクション</summary>
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
            End Set
        End Property

        '''<summary>
        '''納品提案1件分を取得する
        '''</summary>
        Public Function FillForDenpyouHeader(ByVal dataTable As dsDao.実績ヘダーDataTable, ByVal psCompanyGln As String, ByVal psNouhinTeianNo As String) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT 百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 百貨店企業コード, 百貨店企業名, 仕入企業コード, 仕入企業名, 送受信ステータス, ダラー単品区分, 納品提案番号, 発注集約管理番号, 販売場所コード, 品別番号, 売場名, 仕入区分, 仕入区分名称, 発注メモ, 納入提案日, 発注希望日, 発注形態, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 販売場所区分, 店出場所コード, 店出場所名, 直接納品先ＧＬＮ, 直接納品場所名, 納入先ＧＬＮ, 納入先名称, 商品出荷元ＧＬＮ, 税区分, 税率, 納品提案売価金額合計, 納品提案原価金額合計, 納品提案発注数量合計, 納品提案原価消費税金額合計 FROM 実績ヘダー WHERE 百貨店企業ＧＬＮ = ? AND 納品提案番号 = ?", Me.Connection)
            For Each loValue As String In New String() {psCompanyGln, psNouhinTeianNo}
                loAdapter.SelectCommand.Parameters.AddWithValue("p" & loAdapter.SelectCommand.Parameters.Count.ToString(), If(CObj(loValue), Global.System.DBNull.Value))
            Next
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function

        '''<summary>更新対象テーブルを設定する</summary>
        Public Sub SetUpdateTarget(ByVal poTbl As dsDao.実績ヘダーDataTable)
            moUpdateTbl = poTbl
        End Sub

        Private Sub PsOpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            MyBase.OpenConnection()
        End Sub

        Private Sub PsCloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            MyBase.CloseConnection()
        End Sub

        Private Function PfBeginTransaction() As Global.System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Return MyBase.BeginTransaction()
        End Function

        Private Function PfGetCommand() As Global.System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            moCommand = MyBase.GetCommand()
            moCommand.Connection = Me.Connection
            Return moCommand
        End Function

        '''<summary>更新対象の行数</summary>
        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return moUpdateTbl.Count
        End Function

        '''<summary>指定行と同じ主キーの DB 上の件数</summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT 百貨店企業ＧＬＮ FROM 実績ヘダー WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?", Me.Connection)
            Dim loTable As New Global.System.Data.DataTable
            PsAddValues(loAdapter.SelectCommand, pintRowIndex, C_キー)
            If Me.Connection.State = Global.System.Data.ConnectionState.Open Then
                loAdapter.SelectCommand.Transaction = Me._transaction
            End If
            loAdapter.Fill(loTable)
            Return loTable.Rows.Count
        End Function

        '''<summary>指定行の入力状態区分（2:削除）</summary>
        Public Function GetInputJotaiKbn(ByVal pintRowNum As Integer) As Integer Implements OBDATEC.FW.DBUtil.IUpDelInsertable.GetInputJotaiKbn
            Return moUpdateTbl(pintRowNum).入力状態区分
        End Function

        '''<summary>UPDATE 文</summary>
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateUpdateSQL
            moCommand.Parameters.Clear()
            PsAddValues(moCommand, pintRowNum, C_項目)
            moCommand.Parameters.AddWithValue("最終更新日", Now)
            PsAddValues(moCommand, pintRowNum, C_キー)
            Return "UPDATE 実績ヘダー SET 百貨店企業コード = ?, 百貨店企業名 = ?, 仕入企業コード = ?, 仕入企業名 = ?, 送受信ステータス = ?, ダラー単品区分 = ?, 納品提案番号 = ?, 発注集約管理番号 = ?, 販売場所コード = ?, 品別番号 = ?, 売場名 = ?, 仕入区分 = ?, 仕入区分名称 = ?, 発注メモ = ?, 納入提案日 = ?, 発注希望日 = ?, 発注形態 = ?, 仕入企業事業所ＧＬＮ = ?, 仕入企業事業所コード = ?, 販売場所区分 = ?, 店出場所コード = ?, 店出場所名 = ?, 直接納品先ＧＬＮ = ?, 直接納品場所名 = ?, 納入先ＧＬＮ = ?, 納入先名称 = ?, 商品出荷元ＧＬＮ = ?, 税区分 = ?, 税率 = ?, 納品提案売価金額合計 = ?, 納品提案原価金額合計 = ?, 納品提案発注数量合計 = ?, 納品提案原価消費税金額合計 = ?, 最終更新日 = ? WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?"
        End Function

        '''<summary>INSERT 文</summary>
        Public Function GetInsertSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateInsertSQL
            moCommand.Parameters.Clear()
            PsAddValues(moCommand, pintRowNum, C_キー)
            PsAddValues(moCommand, pintRowNum, C_項目)
            moCommand.Parameters.AddWithValue("初回作成日", Now)
            moCommand.Parameters.AddWithValue("最終更新日", Now)
            Return "INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 百貨店企業コード, 百貨店企業名, 仕入企業コード, 仕入企業名, 送受信ステータス, ダラー単品区分, 納品提案番号, 発注集約管理番号, 販売場所コード, 品別番号, 売場名, 仕入区分, 仕入区分名称, 発注メモ, 納入提案日, 発注希望日, 発注形態, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 販売場所区分, 店出場所コード, 店出場所名, 直接納品先ＧＬＮ, 直接納品場所名, 納入先ＧＬＮ, 納入先名称, 商品出荷元ＧＬＮ, 税区分, 税率, 納品提案売価金額合計, 納品提案原価金額合計, 納品提案発注数量合計, 納品提案原価消費税金額合計, 初回作成日, 最終更新日) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        End Function

        '''<summary>DELETE 文</summary>
        Public Function CreateDeleteSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateDeleteSQL
            moCommand.Parameters.Clear()
            PsAddValues(moCommand, pintRowNum, C_キー)
            Return "DELETE FROM 実績ヘダー WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?"
        End Function

        '''<summary>指定行の列の値を順にパラメータに加える（DBNull はそのまま）</summary>
        Private Sub PsAddValues(ByVal poCmd As Global.System.Data.Common.DbCommand, ByVal pintRowNum As Integer, ByVal psCols As String())
            Dim loCmd As Global.System.Data.OleDb.OleDbCommand = poCmd
            For Each lsCol As String In psCols
                loCmd.Parameters.AddWithValue(lsCol, moUpdateTbl(pintRowNum)(lsCol))
            Next
        End Sub

    End Class

    '''<summary>
    '''「実績明細」テーブルアダプタ
    '''</summary>
    '''<remarks>
    '''納品提案の伝票明細（伝票番号 = 納品提案番号）。入力状態区分 2 の行は削除する。
    '''更新 SQL は clsMultiTblUpdater が行ごとに呼ぶ。値は直前に GetCommand で渡したコマンドに ? の順でパラメータとして設定する。
    '''</remarks>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 実績明細TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements OBDATEC.FW.DBUtil.IUpDelInsertable

        '''<summary>主キー列</summary>
        Private Shared ReadOnly C_キー As String() = {"百貨店企業ＧＬＮ", "仕入企業ＧＬＮ", "伝票番号", "伝票行番号"}

        '''<summary>主キー以外の更新列</summary>
        Private Shared ReadOnly C_項目 As String() = {"仕入伝票番号", "仕入伝票行番号", "百貨店商品コード", "百貨店商品補助コード", "取引条件コード", "商品コード_ＧＴＩＮ", "取引先型番", "取引先型番補助", "商品名称", "商品名称半角カナ", "標準カラーコード", "メーカーカラーコード", "カラー名称半角カナ", "カラー名称", "共通サイズコード", "メーカーサイズコード", "サイズ名称半角カナ", "サイズ名称", "小売指示売単価税抜", "小売指示売単価税込", "原単価税抜", "原単価税込", "納品提案数量", "発注単位数", "発注単位入数"}

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        '''<summary>更新対象テーブル</summary>
        Private moUpdateTbl As dsDao.実績明細DataTable = Nothing

        '''<summary>最後に GetCommand で渡したコマンド（更新 SQL のパラメータを設定する）</summary>
        Private moCommand As Global.System.Data.OleDb.OleDbCommand = Nothing

        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(My.MySettings.Default.BMSConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property

        '''<summary>トランザクション</summary>
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
            End Set
        End Property

        '''<summary>
        '''納品提案1件分を取得する
        '''</summary>
        Public Function FillForDenpyouMeisai(ByVal dataTable As dsDao.実績明細DataTable, ByVal psCompanyGln As String, ByVal psShiireKigyouGln As String, ByVal psNouhinTeianNo As String) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT 百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号, 仕入伝票番号, 仕入伝票行番号, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, 商品コード_ＧＴＩＮ, 取引先型番, 取引先型番補助, 商品名称, 商品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称半角カナ, カラー名称, 共通サイズコード, メーカーサイズコード, サイズ名称半角カナ, サイズ名称, 小売指示売単価税抜, 小売指示売単価税込, 原単価税抜, 原単価税込, 納品提案数量, 発注単位数, 発注単位入数, 取引先型番 AS 表示用_型番, メーカーカラーコード & '/' & メーカーサイズコード AS カラーサイズ FROM 実績明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? ORDER BY 伝票行番号", Me.Connection)
            For Each loValue As String In New String() {psCompanyGln, psShiireKigyouGln, psNouhinTeianNo}
                loAdapter.SelectCommand.Parameters.AddWithValue("p" & loAdapter.SelectCommand.Parameters.Count.ToString(), If(CObj(loValue), Global.System.DBNull.Value))
            Next
            dataTable.Clear
            Return loAdapter.Fill(dataTable)
        End Function

        '''<summary>更新対象テーブルを設定する</summary>
        Public Sub SetUpdateTarget(ByVal poTbl As dsDao.実績明細DataTable)
            moUpdateTbl = poTbl
        End Sub

        Private Sub PsOpenConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.OpenConnection
            MyBase.OpenConnection()
        End Sub

        Private Sub PsCloseConnection() Implements OBDATEC.FW.DBUtil.ILoopControllable.CloseConnection
            MyBase.CloseConnection()
        End Sub

        Private Function PfBeginTransaction() As Global.System.Data.Common.DbTransaction Implements OBDATEC.FW.DBUtil.ILoopControllable.BeginTransaction
            Return MyBase.BeginTransaction()
        End Function

        Private Function PfGetCommand() As Global.System.Data.Common.DbCommand Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCommand
            moCommand = MyBase.GetCommand()
            moCommand.Connection = Me.Connection
            Return moCommand
        End Function

        '''<summary>更新対象の行数</summary>
        Public Function GetCountTargetRows() As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountTargetRows
            Return moUpdateTbl.Count
        End Function

        '''<summary>指定行と同じ主キーの DB 上の件数</summary>
        Public Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements OBDATEC.FW.DBUtil.ILoopControllable.GetCountByPk
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT 百貨店企業ＧＬＮ FROM 実績明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? AND 伝票行番号 = ?", Me.Connection)
            Dim loTable As New Global.System.Data.DataTable
            PsAddValues(loAdapter.SelectCommand, pintRowIndex, C_キー)
            If Me.Connection.State = Global.System.Data.ConnectionState.Open Then
                loAdapter.SelectCommand.Transaction = Me._transaction
            End If
            loAdapter.Fill(loTable)
            Return loTable.Rows.Count
        End Function

        '''<summary>指定行の入力状態区分（2:削除）</summary>
        Public Function GetInputJotaiKbn(ByVal pintRowNum As Integer) As Integer Implements OBDATEC.FW.DBUtil.IUpDelInsertable.GetInputJotaiKbn
            Return moUpdateTbl(pintRowNum).入力状態区分
        End Function

        '''<summary>UPDATE 文</summary>
        Public Function CreateUpdateSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateUpdateSQL
            moCommand.Parameters.Clear()
            PsAddValues(moCommand, pintRowNum, C_項目)
            moCommand.Parameters.AddWithValue("最終更新日", Now)
            PsAddValues(moCommand, pintRowNum, C_キー)
            Return "UPDATE 実績明細 SET 仕入伝票番号 = ?, 仕入伝票行番号 = ?, 百貨店商品コード = ?, 百貨店商品補助コード = ?, 取引条件コード = ?, 商品コード_ＧＴＩＮ = ?, 取引先型番 = ?, 取引先型番補助 = ?, 商品名称 = ?, 商品名称半角カナ = ?, 標準カラーコード = ?, メーカーカラーコード = ?, カラー名称半角カナ = ?, カラー名称 = ?, 共通サイズコード = ?, メーカーサイズコード = ?, サイズ名称半角カナ = ?, サイズ名称 = ?, 小売指示売単価税抜 = ?, 小売指示売単価税込 = ?, 原単価税抜 = ?, 原単価税込 = ?, 納品提案数量 = ?, 発注単位数 = ?, 発注単位入数 = ?, 最終更新日 = ? WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? AND 伝票行番号 = ?"
        End Function

        '''<summary>INSERT 文</summary>
        Public Function GetInsertSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateInsertSQL
            moCommand.Parameters.Clear()
            PsAddValues(moCommand, pintRowNum, C_キー)
            PsAddValues(moCommand, pintRowNum, C_項目)
            moCommand.Parameters.AddWithValue("初回作成日", Now)
            moCommand.Parameters.AddWithValue("最終更新日", Now)
            Return "INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号, 仕入伝票番号, 仕入伝票行番号, 百貨店商品コード, 百貨店商品補助コード, 取引条件コード, 商品コード_ＧＴＩＮ, 取引先型番, 取引先型番補助, 商品名称, 商品名称半角カナ, 標準カラーコード, メーカーカラーコード, カラー名称半角カナ, カラー名称, 共通サイズコード, メーカーサイズコード, サイズ名称半角カナ, サイズ名称, 小売指示売単価税抜, 小売指示売単価税込, 原単価税抜, 原単価税込, 納品提案数量, 発注単位数, 発注単位入数, 初回作成日, 最終更新日) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        End Function

        '''<summary>DELETE 文</summary>
        Public Function CreateDeleteSQL(ByVal pintRowNum As Integer) As String Implements OBDATEC.FW.DBUtil.IUpDelInsertable.CreateDeleteSQL
            moCommand.Parameters.Clear()
            PsAddValues(moCommand, pintRowNum, C_キー)
            Return "DELETE FROM 実績明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? AND 伝票行番号 = ?"
        End Function

        '''<summary>指定行の列の値を順にパラメータに加える（DBNull はそのまま）</summary>
        Private Sub PsAddValues(ByVal poCmd As Global.System.Data.Common.DbCommand, ByVal pintRowNum As Integer, ByVal psCols As String())
            Dim loCmd As Global.System.Data.OleDb.OleDbCommand = poCmd
            For Each lsCol As String In psCols
                loCmd.Parameters.AddWithValue(lsCol, moUpdateTbl(pintRowNum)(lsCol))
            Next
        End Sub

    End Class

End Namespace
