Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters

    ''' <summary>
    ''' 「プロファイル確認」テーブルアダプタ（小売別商品の一覧と、コード変換の登録）
    ''' </summary>
    ''' <remarks>状況：0 未設定（小売の店舗に小売別商品の無いＪＡＮ）、1 未送信、2 送信済</remarks>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class プロファイル確認TableAdapter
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

        ''' <summary>
        ''' 検索条件に合う小売別商品を取得する（空の条件は使わない。店舗はカンマ区切りのＧＬＮ）
        ''' </summary>
        Public Overloads Function Fill(ByVal dataSet As dsDao, ByVal p百貨店企業ＧＬＮ As String, ByVal p状況 As String, ByVal pグループ As String, _
                                       ByVal p型番From As String, ByVal p型番To As String, ByVal pメーカーブランド As String, ByVal p店舗 As String, _
                                       ByVal p登録日From As String, ByVal p登録日To As String, ByVal p有効日From As String, ByVal p有効日To As String) As Integer
            Dim loSql As New System.Text.StringBuilder
            Dim loValues As New List(Of Object)
            Dim loTenpo As New List(Of String)

            For Each lsTenpo As String In p店舗.Split(","c)
                If lsTenpo.Replace("'", "").Trim <> String.Empty Then loTenpo.Add(lsTenpo.Replace("'", "").Trim)
            Next

            If p状況 = "0" Then
                '未設定：選んだ店舗のどれかに小売別商品が無いＪＡＮ（店舗ごとに1行）
                loSql.Append("SELECT T.取引先型番, T.レシート商品名, T.商品コード_ＧＴＩＮ, IIf(K.税区分 = '2', T.小売指示売単価税込, T.小売指示売単価税抜) AS JAN売価,")
                loSql.Append(" K.メーカーブランド, K.グループ, H.百貨店企業ＧＬＮ, H.百貨店店舗ＧＬＮ, H.百貨店店舗コード & ' ' & H.百貨店店舗名 AS 百貨店店舗")
                loSql.Append(" FROM (商品マスタ_カタログ_単品 AS T INNER JOIN 商品マスタ_カタログ_型番 AS K ON K.取引先型番 = T.取引先型番), 百貨店情報マスタ AS H")
                loSql.Append(" WHERE H.百貨店企業ＧＬＮ = ?")
                loValues.Add(p百貨店企業ＧＬＮ)
                loSql.Append(" AND NOT EXISTS (SELECT P.取引先型番 FROM 商品マスタ_プロファイル AS P WHERE P.取引先型番 = T.取引先型番 AND P.商品コード_ＧＴＩＮ = T.商品コード_ＧＴＩＮ AND P.百貨店企業ＧＬＮ = H.百貨店企業ＧＬＮ AND P.百貨店店舗ＧＬＮ = H.百貨店店舗ＧＬＮ)")
            Else
                loSql.Append("SELECT P.取引先型番, T.レシート商品名, P.商品コード_ＧＴＩＮ, IIf(K.税区分 = '2', T.小売指示売単価税込, T.小売指示売単価税抜) AS JAN売価,")
                loSql.Append(" K.メーカーブランド, K.グループ, P.百貨店企業ＧＬＮ, P.百貨店店舗ＧＬＮ, H.百貨店店舗コード & ' ' & H.百貨店店舗名 AS 百貨店店舗,")
                loSql.Append(" P.有効日, P.品別番号, P.百貨店商品コード, P.百貨店補助コード, P.取引条件コード, P.仕入区分, P.仕入区分 AS 出力用_仕入区分,")
                loSql.Append(" IIf(IsNull(P.原価率), '01', '02') AS 原価入力区分, P.原価率 AS 表示原価率, IIf(IsNull(P.店別原単価税込), P.店別原単価税抜, P.店別原単価税込) AS 表示原価,")
                loSql.Append(" P.初回作成日, P.送信ステータス")
                loSql.Append(" FROM ((商品マスタ_プロファイル AS P INNER JOIN 商品マスタ_カタログ_単品 AS T ON (T.取引先型番 = P.取引先型番 AND T.商品コード_ＧＴＩＮ = P.商品コード_ＧＴＩＮ))")
                loSql.Append(" INNER JOIN 商品マスタ_カタログ_型番 AS K ON K.取引先型番 = P.取引先型番)")
                loSql.Append(" LEFT JOIN 百貨店情報マスタ AS H ON (H.百貨店企業ＧＬＮ = P.百貨店企業ＧＬＮ AND H.百貨店店舗ＧＬＮ = P.百貨店店舗ＧＬＮ)")
                loSql.Append(" WHERE P.百貨店企業ＧＬＮ = ?")
                loValues.Add(p百貨店企業ＧＬＮ)
                If p状況 = "1" Then
                    loSql.Append(" AND P.送信ステータス = 1")
                Else
                    loSql.Append(" AND P.送信ステータス <> 1")
                End If
                If p登録日From <> String.Empty Then
                    loSql.Append(" AND P.初回作成日 >= ? AND P.初回作成日 < ?")
                    loValues.Add(CDate(p登録日From))
                    loValues.Add(CDate(p登録日To).AddDays(1))
                End If
                If p有効日From <> String.Empty Then
                    loSql.Append(" AND P.有効日 BETWEEN ? AND ?")
                    loValues.Add(CDate(p有効日From))
                    loValues.Add(CDate(p有効日To))
                End If
            End If
            If loTenpo.Count > 0 Then
                loSql.Append(" AND H.百貨店店舗ＧＬＮ IN (" & String.Join(", ", Enumerable.Repeat("?", loTenpo.Count)) & ")")
                loValues.AddRange(loTenpo)
            End If
            If pグループ <> String.Empty Then
                loSql.Append(" AND K.グループ = ?")
                loValues.Add(pグループ)
            End If
            If p型番From <> String.Empty Then
                loSql.Append(" AND T.取引先型番 BETWEEN ? AND ?")
                loValues.Add(p型番From)
                loValues.Add(p型番To)
            End If
            If pメーカーブランド <> String.Empty Then
                loSql.Append(" AND K.メーカーブランド = ?")
                loValues.Add(pメーカーブランド)
            End If
            loSql.Append(" ORDER BY T.取引先型番, T.商品コード_ＧＴＩＮ, H.百貨店店舗ＧＬＮ")

            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand(loSql.ToString, Me.Connection, Me._transaction)
            For iCnt As Integer = 0 To loValues.Count - 1
                loCmd.Parameters.AddWithValue("p" & iCnt, If(loValues(iCnt), Global.System.DBNull.Value))
            Next
            dataSet.プロファイル確認.Clear()
            Return New Global.System.Data.OleDb.OleDbDataAdapter(loCmd).Fill(dataSet.プロファイル確認)
        End Function

        ''' <summary>
        ''' 変換後のコードと有効日の行を、元の行から作る（同じキーの行が既にあれば作らない）。作った件数を返す
        ''' </summary>
        Public Function InsertChangeCd(ByVal poRow As dsDao.プロファイル確認Row, ByVal p有効日 As Date, ByVal p品別番号 As String, ByVal p百貨店商品コード As String, _
                                       ByVal p取引条件コード As String, ByVal p原価入力区分 As String, ByVal p原価算出区分 As String, ByVal p原価率 As Decimal, _
                                       ByVal p仕入区分 As String, ByVal p原価 As Decimal) As Integer
            Dim loCmd As New Global.System.Data.OleDb.OleDbCommand("", Me.Connection, Me._transaction)
            loCmd.CommandText = "INSERT INTO 商品マスタ_プロファイル (取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, 品別番号, 有効日, 百貨店商品コード, 百貨店補助コード," & _
                " 取引条件コード, 仕入区分, 仕入企業事業所ＧＬＮ, 仕入企業事業所コード, 店別原単価税抜, 店別原単価税込, 原価率, 原価算出区分, 店別ＧＴＩＮ別計画数, 発注区分, リードタイム, 基準在庫," & _
                " 初回作成日, 最終更新日, 送信ステータス)" & _
                " SELECT 取引先型番, 商品コード_ＧＴＩＮ, 百貨店企業ＧＬＮ, 百貨店店舗ＧＬＮ, ?, ?, ?, 百貨店補助コード, ?, IIf(? = '', 仕入区分, ?), 仕入企業事業所ＧＬＮ, 仕入企業事業所コード," & _
                " IIf(? = '02' AND NOT IsNull(店別原単価税抜), ?, 店別原単価税抜), IIf(? = '02' AND NOT IsNull(店別原単価税込), ?, 店別原単価税込)," & _
                " IIf(? = '', 原価率, IIf(? = '02', ?, Null)), IIf(? = '', 原価算出区分, ?), 店別ＧＴＩＮ別計画数, 発注区分, リードタイム, 基準在庫, ?, ?, 1" & _
                " FROM 商品マスタ_プロファイル AS S" & _
                " WHERE S.取引先型番 = ? AND S.商品コード_ＧＴＩＮ = ? AND S.百貨店企業ＧＬＮ = ? AND S.百貨店店舗ＧＬＮ = ? AND S.品別番号 = ? AND S.有効日 = ?" & _
                " AND NOT EXISTS (SELECT N.取引先型番 FROM 商品マスタ_プロファイル AS N WHERE N.取引先型番 = S.取引先型番 AND N.商品コード_ＧＴＩＮ = S.商品コード_ＧＴＩＮ" & _
                " AND N.百貨店企業ＧＬＮ = S.百貨店企業ＧＬＮ AND N.百貨店店舗ＧＬＮ = S.百貨店店舗ＧＬＮ AND N.品別番号 = ? AND N.有効日 = ?)"
            For Each loValue As Object In New Object() {p品別番号, p有効日, p百貨店商品コード, p取引条件コード, p仕入区分, p仕入区分, p原価入力区分, p原価, p原価入力区分, p原価, _
                                                        p原価入力区分, p原価入力区分, p原価率, p原価算出区分, p原価算出区分, Now, Now, _
                                                        poRow.取引先型番, poRow.商品コード_ＧＴＩＮ, poRow.百貨店企業ＧＬＮ, poRow.百貨店店舗ＧＬＮ, poRow.品別番号, poRow.有効日, p品別番号, p有効日}
                loCmd.Parameters.AddWithValue("p" & loCmd.Parameters.Count, If(loValue, Global.System.DBNull.Value))
            Next
            Return loCmd.ExecuteNonQuery()
        End Function

    End Class

End Namespace
