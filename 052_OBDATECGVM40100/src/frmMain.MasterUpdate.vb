' Imports product and colour master CSV files in two passes. The first pass reads every record,
' checks its field count and per-field rules through the validation helpers, and lists failures in
' Lbx_ErrBox. Only a file in which no record failed is read a second time and written to the
' database. PurSyohinMstUpdate writes each 80-field record through the catalogue model-number and
' single-item helpers, and PurColorMstUpdate writes each 4-field record through the colour master
' helper. All second-pass writes share one ADO connection and one transaction, committed after the
' last record, which the Finally block rolls back if an exception leaves it open.
Imports OBDATEC.FW
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo

Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

#Region " インターフェイス "
#End Region

    ''' <summary>
    ''' Inserts or updates the 商品マスタ_カタログ_単品 row keyed by the GTIN at index 49, taking colour and
    ''' size names from the colour and size masters instead of from the CSV. It works on the
    ''' caller's connection inside the caller's transaction and commits nothing itself; the caller
    ''' runs Fs_商品マスタ更新_カタログ型番項目 first for the same record.
    ''' </summary>
    Private Shared Sub Fs_商品マスタ更新_カタログ単品項目(ByVal CN As ADODB.Connection, ByVal row() As String)
        Dim strSQL_商品マスタ_カタログ_単品 As New System.Text.StringBuilder   'SQL格納(単品商品マスタ用)
        Dim sql_商品マスタ_カタログ_単品 As String = String.Empty
        Dim rs_商品マスタ_カタログ_単品 As New ADODB.Recordset
        Dim strSQL_カラーマスタ As New System.Text.StringBuilder   'SQL格納(カラーマスタ用)
        Dim sql_カラーマスタ As String = String.Empty
        Dim rs_カラーマスタ As New ADODB.Recordset
        Dim strSQL_サイズマスタ As New System.Text.StringBuilder   'SQL格納(サイズマスタ用)
        Dim sql_サイズマスタ As String = String.Empty
        Dim rs_サイズマスタ As New ADODB.Recordset

        'SQL作成(単品商品マスタ)
        strSQL_商品マスタ_カタログ_単品.Append("SELECT * FROM 商品マスタ_カタログ_単品 ")
        ' Single quotes are doubled so the value fits inside the SQL literal, e.g. ab'c becomes
        ' 'ab''c'; every key below is handled the same way.
        strSQL_商品マスタ_カタログ_単品.Append("WHERE  商品コード_ＧＴＩＮ = '" + Replace(row(49), "'", "''") + "'")
        sql_商品マスタ_カタログ_単品 = strSQL_商品マスタ_カタログ_単品.ToString()

        'Recordset取得(単品商品マスタ_カタログ_単品)
        rs_商品マスタ_カタログ_単品.Open(sql_商品マスタ_カタログ_単品, CN, _
                                         ADODB.CursorTypeEnum.adOpenDynamic, _
                                         ADODB.LockTypeEnum.adLockOptimistic)

        'SQL作成(カラーマスタ)
        strSQL_カラーマスタ.Append("SELECT * FROM カラーマスタ ")
        ' The colour lookup uses the maker colour code at index 54. The values copied from this
        ' recordset below need a matching row, because reading Fields of a recordset at EOF raises
        ' an ADO error, which ends the import through the caller's Catch and rollback.
        strSQL_カラーマスタ.Append("WHERE  メーカーカラーコード = '" + Replace(row(54), "'", "''") + "'")
        sql_カラーマスタ = strSQL_カラーマスタ.ToString()

        'Recordset取得(カラーマスタ)
        rs_カラーマスタ.Open(sql_カラーマスタ, CN, _
                             ADODB.CursorTypeEnum.adOpenDynamic, _
                             ADODB.LockTypeEnum.adLockOptimistic)

        'SQL作成(サイズマスタ)
        strSQL_サイズマスタ.Append("SELECT * FROM サイズマスタ ")
        ' Size rows are keyed by two columns, the sub-classification code at index 55 and the
        ' maker size code at index 56, so one maker size code can resolve differently per
        ' sub-classification.
        strSQL_サイズマスタ.Append("WHERE  細分類コード = '" + Replace(row(55), "'", "''") + "' AND")
        strSQL_サイズマスタ.Append("       メーカーサイズコード = '" + Replace(row(56), "'", "''") + "'")
        sql_サイズマスタ = strSQL_サイズマスタ.ToString()

        'Recordset取得(サイズマスタ)
        rs_サイズマスタ.Open(sql_サイズマスタ, CN, _
                             ADODB.CursorTypeEnum.adOpenDynamic, _
                             ADODB.LockTypeEnum.adLockOptimistic)

        ' EOF right after Open means no row has this GTIN. AddNew starts an insert, and only then
        ' are the key and 初回作成日 set, so an update keeps the original creation time.
        If rs_商品マスタ_カタログ_単品.EOF Then
            rs_商品マスタ_カタログ_単品.AddNew()
            rs_商品マスタ_カタログ_単品.Fields("商品コード_ＧＴＩＮ").Value = row(49)
            rs_商品マスタ_カタログ_単品.Fields("初回作成日").Value = DateTime.Now
        End If
        ' From here on, every column is written on both insert and update, so a blank CSV field
        ' replaces the stored value.
        rs_商品マスタ_カタログ_単品.Fields("取引先型番").Value = row(0)           '取引先型番
        rs_商品マスタ_カタログ_単品.Fields("レシート商品名").Value = row(50)       'レシート商品名
        rs_商品マスタ_カタログ_単品.Fields("レシート商品名半角カナ").Value = row(51)     'レシート商品名半角カナ
        rs_商品マスタ_カタログ_単品.Fields("商品単品名称").Value = row(52)      '商品単品名称
        rs_商品マスタ_カタログ_単品.Fields("商品単品名称半角カナ").Value = row(53)    '商品単品名称半角カナ
        ' The standard colour code and both colour names come from the colour master row, while
        ' the maker colour code itself is taken straight from the CSV.
        rs_商品マスタ_カタログ_単品.Fields("標準カラーコード").Value = _
            rs_カラーマスタ.Fields("標準カラーコード").Value                '標準カラーコード
        rs_商品マスタ_カタログ_単品.Fields("メーカーカラーコード").Value = _
            row(54)                'メーカーカラーコード
        rs_商品マスタ_カタログ_単品.Fields("カラー名称").Value = _
            rs_カラーマスタ.Fields("カラー名称").Value                    'カラー名称
        rs_商品マスタ_カタログ_単品.Fields("カラー名称半角カナ").Value = _
            rs_カラーマスタ.Fields("カラー名称半角カナ").Value            'カラー名称半角カナ
        rs_カラーマスタ.Close()
        ' The same applies to the size master row for row(55) and row(56).
        rs_商品マスタ_カタログ_単品.Fields("共通サイズコード").Value = _
            rs_サイズマスタ.Fields("共通サイズコード").Value            '共通サイズコード
        rs_商品マスタ_カタログ_単品.Fields("メーカーサイズコード").Value = _
            row(56)                'メーカーサイズコード
        rs_商品マスタ_カタログ_単品.Fields("サイズ名称").Value = _
            rs_サイズマスタ.Fields("サイズ名称").Value                    'サイズ名称
        rs_商品マスタ_カタログ_単品.Fields("サイズ名称半角カナ").Value = _
            rs_サイズマスタ.Fields("サイズ名称半角カナ").Value            'サイズ名称半角カナ
        rs_サイズマスタ.Close()
        ' Index 57 holds a per-item instruction price; when it is empty, the price at index 12 is
        ' used instead. Index 40 picks the column: 2 stores the price as tax-included and sets the
        ' tax-excluded column to Nothing, and any other number does the reverse. Example:
        ' row(57)="", row(12)="1100", row(40)="2" gives 税込 1100 and 税抜 Nothing.
        If Not String.IsNullOrEmpty(row(57)) Then                     '単品品番別の小売指示売単価
            ' CDbl makes this a numeric comparison, so "2" and "2.0" both select the tax-included
            ' branch.
            If CDbl(row(40)) = 2 Then
                '単品品番別の小売指示売単価(税込)
                rs_商品マスタ_カタログ_単品.Fields("小売指示売単価税込").Value = row(57)
                '単品品番別の小売指示売単価(税抜)
                rs_商品マスタ_カタログ_単品.Fields("小売指示売単価税抜").Value = Nothing

            Else
                rs_商品マスタ_カタログ_単品.Fields("小売指示売単価税込").Value = Nothing
                '単品品番別の小売指示売単価(税抜)
                rs_商品マスタ_カタログ_単品.Fields("小売指示売単価税抜").Value = row(57)
            End If

        Else
            '指示売単価_PIM税込判定区分
            If CDbl(row(40)) = 2 Then
                '単品品番別の小売指示売単価(税込)
                rs_商品マスタ_カタログ_単品.Fields("小売指示売単価税込").Value = row(12)
                '単品品番別の小売指示売単価(税抜)
                rs_商品マスタ_カタログ_単品.Fields("小売指示売単価税抜").Value = Nothing

            Else
                rs_商品マスタ_カタログ_単品.Fields("小売指示売単価税込").Value = Nothing
                '単品品番別の小売指示売単価(税抜)
                rs_商品マスタ_カタログ_単品.Fields("小売指示売単価税抜").Value = row(12)
            End If
        End If

        'メーカー希望小売価格税込_ＧＴＩＮ
        rs_商品マスタ_カタログ_単品.Fields("メーカー希望小売価格税込_ＧＴＩＮ").Value = _
            Nothing

        'メーカー希望小売価格税抜_ＧＴＩＮ
        rs_商品マスタ_カタログ_単品.Fields("メーカー希望小売価格税抜_ＧＴＩＮ").Value = _
            Nothing

        'ＧＴＩＮ原価税込
        rs_商品マスタ_カタログ_単品.Fields("ＧＴＩＮ原価税込").Value = _
            Nothing

        'ＧＴＩＮ原価税抜
        rs_商品マスタ_カタログ_単品.Fields("ＧＴＩＮ原価税抜").Value = _
            Nothing

        ' Item attributes 00 to 19 map in order to CSV indexes 60 to 79, the last twenty fields of
        ' an 80-field record.
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_００").Value = row(60)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_０１").Value = row(61)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_０２").Value = row(62)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_０３").Value = row(63)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_０４").Value = row(64)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_０５").Value = row(65)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_０６").Value = row(66)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_０７").Value = row(67)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_０８").Value = row(68)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_０９").Value = row(69)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１０").Value = row(70)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１１").Value = row(71)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１２").Value = row(72)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１３").Value = row(73)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１４").Value = row(74)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１５").Value = row(75)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１６").Value = row(76)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１７").Value = row(77)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１８").Value = row(78)
        rs_商品マスタ_カタログ_単品.Fields("商品属性_単品_１９").Value = row(79)
        ' 最終更新日 is stamped on every call, whether inserting or updating. The Update below writes
        ' within the caller's transaction and is undone if the caller rolls back.
        rs_商品マスタ_カタログ_単品.Fields("最終更新日").Value = DateTime.Now
        'レコードセット更新()
        rs_商品マスタ_カタログ_単品.Update()
        rs_商品マスタ_カタログ_単品.Close()

    End Sub

    ''' <summary>
    ''' Inserts or updates one colour master row from a 4-field record: index 0 is the maker colour
    ''' code used as the key, 1 the standard colour code, 2 the colour name and 3 the half-width
    ''' kana name. It uses the caller's connection and transaction.
    ''' </summary>
    Private Shared Sub Fs_カラーマスタ更新_カラーマスタ項目(ByVal CN As ADODB.Connection, ByVal row() As String)
        Dim strSQL_カラーマスタ As New System.Text.StringBuilder   'SQL格納(カラーマスタ用)
        Dim sql_カラーマスタ As String = String.Empty
        Dim rs_カラーマスタ As New ADODB.Recordset

        'SQL作成(カラーマスタ)
        strSQL_カラーマスタ.Append("SELECT * FROM カラーマスタ ")
        strSQL_カラーマスタ.Append("WHERE  メーカーカラーコード = '" + Replace(row(0), "'", "''") + "'")
        sql_カラーマスタ = strSQL_カラーマスタ.ToString()

        'Recordset取得(カラーマスタ)
        rs_カラーマスタ.Open(sql_カラーマスタ, CN, _
                             ADODB.CursorTypeEnum.adOpenDynamic, _
                             ADODB.LockTypeEnum.adLockOptimistic)

        If rs_カラーマスタ.EOF Then
            rs_カラーマスタ.AddNew()
            rs_カラーマスタ.Fields("メーカーカラーコード").Value = row(0)
            rs_カラーマスタ.Fields("標準カラーコード").Value = row(1)
            rs_カラーマスタ.Fields("カラー名称").Value = row(2)
            rs_カラーマスタ.Fields("カラー名称半角カナ").Value = row(3)
        Else
            ' A found row is rewritten only when one of the three values differs. DBNull.ToString
            ' gives an empty string, so a Null column and an empty CSV field count as equal and
            ' are left as they are.
            If rs_カラーマスタ.Fields("カラー名称").Value.ToString <> row(2).ToString Or _
            rs_カラーマスタ.Fields("カラー名称半角カナ").Value.ToString <> row(3).ToString Or _
            rs_カラーマスタ.Fields("標準カラーコード").Value.ToString <> row(1) Then

                rs_カラーマスタ.Fields("カラー名称").Value = row(2)
                rs_カラーマスタ.Fields("カラー名称半角カナ").Value = _
                    row(3)
                rs_カラーマスタ.Fields("標準カラーコード").Value = _
                    row(1)
            End If

        End If
        'レコードセット更新()
        rs_カラーマスタ.Update()
        rs_カラーマスタ.Close()

    End Sub

    ''' <summary>
    ''' Uses the same find-or-insert pattern for the size master. The key is the sub-classification
    ''' code at index 0 plus the maker size code at index 1; index 2 is the common size code, and 3
    ''' and 4 are the size names.
    ''' </summary>
    Private Shared Sub Fs_サイズマスタ更新_サイズマスタ項目(ByVal CN As ADODB.Connection, ByVal row() As String)
        Dim strSQL_サイズマスタ As New System.Text.StringBuilder   'SQL格納(サイズマスタ用)
        Dim sql_サイズマスタ As String = String.Empty
        Dim rs_サイズマスタ As New ADODB.Recordset

        'SQL作成(サイズマスタ)
        strSQL_サイズマスタ.Append("SELECT * FROM サイズマスタ ")
        strSQL_サイズマスタ.Append("WHERE  細分類コード = '" + Replace(row(0), "'", "''") + "' AND")
        strSQL_サイズマスタ.Append("       メーカーサイズコード = '" + Replace(row(1), "'", "''") + "'")
        sql_サイズマスタ = strSQL_サイズマスタ.ToString()

        'Recordset取得(サイズマスタ)
        rs_サイズマスタ.Open(sql_サイズマスタ, CN, _
                             ADODB.CursorTypeEnum.adOpenDynamic, _
                             ADODB.LockTypeEnum.adLockOptimistic)

        If rs_サイズマスタ.EOF Then
            rs_サイズマスタ.AddNew()
            rs_サイズマスタ.Fields("細分類コード").Value = row(0)
            rs_サイズマスタ.Fields("メーカーサイズコード").Value = row(1)
            rs_サイズマスタ.Fields("共通サイズコード").Value = row(2)
            rs_サイズマスタ.Fields("サイズ名称").Value = row(3)
            rs_サイズマスタ.Fields("サイズ名称半角カナ").Value = row(4)
        Else
            ' As with colours, an existing row is changed only if the common code or either name
            ' differs from the record.
            If rs_サイズマスタ.Fields("共通サイズコード").Value.ToString <> row(2).ToString Or _
            rs_サイズマスタ.Fields("サイズ名称").Value.ToString <> row(3).ToString Or _
            rs_サイズマスタ.Fields("サイズ名称半角カナ").Value.ToString <> row(4).ToString Then

                rs_サイズマスタ.Fields("共通サイズコード").Value = _
            row(2)
                rs_サイズマスタ.Fields("サイズ名称").Value = _
            row(3)
                rs_サイズマスタ.Fields("サイズ名称半角カナ").Value = row(4)
            End If
        End If
        'レコードセット更新()
        rs_サイズマスタ.Update()
        rs_サイズマスタ.Close()

    End Sub
#Region " イベント "
    ''' <summary>
    ''' Validates, then imports, an 80-field product CSV. Nothing reaches the product tables unless
    ''' every record passes. The write pass reopens the file from the start, so it relies on the
    ''' file not changing between the two passes.
    ''' </summary>
    Public Sub PurSyohinMstUpdate(ByVal 処理ファイル名 As String)
        Dim Err_Flg As Boolean = False
        Dim v_ErrFlg As Boolean = False
        Dim s_ErrFlg As Boolean = False
        Dim c_ErrFlg As Boolean = False
        Dim t_ErrFlg As Boolean = False
        ' Counts every record read in the first pass, bad ones included, and later serves as the
        ' denominator of the write-pass percentage.
        Dim cnt_ファイルレコード As Long = 0
        Dim cnt_ConductRecords As Long = 0
        Dim Input_NG_Count As Long = 0
        Dim Input_OK_Count As Long = 0
        ' Drives only the first-pass progress bar, which cycles because the record total is not
        ' known yet.
        Dim cnt As Integer = 0
        Dim CN As New ADODB.Connection
        Dim frm_Progress As New frmProgress

        frm_Progress.Show()
        frm_Progress.Lbl_状況.Text = "商品マスタデータチェック中"
        frm_Progress.Refresh()

        ' Filled once from the tax rate master through a short-lived connection before the loop,
        ' then passed unchanged to Fs_TaxRateCheck for every record.
        Dim DNumbers As New ArrayList
        Dim S_CODE_LISTs As New ArrayList
        Dim DNumberInfo As Date = Nothing
        Dim Parser As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        ' True while a transaction is open, so the Finally block knows whether to roll back before
        ' closing the connection.
        Dim トランザクション中 As Boolean = False

        Try
            ' Encoding.Default reads the file in the system ANSI code page. TextFieldParser
            ' honours quoted fields, so a comma inside quotes does not split a field.
            Parser = New Microsoft.VisualBasic.FileIO.TextFieldParser( _
                            処理ファイル名, System.Text.Encoding.Default)
            Parser.TextFieldType = FileIO.FieldType.Delimited          'ファイル形式(区切り文字)
            Parser.SetDelimiters(",")                                  'デリミッタ(,)

            ' CN接続
            CN.Open(clsAppConfig.GetDB接続文字列)
            ' 税率マスタ情報を取得し、保持します。
            Fs_GetTaxRateInfo(CN, DNumbers, S_CODE_LISTs, DNumberInfo)
            ' CN切断
            CN.Close()

            'エラーチェック
            While Not Parser.EndOfData

                cnt_ファイルレコード += 1                                     'レコード数カウント

                'row()にファイルの中身をaddしていく
                Dim row() As String = Parser.ReadFields()
                'レコードあたりの項目数チェック
                If row.Count <> 80 Then
                    ' A record with the wrong field count skips all other checks and all database
                    ' work for that record, and it still counts once as an error.
                    Err_Flg = True
                    Lbx_ErrBox.Items.Add(cnt_ファイルレコード & "レコード目の項目数が正しくありません。(項目数:" & row.Count & ")")
                Else
                    ' "半角数字チェック"
                    SyohinCheckDNumber(row, v_ErrFlg, cnt_ファイルレコード)
                    ' "属性チェック"
                    SyohinCheckType(row, s_ErrFlg, cnt_ファイルレコード)
                    ' Dates are checked only when the type check passed, so a record with type
                    ' errors reports no date errors.
                    If s_ErrFlg = False Then
                        ' "日付属性チェック"
                        TimeDateCheckType(row, s_ErrFlg, cnt_ファイルレコード)
                    End If

                    ' CN接続
                    CN.Open(clsAppConfig.GetDB接続文字列)

                    ' トランザクション開始
                    CN.BeginTrans()
                    トランザクション中 = True

                    'マスタ存在チェック
                    If Not String.IsNullOrEmpty(row(7)) Then
                        ' These checks run inside a per-record transaction that is committed
                        ' whatever the flags say, so anything the helpers write is kept even when
                        ' the file is later rejected. Sub-classification (index 7), small
                        ' classification (8) and representative colour (47) are checked only when
                        ' present; the other codes are checked for every record.
                        Fs_コードリストチェック_商品マスタ項目(CN, row, cnt_ファイルレコード, c_ErrFlg, 0)                     ' 細分類()
                    End If
                    If Not String.IsNullOrEmpty(row(8)) Then
                        Fs_コードリストチェック_商品マスタ項目(CN, row, cnt_ファイルレコード, c_ErrFlg, 1)                     ' 小分類
                    End If
                    Fs_コードリストチェック_商品マスタ項目(CN, row, cnt_ファイルレコード, c_ErrFlg, 2)                         ' 品種
                    Fs_コードリストチェック_商品マスタ項目(CN, row, cnt_ファイルレコード, c_ErrFlg, 3)                         ' ブランド
                    Fs_コードリストチェック_商品マスタ項目(CN, row, cnt_ファイルレコード, c_ErrFlg, 8)                         ' メーカー
                    If Not String.IsNullOrEmpty(row(47)) Then
                        Fs_コードリストチェック_商品マスタ項目(CN, row, cnt_ファイルレコード, c_ErrFlg, 9)                     ' 代表色
                    End If
                    Fs_カラーマスタチェック_商品マスタ項目(CN, row, cnt_ファイルレコード, c_ErrFlg)                           ''カラーマスタにメーカーカラーコードが未登録かチェック(エラーではなく、マスタ作成)
                    Fs_サイズマスタチェック_商品マスタ項目(CN, row, cnt_ファイルレコード, c_ErrFlg)                           'サイズマスタに細分類コード&メーカーサイズコードが未登録かチェック(エラーではなく、マスタ作成)

                    ' GTIN-14
                    ' 型番はNULLを許容します。
                    If Not (s_ErrFlg) Then
                        ' The check digit is verified only when the type checks passed and index
                        ' 48 is anything but "1". The code without its last character goes to
                        ' CfCH_AddCheckDegit, and the returned string must equal the whole code.
                        If row(48) <> "1" Then

                            ' GTINチェックデジットチェック
                            If clsCommonUtil.CfCH_AddCheckDegit(row(49).Substring(0, row(49).Length - 1)) <> row(49) Then
                                c_ErrFlg = True
                                ' Messages number fields from 1, so index 49 is reported as field
                                ' 50.
                                Lbx_ErrBox.Items.Add(cnt_ファイルレコード & "レコード目の" & 50 & "項目(商品コード_ＧＴＩＮ)が正しくありません。")
                            End If
                        End If
                    End If

                    ' 商品属性(00～19)
                    CheckAttribute(row, t_ErrFlg, cnt_ファイルレコード)

                    ' 税率相関チェック
                    Fs_TaxRateCheck(row, t_ErrFlg, cnt_ファイルレコード, DNumbers, S_CODE_LISTs, DNumberInfo)

                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    '' 商品マスタへの実際の登録処理はCSVファイルすべてのチェックを行った後に行う為
                    '' この行に処理は行わない
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                    ' トランザクション終了
                    CN.CommitTrans()
                    トランザクション中 = False

                    ' CN切断
                    CN.Close()
                End If

                ' All five flags feed one decision, so a record with several errors still adds
                ' only 1 to Input_NG_Count. They are reset right after so the next record starts
                ' clean.
                If Err_Flg = True Or v_ErrFlg = True Or s_ErrFlg = True Or c_ErrFlg = True Or t_ErrFlg = True Then
                    Input_NG_Count += 1
                Else
                    Input_OK_Count += 1
                End If

                'エラーカウントのリセット
                Err_Flg = False
                v_ErrFlg = False
                s_ErrFlg = False
                c_ErrFlg = False
                t_ErrFlg = False

                'サイクルカウントのインクリメント
                cnt += 1
                '100回までサイクルカウントアップ
                If cnt > 100 Then
                    ' cnt runs from 1 to 100 and resets to 0 on reaching 101, keeping the bar
                    ' value within 0 to 100.
                    cnt = 0
                End If
                'プログレスバーの値を設定
                frm_Progress.pgb_進行状況.Value = cnt
                frm_Progress.pgb_進行状況.Refresh()
            End While
            Parser.Close()      'ファイルクローズ

            ' The write pass runs only when no record failed, so one bad record blocks the whole
            ' file.
            If (Input_NG_Count = 0) Then
                'ファイルオープン
                Parser = New Microsoft.VisualBasic.FileIO.TextFieldParser( _
                                処理ファイル名, System.Text.Encoding.Default)
                Parser.TextFieldType = FileIO.FieldType.Delimited          'ファイル形式(区切り文字)
                Parser.SetDelimiters(",")                                  'デリミッタ(,)

                ' CN接続
                CN.Open(clsAppConfig.GetDB接続文字列)

                ' トランザクション開始
                CN.BeginTrans()
                トランザクション中 = True

                ' Every record is written on one connection in one transaction, committed after
                ' the loop. An exception on any record leaves トランザクション中 set, and the Finally block
                ' rolls back every row written so far.
                While Not Parser.EndOfData
                    'row()にファイルの中身をaddしていく
                    Dim row() As String = Parser.ReadFields()

                    ' For each record, the model-number fields are written before the single-item
                    ' fields.
                    Fs_商品マスタ更新_カタログ型番項目(CN, row)                    'カタログ型番項目更新
                    Fs_商品マスタ更新_カタログ単品項目(CN, row)                    'カタログ単品項目更新

                    ' The bar then shows percent done. Example: 37 of 200 records gives 18.5,
                    ' which CInt rounds to the even value 18.
                    cnt_ConductRecords += 1

                    ' カウント標示
                    frm_Progress.pgb_進行状況.Value = CInt(cnt_ConductRecords / cnt_ファイルレコード * 100)
                    frm_Progress.pgb_進行状況.Refresh()
                End While

                ' コミット
                CN.CommitTrans()
                トランザクション中 = False

                ' CN切断
                CN.Close()

                ' ファイルクローズ
                Parser.Close()
            End If

            'カウント表示
            Lbl_OkCount_Value.Text = Input_OK_Count.ToString + "件"
            Lbl_ErrCount_Value.Text = Input_NG_Count.ToString + "件"
            Lbl_Input_Value.Text = cnt_ConductRecords.ToString + "件"

            'プログレスバーを閉じる
            frm_Progress.Close()

            ' Any error count shows rE2024. Otherwise, written records show the success message. A
            ' file with no records at all reaches the last branch and is reported as a format
            ' error.
            If (Input_NG_Count <> 0) Then
                'エラーがあった時
                CsShowErrMessage("rE2024：入力データチェックにてエラーがありました。エラー内容を確認し、修正後再度取込みを行なって下さい。", String.Empty)
            ElseIf cnt_ConductRecords <> 0 Then
                CsShowInfomationMessage("rI1001：処理が終了しました。", String.Empty)
            Else
                CsShowErrMessage("rE1034：ファイルフォーマットが正しくありません。", String.Empty) 'フォーマットエラー()
            End If
        Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
            ' TextFieldParser raises this for a line it cannot split. The labels show the counts
            ' reached up to that line, and since no transaction commits in that case, the write
            ' pass leaves nothing behind.
            Lbl_OkCount_Value.Text = Input_OK_Count.ToString + "件"
            Lbl_ErrCount_Value.Text = Input_NG_Count.ToString + "件"
            Lbl_Input_Value.Text = cnt_ConductRecords.ToString + "件"
            CsShowErrMessage("rE2036：選択されたファイルをＣＳＶとして認識できませんでした。" & vbCrLf & "ファイルを確認してください。", String.Empty)
            frm_Progress.Close()
        Catch ex As Exception
            Lbl_OkCount_Value.Text = Input_OK_Count.ToString + "件"
            Lbl_ErrCount_Value.Text = Input_NG_Count.ToString + "件"
            Lbl_Input_Value.Text = cnt_ConductRecords.ToString + "件"
            frm_Progress.CsShowExceptionMessage(ex)
            frm_Progress.Close()
        Finally
            ' The Finally block runs on every path. It rolls back only a transaction still open,
            ' so commits already made are untouched.
            If Parser IsNot Nothing Then Parser.Close()
            If CN.State <> ADODB.ObjectStateEnum.adStateClosed Then
                If トランザクション中 Then CN.RollbackTrans()
                CN.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same two-pass flow for a 4-field colour CSV. The check pass uses no database
    ''' connection, and the write pass calls only Fs_カラーマスタ更新_カラーマスタ項目.
    ''' </summary>
    Public Sub PurColorMstUpdate(ByVal 処理ファイル名 As String)
        Dim Err_Flg As Boolean = False
        Dim v_ErrFlg As Boolean = False
        Dim c_ErrFlg As Boolean = False
        Dim cnt_ファイルレコード As Long = 0
        Dim cnt_ConductRecords As Long = 0
        Dim Input_NG_Count As Long = 0
        Dim Input_OK_Count As Long = 0
        Dim cnt As Integer = 0
        Dim frm_Progress As New frmProgress

        frm_Progress.Show()
        frm_Progress.Lbl_状況.Text = "カラーマスタデータチェック中"
        frm_Progress.Refresh()
        Dim Parser As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim CN As New ADODB.Connection
        Dim トランザクション中 As Boolean = False

        Try
            Parser = New Microsoft.VisualBasic.FileIO.TextFieldParser( _
                           処理ファイル名, System.Text.Encoding.Default)
            Parser.TextFieldType = FileIO.FieldType.Delimited          'ファイル形式(区切り文字)
            Parser.SetDelimiters(",")                                  'デリミッタ(,)

            'エラーチェック
            While Not Parser.EndOfData

                cnt_ファイルレコード += 1                                     'レコード数カウント

                'row()にファイルの中身をaddしていく
                Dim row() As String = Parser.ReadFields()
                'レコードあたりの項目数チェック
                If row.Count <> 4 Then
                    Err_Flg = True
                    Lbx_ErrBox.Items.Add(cnt_ファイルレコード & "レコード目の項目数が正しくありません。(項目数:" & row.Count & ")")
                Else
                    ' "半角数字チェック"
                    ColorCheckDNumber(row, v_ErrFlg, cnt_ファイルレコード)
                    ' "属性チェック"
                    ColorCheckType(row, c_ErrFlg, cnt_ファイルレコード)
                End If

                If Err_Flg = True Or v_ErrFlg = True Or c_ErrFlg = True Then
                    Input_NG_Count += 1
                Else
                    Input_OK_Count += 1
                End If

                'エラーカウントのリセット
                Err_Flg = False
                v_ErrFlg = False
                c_ErrFlg = False

                'サイクルカウントのインクリメント
                cnt += 1
                '100回までサイクルカウントアップ
                If cnt > 100 Then
                    cnt = 0
                End If
                'プログレスバーの値を設定
                frm_Progress.pgb_進行状況.Value = cnt
                frm_Progress.pgb_進行状況.Refresh()
            End While


            Parser.Close()      'ファイルクローズ

            ' Colour rows are written only if every record passed the checks.
            If (Input_NG_Count = 0) Then
                'ファイルオープン
                Parser = New Microsoft.VisualBasic.FileIO.TextFieldParser( _
                                処理ファイル名, System.Text.Encoding.Default)
                Parser.TextFieldType = FileIO.FieldType.Delimited          'ファイル形式(区切り文字)
                Parser.SetDelimiters(",")                                  'デリミッタ(,)

                ' A fresh connection object replaces CN before opening, and the Finally block
                ' inspects this same object.
                CN = New ADODB.Connection

                ' CN接続
                CN.Open(clsAppConfig.GetDB接続文字列)

                ' トランザクション開始
                CN.BeginTrans()
                トランザクション中 = True


                While Not Parser.EndOfData
                    'row()にファイルの中身をaddしていく
                    Dim row() As String = Parser.ReadFields()

                    ' Each record inserts or updates one colour master row within the shared
                    ' transaction.
                    Fs_カラーマスタ更新_カラーマスタ項目(CN, row)

                    cnt_ConductRecords += 1

                    ' カウント標示
                    frm_Progress.pgb_進行状況.Value = CInt(cnt_ConductRecords / cnt_ファイルレコード * 100)
                    frm_Progress.pgb_進行状況.Refresh()
                End While

                ' コミット
                CN.CommitTrans()
                トランザクション中 = False

                ' CN切断
                CN.Close()

                ' ファイルクローズ
                Parser.Close()
            End If

            'カウント表示
            Lbl_OkCount_Value.Text = Input_OK_Count.ToString + "件"
            Lbl_ErrCount_Value.Text = Input_NG_Count.ToString + "件"
            Lbl_Input_Value.Text = cnt_ConductRecords.ToString + "件"

            'プログレスバーを閉じる
            frm_Progress.Close()

            ' This follows the same order as the product import: errors first, then success when
            ' rows were written, and a format error for an empty file.
            If (Input_NG_Count <> 0) Then
                'エラーがあった時
                CsShowErrMessage("rE2024：入力データチェックにてエラーがありました。エラー内容を確認し、修正後再度取込みを行なって下さい。", String.Empty)
            ElseIf cnt_ConductRecords <> 0 Then
                CsShowInfomationMessage("rI1001：処理が終了しました。", String.Empty)
            Else
                CsShowErrMessage("rE1034：ファイルフォーマットが正しくありません。", String.Empty) 'フォーマットエラー()
            End If
        Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
            Lbl_OkCount_Value.Text = Input_OK_Count.ToString + "件"
            Lbl_ErrCount_Value.Text = Input_NG_Count.ToString + "件"
            Lbl_Input_Value.Text = cnt_ConductRecords.ToString + "件"
            CsShowErrMessage("rE2036：選択されたファイルをＣＳＶとして認識できませんでした。" & vbCrLf & "ファイルを確認してください。", String.Empty)
            frm_Progress.Close()
        Catch ex As Exception
            Lbl_OkCount_Value.Text = Input_OK_Count.ToString + "件"
            Lbl_ErrCount_Value.Text = Input_NG_Count.ToString + "件"
            Lbl_Input_Value.Text = cnt_ConductRecords.ToString + "件"
            frm_Progress.CsShowExceptionMessage(ex)
            frm_Progress.Close()
        Finally
            If Parser IsNot Nothing Then Parser.Close()
            ' CN is created at declaration, so it is never Nothing here. It is rolled back only
            ' when the write pass failed mid-transaction.
            If CN.State <> ADODB.ObjectStateEnum.adStateClosed Then
                If トランザクション中 Then CN.RollbackTrans()
                CN.Close()
            End If
        End Try
    End Sub

#End Region
End Class
