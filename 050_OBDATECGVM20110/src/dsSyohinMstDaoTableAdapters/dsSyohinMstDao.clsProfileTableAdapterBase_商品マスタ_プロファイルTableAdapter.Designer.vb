Option Strict Off
Option Explicit On

Imports OBDATEC.FW.DBUtil

Namespace dsSyohinMstDaoTableAdapters

    ''' <summary>
    ''' 接続・トランザクションを持つテーブルアダプタの共通部分
    ''' </summary>
    ''' <remarks>clsMultiTblUpdater が GetCommand で取ったコマンドに、各 SQL 関数が対象行の値をパラメータで付ける</remarks>
    Public MustInherit Class clsProfileTableAdapterBase
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter
        Implements ILoopControllable

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        ''' <summary>最後に渡したコマンド（SQL 関数がパラメータを付ける）</summary>
        Protected moLastCommand As Global.System.Data.OleDb.OleDbCommand

        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.GV.M20110.My.MySettings.Default.BMSConnectionString)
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

        ''' <summary>パラメータ付きの SELECT で表を埋める</summary>
        Protected Function PfFill(ByVal poTable As Global.System.Data.DataTable, ByVal psSql As String, ByVal ParamArray poValues() As Object) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(psSql, Me.Connection, Me._transaction)
            For iCnt As Integer = 0 To poValues.Length - 1
                loCmd.Parameters.AddWithValue("p" & iCnt, If(poValues(iCnt), Global.System.DBNull.Value))
            Next
            Return New Global.System.Data.OleDb.OleDbDataAdapter(loCmd).Fill(poTable)
        End Function

        ''' <summary>最後に渡したコマンドのパラメータを値で置き換える</summary>
        Protected Sub PsSetParameters(ByVal ParamArray poValues() As Object)
            moLastCommand.Parameters.Clear()
            For iCnt As Integer = 0 To poValues.Length - 1
                moLastCommand.Parameters.AddWithValue("p" & iCnt, If(poValues(iCnt), Global.System.DBNull.Value))
            Next
        End Sub

        ''' <summary>列の値（Null は DBNull）</summary>
        Protected Shared Function PfValue(ByVal poRow As Global.System.Data.DataRow, ByVal psColumn As String) As Object
            Return poRow(psColumn)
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
        ''' Connection を設定したコマンドを取得する（SQL 関数がこのコマンドにパラメータを付ける）
        ''' </summary>
        Public Shadows Function GetCommand() As System.Data.Common.DbCommand Implements ILoopControllable.GetCommand
            moLastCommand = MyBase.GetCommand()
            moLastCommand.Connection = Me.Connection
            Return moLastCommand
        End Function

        Public MustOverride Function GetCountTargetRows() As Integer Implements ILoopControllable.GetCountTargetRows

        Public MustOverride Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer Implements ILoopControllable.GetCountByPk

    End Class

    ''' <summary>
    ''' 商品マスタ_プロファイル テーブルアダプタ（小売別商品の追加・更新・削除）
    ''' </summary>
    ''' <remarks>更新・削除は変更前の有効日・品別番号（無ければ今の値）の行を対象にする</remarks>
    Partial Public Class 商品マスタ_プロファイルTableAdapter
        Inherits clsProfileTableAdapterBase
        Implements IUpDelInsertable

        ''' <summary>更新対象</summary>
        Private moTbl As dsSyohinMstDao.商品マスタ_プロファイルDataTable

        ''' <summary>更新対象を設定する</summary>
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsSyohinMstDao.商品マスタ_プロファイルDataTable)
            moTbl = poUpdateTbl
        End Sub

        ''' <summary>更新対象行の元のキー（取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日）</summary>
        Private Function PfKey(ByVal poRow As dsSyohinMstDao.商品マスタ_プロファイルRow) As Object()
            Return New Object() {poRow.取引先型番, poRow.商品コード_ＧＴＩＮ, poRow.百貨店企業ＧＬＮ, poRow.百貨店店舗ＧＬＮ, _
                                 If(poRow.Is変更前_品別番号Null OrElse poRow.変更前_品別番号 = String.Empty, poRow.品別番号, poRow.変更前_品別番号), _
                                 If(poRow.Is変更前_有効日Null, poRow.有効日, poRow.変更前_有効日)}
        End Function

        ''' <summary>行の値（INSERT/UPDATE の列順）</summary>
        Private Function PfValues(ByVal poRow As dsSyohinMstDao.商品マスタ_プロファイルRow) As List(Of Object)
            Dim loValues As New List(Of Object)
            For Each lsColumn As String In C_更新列
                loValues.Add(poRow(lsColumn))
            Next
            Return loValues
        End Function

        ''' <summary>INSERT/UPDATE する列</summary>
        Private Shared ReadOnly C_更新列 As String() = {"取引先型番", "商品コード_ＧＴＩＮ", "百貨店企業ＧＬＮ", "百貨店店舗ＧＬＮ", "品別番号", "有効日", _
            "百貨店商品コード", "百貨店補助コード", "取引条件コード", "仕入区分", "仕入企業事業所ＧＬＮ", "仕入企業事業所コード", _
            "店別原単価税抜", "店別原単価税込", "原価率", "原価算出区分", "店別ＧＴＩＮ別計画数", "発注区分", "リードタイム", "基準在庫", "送信ステータス"}

        ''' <summary>INSERT 文（値はパラメータ、初回作成日・最終更新日は今）</summary>
        Public Function GetInsertSQL(ByVal pintRowIndex As Integer) As String Implements IUpDelInsertable.CreateInsertSQL
            Dim loValues As List(Of Object) = PfValues(moTbl(pintRowIndex))
            loValues.Add(Now)
            loValues.Add(Now)
            PsSetParameters(loValues.ToArray())
            Return "INSERT INTO 商品マスタ_プロファイル (" & String.Join(", ", C_更新列) & ", 初回作成日, 最終更新日) VALUES (" & _
                   String.Join(", ", Enumerable.Repeat("?", loValues.Count)) & ")"
        End Function

        ''' <summary>UPDATE 文（元のキーの行を今の値にする）</summary>
        Public Function GetUpdateSQL(ByVal pintRowIndex As Integer) As String Implements IUpDelInsertable.CreateUpdateSQL
            Dim loValues As List(Of Object) = PfValues(moTbl(pintRowIndex))
            loValues.Add(Now)
            loValues.AddRange(PfKey(moTbl(pintRowIndex)))
            PsSetParameters(loValues.ToArray())
            Return "UPDATE 商品マスタ_プロファイル SET " & String.Join(", ", C_更新列.Select(Function(s) s & " = ?")) & ", 最終更新日 = ?" & C_キー条件
        End Function

        ''' <summary>DELETE 文（元のキーの行）</summary>
        Public Function GetDeleteSQL(ByVal pintRowIndex As Integer) As String Implements IUpDelInsertable.CreateDeleteSQL
            PsSetParameters(PfKey(moTbl(pintRowIndex)))
            Return "DELETE FROM 商品マスタ_プロファイル" & C_キー条件
        End Function

        ''' <summary>キーの条件</summary>
        Private Const C_キー条件 As String = " WHERE 取引先型番 = ? AND 商品コード_ＧＴＩＮ = ? AND 百貨店企業ＧＬＮ = ? AND 百貨店店舗ＧＬＮ = ? AND 品別番号 = ? AND 有効日 = ?"

        Public Function GetInputJotaiKbn(ByVal pintRowNum As Integer) As Integer Implements IUpDelInsertable.GetInputJotaiKbn
            Return moTbl(pintRowNum).入力状態区分
        End Function

        Public Overrides Function GetCountTargetRows() As Integer
            Return moTbl.Rows.Count
        End Function

        Public Overrides Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer
            Dim loTbl As New Global.System.Data.DataTable
            PfFill(loTbl, "SELECT 取引先型番 FROM 商品マスタ_プロファイル" & C_キー条件, PfKey(moTbl(pintRowIndex)))
            Return loTbl.Rows.Count
        End Function

    End Class

    ''' <summary>
    ''' 商品マスタ_カタログ_企業別 テーブルアダプタ（型番オプション）
    ''' </summary>
    Partial Public Class 商品マスタ_カタログ_企業別TableAdapter
        Inherits clsProfileTableAdapterBase

        ''' <summary>更新対象</summary>
        Private moTbl As dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable

        ''' <summary>更新する列（キー以外）</summary>
        Private Shared ReadOnly C_更新列 As String() = {"スタイル原単価税抜", "スタイル原単価税込", "スタイル別目標消化率", "バイヤーコード", "統括条件コード", "値札種別"}

        ''' <summary>小売の型番オプションを取得する</summary>
        Public Overloads Function FillByDept(ByVal dataTable As dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable, ByVal p百貨店企業ＧＬＮ As String) As Integer
            dataTable.Clear()
            Return PfFill(dataTable, "SELECT 取引先型番, 百貨店企業ＧＬＮ, " & String.Join(", ", C_更新列) & " FROM 商品マスタ_カタログ_企業別 WHERE 百貨店企業ＧＬＮ = ?", p百貨店企業ＧＬＮ)
        End Function

        ''' <summary>更新対象を設定する</summary>
        Public Sub SetUpdateTarget(ByVal poUpdateTbl As dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable)
            moTbl = poUpdateTbl
        End Sub

        ''' <summary>INSERT 文（値はパラメータ）</summary>
        Public Function GetInsertSQL(ByVal pintRowIndex As Integer) As String
            Dim loValues As New List(Of Object) From {moTbl(pintRowIndex).取引先型番, moTbl(pintRowIndex).百貨店企業ＧＬＮ}
            For Each lsColumn As String In C_更新列
                loValues.Add(moTbl(pintRowIndex)(lsColumn))
            Next
            PsSetParameters(loValues.ToArray())
            Return "INSERT INTO 商品マスタ_カタログ_企業別 (取引先型番, 百貨店企業ＧＬＮ, " & String.Join(", ", C_更新列) & ") VALUES (" & _
                   String.Join(", ", Enumerable.Repeat("?", loValues.Count)) & ")"
        End Function

        ''' <summary>UPDATE 文（値はパラメータ）</summary>
        Public Function GetUpdateSQL(ByVal pintRowIndex As Integer) As String
            Dim loValues As New List(Of Object)
            For Each lsColumn As String In C_更新列
                loValues.Add(moTbl(pintRowIndex)(lsColumn))
            Next
            loValues.Add(moTbl(pintRowIndex).取引先型番)
            loValues.Add(moTbl(pintRowIndex).百貨店企業ＧＬＮ)
            PsSetParameters(loValues.ToArray())
            Return "UPDATE 商品マスタ_カタログ_企業別 SET " & String.Join(", ", C_更新列.Select(Function(s) s & " = ?")) & " WHERE 取引先型番 = ? AND 百貨店企業ＧＬＮ = ?"
        End Function

        Public Overrides Function GetCountTargetRows() As Integer
            Return moTbl.Rows.Count
        End Function

        Public Overrides Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer
            Dim loTbl As New Global.System.Data.DataTable
            PfFill(loTbl, "SELECT 取引先型番 FROM 商品マスタ_カタログ_企業別 WHERE 取引先型番 = ? AND 百貨店企業ＧＬＮ = ?", moTbl(pintRowIndex).取引先型番, moTbl(pintRowIndex).百貨店企業ＧＬＮ)
            Return loTbl.Rows.Count
        End Function

    End Class

    ''' <summary>
    ''' プロファイル情報 テーブルアダプタ（小売別商品一覧の読み込み）
    ''' </summary>
    Partial Public Class プロファイル情報TableAdapter
        Inherits clsProfileTableAdapterBase

        ''' <summary>
        ''' 単品（型番・JAN）の小売のプロファイルを、店舗名・品別番号名称つきで取得する
        ''' </summary>
        ''' <remarks>有効日は表示用の文字列、変更前_有効日・変更前_品別番号に読んだキーを入れる</remarks>
        Public Function FillByKatabanJAN(ByVal dataTable As dsSyohinMstDao.プロファイル情報DataTable, ByVal p百貨店企業ＧＬＮ As String, ByVal p取引先型番 As String, ByVal p商品コード_ＧＴＩＮ As String) As Integer
            Dim loTbl As New Global.System.Data.DataTable
            Dim loRow As dsSyohinMstDao.プロファイル情報Row = Nothing

            PfFill(loTbl, "SELECT P.*, H.百貨店店舗コード, H.百貨店店舗名, H.百貨店店舗略称名, B.売場名称 AS 品別番号名称" & _
                          " FROM (商品マスタ_プロファイル AS P LEFT JOIN 百貨店情報マスタ AS H ON (H.百貨店企業ＧＬＮ = P.百貨店企業ＧＬＮ AND H.百貨店店舗ＧＬＮ = P.百貨店店舗ＧＬＮ))" & _
                          " LEFT JOIN 品別番号マスタ AS B ON (B.百貨店企業ＧＬＮ = P.百貨店企業ＧＬＮ AND B.百貨店店舗ＧＬＮ = P.百貨店店舗ＧＬＮ AND B.品別番号 = P.品別番号)" & _
                          " WHERE P.百貨店企業ＧＬＮ = ? AND P.取引先型番 = ? AND P.商品コード_ＧＴＩＮ = ?" & _
                          " ORDER BY H.百貨店店舗コード, P.品別番号, P.有効日", p百貨店企業ＧＬＮ, p取引先型番, p商品コード_ＧＴＩＮ)
            dataTable.Clear()
            For Each loSrc As Global.System.Data.DataRow In loTbl.Rows
                loRow = dataTable.Newプロファイル情報Row
                For Each loColumn As Global.System.Data.DataColumn In loTbl.Columns
                    If dataTable.Columns.Contains(loColumn.ColumnName) AndAlso Not IsDBNull(loSrc(loColumn)) _
                        AndAlso loColumn.ColumnName <> "有効日" AndAlso loColumn.ColumnName <> "リードタイム" Then
                        loRow(loColumn.ColumnName) = loSrc(loColumn)
                    End If
                Next
                loRow.有効日 = CDate(loSrc("有効日")).ToString("yyyy/MM/dd")
                loRow.変更前_有効日 = CDate(loSrc("有効日"))
                loRow.変更前_品別番号 = loRow.品別番号
                If Not IsDBNull(loSrc("リードタイム")) Then loRow.リードタイム = loSrc("リードタイム").ToString
                dataTable.Addプロファイル情報Row(loRow)
            Next
            Return dataTable.Rows.Count
        End Function

        Public Overrides Function GetCountTargetRows() As Integer
            Return 0
        End Function

        Public Overrides Function GetCountByPk(ByVal pintRowIndex As Integer) As Integer
            Return 0
        End Function

    End Class

End Namespace
