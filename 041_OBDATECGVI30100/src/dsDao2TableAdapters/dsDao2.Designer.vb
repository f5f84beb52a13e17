Option Strict Off
Option Explicit On

Namespace dsDao2TableAdapters

    '''<summary>
    '''日別売上レシート集計の共通部分（接続・検索条件・集計のキー）
    '''</summary>
    '''<remarks>
    '''単品は商品コードごと、ダラーは百貨店商品コード・取引条件コードごと（商品コードは空）に、
    '''計上店舗・品別番号・実売単価・売上取引区分を合わせて集計する
    '''</remarks>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class 日別売上レシート集計BaseTableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        '''<summary>接続</summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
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

        '''<summary>集計のキーの列（SELECT 用）</summary>
        Protected Function PfKeySelect(ByVal poModel As clsMainModel) As String
            If poModel.IsTanpin Then
                Return "K.商品コード, K.百貨店商品コード, K.取引条件コード, K.計上店舗ＧＬＮ, K.品別番号, K.実売単価税抜, K.実売単価税込, K.売上取引区分"
            End If
            Return "'' AS 商品コード, K.百貨店商品コード, K.取引条件コード, K.計上店舗ＧＬＮ, K.品別番号, K.実売単価税抜, K.実売単価税込, K.売上取引区分"
        End Function

        '''<summary>集計のキーの列（GROUP BY 用）</summary>
        Protected Function PfKeyGroup(ByVal poModel As clsMainModel) As String
            If poModel.IsTanpin Then
                Return "K.商品コード, K.百貨店商品コード, K.取引条件コード, K.計上店舗ＧＬＮ, K.品別番号, K.実売単価税抜, K.実売単価税込, K.売上取引区分"
            End If
            Return "K.百貨店商品コード, K.取引条件コード, K.計上店舗ＧＬＮ, K.品別番号, K.実売単価税抜, K.実売単価税込, K.売上取引区分"
        End Function

        '''<summary>
        '''検索条件（百貨店企業ＧＬＮ・売上日の範囲、選択があれば計上店舗ＧＬＮ・品別番号）をコマンドに加え、WHERE 句を返す
        '''</summary>
        Protected Function PfWhere(ByVal poCmd As Global.System.Data.OleDb.OleDbCommand, ByVal poModel As clsMainModel) As String
            Dim lsWhere As String = " WHERE K.百貨店企業ＧＬＮ = ? AND K.売上日 >= ? AND K.売上日 <= ?"
            poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("百貨店企業ＧＬＮ", If(CObj(poModel.DeptGLN), Global.System.DBNull.Value)))
            poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("売上日1", CDate(poModel.TermDate1)))
            poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("売上日2", CDate(poModel.TermDate2)))
            If poModel.TenpoList IsNot Nothing AndAlso poModel.TenpoList.Count > 0 Then
                Dim loMarks As New Global.System.Collections.Generic.List(Of String)
                For Each lsTenpo As String In poModel.TenpoList
                    loMarks.Add("?")
                    poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("計上店舗ＧＬＮ" & loMarks.Count, lsTenpo))
                Next
                lsWhere &= " AND K.計上店舗ＧＬＮ IN (" & String.Join(", ", loMarks) & ")"
            End If
            If Not String.IsNullOrEmpty(poModel.HinbetsuNo) Then
                lsWhere &= " AND K.品別番号 = ?"
                poCmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品別番号", poModel.HinbetsuNo))
            End If
            Return lsWhere
        End Function

        '''<summary>コマンドの結果を表に読み込む</summary>
        Protected Function PfFill(ByVal poCmd As Global.System.Data.OleDb.OleDbCommand, ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim loAdapter As New Global.System.Data.OleDb.OleDbDataAdapter(poCmd)
            dataTable.Clear()
            Return loAdapter.Fill(dataTable)
        End Function

    End Class

    '''<summary>
    '''「日別売上レシート集計_単品」テーブルアダプタ（期間の商品ごとの売上と最新の店頭在庫）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 日別売上レシート集計_単品TableAdapter
        Inherits 日別売上レシート集計BaseTableAdapter

        '''<summary>期間の商品ごとの行を取得する</summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao2.日別売上レシート集計_単品DataTable, ByVal poModel As clsMainModel) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(String.Empty, Me.Connection, Me.Transaction)
            Dim lsWhere As String = PfWhere(loCmd, poModel)
            loCmd.CommandText = "SELECT " & PfKeySelect(poModel) & ", MAX(K.商品コード_ＧＴＩＮ) AS 商品コード_ＧＴＩＮ, MAX(K.取引先型番) AS 取引先型番, MAX(K.カラー名称) AS カラー名称, MAX(K.サイズ名称) AS サイズ名称, " & _
                "MAX(M.百貨店企業名) AS 百貨店企業名, MAX(T.百貨店店舗コード) AS 百貨店店舗コード, MAX(T.百貨店店舗略称名) AS 百貨店店舗略称名, MAX(C.内容) AS 取引区分_表示用, " & _
                "MAX(Z.在庫日付) AS 在庫日付, MAX(Z.帳簿在庫数量) AS 帳簿在庫数量 " & _
                "FROM (((日別売上レシート集計 AS K " & _
                "LEFT JOIN 百貨店企業マスタ AS M ON K.百貨店企業ＧＬＮ = M.百貨店企業ＧＬＮ) " & _
                "LEFT JOIN 百貨店情報マスタ AS T ON (K.百貨店企業ＧＬＮ = T.百貨店企業ＧＬＮ AND K.計上店舗ＧＬＮ = T.百貨店店舗ＧＬＮ)) " & _
                "LEFT JOIN (SELECT コード, 内容 FROM コードリスト WHERE 区分 = 0 AND 番号 = 41) AS C ON K.売上取引区分 = C.コード) " & _
                "LEFT JOIN (SELECT 百貨店企業ＧＬＮ, 在庫店舗ＧＬＮ, 商品コード, 在庫日付, 帳簿在庫数量 FROM 店頭在庫履歴 AS A WHERE 在庫日付 = (SELECT MAX(B.在庫日付) FROM 店頭在庫履歴 AS B WHERE B.百貨店企業ＧＬＮ = A.百貨店企業ＧＬＮ AND B.在庫店舗ＧＬＮ = A.在庫店舗ＧＬＮ AND B.商品コード = A.商品コード)) AS Z " & _
                "ON (K.百貨店企業ＧＬＮ = Z.百貨店企業ＧＬＮ AND K.計上店舗ＧＬＮ = Z.在庫店舗ＧＬＮ AND K.商品コード = Z.商品コード)" & _
                lsWhere & " GROUP BY " & PfKeyGroup(poModel) & " ORDER BY K.計上店舗ＧＬＮ, K.品別番号, " & If(poModel.IsTanpin, "MAX(K.取引先型番), K.商品コード", "K.百貨店商品コード, K.取引条件コード") & ", K.売上取引区分, K.実売単価税抜"
            Return PfFill(loCmd, dataTable)
        End Function

    End Class

    '''<summary>
    '''「日別売上レシート集計_日別」テーブルアダプタ（期間の商品・売上日ごとの売上）
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class 日別売上レシート集計_日別TableAdapter
        Inherits 日別売上レシート集計BaseTableAdapter

        '''<summary>期間の商品・売上日ごとの行を取得する</summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao2.日別売上レシート集計_日別DataTable, ByVal poModel As clsMainModel) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(String.Empty, Me.Connection, Me.Transaction)
            Dim lsWhere As String = PfWhere(loCmd, poModel)
            loCmd.CommandText = "SELECT " & PfKeySelect(poModel) & ", K.売上日, SUM(K.合計売上数量) AS 合計売上数量, SUM(K.合計実売金額税抜) AS 合計実売金額税抜, SUM(K.合計実売金額税込) AS 合計実売金額税込 " & _
                "FROM 日別売上レシート集計 AS K" & lsWhere & " GROUP BY " & PfKeyGroup(poModel) & ", K.売上日 ORDER BY K.売上日"
            Return PfFill(loCmd, dataTable)
        End Function

    End Class

End Namespace
