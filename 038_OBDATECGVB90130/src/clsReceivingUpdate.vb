' Imports a comma-separated file into the 実績ヘダー and 実績明細 tables. ReceivingUpdate reads the file
' twice. The first pass checks each record's field count and asks Fs_実績ヘダー送受信ステータスチェック whether the
' matching header has status 1, stopping at the first failure; the second pass runs inside one
' ADODB transaction. In that pass each kept record goes to Fs_実績明細更新_検品受領, which writes the detail
' row and adds its amounts to the shared totals. When the header key changes, Fs_実績ヘダー更新_検品受領
' writes those totals to the previous slip's header before they are zeroed, and the shared 税区分,
' set by Fs_税区分判定 from each slip's first record, steers how both writers treat prices.
Imports System.Text
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.FW.CommonProc

Public Class clsReceivingUpdate

    ''' <summary>
    ''' Every record must have exactly this many fields (indices 0 to 57); the enum below names only
    ''' indices 21 to 57, the ones this class reads.
    ''' </summary>
    Private Const C_検品受領項目数 As Long = 58

    ''' <summary>
    ''' Zero-based column positions within one parsed record, used to index the string array
    ''' returned by TextFieldParser.ReadFields.
    ''' </summary>
    Private Enum 検品受領メッセージ

        百貨店企業ＧＬＮ = 21
        百貨店企業コード = 22
        百貨店企業名 = 23
        仕入企業ＧＬＮ = 24
        仕入企業コード = 25
        仕入企業名 = 26
        直接納品先ＧＬＮ = 27
        納入先ＧＬＮ = 28
        販売場所コード = 29
        品別番号 = 30
        納品検品日 = 31
        仕入企業事業所ＧＬＮ = 32
        仕入企業事業所コード = 33
        発注伝票番号 = 34
        仕入伝票番号 = 35
        出荷伝票番号 = 36
        データ処理番号 = 37
        発注伝票行番号 = 38
        仕入伝票行番号 = 39
        出荷伝票行番号 = 40
        百貨店商品コード = 41
        百貨店商品補助コード = 42
        取引条件コード = 43
        仕入区分 = 44
        商品コード_ＧＴＩＮ = 45
        取引先型番 = 46
        取引先型番補助 = 47
        商品名称 = 48
        商品名称半角カナ = 49
        小売指示売単価税抜 = 50
        小売指示売単価税込 = 51
        原単価税抜 = 52
        原単価税込 = 53
        発注数量 = 54
        出荷数量 = 55
        納品実検品数量 = 56
        納品受入確定数量 = 57

    End Enum

    ''' <summary>
    ''' Running totals for the slip being processed: Fs_実績明細更新_検品受領 adds to them per line,
    ''' Fs_実績ヘダー更新_検品受領 writes them into the header, and ReceivingUpdate zeroes them at the start
    ''' and after each header write, so the order of those calls decides which slip they describe.
    ''' </summary>
    Private Shared 売価金額合計税抜 As Decimal = 0
    Private Shared 売価金額合計税込 As Decimal = 0
    Private Shared 原価金額合計税抜 As Decimal = 0
    Private Shared 原価金額合計税込 As Decimal = 0
    Private Shared 実検品数量合計 As Decimal = 0
    Private Shared 受入確定数量合計 As Decimal = 0

    ''' <summary>
    ''' Number of records skipped because their order slip number is blank; reported in the success
    ''' message.
    ''' </summary>
    Private Shared 発注伝票番号空データ件数 As Integer = 0
    ''' <summary>
    ''' Tax class of the current slip, "1" or "2" from Fs_税区分判定. It is set before the slip's first
    ''' detail write and read by the detail writer, but the header writer uses it only when
    ''' inserting a new header.
    ''' </summary>
    Private Shared 税区分 As String = ""

    ''' <summary>
    ''' Returns X000 with ExecCount as the number of detail rows written, X001 on a wrong field
    ''' count, X005 when a matching header has status 1, or X999 after an exception, in which case
    ''' the transaction is rolled back. On X001 and X005 nothing is written, because validation ends
    ''' before the update connection is opened.
    ''' </summary>
    Public Shared Function ReceivingUpdate(ByVal 処理ファイル名 As String) As clsSystemStructure.処理結果

        Dim チェックエラー As Boolean = False
        Dim 納品提案未確定エラー As Boolean = False
        Dim 総件数 As Long = 0
        Dim 現在件数 As Long = 0
        Dim i As Integer = 0
        Dim RET As clsSystemStructure.処理結果
        Dim pgb As New frmProgress
        pgb.Show()
        pgb.Lbl_状況.Text = "検品受領データチェック中"
        pgb.Refresh()

        RET.ExecCount = 0
        RET.ReturnCode = ""
        RET.ErrorMessage = ""

        ' Declared outside Try so the Catch block can close the parser and roll back the
        ' connection if either was opened.
        Dim pasobj As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim CN As ADODB.Connection = Nothing
        Try

            ' This first parser is used only for validation and is closed before the data pass
            ' reopens the same file.
            pasobj = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            Dim values As String()
            pasobj.TextFieldType = FileIO.FieldType.Delimited
            pasobj.SetDelimiters(",")

            ' In the validation pass 総件数 counts records read so far, so on an error it is the
            ' 1-based position of the offending record, and after a clean pass it is the total
            ' used for the progress percentage.
            While Not pasobj.EndOfData
                総件数 = 総件数 + 1
                values = pasobj.ReadFields()


                ' Checked before any field is indexed, so the enum positions used by the status
                ' check exist in every record that reaches it.
                If values.Count <> C_検品受領項目数 Then
                    チェックエラー = True
                    RET.ExecCount = 0
                    RET.ReturnCode = "X001"
                    RET.ErrorMessage = CStr(総件数) & "レコード目の項目数が正しくありません。(項目数:" & CStr(values.Count) & ")"
                    Exit While
                End If

                ' Opens a separate connection for every record, so this pass costs one database
                ' round trip per line; any status other than 1, including 0 for no header, lets
                ' the record through.
                If Fs_実績ヘダー送受信ステータスチェック(values) = 1 Then
                    納品提案未確定エラー = True
                    RET.ExecCount = 0
                    RET.ReturnCode = "X005"
                    RET.ErrorMessage = "納品提案未確定の伝票に対して検品受領データが受信されました。(" & CStr(総件数) & "レコード目" & "：発注伝票番号=" & values(検品受領メッセージ.発注伝票番号) & " 行番号=" & values(検品受領メッセージ.発注伝票行番号) & ")"
                    Exit While
                End If

                ' The total is still unknown here, so the bar only cycles: i runs from 1 to 100
                ' and the 101st step resets it to 0.
                i = i + 1
                If i > 100 Then i = 0
                pgb.pgb_進行状況.Value = i
                pgb.pgb_進行状況.Refresh()
            End While
            pasobj.Close()

            ' The data pass runs only when validation found no problem; otherwise RET already
            ' holds the error and falls through to Return.
            If Not (チェックエラー Or 納品提案未確定エラー) Then
                'データ処理開始
                pasobj = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                pasobj.TextFieldType = FileIO.FieldType.Delimited
                pasobj.SetDelimiters(",")

                ' All header and detail writes share this one connection and transaction, so
                ' either the whole file is committed or, through the Catch block, none of it.
                CN = New ADODB.Connection
                CN.Open(clsAppConfig.GetDB接続文字列)
                CN.BeginTrans()

                売価金額合計税抜 = 0
                売価金額合計税込 = 0
                原価金額合計税抜 = 0
                原価金額合計税込 = 0
                実検品数量合計 = 0
                受入確定数量合計 = 0
                発注伝票番号空データ件数 = 0
                ' These 59-slot arrays are only placeholders; both variables are reassigned to
                ' parsed record arrays before they are read.
                Dim writeCSV As String() = New String(58) {}
                Dim prevCSV As String() = New String(58) {}

                If Not pasobj.EndOfData Then

                    While Not pasobj.EndOfData

                        values = pasobj.ReadFields()

                        ' Records with a blank order slip number are counted and skipped: they
                        ' write no detail row, take no part in the key-change check and do not
                        ' advance 現在件数.
                        If Trim(values(検品受領メッセージ.発注伝票番号)) = "" Then
                            発注伝票番号空データ件数 = 発注伝票番号空データ件数 + 1
                        Else

                            writeCSV = values

                            ' For the first kept record prevCSV is set to that same record, so the
                            ' key comparison below finds no change and no header is written for an
                            ' empty group.
                            If 現在件数 = 0 Then

                                prevCSV = values

                                '税区分
                                税区分 = Fs_税区分判定(values)

                            End If

                            ' A slip is identified by department store GLN, supplier GLN and order
                            ' slip number. A slip's records must sit next to each other in the
                            ' file, because a slip split by another slip gets its header written
                            ' once per run, each time with only that run's totals.
                            If writeCSV(検品受領メッセージ.百貨店企業ＧＬＮ) <> prevCSV(検品受領メッセージ.百貨店企業ＧＬＮ) Or _
                             writeCSV(検品受領メッセージ.仕入企業ＧＬＮ) <> prevCSV(検品受領メッセージ.仕入企業ＧＬＮ) Or _
                             writeCSV(検品受領メッセージ.発注伝票番号) <> prevCSV(検品受領メッセージ.発注伝票番号) Then

                                ' The header write comes before the new record's detail write, so
                                ' the totals still hold only the previous slip's lines when they
                                ' are stored.
                                Fs_実績ヘダー更新_検品受領(CN, prevCSV)

                                売価金額合計税抜 = 0
                                売価金額合計税込 = 0
                                原価金額合計税抜 = 0
                                原価金額合計税込 = 0
                                実検品数量合計 = 0
                                受入確定数量合計 = 0
                                ' The tax class is recomputed from the new slip's first record
                                ' before its detail is written, since the detail writer reads the
                                ' shared 税区分.
                                prevCSV = writeCSV
                                '税区分
                                税区分 = Fs_税区分判定(values)

                            End If

                            '実績明細の更新
                            Fs_実績明細更新_検品受領(CN, writeCSV)

                            現在件数 = 現在件数 + 1
                            ' Percentage of validation-pass records written; e.g. 30 of 120 gives
                            ' CInt(25.0) = 25. Skipped blank-slip records are in the total but
                            ' never counted here, so the bar can stop below 100.
                            pgb.pgb_進行状況.Value = CInt(現在件数 / 総件数 * 100)
                            pgb.pgb_進行状況.Refresh()

                        End If
                    End While

                    'ラストレコードの処理
                    Fs_実績ヘダー更新_検品受領(CN, prevCSV)

                End If
                ' Commit happens only after the call above has written the last slip's header,
                ' which no key change would otherwise trigger.
                CN.CommitTrans()
                CN.Close()
                pasobj.Close()

                ' Both branches report success with the same code; only the message differs,
                ' naming how many blank-slip records were skipped.
                If 発注伝票番号空データ件数 = 0 Then
                    RET.ExecCount = 現在件数
                    RET.ReturnCode = "X000"
                    RET.ErrorMessage = "正常終了"
                Else
                    RET.ExecCount = 現在件数
                    RET.ReturnCode = "X000"
                    RET.ErrorMessage = "正常終了 (発注伝票番号がセットされていないデータが" & CStr(発注伝票番号空データ件数) & "件ありました。処理対象外として読み飛ばしました)"
                End If

            End If
            pgb.Close()
            Return RET

        Catch ex As Exception
            ' Clean-up runs only for resources that were opened; the rollback undoes every header
            ' and detail write made so far in this call.
            If pasobj IsNot Nothing Then pasobj.Close()
            If CN IsNot Nothing AndAlso CN.State = ADODB.ObjectStateEnum.adStateOpen Then
                CN.RollbackTrans()
                CN.Close()
            End If
            ' The exception is shown to the user before the form closes, and ExecCount reports how
            ' many detail rows had been written before the failure even though they are rolled
            ' back.
            pgb.CsShowExceptionMessage(ex)
            pgb.Close()
            RET.ExecCount = 現在件数
            RET.ReturnCode = "X999"
            RET.ErrorMessage = "例外発生:" & ex.Message
            Return RET
        End Try

    End Function


    ''' <summary>
    ''' Decides the slip's tax class from the tax-excluded and tax-included cost unit prices. It
    ''' returns "2" only when tax-included is filled and tax-excluded blank (e.g. "110" and ""), or
    ''' when both are filled with tax-excluded exactly "0" and tax-included not "0" (e.g. "110" and
    ''' "0"). Every other combination, such as both nonzero, both blank or both "0", returns "1".
    ''' </summary>
    Private Shared Function Fs_税区分判定(ByVal row As String()) As String

        If Trim(row(検品受領メッセージ.原単価税込)) = "" And Trim(row(検品受領メッセージ.原単価税抜)) <> "" Then
            Return "1"
        ElseIf Trim(row(検品受領メッセージ.原単価税込)) <> "" And Trim(row(検品受領メッセージ.原単価税抜)) = "" Then
            Return "2"
        ElseIf Trim(row(検品受領メッセージ.原単価税込)) = "" And row(検品受領メッセージ.原単価税抜) = "" Then
            Return "1"
        ElseIf Trim(row(検品受領メッセージ.原単価税込)) <> "" And Trim(row(検品受領メッセージ.原単価税抜)) <> "" And _
               row(検品受領メッセージ.原単価税込) = "0" And row(検品受領メッセージ.原単価税抜) <> "0" Then
            ' The "0" tests compare untrimmed strings, so only a field holding exactly "0" counts
            ' as zero; a value like " 0" falls through to the later branches.
            Return "1"
        ElseIf Trim(row(検品受領メッセージ.原単価税込)) <> "" And Trim(row(検品受領メッセージ.原単価税抜)) <> "" And _
               row(検品受領メッセージ.原単価税込) <> "0" And row(検品受領メッセージ.原単価税抜) = "0" Then
            Return "2"
        ElseIf Trim(row(検品受領メッセージ.原単価税込)) <> "" And Trim(row(検品受領メッセージ.原単価税抜)) <> "" And _
               row(検品受領メッセージ.原単価税込) <> "0" And row(検品受領メッセージ.原単価税抜) <> "0" Then
            Return "1"
        Else
            Return "1"
        End If

    End Function


    ''' <summary>
    ''' Returns the 送受信ステータス of the header matching the record's department store GLN, supplier GLN
    ''' and order slip number, or 0 when none exists; if several rows match, the last one read wins.
    ''' It uses its own short-lived connection, separate from the data pass, and doubles single
    ''' quotes so key values containing them stay inside the SQL literals.
    ''' </summary>
    Private Shared Function Fs_実績ヘダー送受信ステータスチェック(ByVal row As String()) As Integer

        Dim CN As New ADODB.Connection
        CN.Open(clsAppConfig.GetDB接続文字列)
        CN.BeginTrans()

        Dim ret As Integer = 0
        Dim sql As New StringBuilder
        Dim SQLtxt As String = String.Empty
        Dim resultRS As New ADODB.Recordset

        sql.Append("SELECT 送受信ステータス FROM 実績ヘダー ")
        sql.Append("WHERE  百貨店企業ＧＬＮ = '" & Replace(row(検品受領メッセージ.百貨店企業ＧＬＮ), "'", "''") & "' AND ")
        sql.Append("       仕入企業ＧＬＮ   = '" & Replace(row(検品受領メッセージ.仕入企業ＧＬＮ), "'", "''") & "' AND ")
        sql.Append("       伝票番号         = '" & Replace(row(検品受領メッセージ.発注伝票番号), "'", "''") & "'")

        SQLtxt = sql.ToString
        resultRS.Open(SQLtxt, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        While (Not resultRS.EOF)
            ' The status is parsed from its string form, so a non-numeric value raises an
            ' exception that ReceivingUpdate's Catch turns into X999.
            ret = Integer.Parse(resultRS.Fields("送受信ステータス").Value.ToString)
            resultRS.MoveNext()
        End While

        CN.CommitTrans()
        CN.Close()

        Return ret

    End Function


    ''' <summary>
    ''' Writes one slip's header from the shared totals, using row only for key and descriptive
    ''' fields. It looks the header up by the same three-part key as the status check. If none
    ''' exists it inserts a full header; otherwise it updates only the status, inspection date,
    ''' receiving totals and update time. Either way the status becomes 5. Call it on the
    ''' transaction's connection after all of the slip's detail rows have been accumulated.
    ''' </summary>
    Private Shared Sub Fs_実績ヘダー更新_検品受領(ByVal CN As ADODB.Connection, ByVal row As String())

        Dim sql As New StringBuilder
        Dim SQLtxt As String = String.Empty
        Dim resultRS As New ADODB.Recordset

        sql.Append("SELECT * FROM 実績ヘダー ")
        sql.Append("WHERE  百貨店企業ＧＬＮ = '" & Replace(row(検品受領メッセージ.百貨店企業ＧＬＮ), "'", "''") & "' AND ")
        sql.Append("       仕入企業ＧＬＮ   = '" & Replace(row(検品受領メッセージ.仕入企業ＧＬＮ), "'", "''") & "' AND ")
        sql.Append("       伝票番号         = '" & Replace(row(検品受領メッセージ.発注伝票番号), "'", "''") & "'")

        SQLtxt = sql.ToString
        resultRS.Open(SQLtxt, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        Dim strNoneTaxTotalAmount As Decimal
        Dim strNoneTaxAmount As Decimal
        Dim tax As Decimal


        'レコードが存在しない場合の処理
        If resultRS.EOF Then
            ' For a new header, fields the file does not carry are set to DBNull and the proposal,
            ' order and shipment totals to 0.
            resultRS.AddNew()

            resultRS.Fields("百貨店企業ＧＬＮ").Value = row(検品受領メッセージ.百貨店企業ＧＬＮ)
            resultRS.Fields("百貨店企業コード").Value = row(検品受領メッセージ.百貨店企業コード)
            resultRS.Fields("百貨店企業名").Value = row(検品受領メッセージ.百貨店企業名)
            resultRS.Fields("仕入企業ＧＬＮ").Value = row(検品受領メッセージ.仕入企業ＧＬＮ)
            resultRS.Fields("仕入企業コード").Value = row(検品受領メッセージ.仕入企業コード)
            resultRS.Fields("仕入企業名").Value = row(検品受領メッセージ.仕入企業名)
            resultRS.Fields("送受信ステータス").Value = 5                                                        '検品受領
            If Trim(row(検品受領メッセージ.商品コード_ＧＴＩＮ)) = "" Then
                ' D when the record has no GTIN, J when it has one; the record passed in is the
                ' slip's first record.
                resultRS.Fields("ダラー単品区分").Value = "D"
            Else
                resultRS.Fields("ダラー単品区分").Value = "J"
            End If
            resultRS.Fields("伝票番号").Value = row(検品受領メッセージ.発注伝票番号) '検品受領では伝票番号＝発注伝票番号
            resultRS.Fields("発注伝票番号").Value = row(検品受領メッセージ.発注伝票番号)
            resultRS.Fields("納品提案番号").Value = DBNull.Value
            resultRS.Fields("発注集約管理番号").Value = DBNull.Value
            resultRS.Fields("出荷伝票番号").Value = row(検品受領メッセージ.出荷伝票番号)
            resultRS.Fields("販売場所コード").Value = row(検品受領メッセージ.販売場所コード)
            resultRS.Fields("品別番号").Value = row(検品受領メッセージ.品別番号)
            resultRS.Fields("仕入区分").Value = row(検品受領メッセージ.仕入区分)
            resultRS.Fields("仕入区分名称").Value = DBNull.Value
            resultRS.Fields("納入指定日").Value = DBNull.Value
            resultRS.Fields("納入提案日").Value = DBNull.Value
            resultRS.Fields("発注希望日").Value = DBNull.Value
            resultRS.Fields("店出予定日").Value = DBNull.Value
            resultRS.Fields("出荷予定日").Value = DBNull.Value
            resultRS.Fields("納品予定日").Value = DBNull.Value
            resultRS.Fields("発注日").Value = DBNull.Value
            resultRS.Fields("納品検品日").Value = row(検品受領メッセージ.納品検品日)
            resultRS.Fields("発注形態").Value = DBNull.Value
            resultRS.Fields("発注メモ").Value = DBNull.Value
            resultRS.Fields("仕入企業事業所ＧＬＮ").Value = row(検品受領メッセージ.仕入企業事業所ＧＬＮ)
            resultRS.Fields("仕入企業事業所コード").Value = row(検品受領メッセージ.仕入企業事業所コード)
            resultRS.Fields("販売場所区分").Value = DBNull.Value
            resultRS.Fields("店出場所コード").Value = DBNull.Value
            resultRS.Fields("店出場所名").Value = DBNull.Value
            resultRS.Fields("売場名").Value = DBNull.Value
            resultRS.Fields("代行ＡＳＮ").Value = DBNull.Value
            resultRS.Fields("ＡＳＮ作成者指示").Value = DBNull.Value
            resultRS.Fields("納入形態").Value = DBNull.Value
            resultRS.Fields("値札発行区分").Value = DBNull.Value
            resultRS.Fields("値札方法").Value = DBNull.Value
            resultRS.Fields("直接納品先ＧＬＮ").Value = row(検品受領メッセージ.直接納品先ＧＬＮ)
            resultRS.Fields("直接納品場所名").Value = DBNull.Value
            resultRS.Fields("納入先ＧＬＮ").Value = row(検品受領メッセージ.納入先ＧＬＮ)
            resultRS.Fields("納入先名称").Value = DBNull.Value
            resultRS.Fields("商品出荷元ＧＬＮ").Value = DBNull.Value
            resultRS.Fields("発注担当者コード").Value = DBNull.Value
            resultRS.Fields("発注担当者名").Value = DBNull.Value
            resultRS.Fields("発注担当電話番号").Value = DBNull.Value
            resultRS.Fields("発注承認者コード").Value = DBNull.Value
            ' Taken from the shared field, which ReceivingUpdate set from the slip's first record.
            resultRS.Fields("税区分").Value = 税区分

            ' The rate is looked up by the inspection date just written to this record.
            resultRS.Fields("税率").Value = clsAppConfig.Get税率(resultRS.Fields("納品検品日").Value.ToString)
            resultRS.Fields("検品条件").Value = DBNull.Value
            resultRS.Fields("納品提案売価金額合計").Value = 0
            resultRS.Fields("納品提案原価金額合計").Value = 0
            resultRS.Fields("納品提案原価消費税金額合計").Value = 0
            resultRS.Fields("納品提案発注数量合計").Value = 0
            resultRS.Fields("発注伝票売価金額合計").Value = 0 'システム連携で更新
            resultRS.Fields("発注伝票原価金額合計").Value = 0 'システム連携で更新
            resultRS.Fields("発注伝票原価消費税金額合計").Value = 0 'システム連携で更新
            resultRS.Fields("発注伝票発注数量合計").Value = 0 'システム連携で更新
            resultRS.Fields("出荷伝票売価金額合計").Value = 0
            resultRS.Fields("出荷伝票原価金額合計").Value = 0
            resultRS.Fields("出荷伝票原価消費税金額合計").Value = 0
            resultRS.Fields("出荷伝票発注数量合計").Value = 0
            ' Tax class "2" stores the tax-included sums and any other value the tax-excluded
            ' sums; the cost total chosen here is what C_TaxMoneyCalc then works on.
            If resultRS.Fields("税区分").Value.ToString = "2" Then
                resultRS.Fields("検品受領伝票売価金額合計").Value = 売価金額合計税込
                resultRS.Fields("検品受領伝票原価金額合計").Value = 原価金額合計税込
            Else
                resultRS.Fields("検品受領伝票売価金額合計").Value = 売価金額合計税抜
                resultRS.Fields("検品受領伝票原価金額合計").Value = 原価金額合計税抜
            End If

            '検品受領伝票原価金額合計（税抜 or 税込）, 検品受領伝票原価金額合計（消費税額）
            'として計算し、消費税額のみを記録する。
            clsCommonUtil.C_TaxMoneyCalc(resultRS.Fields("税区分").Value.ToString, _
                              resultRS.Fields("検品受領伝票原価金額合計").Value, _
                              resultRS.Fields("税率").Value, _
                              strNoneTaxTotalAmount, strNoneTaxAmount, tax)

            ' Only the tax result of the calculation above is stored; the other two outputs are
            ' not used.
            resultRS.Fields("検品受領伝票原価消費税金額合計").Value = tax

            ' Quantity totals do not depend on the tax class.
            resultRS.Fields("納品実検品数量").Value = 実検品数量合計
            resultRS.Fields("納品受入確定数量").Value = 受入確定数量合計
            resultRS.Fields("初回作成日").Value = Now
            resultRS.Fields("最終更新日").Value = Now
        Else
            ' For an existing header the tax class is read from the stored row rather than the
            ' shared 税区分, so a slip keeps its stored class even if this file's first record would
            ' give another.
            resultRS.Fields("送受信ステータス").Value = 5            '検品受領
            resultRS.Fields("納品検品日").Value = row(検品受領メッセージ.納品検品日)
            If resultRS.Fields("税区分").Value.ToString = "2" Then
                resultRS.Fields("検品受領伝票売価金額合計").Value = 売価金額合計税込
                resultRS.Fields("検品受領伝票原価金額合計").Value = 原価金額合計税込
            Else
                resultRS.Fields("検品受領伝票売価金額合計").Value = 売価金額合計税抜
                resultRS.Fields("検品受領伝票原価金額合計").Value = 原価金額合計税抜
            End If

            '検品受領伝票原価金額合計（税抜 or 税込）, 検品受領伝票原価金額合計（消費税額）
            'として計算し、消費税額のみを記録する。
            clsCommonUtil.C_TaxMoneyCalc(resultRS.Fields("税区分").Value.ToString, _
                              resultRS.Fields("検品受領伝票原価金額合計").Value, _
                              resultRS.Fields("税率").Value, _
                              strNoneTaxTotalAmount, strNoneTaxAmount, tax)
            resultRS.Fields("検品受領伝票原価消費税金額合計").Value = tax
            resultRS.Fields("納品実検品数量").Value = 実検品数量合計
            resultRS.Fields("納品受入確定数量").Value = 受入確定数量合計
            resultRS.Fields("最終更新日").Value = Now
        End If
        ' Saves either the new or the changed row within the caller's transaction.
        resultRS.Update()
        resultRS.Close()

    End Sub
    ''' <summary>
    ''' Writes one detail line and adds its amounts to the shared totals. It first looks for a row
    ''' whose 納品提案行番号 equals the record's order line number, then for one whose 発注伝票行番号 does, and
    ''' inserts only when both miss. The line number goes through CDec, so a non-numeric value
    ''' raises an exception and rolls back the whole file.
    ''' </summary>
    Private Shared Sub Fs_実績明細更新_検品受領(ByVal CN As ADODB.Connection, ByVal row As String())
        Dim sql As New StringBuilder
        Dim SQLtxt As String = String.Empty
        Dim resultRS As New ADODB.Recordset

        sql.Append("SELECT * FROM 実績明細 ")
        sql.Append("WHERE  百貨店企業ＧＬＮ = '" & Replace(row(検品受領メッセージ.百貨店企業ＧＬＮ), "'", "''") & "' AND ")
        sql.Append("       仕入企業ＧＬＮ   = '" & Replace(row(検品受領メッセージ.仕入企業ＧＬＮ), "'", "''") & "' AND ")
        sql.Append("       伝票番号     = '" & Replace(row(検品受領メッセージ.発注伝票番号), "'", "''") & "' AND ")
        sql.Append("       納品提案行番号   = " & CDec(row(検品受領メッセージ.発注伝票行番号)))

        SQLtxt = sql.ToString
        resultRS.Open(SQLtxt, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

        ' The first lookup missed; the recordset is closed before being reopened with the second
        ' query.
        If resultRS.EOF Then
            resultRS.Close()

            sql = New StringBuilder
            sql.Append("SELECT * FROM 実績明細 ")
            sql.Append("WHERE  百貨店企業ＧＬＮ = '" & Replace(row(検品受領メッセージ.百貨店企業ＧＬＮ), "'", "''") & "' AND ")
            sql.Append("       仕入企業ＧＬＮ   = '" & Replace(row(検品受領メッセージ.仕入企業ＧＬＮ), "'", "''") & "' AND ")
            sql.Append("       伝票番号     = '" & Replace(row(検品受領メッセージ.発注伝票番号), "'", "''") & "' AND ")
            sql.Append("       発注伝票行番号   = " & CDec(row(検品受領メッセージ.発注伝票行番号)))

            SQLtxt = sql.ToString
            resultRS.Open(SQLtxt, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)

            ' New rows get 納品提案行番号 DBNull and the line number in both 伝票行番号 and 発注伝票行番号, so a
            ' later file with the same line finds them through the second lookup.
            If resultRS.EOF Then
                resultRS.AddNew()
                resultRS.Fields("百貨店企業ＧＬＮ").Value = row(検品受領メッセージ.百貨店企業ＧＬＮ)
                resultRS.Fields("仕入企業ＧＬＮ").Value = row(検品受領メッセージ.仕入企業ＧＬＮ)
                resultRS.Fields("伝票番号").Value = row(検品受領メッセージ.発注伝票番号)
                resultRS.Fields("梱包番号").Value = DBNull.Value
                resultRS.Fields("仕入伝票番号").Value = row(検品受領メッセージ.仕入伝票番号)
                resultRS.Fields("伝票行番号").Value = row(検品受領メッセージ.発注伝票行番号)
                resultRS.Fields("納品提案行番号").Value = DBNull.Value
                resultRS.Fields("発注伝票行番号").Value = row(検品受領メッセージ.発注伝票行番号)
                ' Blank optional line numbers are stored as DBNull rather than as an empty string.
                resultRS.Fields("仕入伝票行番号").Value = IIf(Trim(row(検品受領メッセージ.仕入伝票行番号)) = "", DBNull.Value, row(検品受領メッセージ.仕入伝票行番号))
                resultRS.Fields("出荷伝票行番号").Value = IIf(Trim(row(検品受領メッセージ.出荷伝票行番号)) = "", DBNull.Value, row(検品受領メッセージ.出荷伝票行番号))
                resultRS.Fields("百貨店商品コード").Value = row(検品受領メッセージ.百貨店商品コード)
                resultRS.Fields("百貨店商品補助コード").Value = row(検品受領メッセージ.百貨店商品補助コード)
                resultRS.Fields("取引条件コード").Value = row(検品受領メッセージ.取引条件コード)

                resultRS.Fields("商品コード_ＧＴＩＮ").Value = row(検品受領メッセージ.商品コード_ＧＴＩＮ)

                resultRS.Fields("取引先型番").Value = row(検品受領メッセージ.取引先型番)
                resultRS.Fields("取引先型番補助").Value = row(検品受領メッセージ.取引先型番補助)
                resultRS.Fields("商品名称").Value = row(検品受領メッセージ.商品名称)
                resultRS.Fields("商品名称半角カナ").Value = row(検品受領メッセージ.商品名称半角カナ)
                resultRS.Fields("標準カラーコード").Value = DBNull.Value
                resultRS.Fields("メーカーカラーコード").Value = DBNull.Value
                resultRS.Fields("カラー名称半角カナ").Value = DBNull.Value
                resultRS.Fields("カラー名称").Value = DBNull.Value
                resultRS.Fields("共通サイズコード").Value = DBNull.Value
                resultRS.Fields("メーカーサイズコード").Value = DBNull.Value
                resultRS.Fields("サイズ名称半角カナ").Value = DBNull.Value
                resultRS.Fields("サイズ名称").Value = DBNull.Value
                resultRS.Fields("値札種別").Value = DBNull.Value
                ' A blank price in the slip's own tax basis is stored as 0 so it still counts in
                ' the totals, while a blank price in the other basis becomes DBNull and is skipped
                ' by the sums. E.g. under class "1" a blank tax-excluded retail price becomes 0
                ' and a blank tax-included one DBNull.
                If 税区分 = "1" And Trim(row(検品受領メッセージ.小売指示売単価税抜)) = "" Then
                    resultRS.Fields("小売指示売単価税抜").Value = 0
                Else
                    resultRS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(検品受領メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(検品受領メッセージ.小売指示売単価税抜))
                End If

                If 税区分 = "2" And Trim(row(検品受領メッセージ.小売指示売単価税込)) = "" Then
                    resultRS.Fields("小売指示売単価税込").Value = 0
                Else
                    resultRS.Fields("小売指示売単価税込").Value = IIf(Trim(row(検品受領メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(検品受領メッセージ.小売指示売単価税込))
                End If

                resultRS.Fields("マークダウン後売単価税抜").Value = DBNull.Value
                resultRS.Fields("マークダウン後売単価税込").Value = DBNull.Value

                If 税区分 = "1" And Trim(row(検品受領メッセージ.原単価税抜)) = "" Then
                    resultRS.Fields("原単価税抜").Value = 0
                Else
                    resultRS.Fields("原単価税抜").Value = IIf(Trim(row(検品受領メッセージ.原単価税抜)) = "", DBNull.Value, row(検品受領メッセージ.原単価税抜))
                End If

                If 税区分 = "2" And Trim(row(検品受領メッセージ.原単価税込)) = "" Then
                    resultRS.Fields("原単価税込").Value = 0
                Else
                    resultRS.Fields("原単価税込").Value = IIf(Trim(row(検品受領メッセージ.原単価税込)) = "", DBNull.Value, row(検品受領メッセージ.原単価税込))
                End If

                resultRS.Fields("納品提案数量").Value = 0
                resultRS.Fields("取引先在庫数量").Value = 0
                resultRS.Fields("発注数量").Value = 0
                resultRS.Fields("出荷数量").Value = 0
                resultRS.Fields("発注単位数").Value = 0
                resultRS.Fields("発注単位入数").Value = 0
                ' Blank quantities become 0 on new rows, whereas on existing rows a blank keeps
                ' the stored value.
                resultRS.Fields("納品実検品数量").Value = IIf(Trim(row(検品受領メッセージ.納品実検品数量)) = "", _
                                                             0, _
                                                             row(検品受領メッセージ.納品実検品数量))
                resultRS.Fields("納品受入確定数量").Value = IIf(Trim(row(検品受領メッセージ.納品受入確定数量)) = "", _
                                                                0, _
                                                                row(検品受領メッセージ.納品受入確定数量))

                resultRS.Fields("スキャン指定区分").Value = DBNull.Value
                resultRS.Fields("欠品区分").Value = DBNull.Value
                resultRS.Fields("欠品数量").Value = 0
                resultRS.Fields("仕入区分").Value = row(検品受領メッセージ.仕入区分)
                resultRS.Fields("初回作成日").Value = Now
                resultRS.Fields("最終更新日").Value = Now

                ' Retail amounts are price times confirmed quantity with no rounding, while cost
                ' amounts are floored per line: e.g. cost 123.45 × 3 = 370.35 adds 370. The same
                ' four sums and two quantity totals repeat in all three branches, so a formula
                ' change must be made in each.
                If resultRS.Fields("小売指示売単価税抜").Value IsNot DBNull.Value Then
                    売価金額合計税抜 = 売価金額合計税抜 + (CDec(resultRS.Fields("小売指示売単価税抜").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
                End If

                If resultRS.Fields("小売指示売単価税込").Value IsNot DBNull.Value Then
                    売価金額合計税込 = 売価金額合計税込 + (CDec(resultRS.Fields("小売指示売単価税込").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
                End If

                If resultRS.Fields("原単価税抜").Value IsNot DBNull.Value Then
                    原価金額合計税抜 = 原価金額合計税抜 + Math.Floor(CDec(resultRS.Fields("原単価税抜").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
                End If

                If resultRS.Fields("原単価税込").Value IsNot DBNull.Value Then
                    原価金額合計税込 = 原価金額合計税込 + Math.Floor(CDec(resultRS.Fields("原単価税込").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
                End If

                実検品数量合計 = 実検品数量合計 + CDec(resultRS.Fields("納品実検品数量").Value)
                受入確定数量合計 = 受入確定数量合計 + CDec(resultRS.Fields("納品受入確定数量").Value)

            Else
                ' Found by 発注伝票行番号: only non-blank incoming values overwrite, and blank ones keep
                ' what is stored.
                resultRS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(検品受領メッセージ.小売指示売単価税抜)) = "", resultRS.Fields("小売指示売単価税抜").Value, row(検品受領メッセージ.小売指示売単価税抜))
                resultRS.Fields("小売指示売単価税込").Value = IIf(Trim(row(検品受領メッセージ.小売指示売単価税込)) = "", resultRS.Fields("小売指示売単価税込").Value, row(検品受領メッセージ.小売指示売単価税込))

                resultRS.Fields("原単価税抜").Value = IIf(Trim(row(検品受領メッセージ.原単価税抜)) = "", resultRS.Fields("原単価税抜").Value, row(検品受領メッセージ.原単価税抜))
                resultRS.Fields("原単価税込").Value = IIf(Trim(row(検品受領メッセージ.原単価税込)) = "", resultRS.Fields("原単価税込").Value, row(検品受領メッセージ.原単価税込))

                resultRS.Fields("納品実検品数量").Value = IIf(Trim(row(検品受領メッセージ.納品実検品数量)) = "", resultRS.Fields("納品実検品数量").Value, row(検品受領メッセージ.納品実検品数量))
                resultRS.Fields("納品受入確定数量").Value = IIf(Trim(row(検品受領メッセージ.納品受入確定数量)) = "", resultRS.Fields("納品受入確定数量").Value, row(検品受領メッセージ.納品受入確定数量))

                resultRS.Fields("最終更新日").Value = Now

                ' The sums read the values now in the row, which are the stored ones wherever the
                ' input was blank.
                If resultRS.Fields("小売指示売単価税抜").Value IsNot DBNull.Value Then
                    売価金額合計税抜 = 売価金額合計税抜 + (CDec(resultRS.Fields("小売指示売単価税抜").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
                End If

                If resultRS.Fields("小売指示売単価税込").Value IsNot DBNull.Value Then
                    売価金額合計税込 = 売価金額合計税込 + (CDec(resultRS.Fields("小売指示売単価税込").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
                End If

                If resultRS.Fields("原単価税抜").Value IsNot DBNull.Value Then
                    原価金額合計税抜 = 原価金額合計税抜 + Math.Floor(CDec(resultRS.Fields("原単価税抜").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
                End If

                If resultRS.Fields("原単価税込").Value IsNot DBNull.Value Then
                    原価金額合計税込 = 原価金額合計税込 + Math.Floor(CDec(resultRS.Fields("原単価税込").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
                End If

                実検品数量合計 = 実検品数量合計 + CDec(resultRS.Fields("納品実検品数量").Value)
                受入確定数量合計 = 受入確定数量合計 + CDec(resultRS.Fields("納品受入確定数量").Value)
            End If
        Else
            ' Found by 納品提案行番号: the same overwrite-only-when-present rule as the branch above.
            resultRS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(検品受領メッセージ.小売指示売単価税抜)) = "", resultRS.Fields("小売指示売単価税抜").Value, row(検品受領メッセージ.小売指示売単価税抜))
            resultRS.Fields("小売指示売単価税込").Value = IIf(Trim(row(検品受領メッセージ.小売指示売単価税込)) = "", resultRS.Fields("小売指示売単価税込").Value, row(検品受領メッセージ.小売指示売単価税込))

            resultRS.Fields("原単価税抜").Value = IIf(Trim(row(検品受領メッセージ.原単価税抜)) = "", resultRS.Fields("原単価税抜").Value, row(検品受領メッセージ.原単価税抜))
            resultRS.Fields("原単価税込").Value = IIf(Trim(row(検品受領メッセージ.原単価税込)) = "", resultRS.Fields("原単価税込").Value, row(検品受領メッセージ.原単価税込))

            resultRS.Fields("納品実検品数量").Value = IIf(Trim(row(検品受領メッセージ.納品実検品数量)) = "", resultRS.Fields("納品実検品数量").Value, row(検品受領メッセージ.納品実検品数量))
            resultRS.Fields("納品受入確定数量").Value = IIf(Trim(row(検品受領メッセージ.納品受入確定数量)) = "", resultRS.Fields("納品受入確定数量").Value, row(検品受領メッセージ.納品受入確定数量))

            resultRS.Fields("最終更新日").Value = Now
            ' As above, the totals use the row's current values, so they reflect stored prices and
            ' quantities where this record left a field blank.
            If resultRS.Fields("小売指示売単価税抜").Value IsNot DBNull.Value Then
                売価金額合計税抜 = 売価金額合計税抜 + (CDec(resultRS.Fields("小売指示売単価税抜").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
            End If

            If resultRS.Fields("小売指示売単価税込").Value IsNot DBNull.Value Then
                売価金額合計税込 = 売価金額合計税込 + (CDec(resultRS.Fields("小売指示売単価税込").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
            End If

            If resultRS.Fields("原単価税抜").Value IsNot DBNull.Value Then
                原価金額合計税抜 = 原価金額合計税抜 + Math.Floor(CDec(resultRS.Fields("原単価税抜").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
            End If

            If resultRS.Fields("原単価税込").Value IsNot DBNull.Value Then
                原価金額合計税込 = 原価金額合計税込 + Math.Floor(CDec(resultRS.Fields("原単価税込").Value) * CDec(resultRS.Fields("納品受入確定数量").Value))
            End If

            実検品数量合計 = 実検品数量合計 + CDec(resultRS.Fields("納品実検品数量").Value)
            受入確定数量合計 = 受入確定数量合計 + CDec(resultRS.Fields("納品受入確定数量").Value)

        End If
        ' The totals were already added before this save; if it fails, the exception reaches
        ' ReceivingUpdate's Catch, which rolls back this row and all earlier writes.
        resultRS.Update()
        resultRS.Close()
    End Sub

End Class
