' Builds and runs a filtered query that joins the single-item table to the model-number table and
' loads the rows into the "単品_型番" table of a new dsSyohinMstDao. GetData calls Fill, and Fill
' calls PfCreateGetTblSql. That method returns the SQL text and also fills a list of values, one
' for each "?" in the text, in the order the placeholders appear. Fill binds those values by
' position, attaches the adapter's connection and fills the table, so the SQL text and the list
' must always be extended together.
Imports OBDATEC.FW.DBUtil
Imports System.Text
Imports OBDATEC.FW.DataAccess

Namespace dsSyohinMstDaoTableAdapters

#Region "InnerClass"
    ''' <summary>
    ''' 単品基本のバインドセット用　データ受入
    ''' </summary>
    ''' <remarks></remarks>
    Partial Public Class 単品_型番TableAdapter
        ''' <summary>
        ''' Because the dataset is passed ByRef, the caller's variable ends up pointing at the new
        ''' dataset created here, and the object that was passed in is left unchanged.
        ''' </summary>
        Public Overloads Sub Fill(ByRef pdsSyohinMst As dsSyohinMstDao, ByVal pstrGroupCd As String, _
                                                              ByVal pstrFKatabanCd As String, _
                                                              ByVal pstrTKatabanCd As String, _
                                                              ByVal pstrMBrand As String, _
                                                              ByVal pstrMColorCd As String, _
                                                              ByVal pstrMSizeCd As String, _
                                                              ByVal pstrMBaika As String)
            Dim strSql As String = String.Empty
            Dim ds As dsSyohinMstDao = New dsSyohinMstDao
            Dim cmd As OleDb.OleDbCommand = Nothing
            ' This list starts empty and receives one value for each placeholder as
            ' PfCreateGetTblSql adds it.
            Dim lstParam As New List(Of Object)

            strSql = PfCreateGetTblSql(pstrGroupCd, pstrFKatabanCd, pstrTKatabanCd, pstrMBrand, pstrMColorCd, pstrMSizeCd, pstrMBaika, lstParam)

            'コマンド実行の準備をする
            cmd = Me.GetCommand(strSql)
            '検索条件をパラメータとしてセット
            For Each objParam As Object In lstParam
                ' OLE DB binds these parameters by position, not by name, so every name is "?" and
                ' the list order must match the placeholders. AddWithValue takes the parameter
                ' type from the value, so a price parsed to Decimal is bound as a number.
                cmd.Parameters.AddWithValue("?", objParam)
            Next
            'コマンドのConnectionにTableAdapterのConnectionをセット
            cmd.Connection = Me.Connection
            'AdapterのSelectCommandにコマンドをセットする
            Me.Adapter.SelectCommand = cmd
            'フィルを実行する
            Me.Adapter.Fill(ds, "単品_型番")

            '取得結果セットを返す
            pdsSyohinMst = ds
        End Sub

        ''' <summary>
        ''' Returns only the "単品_型番" table. If nothing matches, that table is empty rather than
        ''' Nothing.
        ''' </summary>
        Public Overloads Function GetData(ByVal pstrGroupCd As String, _
                       ByVal pstrFKatabanCd As String, _
                       ByVal pstrTKatabanCd As String, _
                       ByVal pstrMBrand As String, _
                       ByVal pstrMColorCd As String, _
                       ByVal pstrMSizeCd As String, _
                       ByVal pstrMBaika As String) As dsSyohinMstDao.単品_型番DataTable

            Dim DS As New dsSyohinMstDao
            ' Fill swaps DS for its own new dataset, so the table returned below is the one that
            ' was actually filled.
            Me.Fill(DS, pstrGroupCd, pstrFKatabanCd, pstrTKatabanCd, _
                                pstrMBrand, pstrMColorCd, pstrMSizeCd, pstrMBaika)
            Return DS.単品_型番
        End Function

        ''' <summary>
        ''' SQL文生成処理
        ''' </summary>
        ''' <param name="pstrGroupCd">グループコード</param>
        ''' <param name="pstrFKatabanCd">型番From</param>
        ''' <param name="pstrTKatabanCd">型番To</param>
        ''' <param name="pstrMBrand">メーカーブランド</param>
        ''' <param name="pstrMColorCd">メーカーカラーコード</param>
        ''' <param name="pstrMSizeCd">メーカーサイズコード</param>
        ''' <param name="pstrMBaika">小売指示売単価</param>
        ''' <param name="plstParam">パラメータ値（SQL中の?の順）</param>
        ''' <returns>検索結果取得SQL文</returns>
        ''' <remarks></remarks>
        Private Function PfCreateGetTblSql(ByVal pstrGroupCd As String, _
                                           ByVal pstrFKatabanCd As String, _
                                           ByVal pstrTKatabanCd As String, _
                                           ByVal pstrMBrand As String, _
                                           ByVal pstrMColorCd As String, _
                                           ByVal pstrMSizeCd As String, _
                                           ByVal pstrMBaika As String, _
                                           ByVal plstParam As List(Of Object)) As String

            'SQLクラス作成
            Dim sbSql As StringBuilder = New StringBuilder()
            sbSql.AppendLine(" SELECT                T.取引先型番,  ")
            sbSql.AppendLine("                       T.[商品コード（GTIN）],  ")
            sbSql.AppendLine("                       T.レシート商品名,  ")
            sbSql.AppendLine("                       T.メーカーカラーコード,  ")
            sbSql.AppendLine("                       T.カラー名称,  ")
            ' The code and the name are joined with one space for display, so code 01 and name 黒
            ' give "01 黒".
            sbSql.AppendLine("                       T.メーカーカラーコード & ' ' & T.カラー名称 AS カラー表示用, ")
            sbSql.AppendLine("                       T.メーカーサイズコード,  ")
            sbSql.AppendLine("                       T.サイズ名称,  ")
            sbSql.AppendLine("                       T.メーカーサイズコード & ' ' & T.サイズ名称 AS サイズ表示用,  ")
            sbSql.AppendLine("                       T.小売指示売単価税抜,  ")
            sbSql.AppendLine("                       K.展開予定開始日,  ")
            sbSql.AppendLine("                       K.展開予定終了日,  ")
            sbSql.AppendLine("                       K.有効日, K.商品名称,  ")
            sbSql.AppendLine("                       K.製造元企業ＧＬＮ,  ")
            sbSql.AppendLine("                       K.シーズンコード,  ")
            sbSql.AppendLine("                       K.メーカーブランド,  ")
            sbSql.AppendLine("                       K.商品管理区分 ")
            ' Because of the inner join, an item with no matching model-number row never appears
            ' in the result.
            sbSql.AppendLine(" FROM                  ([商品マスタ_カタログ_単品] AS T INNER JOIN ")
            sbSql.AppendLine("                       [商品マスタ_カタログ_型番] AS K ON  ")
            sbSql.AppendLine("                       K.取引先型番 = T.取引先型番) ")
            sbSql.AppendLine(" WHERE           K.商品標準分類コード = ? ")
            ' A Nothing group code is bound as an empty string. This keeps the first placeholder
            ' filled, so the group condition is always part of the query.
            plstParam.Add(If(pstrGroupCd, String.Empty))
            ' The model-number range is added only when a From value is given; without a To value
            ' it runs from the From value on.
            If Not String.IsNullOrEmpty(pstrFKatabanCd) Then
                ' BETWEEN includes both ends: From A100 and To A200 also return A100 and A200
                ' themselves. The model numbers are compared as text.
                If Not String.IsNullOrEmpty(pstrTKatabanCd) Then
                    sbSql.AppendLine(" AND                T.取引先型番 BETWEEN ? AND ? ")
                    plstParam.Add(pstrFKatabanCd)
                    plstParam.Add(pstrTKatabanCd)
                Else
                    sbSql.AppendLine(" AND                T.取引先型番 >= ? ")
                    plstParam.Add(pstrFKatabanCd)
                End If
            End If
            ' Each optional filter adds its SQL text and its value together, which keeps the list
            ' aligned with the placeholders. An empty value leaves that filter out completely.
            If Not String.IsNullOrEmpty(pstrMBrand) Then
                sbSql.AppendLine(" AND                K.メーカーブランド = ? ")
                plstParam.Add(pstrMBrand)
            End If
            If Not String.IsNullOrEmpty(pstrMColorCd) Then
                sbSql.AppendLine(" AND                T.メーカーカラーコード = ? ")
                plstParam.Add(pstrMColorCd)
            End If
            If Not String.IsNullOrEmpty(pstrMSizeCd) Then
                sbSql.AppendLine(" AND                T.メーカーサイズコード = ? ")
                plstParam.Add(pstrMSizeCd)
            End If
            If Not String.IsNullOrEmpty(pstrMBaika) Then
                ' Text that parses is bound as a number, so "1500" becomes 1500D. Text that fails
                ' to parse, such as "abc", is bound as the original string.
                Dim objBaika As Object = pstrMBaika
                Dim decBaika As Decimal
                If Decimal.TryParse(pstrMBaika, decBaika) Then
                    objBaika = decBaika
                End If
                ' The opening parenthesis keeps the two price tests together. Without it, the OR
                ' below would match rows that fail the group and other AND conditions.
                sbSql.AppendLine(" AND                (T.小売指示売単価税抜 = ? ")
                plstParam.Add(objBaika)
                ' Either the tax-excluded or the tax-included price may equal the value, and the
                ' value is added twice because each "?" takes its own entry.
                sbSql.AppendLine(" OR                 T.小売指示売単価税込 = ?) ")
                plstParam.Add(objBaika)
            End If


            ' The SQL text is the return value, and the parameter values reach the caller through
            ' the list that was changed in place.
            Return sbSql.ToString
        End Function

    End Class
#End Region

End Namespace
