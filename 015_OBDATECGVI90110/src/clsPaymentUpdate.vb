' Imports a comma-delimited payment-notice file into three database tables in two passes over the
' same file. The first pass only counts rows and stops with code X001 at the first row whose field
' count is not 65, and then nothing is written to the database. The second pass runs inside one
' ADO transaction. For every row it upserts a detail record, and when the row's key differs from
' the previous row's it first upserts the corporate header and the store header. The result
' structure carries the processed count, a return code (X000 success, X001 bad field count, X999
' exception) and a message.
Imports OBDATEC.FW.SystemInfo.clsSystemStructure
Public Class clsPaymentUpdate

    ''' <summary>
    ''' Exact number of fields every record must have; the highest enum position read is 64, so this
    ''' check also keeps every Row(...) lookup inside the array.
    ''' </summary>
    Private Const C_支払案内項目数 As Long = 65

    ''' <summary>
    ''' Zero-based field positions within one parsed record, used directly as array indexes;
    ''' positions 0 to 20 are never read by this class.
    ''' </summary>
    Private Enum 支払案内メッセージ
        百貨店企業ＧＬＮ = 21
        百貨店企業コード = 22
        百貨店企業名 = 23
        仕入企業ＧＬＮ = 24
        仕入企業コード = 25
        仕入企業名 = 26
        支払法人ＧＬＮ = 27
        支払法人名 = 28
        買掛金支払対象期間開始日 = 29
        買掛金支払対象期間終了日 = 30
        買掛金支払日 = 31
        買掛締日 = 32
        前回繰越高 = 33
        臨時払金額 = 34
        仕入高合計 = 35
        返品高合計 = 36
        その他合計 = 37
        今回支払高 = 38
        次回繰越高 = 39
        仕入企業事業所ＧＬＮ = 40
        仕入企業事業所コード = 41
        計上店舗ＧＬＮ = 42
        計上店舗名 = 43
        仕入高店舗合計 = 44
        返品高店舗合計 = 45
        その他店舗合計 = 46
        データ処理番号 = 47
        仕入取引区分 = 48
        支払案内形態区分 = 49
        買掛計上日 = 50
        伝票番号_仕入_返品 = 51
        品別番号 = 52
        百貨店商品コード = 53
        百貨店商品補助コード = 54
        取引条件コード = 55
        原価率 = 56
        支払案内補助コード = 57
        支払案内補助名 = 58
        支払案内摘要１ = 59
        支払案内摘要２ = 60
        支払案内摘要３ = 61
        支払金額 = 62
        買掛計上伝票消費税金額合計 = 63
        買掛計上伝票売価金額合計 = 64
    End Enum

    ''' <summary>
    ''' Validates and then imports the file named by the argument, showing a progress form
    ''' throughout. The function name serves as the result variable, so its members are filled in
    ''' and that structure is returned on every path. The database is opened only if every row
    ''' passes the field-count check.
    ''' </summary>
    Public Shared Function PaymentUpdate(ByVal 処理ファイル名 As String) As 処理結果

        '----------------------------------------
        '支払案内確認処理
        '----------------------------------------
        Dim Abort As Boolean = False
        ' RowCount is the number of records read in the first pass and becomes the denominator for
        ' second-pass progress; ImportCount counts rows handed to the detail upsert.
        Dim RowCount As Long = 0
        Dim ImportCount As Long = 0
        ' The first pass has no known total, so this counter only cycles from 1 to 100 and wraps
        ' to 0 to show activity.
        Dim ProgressCount As Integer = 0
        Dim frm As New frmProgress
        frm.Show()

        '作業TEMPファイル読込
        frm.Lbl_状況.Text = "支払案内データチェック中"
        frm.Refresh()

        ' 初期値設定
        PaymentUpdate.ExecCount = 0
        PaymentUpdate.ReturnCode = ""
        PaymentUpdate.ErrorMessage = ""

        ' Declared outside Try so the Catch block can close the parser and roll back the
        ' connection if either was created.
        Dim tfp As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim cn As ADODB.Connection = Nothing
        Try
            ' Reads with the system default encoding; the second pass opens the file the same way
            ' so both passes see identical fields.
            tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)

            tfp.TextFieldType = FileIO.FieldType.Delimited
            tfp.SetDelimiters(",")

            ' Reads every record only to count it and check its width; on a bad record the loop
            ' stops with RowCount equal to that record's number.
            While Not tfp.EndOfData
                RowCount = RowCount + 1
                Dim Row As String() = tfp.ReadFields()
                'レコード項目数チェック
                If Row.Count <> C_支払案内項目数 Then
                    Abort = True
                    PaymentUpdate.ExecCount = 0
                    PaymentUpdate.ReturnCode = "X001"
                    PaymentUpdate.ErrorMessage = CStr(RowCount) & "レコード目の項目数が正しくありません。(項目数:" & Row.Count & ")"
                    Exit While
                End If

                '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
                ProgressCount = ProgressCount + 1
                ' Keeps the bar value between 0 and 100.
                If ProgressCount > 100 Then ProgressCount = 0
                frm.pgb_進行状況.Value = ProgressCount
                frm.pgb_進行状況.Refresh()
                '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
            End While
            ' TextFieldParser reads forward only, so it is closed here and a new parser is opened
            ' for the second pass.
            tfp.Close()

            ' The second pass runs only when every record had 65 fields.
            If Abort = False Then
                '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
                tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)

                tfp.TextFieldType = FileIO.FieldType.Delimited
                tfp.SetDelimiters(",")

                ' Key of the previous row for break checks: the first four identify a corporate
                ' header, and adding the store GLN identifies a store header.
                Dim Wk支払案内ヘダー法人百貨店企業ＧＬＮ As String = String.Empty
                Dim Wk支払案内ヘダー法人仕入企業ＧＬＮ As String = String.Empty
                Dim Wk支払案内ヘダー法人支払法人ＧＬＮ As String = String.Empty
                Dim Wk支払案内ヘダー法人買掛締日 As String = String.Empty
                Dim Wk支払案内ヘダー計上店舗ＧＬＮ As String = String.Empty

                'ワークテーブル本登録処理(ブレイクチェック)
                'DB接続文字列とオープン
                cn = New ADODB.Connection
                ' All writes share this connection and one transaction, so an exception anywhere
                ' in the loop leads to rollback of every row of the file in the Catch block.
                cn.Open(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
                cn.BeginTrans()

                ' Cleared before the loop so the break check starts without a previous key.
                Wk支払案内ヘダー法人百貨店企業ＧＬＮ = ""
                Wk支払案内ヘダー法人仕入企業ＧＬＮ = ""
                Wk支払案内ヘダー法人支払法人ＧＬＮ = ""
                Wk支払案内ヘダー法人買掛締日 = ""
                Wk支払案内ヘダー計上店舗ＧＬＮ = ""

                ' Example: three rows whose corporate keys are A, A, B with the same store: row 1
                ' upserts both headers and its detail, row 2 only its detail, row 3 both headers
                ' again. The comparison is only with the immediately preceding row, so an unsorted
                ' file upserts the same header more than once, which the upsert handles by
                ' updating the existing row.
                Do Until tfp.EndOfData
                    Dim Row As String() = tfp.ReadFields()

                    '支払案内ヘダー_法人登録更新
                    If Wk支払案内ヘダー法人百貨店企業ＧＬＮ <> Row(支払案内メッセージ.百貨店企業ＧＬＮ) Or _
                        Wk支払案内ヘダー法人仕入企業ＧＬＮ <> Row(支払案内メッセージ.仕入企業ＧＬＮ) Or _
                        Wk支払案内ヘダー法人支払法人ＧＬＮ <> Row(支払案内メッセージ.支払法人ＧＬＮ) Or _
                        Wk支払案内ヘダー法人買掛締日 <> Row(支払案内メッセージ.買掛締日) Then
                        Fs_支払案内ヘダー_法人登録更新(cn, Row)
                    End If

                    '支払案内ヘダー_計上店舗登録更新
                    If Wk支払案内ヘダー法人百貨店企業ＧＬＮ <> Row(支払案内メッセージ.百貨店企業ＧＬＮ) Or _
                        Wk支払案内ヘダー法人仕入企業ＧＬＮ <> Row(支払案内メッセージ.仕入企業ＧＬＮ) Or _
                        Wk支払案内ヘダー法人支払法人ＧＬＮ <> Row(支払案内メッセージ.支払法人ＧＬＮ) Or _
                        Wk支払案内ヘダー法人買掛締日 <> Row(支払案内メッセージ.買掛締日) Or _
                        Wk支払案内ヘダー計上店舗ＧＬＮ <> Row(支払案内メッセージ.計上店舗ＧＬＮ) Then
                        Fs_支払案内ヘダー_計上店舗登録更新(cn, Row)
                    End If

                    '支払案内明細登録更新
                    Fs_支払案内明細登録更新(cn, Row)

                    ImportCount = ImportCount + 1

                    ' Remember this row's key for the next row's comparison; this must come after
                    ' the upserts, or the break checks above would always see equal keys.
                    Wk支払案内ヘダー法人百貨店企業ＧＬＮ = Row(支払案内メッセージ.百貨店企業ＧＬＮ)
                    Wk支払案内ヘダー法人仕入企業ＧＬＮ = Row(支払案内メッセージ.仕入企業ＧＬＮ)
                    Wk支払案内ヘダー法人支払法人ＧＬＮ = Row(支払案内メッセージ.支払法人ＧＬＮ)
                    Wk支払案内ヘダー法人買掛締日 = Row(支払案内メッセージ.買掛締日)
                    Wk支払案内ヘダー計上店舗ＧＬＮ = Row(支払案内メッセージ.計上店舗ＧＬＮ)


                    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
                    frm.pgb_進行状況.Value = CInt(ImportCount / RowCount * 100)
                    frm.pgb_進行状況.Refresh()
                    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■

                Loop
                ' コミットと終了処理
                cn.CommitTrans()
                cn.Close()
                tfp.Close()


                ' 処理結果の設定
                PaymentUpdate.ExecCount = ImportCount
                PaymentUpdate.ReturnCode = "X000"
                PaymentUpdate.ErrorMessage = "正常終了"
                '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■

            End If
            ' Reached by both the X001 path and the success path.
            frm.Close()
            Return PaymentUpdate
        Catch ex As Exception
            ' Roll back only if the connection reached the open state, since BeginTrans follows
            ' Open; an exception in the first pass leaves cn as Nothing.
            If tfp IsNot Nothing Then tfp.Close()
            If cn IsNot Nothing AndAlso cn.State = ADODB.ObjectStateEnum.adStateOpen Then
                cn.RollbackTrans()
                cn.Close()
            End If
            ' The exception is shown to the user through the progress form before it closes.
            frm.CsShowExceptionMessage(ex)
            frm.Close()
            '処理結果の設定
            PaymentUpdate.ExecCount = ImportCount           ' 処理件数
            PaymentUpdate.ReturnCode = "X999"               ' 返却コード：X999,X001,X000,W999,W002,W001,W000
            PaymentUpdate.ErrorMessage = "例外発生:" & ex.Message ' エラーメッセージ（１件のみ）

            ' 処理結果を返す
            Return PaymentUpdate

        End Try

    End Function

    ''' <summary>
    ''' Appends one unnamed input parameter of size 255. The SQL uses positional ? markers, so the
    ''' call order must match the marker order in the WHERE clause. The value is always passed as a
    ''' string with the given ADO type.
    ''' </summary>
    Private Shared Sub Fs_パラメータ追加(ByVal cmd As ADODB.Command, ByVal 型 As ADODB.DataTypeEnum, ByVal 値 As String)
        cmd.Parameters.Append(cmd.CreateParameter("", 型, ADODB.ParameterDirectionEnum.adParamInput, 255, 値))
    End Sub

    ''' <summary>
    ''' Upserts one corporate header row keyed by department-store GLN, supplier GLN, payer GLN and
    ''' closing date. The row is opened with a dynamic cursor and pessimistic locking so it can be
    ''' edited in place and saved with Update.
    ''' </summary>
    Private Shared Sub Fs_支払案内ヘダー_法人登録更新(ByVal CN As ADODB.Connection, ByVal row As String())
        Dim StrSQL As New System.Text.StringBuilder
        Dim kstrSQL As String = String.Empty
        Dim rs As New ADODB.Recordset
        StrSQL.Append("SELECT * FROM 支払案内ヘダー_法人 ")
        StrSQL.Append("WHERE  百貨店企業ＧＬＮ   = ? AND ")
        StrSQL.Append("       仕入企業ＧＬＮ     = ? AND ")
        StrSQL.Append("       支払法人ＧＬＮ     = ? AND ")
        StrSQL.Append("       買掛締日           = ?")
        kstrSQL = StrSQL.ToString

        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = CN
        cmd.CommandText = kstrSQL
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.百貨店企業ＧＬＮ))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.仕入企業ＧＬＮ))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.支払法人ＧＬＮ))
        ' The closing date is bound as a date parameter, while the GLNs are bound as wide strings.
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adDate, row(支払案内メッセージ.買掛締日))

        rs.Open(cmd, , ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        '該当データがない場合追加
        If rs.EOF Then
            rs.AddNew()
            rs.Fields("百貨店企業ＧＬＮ").Value = row(支払案内メッセージ.百貨店企業ＧＬＮ)
            rs.Fields("百貨店企業コード").Value = row(支払案内メッセージ.百貨店企業コード)
            rs.Fields("百貨店企業名").Value = row(支払案内メッセージ.百貨店企業名)
            rs.Fields("仕入企業ＧＬＮ").Value = row(支払案内メッセージ.仕入企業ＧＬＮ)
            rs.Fields("仕入企業コード").Value = row(支払案内メッセージ.仕入企業コード)
            rs.Fields("仕入企業名").Value = row(支払案内メッセージ.仕入企業名)
            rs.Fields("支払法人ＧＬＮ").Value = row(支払案内メッセージ.支払法人ＧＬＮ)
            rs.Fields("支払法人名").Value = row(支払案内メッセージ.支払法人名)
            rs.Fields("買掛金支払対象期間開始日").Value = row(支払案内メッセージ.買掛金支払対象期間開始日)
            rs.Fields("買掛金支払対象期間終了日").Value = row(支払案内メッセージ.買掛金支払対象期間終了日)
            rs.Fields("買掛金支払日").Value = row(支払案内メッセージ.買掛金支払日)
            rs.Fields("買掛締日").Value = row(支払案内メッセージ.買掛締日)
            rs.Fields("前回繰越高").Value = row(支払案内メッセージ.前回繰越高)
            rs.Fields("臨時払金額").Value = row(支払案内メッセージ.臨時払金額)
            rs.Fields("仕入高合計").Value = row(支払案内メッセージ.仕入高合計)
            rs.Fields("返品高合計").Value = row(支払案内メッセージ.返品高合計)
            rs.Fields("その他合計").Value = row(支払案内メッセージ.その他合計)
            rs.Fields("今回支払高").Value = row(支払案内メッセージ.今回支払高)
            rs.Fields("次回繰越高").Value = row(支払案内メッセージ.次回繰越高)
            rs.Fields("仕入企業事業所ＧＬＮ").Value = row(支払案内メッセージ.仕入企業事業所ＧＬＮ)
            rs.Fields("仕入企業事業所コード").Value = row(支払案内メッセージ.仕入企業事業所コード)
            rs.Fields("初回作成日").Value = Now()
            rs.Fields("最終更新日").Value = Now()
        Else
            '該当データがある場合更新
            rs.Fields("百貨店企業コード").Value = row(支払案内メッセージ.百貨店企業コード)
            rs.Fields("百貨店企業名").Value = row(支払案内メッセージ.百貨店企業名)
            rs.Fields("仕入企業コード").Value = row(支払案内メッセージ.仕入企業コード)
            rs.Fields("仕入企業名").Value = row(支払案内メッセージ.仕入企業名)
            rs.Fields("支払法人名").Value = row(支払案内メッセージ.支払法人名)
            rs.Fields("買掛金支払対象期間開始日").Value = row(支払案内メッセージ.買掛金支払対象期間開始日)
            rs.Fields("買掛金支払対象期間終了日").Value = row(支払案内メッセージ.買掛金支払対象期間終了日)
            rs.Fields("買掛金支払日").Value = row(支払案内メッセージ.買掛金支払日)
            rs.Fields("前回繰越高").Value = row(支払案内メッセージ.前回繰越高)
            rs.Fields("臨時払金額").Value = row(支払案内メッセージ.臨時払金額)
            rs.Fields("仕入高合計").Value = row(支払案内メッセージ.仕入高合計)
            rs.Fields("返品高合計").Value = row(支払案内メッセージ.返品高合計)
            rs.Fields("その他合計").Value = row(支払案内メッセージ.その他合計)
            rs.Fields("今回支払高").Value = row(支払案内メッセージ.今回支払高)
            rs.Fields("次回繰越高").Value = row(支払案内メッセージ.次回繰越高)
            rs.Fields("仕入企業事業所ＧＬＮ").Value = row(支払案内メッセージ.仕入企業事業所ＧＬＮ)
            rs.Fields("仕入企業事業所コード").Value = row(支払案内メッセージ.仕入企業事業所コード)
            rs.Fields("最終更新日").Value = Now()

        End If

        ' Writes either the new row or the edits within the caller's transaction.
        rs.Update()
        rs.Close()
    End Sub
    ''' <summary>
    ''' Upserts one store header row, keyed by the four corporate-header keys plus the store GLN,
    ''' with the same select-then-add-or-edit pattern as the corporate header.
    ''' </summary>
    Private Shared Sub Fs_支払案内ヘダー_計上店舗登録更新(ByVal CN As ADODB.Connection, ByVal row As String())
        Dim StrSQL As New System.Text.StringBuilder
        Dim kstrSQL As String = String.Empty
        Dim rs As New ADODB.Recordset
        StrSQL.Append("SELECT * FROM 支払案内ヘダー_計上店舗 ")
        StrSQL.Append("WHERE  百貨店企業ＧＬＮ   = ? AND ")
        StrSQL.Append("       仕入企業ＧＬＮ     = ? AND ")
        StrSQL.Append("       支払法人ＧＬＮ     = ? AND ")
        StrSQL.Append("       買掛締日           = ? AND ")
        StrSQL.Append("       計上店舗ＧＬＮ     = ?")
        kstrSQL = StrSQL.ToString

        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = CN
        cmd.CommandText = kstrSQL
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.百貨店企業ＧＬＮ))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.仕入企業ＧＬＮ))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.支払法人ＧＬＮ))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adDate, row(支払案内メッセージ.買掛締日))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.計上店舗ＧＬＮ))

        rs.Open(cmd, , ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        '該当データがない場合追加
        If rs.EOF Then
            rs.AddNew()
            rs.Fields("百貨店企業ＧＬＮ").Value = row(支払案内メッセージ.百貨店企業ＧＬＮ)
            rs.Fields("仕入企業ＧＬＮ").Value = row(支払案内メッセージ.仕入企業ＧＬＮ)
            rs.Fields("支払法人ＧＬＮ").Value = row(支払案内メッセージ.支払法人ＧＬＮ)
            rs.Fields("買掛締日").Value = row(支払案内メッセージ.買掛締日)
            rs.Fields("計上店舗ＧＬＮ").Value = row(支払案内メッセージ.計上店舗ＧＬＮ)
            rs.Fields("計上店舗名").Value = row(支払案内メッセージ.計上店舗名)
            ' Store totals that are empty or all spaces are stored as NULL. For example, a field
            ' of three spaces trims to nothing and becomes DBNull, while a non-blank value is
            ' assigned as read.
            rs.Fields("仕入高店舗合計").Value = IIf(Trim(row(支払案内メッセージ.仕入高店舗合計)) = "", DBNull.Value, row(支払案内メッセージ.仕入高店舗合計))
            rs.Fields("返品高店舗合計").Value = IIf(Trim(row(支払案内メッセージ.返品高店舗合計)) = "", DBNull.Value, row(支払案内メッセージ.返品高店舗合計))
            rs.Fields("その他店舗合計").Value = IIf(Trim(row(支払案内メッセージ.その他店舗合計)) = "", DBNull.Value, row(支払案内メッセージ.その他店舗合計))
            rs.Fields("初回作成日").Value = Now()
            rs.Fields("最終更新日").Value = Now()
        Else
            '該当データがある場合更新
            rs.Fields("計上店舗名").Value = row(支払案内メッセージ.計上店舗名)
            rs.Fields("仕入高店舗合計").Value = IIf(Trim(row(支払案内メッセージ.仕入高店舗合計)) = "", DBNull.Value, row(支払案内メッセージ.仕入高店舗合計))
            rs.Fields("返品高店舗合計").Value = IIf(Trim(row(支払案内メッセージ.返品高店舗合計)) = "", DBNull.Value, row(支払案内メッセージ.返品高店舗合計))
            rs.Fields("その他店舗合計").Value = IIf(Trim(row(支払案内メッセージ.その他店舗合計)) = "", DBNull.Value, row(支払案内メッセージ.その他店舗合計))
            rs.Fields("最終更新日").Value = Now()
        End If

        rs.Update()
        rs.Close()
    End Sub
    ''' <summary>
    ''' Upserts one detail row keyed by the store-header keys plus the data processing number. Each
    ''' record in the file maps to at most one detail row.
    ''' </summary>
    Private Shared Sub Fs_支払案内明細登録更新(ByVal CN As ADODB.Connection, ByVal row As String())
        Dim StrSQL As New System.Text.StringBuilder
        Dim kstrSQL As String = String.Empty
        Dim rs As New ADODB.Recordset
        StrSQL.Append("SELECT * FROM 支払案内明細 ")
        StrSQL.Append("WHERE  百貨店企業ＧＬＮ = ? AND ")
        StrSQL.Append("       仕入企業ＧＬＮ   = ? AND ")
        StrSQL.Append("       支払法人ＧＬＮ   = ? AND ")
        StrSQL.Append("       買掛締日         = ? AND ")
        StrSQL.Append("       計上店舗ＧＬＮ   = ? AND ")
        StrSQL.Append("       データ処理番号   = ?")
        kstrSQL = StrSQL.ToString

        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = CN
        cmd.CommandText = kstrSQL
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.百貨店企業ＧＬＮ))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.仕入企業ＧＬＮ))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.支払法人ＧＬＮ))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adDate, row(支払案内メッセージ.買掛締日))
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adVarWChar, row(支払案内メッセージ.計上店舗ＧＬＮ))
        ' The data processing number is bound as a double, unlike the string and date keys before
        ' it.
        Fs_パラメータ追加(cmd, ADODB.DataTypeEnum.adDouble, row(支払案内メッセージ.データ処理番号))

        rs.Open(cmd, , ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        '該当データがない場合追加
        If rs.EOF Then
            rs.AddNew()
            rs.Fields("百貨店企業ＧＬＮ").Value = row(支払案内メッセージ.百貨店企業ＧＬＮ)
            rs.Fields("仕入企業ＧＬＮ").Value = row(支払案内メッセージ.仕入企業ＧＬＮ)
            rs.Fields("支払法人ＧＬＮ").Value = row(支払案内メッセージ.支払法人ＧＬＮ)
            rs.Fields("買掛締日").Value = row(支払案内メッセージ.買掛締日)
            rs.Fields("計上店舗ＧＬＮ").Value = row(支払案内メッセージ.計上店舗ＧＬＮ)
            rs.Fields("データ処理番号").Value = row(支払案内メッセージ.データ処理番号)
            rs.Fields("仕入取引区分").Value = row(支払案内メッセージ.仕入取引区分)
            rs.Fields("支払案内形態区分").Value = row(支払案内メッセージ.支払案内形態区分)
            rs.Fields("買掛計上日").Value = row(支払案内メッセージ.買掛計上日)
            rs.Fields("伝票番号_仕入_返品").Value = row(支払案内メッセージ.伝票番号_仕入_返品)
            rs.Fields("品別番号").Value = row(支払案内メッセージ.品別番号)
            rs.Fields("百貨店商品コード").Value = row(支払案内メッセージ.百貨店商品コード)
            rs.Fields("百貨店商品補助コード").Value = row(支払案内メッセージ.百貨店商品補助コード)
            rs.Fields("取引条件コード").Value = row(支払案内メッセージ.取引条件コード)
            ' Here only the cost rate and the sale-price total are converted from blank to NULL;
            ' the other fields are assigned as read.
            rs.Fields("原価率").Value = IIf(Trim(row(支払案内メッセージ.原価率)) = "", DBNull.Value, row(支払案内メッセージ.原価率))
            rs.Fields("支払案内補助コード").Value = row(支払案内メッセージ.支払案内補助コード)
            rs.Fields("支払案内補助名").Value = row(支払案内メッセージ.支払案内補助名)
            rs.Fields("支払案内摘要１").Value = row(支払案内メッセージ.支払案内摘要１)
            rs.Fields("支払案内摘要２").Value = row(支払案内メッセージ.支払案内摘要２)
            rs.Fields("支払案内摘要３").Value = row(支払案内メッセージ.支払案内摘要３)
            rs.Fields("支払金額").Value = row(支払案内メッセージ.支払金額)
            rs.Fields("買掛計上伝票消費税金額合計").Value = row(支払案内メッセージ.買掛計上伝票消費税金額合計)
            rs.Fields("買掛計上伝票売価金額合計").Value = IIf(Trim(row(支払案内メッセージ.買掛計上伝票売価金額合計)) = "", DBNull.Value, row(支払案内メッセージ.買掛計上伝票売価金額合計))
            ' New details start unconfirmed.
            rs.Fields("確認").Value = False
            rs.Fields("初回作成日").Value = Now()
            rs.Fields("最終更新日").Value = Now()
        Else
            '該当データがある場合更新
            rs.Fields("仕入取引区分").Value = row(支払案内メッセージ.仕入取引区分)
            rs.Fields("支払案内形態区分").Value = row(支払案内メッセージ.支払案内形態区分)
            rs.Fields("買掛計上日").Value = row(支払案内メッセージ.買掛計上日)
            rs.Fields("伝票番号_仕入_返品").Value = row(支払案内メッセージ.伝票番号_仕入_返品)
            rs.Fields("品別番号").Value = row(支払案内メッセージ.品別番号)
            rs.Fields("百貨店商品コード").Value = row(支払案内メッセージ.百貨店商品コード)
            rs.Fields("百貨店商品補助コード").Value = row(支払案内メッセージ.百貨店商品補助コード)
            rs.Fields("取引条件コード").Value = row(支払案内メッセージ.取引条件コード)
            rs.Fields("原価率").Value = IIf(Trim(row(支払案内メッセージ.原価率)) = "", DBNull.Value, row(支払案内メッセージ.原価率))
            rs.Fields("支払案内補助コード").Value = row(支払案内メッセージ.支払案内補助コード)
            rs.Fields("支払案内補助名").Value = row(支払案内メッセージ.支払案内補助名)
            rs.Fields("支払案内摘要１").Value = row(支払案内メッセージ.支払案内摘要１)
            rs.Fields("支払案内摘要２").Value = row(支払案内メッセージ.支払案内摘要２)
            rs.Fields("支払案内摘要３").Value = row(支払案内メッセージ.支払案内摘要３)
            rs.Fields("支払金額").Value = row(支払案内メッセージ.支払金額)
            rs.Fields("買掛計上伝票消費税金額合計").Value = row(支払案内メッセージ.買掛計上伝票消費税金額合計)
            rs.Fields("買掛計上伝票売価金額合計").Value = IIf(Trim(row(支払案内メッセージ.買掛計上伝票売価金額合計)) = "", DBNull.Value, row(支払案内メッセージ.買掛計上伝票売価金額合計))
            ' Re-importing an existing detail resets its confirmation flag to False, clearing any
            ' earlier confirmation.
            rs.Fields("確認").Value = False
            rs.Fields("最終更新日").Value = Now()
        End If

        ' Update writes the added or edited row before the recordset is closed.
        rs.Update()
        rs.Close()
    End Sub
End Class
