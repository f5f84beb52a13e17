' Deletes expired database rows and old files, at most once per calendar day. Exec reads retention
' months from the system settings, turns them and a fixed three-month log retention into three
' cutoff dates, each snapped to the first of a month. It runs the deletion chain only when the
' stored last-run date is empty or earlier than today. Every step shares the one ADO connection
' opened by Ps_データ削除コントロール, and the shared progress form that Exec creates. Child rows are always
' deleted before their parent rows. Today's date is written back as the last-run date only after
' every step has finished.
Imports OBDATEC.FW.SystemInfo

Public Class DataDelete
    ''' <summary>
    ''' Months of slip data to keep, read from the system settings in Exec; an empty setting becomes
    ''' 0.
    ''' </summary>
    Shared 伝票データ保存期間 As Integer
    ''' <summary>
    ''' Months of information data (purchase postings, payment notices, sales) to keep, read the
    ''' same way as the slip retention.
    ''' </summary>
    Shared 情報系データ保存期間 As Integer
    ''' <summary>
    ''' First day of the month that slip retention reaches back to; slip headers dated before it are
    ''' deleted.
    ''' </summary>
    Shared 伝票データ削除対象年月日 As Date
    ''' <summary>
    ''' First day of the month that information retention reaches back to; it bounds the purchase,
    ''' payment and sales deletions.
    ''' </summary>
    Shared 情報系データ削除対象年月日 As Date
    ''' <summary>
    ''' Progress form shared by every step, which sets its label and progress bar; created and
    ''' closed in Exec.
    ''' </summary>
    Shared 状況画面 As frmProgress
    ''' <summary>
    ''' Fixed retention in months for send/receive log rows and for files in the log and backup
    ''' folders.
    ''' </summary>
    Const ログファイル保存期間 As Integer = 3
    ''' <summary>
    ''' First day of the month three months back; log rows and files older than it are deleted.
    ''' </summary>
    Shared ログファイル削除対象年月日 As Date

    ''' <summary>
    ''' Entry point. Every error, from the settings reads to the last deletion, is caught here,
    ''' shown through the progress form, and followed by closing that form.
    ''' </summary>
    Public Shared Sub Exec()
        Try
            状況画面 = New frmProgress
            状況画面.Text = "期限切れデータ削除"
            Dim 実行日 As String = String.Empty
            Dim 保存期間 As String = String.Empty

            実行日 = clsAppConfig.Getシステム設定("期限切れデータ削除", "実行済日")
            保存期間 = clsAppConfig.Getシステム設定("保存期間", "伝票データ保存期間")
            伝票データ保存期間 = IIf(保存期間 = "", 0, 保存期間)
            保存期間 = clsAppConfig.Getシステム設定("保存期間", "情報系データ保存期間")
            情報系データ保存期間 = IIf(保存期間 = "", 0, 保存期間)

            ' Goes back the retention in months from today, then keeps only the year and month.
            ' With a retention of 12 on the 17th of a month, the cutoff is the 1st of the same
            ' month one year earlier. A retention of 0 gives the 1st of the current month.
            Dim 削除対象年月日 As Date = DateAdd(DateInterval.Month, 伝票データ保存期間 * -1, Now.Date)
            伝票データ削除対象年月日 = 削除対象年月日.Year & "/" & 削除対象年月日.Month & "/1"
            削除対象年月日 = DateAdd(DateInterval.Month, 情報系データ保存期間 * -1, Now.Date)
            情報系データ削除対象年月日 = 削除対象年月日.Year & "/" & 削除対象年月日.Month & "/1"
            削除対象年月日 = DateAdd(DateInterval.Month, ログファイル保存期間 * -1, Now.Date)
            ログファイル削除対象年月日 = 削除対象年月日.Year & "/" & 削除対象年月日.Month & "/1"

            ' An empty last-run date means the deletion has never been recorded, so it runs
            ' unconditionally.
            If 実行日 = "" Then
                状況画面.Show()
                Ps_データ削除コントロール()
            Else
                ' This is a string comparison. It orders correctly only because both sides use
                ' zero-padded yyyy/MM/dd, which Ps_実行済日更新 writes. If the stored date equals today,
                ' nothing runs.
                If 実行日 < Format(Now, "yyyy/MM/dd") Then
                    状況画面.Show()
                    Ps_データ削除コントロール()
                End If
            End If
            状況画面.Close()
        Catch ex As Exception
            状況画面.CsShowExceptionMessage(ex)
            状況画面.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the steps in a fixed order on one connection. Any exception stops the chain before
    ''' Ps_実行済日更新, so the run date is not recorded and the next Exec call tries again. There is no
    ''' transaction, so rows deleted before the failure stay deleted. The Finally block closes the
    ''' connection on both paths.
    ''' </summary>
    Private Shared Sub Ps_データ削除コントロール()
        Dim CN As New ADODB.Connection
        CN.Open(clsAppConfig.GetDB接続文字列)

        Try
            Ps_期限切れ伝票データ削除実行(CN)
            Ps_期限切れ情報系データ削除実行(CN)
            Ps_期限切れ商品マスタ削除実行(CN)
            Ps_送受信ログ削除実行(CN)
            Ps_ログファイル削除実行()
            Ps_実行済日更新(CN)
        Finally
            CN.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Deletes slip headers and their detail rows. A header matches on the first of three
    ''' alternatives that applies, because AND binds tighter than OR. It matches by proposal date
    ''' when it has no order or delivery-inspection date, by order date when it has no
    ''' delivery-inspection date, or by delivery-inspection date otherwise.
    ''' </summary>
    Private Shared Sub Ps_期限切れ伝票データ削除実行(ByVal CN As ADODB.Connection)
        Dim aryWriteData As New System.Text.StringBuilder()
        Dim sbSQL As String = String.Empty

        Dim RS_At As ADODB.Recordset = New ADODB.Recordset
        Dim RS_Bt As ADODB.Recordset = New ADODB.Recordset
        Dim Cnt_At As Long = 0
        Dim Cnt_Bt As Long = 0

        状況画面.Lbl_状況.Text = "保存期限切れ伝票データ削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        Dim SQL As New System.Text.StringBuilder()
        SQL.Append("SELECT * FROM 実績ヘダー ")
        SQL.Append("WHERE 納入提案日 < #" & Format(伝票データ削除対象年月日, "yyyy/MM/dd") & "# AND 発注日 IS NULL AND 納品検品日 IS NULL OR ")
        SQL.Append("      発注日 < #" & Format(伝票データ削除対象年月日, "yyyy/MM/dd") & "# AND 納品検品日 IS NULL OR ")
        SQL.Append("      納品検品日 < #" & Format(伝票データ削除対象年月日, "yyyy/MM/dd") & "#")
        sbSQL = SQL.ToString
        ' A keyset cursor with pessimistic locking supplies RecordCount for the progress bar and
        ' lets rows be deleted in place while looping.
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        ' When no header matches, EOF is true at once, so the progress division below never runs
        ' with a zero count.
        Cnt_At = RS_At.RecordCount
        Do Until RS_At.EOF
            Dim alw_At As New System.Text.StringBuilder()
            alw_At.Append("SELECT * FROM 実績明細 ")
            ' Single quotes in key values are doubled so that each value stays inside its SQL
            ' string literal.
            alw_At.Append("WHERE 百貨店企業ＧＬＮ = '" & RS_At.Fields("百貨店企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
            alw_At.Append("      仕入企業ＧＬＮ = '" & RS_At.Fields("仕入企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
            alw_At.Append("      伝票番号 = '" & RS_At.Fields("伝票番号").Value.ToString.Replace("'", "''") & "'")
            sbSQL = alw_At.ToString
            ' Detail rows are found by the header's company, supplier and slip-number keys. They
            ' are removed before the header itself.
            RS_Bt.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            Do Until RS_Bt.EOF
                RS_Bt.Delete(ADODB.AffectEnum.adAffectCurrent)
                RS_Bt.MoveNext()
            Loop
            RS_Bt.Close()

            ' The header is deleted only after its details are gone, and MoveNext then advances
            ' past the deleted row.
            RS_At.Delete(ADODB.AffectEnum.adAffectCurrent)
            RS_At.MoveNext()
            Cnt_Bt += 1
            状況画面.pgb_進行状況.Value = (Cnt_Bt / Cnt_At) * 100
        Loop
        RS_At.Close()
    End Sub

    ''' <summary>
    ''' Handles four groups in turn, each resetting the progress bar. Purchase postings cascade
    ''' through three levels: header, slip detail, product detail. Payment notices cascade from
    ''' corporate header to store header to detail. Two sales tables, then two more, are deleted
    ''' flat by sales date. All of them use the information-data cutoff.
    ''' </summary>
    Private Shared Sub Ps_期限切れ情報系データ削除実行(ByVal CN As ADODB.Connection)
        Dim aryWriteData As New System.Text.StringBuilder()
        Dim sbSQL As String = String.Empty

        Dim RS_At As ADODB.Recordset = New ADODB.Recordset
        Dim RS_Bt As ADODB.Recordset = New ADODB.Recordset
        Dim RS_Ct As ADODB.Recordset = New ADODB.Recordset
        Dim Cnt_At As Long = 0
        Dim Cnt_Bt As Long = 0

        '仕入計上データ
        状況画面.Lbl_状況.Text = "保存期限切れ仕入計上データ削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        Dim SQL As New System.Text.StringBuilder()
        SQL.Append("SELECT * FROM 仕入計上伝票ヘダー ")
        SQL.Append("WHERE 買掛計上日 < #" & Format(情報系データ削除対象年月日, "yyyy/MM/dd") & "#")
        sbSQL = SQL.ToString
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        Cnt_At = RS_At.RecordCount
        Do Until RS_At.EOF
            Dim alw_At As New System.Text.StringBuilder()
            alw_At.Append("SELECT * FROM 仕入計上伝票明細 ")
            alw_At.Append("WHERE 百貨店企業ＧＬＮ = '" & RS_At.Fields("百貨店企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
            alw_At.Append("      仕入企業ＧＬＮ = '" & RS_At.Fields("仕入企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
            alw_At.Append("      計上店舗ＧＬＮ = '" & RS_At.Fields("計上店舗ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
            alw_At.Append("      伝票番号_仕入_返品 = '" & RS_At.Fields("伝票番号_仕入_返品").Value.ToString.Replace("'", "''") & "' AND ")
            alw_At.Append("      品別番号 = '" & RS_At.Fields("品別番号").Value.ToString.Replace("'", "''") & "' AND ")
            ' The child rows must also share the header's posting date, formatted as a # date
            ' literal to match exactly.
            alw_At.Append("      買掛計上日 = #" & Format(RS_At.Fields("買掛計上日").Value, "yyyy/MM/dd") & "#")
            sbSQL = alw_At.ToString
            RS_Bt.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            Do Until RS_Bt.EOF
                Dim alw_Bt As New System.Text.StringBuilder()
                alw_Bt.Append("SELECT * FROM 仕入計上商品明細 ")
                alw_Bt.Append("WHERE 百貨店企業ＧＬＮ = '" & RS_Bt.Fields("百貨店企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
                alw_Bt.Append("      仕入企業ＧＬＮ = '" & RS_Bt.Fields("仕入企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
                alw_Bt.Append("      計上店舗ＧＬＮ = '" & RS_Bt.Fields("計上店舗ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
                alw_Bt.Append("      伝票番号_仕入_返品 = '" & RS_Bt.Fields("伝票番号_仕入_返品").Value.ToString.Replace("'", "''") & "' AND ")
                alw_Bt.Append("      品別番号 = '" & RS_Bt.Fields("品別番号").Value.ToString.Replace("'", "''") & "' AND ")
                alw_Bt.Append("      買掛計上日 = #" & Format(RS_Bt.Fields("買掛計上日").Value, "yyyy/MM/dd") & "# AND ")
                ' The line number is appended without quotes, so it is compared as a number.
                alw_Bt.Append("      伝票行番号_仕入_返品 = " & RS_Bt.Fields("伝票行番号_仕入_返品").Value.ToString)
                sbSQL = alw_Bt.ToString
                ' Product detail rows are keyed by the slip line's full key plus its line number.
                ' They are removed before that slip line.
                RS_Ct.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
                Do Until RS_Ct.EOF
                    RS_Ct.Delete(ADODB.AffectEnum.adAffectCurrent)
                    RS_Ct.MoveNext()
                Loop
                RS_Ct.Close()

                RS_Bt.Delete(ADODB.AffectEnum.adAffectCurrent)
                RS_Bt.MoveNext()
            Loop
            RS_Bt.Close()

            RS_At.Delete(ADODB.AffectEnum.adAffectCurrent)
            RS_At.MoveNext()
            Cnt_Bt += 1
            状況画面.pgb_進行状況.Value = (Cnt_Bt / Cnt_At) * 100
        Loop
        RS_At.Close()

        ' The counters are reset so that each group's progress starts from zero.
        Cnt_At = 0 : Cnt_Bt = 0

        '支払案内データ
        状況画面.Lbl_状況.Text = "保存期限切れ支払案内データ削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        Dim SQL_s1 As New System.Text.StringBuilder()
        SQL_s1.Append("SELECT * FROM 支払案内ヘダー_法人 ")
        ' Corporate payment headers are selected by closing date before the cutoff.
        SQL_s1.Append("WHERE 買掛締日 < #" & Format(情報系データ削除対象年月日, "yyyy/MM/dd") & "#")
        sbSQL = SQL_s1.ToString
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        Cnt_At = RS_At.RecordCount
        Do Until RS_At.EOF
            Dim alw_At As New System.Text.StringBuilder()
            alw_At.Append("SELECT * FROM 支払案内ヘダー_計上店舗 ")
            alw_At.Append("WHERE 百貨店企業ＧＬＮ = '" & RS_At.Fields("百貨店企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
            alw_At.Append("      仕入企業ＧＬＮ = '" & RS_At.Fields("仕入企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
            alw_At.Append("      支払法人ＧＬＮ = '" & RS_At.Fields("支払法人ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
            alw_At.Append("      買掛締日 = #" & Format(RS_At.Fields("買掛締日").Value, "yyyy/MM/dd") & "#")
            sbSQL = alw_At.ToString
            ' Store-level headers belonging to the corporate header share its company, supplier,
            ' payer and closing date.
            RS_Bt.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            Do Until RS_Bt.EOF
                Dim alw_Bt As New System.Text.StringBuilder()
                alw_Bt.Append("SELECT * FROM 支払案内明細 ")
                alw_Bt.Append("WHERE 百貨店企業ＧＬＮ = '" & RS_Bt.Fields("百貨店企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
                alw_Bt.Append("      仕入企業ＧＬＮ = '" & RS_Bt.Fields("仕入企業ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
                alw_Bt.Append("      支払法人ＧＬＮ = '" & RS_Bt.Fields("支払法人ＧＬＮ").Value.ToString.Replace("'", "''") & "' AND ")
                alw_Bt.Append("      買掛締日 = #" & Format(RS_Bt.Fields("買掛締日").Value, "yyyy/MM/dd") & "# AND")
                ' Detail rows additionally match the store of the current store-level header.
                alw_Bt.Append("      計上店舗ＧＬＮ = '" & RS_Bt.Fields("計上店舗ＧＬＮ").Value.ToString.Replace("'", "''") & "'")
                sbSQL = alw_Bt.ToString
                RS_Ct.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
                Do Until RS_Ct.EOF
                    RS_Ct.Delete(ADODB.AffectEnum.adAffectCurrent)
                    RS_Ct.MoveNext()
                Loop
                RS_Ct.Close()

                RS_Bt.Delete(ADODB.AffectEnum.adAffectCurrent)
                RS_Bt.MoveNext()
            Loop
            RS_Bt.Close()

            RS_At.Delete(ADODB.AffectEnum.adAffectCurrent)
            RS_At.MoveNext()
            Cnt_Bt += 1
            状況画面.pgb_進行状況.Value = (Cnt_Bt / Cnt_At) * 100
        Loop
        RS_At.Close()

        Cnt_At = 0 : Cnt_Bt = 0

        '売上データ
        状況画面.Lbl_状況.Text = "保存期限切れ売上データ削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        Dim SQL_u1 As New System.Text.StringBuilder()
        ' Daily sales rows have no child tables here, so each match is deleted directly.
        SQL_u1.Append("SELECT * FROM 日別売上実績 ")
        SQL_u1.Append("WHERE 売上日 < #" & Format(情報系データ削除対象年月日, "yyyy/MM/dd") & "#")
        sbSQL = SQL_u1.ToString
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        Cnt_At = RS_At.RecordCount

        Do Until RS_At.EOF
            RS_At.Delete(ADODB.AffectEnum.adAffectCurrent)
            RS_At.MoveNext()
            Cnt_Bt += 1
            状況画面.pgb_進行状況.Value = (Cnt_Bt / Cnt_At) * 100
        Loop
        RS_At.Close()

        Cnt_At = 0 : Cnt_Bt = 0

        状況画面.Lbl_状況.Text = "保存期限切れ売上データ削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        Dim SQL_u2 As New System.Text.StringBuilder()
        ' Receipt totals use the same sales-date cutoff and flat deletion as the daily sales
        ' table.
        SQL_u2.Append("SELECT * FROM 日別売上レシート集計 ")
        SQL_u2.Append("WHERE 売上日 < #" & Format(情報系データ削除対象年月日, "yyyy/MM/dd") & "#")
        sbSQL = SQL_u2.ToString
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        Cnt_At = RS_At.RecordCount

        Do Until RS_At.EOF
            RS_At.Delete(ADODB.AffectEnum.adAffectCurrent)
            RS_At.MoveNext()
            Cnt_Bt += 1
            状況画面.pgb_進行状況.Value = (Cnt_Bt / Cnt_At) * 100
        Loop
        RS_At.Close()

        Cnt_At = 0 : Cnt_Bt = 0

        状況画面.Lbl_状況.Text = "保存期限切れ売上データ削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        Dim SQL_u3 As New System.Text.StringBuilder()
        ' Receipt lines are deleted by sales date alone, independently of the receipt totals
        ' removed above.
        SQL_u3.Append("SELECT * FROM 売上レシート明細 ")
        SQL_u3.Append("WHERE 売上日 < #" & Format(情報系データ削除対象年月日, "yyyy/MM/dd") & "#")
        sbSQL = SQL_u3.ToString
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        Cnt_At = RS_At.RecordCount

        Do Until RS_At.EOF
            RS_At.Delete(ADODB.AffectEnum.adAffectCurrent)
            RS_At.MoveNext()
            Cnt_Bt += 1
            状況画面.pgb_進行状況.Value = (Cnt_Bt / Cnt_At) * 100
        Loop
        RS_At.Close()

        Cnt_At = 0 : Cnt_Bt = 0

        状況画面.Lbl_状況.Text = "保存期限切れ売上データ削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        Dim SQL_u4 As New System.Text.StringBuilder()
        ' Last sales table, product-level totals, removed by the same sales-date rule.
        SQL_u4.Append("SELECT * FROM 売上商品別集計 ")
        SQL_u4.Append("WHERE 売上日 < #" & Format(情報系データ削除対象年月日, "yyyy/MM/dd") & "#")
        sbSQL = SQL_u4.ToString
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        Cnt_At = RS_At.RecordCount

        Do Until RS_At.EOF
            RS_At.Delete(ADODB.AffectEnum.adAffectCurrent)
            RS_At.MoveNext()
            Cnt_Bt += 1
            状況画面.pgb_進行状況.Value = (Cnt_Bt / Cnt_At) * 100
        Loop
        RS_At.Close()
    End Sub

    ''' <summary>
    ''' Deletes catalog model records whose scheduled deletion date is today or earlier. Unlike the
    ''' other steps, this one ignores the retention settings. For each model number, matching rows
    ''' in the item, per-company and profile tables are removed first, and then the model row
    ''' itself.
    ''' </summary>
    Private Shared Sub Ps_期限切れ商品マスタ削除実行(ByVal CN As ADODB.Connection)
        Dim aryWriteData As New System.Text.StringBuilder()
        Dim sbSQL As String = String.Empty

        Dim RS_At As ADODB.Recordset = New ADODB.Recordset
        Dim RS_Bt As ADODB.Recordset = New ADODB.Recordset
        Dim Cnt_At As Long = 0
        Dim Cnt_Bt As Long = 0

        状況画面.Lbl_状況.Text = "保存期限切れ商品マスタデータ削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        'カタログ型番
        Dim SQL As New System.Text.StringBuilder()
        SQL.Append("SELECT * FROM 商品マスタ_カタログ_型番 ")
        SQL.Append("WHERE 削除予定日 <= #" & Format(Now.Date, "yyyy/MM/dd") & "#")
        sbSQL = SQL.ToString
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        Cnt_At = RS_At.RecordCount
        Do Until RS_At.EOF
            Dim alw_Bt As New System.Text.StringBuilder()
            alw_Bt.Append("SELECT * FROM 商品マスタ_カタログ_単品 ")
            alw_Bt.Append("WHERE 取引先型番 = '" & RS_At.Fields("取引先型番").Value.ToString.Replace("'", "''") & "'")
            sbSQL = alw_Bt.ToString
            ' RS_Bt is reused for three queries in turn. Each must be closed before the recordset
            ' is reopened with the next SQL.
            RS_Bt.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            Do Until RS_Bt.EOF
                RS_Bt.Delete(ADODB.AffectEnum.adAffectCurrent)
                RS_Bt.MoveNext()
            Loop
            RS_Bt.Close()

            Dim alw_Ct As New System.Text.StringBuilder()
            alw_Ct.Append("SELECT * FROM 商品マスタ_カタログ_企業別 ")
            alw_Ct.Append("WHERE 取引先型番 = '" & RS_At.Fields("取引先型番").Value.ToString.Replace("'", "''") & "'")
            sbSQL = alw_Ct.ToString
            RS_Bt.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            Do Until RS_Bt.EOF
                RS_Bt.Delete(ADODB.AffectEnum.adAffectCurrent)
                RS_Bt.MoveNext()
            Loop
            RS_Bt.Close()

            Dim alw_Dt As New System.Text.StringBuilder()
            alw_Dt.Append("SELECT * FROM 商品マスタ_プロファイル ")
            alw_Dt.Append("WHERE 取引先型番 = '" & RS_At.Fields("取引先型番").Value.ToString.Replace("'", "''") & "'")
            sbSQL = alw_Dt.ToString
            RS_Bt.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            Do Until RS_Bt.EOF
                RS_Bt.Delete(ADODB.AffectEnum.adAffectCurrent)
                RS_Bt.MoveNext()
            Loop
            RS_Bt.Close()

            ' The model row is deleted only after all three related tables have been cleared for
            ' its model number.
            RS_At.Delete(ADODB.AffectEnum.adAffectCurrent)
            RS_At.MoveNext()
            Cnt_Bt += 1
            状況画面.pgb_進行状況.Value = (Cnt_Bt / Cnt_At) * 100
        Loop
        RS_At.Close()
    End Sub

    ''' <summary>
    ''' Deletes send/receive log rows timestamped before the fixed three-month log cutoff, one row
    ''' at a time with progress.
    ''' </summary>
    Private Shared Sub Ps_送受信ログ削除実行(ByVal CN As ADODB.Connection)
        Dim aryWriteData As New System.Text.StringBuilder()
        Dim sbSQL As String = String.Empty

        Dim RS_At As ADODB.Recordset = New ADODB.Recordset
        Dim Cnt_At As Long = 0
        Dim Cnt_Bt As Long = 0

        状況画面.Lbl_状況.Text = "保存期限切れ送受信ログ削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        Dim SQL As New System.Text.StringBuilder()
        SQL.Append("SELECT * FROM 送受信ログ ")
        ' The # date literal means midnight, so every entry of the cutoff day itself is kept.
        SQL.Append("WHERE 日時 < #" & Format(ログファイル削除対象年月日, "yyyy/MM/dd") & "#")
        sbSQL = SQL.ToString
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        Cnt_At = RS_At.RecordCount
        Do Until RS_At.EOF
            RS_At.Delete(ADODB.AffectEnum.adAffectCurrent)
            RS_At.MoveNext()
            Cnt_Bt += 1
            状況画面.pgb_進行状況.Value = (Cnt_Bt / Cnt_At) * 100
        Loop
        RS_At.Close()
    End Sub

    ''' <summary>
    ''' Clears old files from three folders: the log folder from the application settings, and the
    ''' bkup subfolders of the configured receive and send folders.
    ''' </summary>
    Private Shared Sub Ps_ログファイル削除実行()
        Dim sbSQL As String = String.Empty

        Ps_ファイル削除(Configuration.ConfigurationManager.AppSettings("LogDir").ToString)
        Ps_ファイル削除(clsAppConfig.Getシステム設定("送受信", "受信フォルダ") & "\bkup")
        Ps_ファイル削除(clsAppConfig.Getシステム設定("送受信", "送信フォルダ") & "\bkup")
    End Sub

    Private Shared Sub Ps_ファイル削除(ByVal 対象フォルダ As String)
        状況画面.Lbl_状況.Text = "ログファイル削除中"
        状況画面.pgb_進行状況.Value = 0
        状況画面.Refresh()

        ' A missing folder is created, so that GetFiles does not throw and the run goes on to the
        ' next step.
        If System.IO.Directory.Exists(対象フォルダ) = False Then
            System.IO.Directory.CreateDirectory(対象フォルダ)
        End If

        ' Only files directly in the folder are checked; subfolders are left untouched.
        For Each filepath As String In System.IO.Directory.GetFiles(対象フォルダ, "*.*")
            ' Age is judged by the last write time. A file written at any moment before midnight
            ' on the cutoff day is deleted.
            If System.IO.File.GetLastWriteTime(filepath) < ログファイル削除対象年月日 Then
                System.IO.File.Delete(filepath)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Records today as the last-run date in the system-settings row that Exec reads. The row is
    ''' inserted first if it does not exist yet. It is written as zero-padded yyyy/MM/dd, which
    ''' keeps the string comparison in Exec correct.
    ''' </summary>
    Private Shared Sub Ps_実行済日更新(ByVal CN As ADODB.Connection)
        Dim aryWriteData As New System.Text.StringBuilder()
        Dim sbSQL As String = String.Empty

        Dim RS_At As ADODB.Recordset = New ADODB.Recordset

        Dim SQL As New System.Text.StringBuilder()
        SQL.Append("SELECT * FROM システム設定 ")
        SQL.Append("WHERE 区分名称 = '期限切れデータ削除' AND ")
        SQL.Append("      コード_値 = '実行済日'")
        sbSQL = SQL.ToString
        RS_At.Open(sbSQL, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        ' No matching settings row means this is the first recorded run, so a new row is added
        ' with its category and code keys before the value is set.
        If RS_At.EOF Then
            RS_At.AddNew()
            RS_At.Fields("区分名称").Value = "期限切れデータ削除"
            RS_At.Fields("コード_値").Value = "実行済日"
        End If
        RS_At.Fields("内容").Value = Format(Now.Date, "yyyy/MM/dd")
        RS_At.Update()
        RS_At.Close()
    End Sub
End Class
