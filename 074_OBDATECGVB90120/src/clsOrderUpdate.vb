Imports OBDATEC.FW.SystemInfo

''' <summary>
''' Receive import of 発注 and 搬入依頼 files (the translator's 発注受信CSV / 搬入依頼受信CSV, 99 fields a
''' line): each slip becomes a 実績ヘダー with 送受信ステータス 3 (発注) and its lines 実績明細, the rows
''' B20100 lists as 発注.
''' </summary>
Public Class clsOrderUpdate

    ''' <summary>
    ''' Each line must have exactly this many fields; the enum below names positions up to 97, so
    ''' positions 50 and 98 are never read.
    ''' </summary>
    Private Const C_発注項目数 As Long = 99

    ''' <summary>
    ''' Zero-based column positions in a file line. Columns before 21 are not read.
    ''' </summary>
    Private Enum 発注メッセージ
        百貨店企業ＧＬＮ = 21
        百貨店企業コード = 22
        百貨店企業名 = 23
        仕入企業ＧＬＮ = 24
        仕入企業コード = 25
        仕入企業名 = 26
        仕入企業事業所ＧＬＮ = 27
        仕入企業事業所コード = 28
        商品出荷元ＧＬＮ = 29
        直接納品先ＧＬＮ = 30
        直接納品場所名 = 31
        納入先ＧＬＮ = 32
        納入先名称 = 33
        店出場所コード = 34
        店出場所名 = 35
        売場名 = 36
        販売場所コード = 37
        仕入区分 = 38
        仕入区分名称 = 39
        検品条件 = 40
        スキャン指定区分 = 41
        ＡＳＮ作成者指示 = 42
        代行ＡＳＮ = 43
        納入形態 = 44
        値札種別 = 45
        値札発行区分 = 46
        値札方法 = 47
        発注形態 = 48
        販売場所区分 = 49
        仕入伝票行番号 = 51
        出荷伝票番号 = 52
        発注集約管理番号 = 53
        発注伝票番号 = 54
        仕入伝票番号 = 55
        出荷伝票行番号 = 56
        発注伝票行番号 = 57
        商品コード_ＧＴＩＮ = 58
        取引先型番 = 59
        取引先型番補助 = 60
        品別番号 = 61
        取引条件コード = 62
        百貨店商品コード = 63
        商品名称 = 64
        商品名称半角カナ = 65
        メーカーカラーコード = 66
        標準カラーコード = 67
        カラー名称 = 68
        カラー名称半角カナ = 69
        メーカーサイズコード = 70
        共通サイズコード = 71
        サイズ名称 = 72
        サイズ名称半角カナ = 73
        百貨店商品補助コード = 74
        原単価税込 = 75
        原単価税抜 = 76
        小売指示売単価税込 = 77
        マークダウン後売単価税込 = 78
        小売指示売単価税抜 = 79
        マークダウン後売単価税抜 = 80
        原価金額合計 = 81
        売価金額合計 = 82
        原価消費税金額合計 = 83
        税区分 = 84
        税率 = 85
        発注単位数 = 86
        発注単位入数 = 87
        発注数量合計 = 88
        発注数量 = 89
        発注日 = 90
        納入指定日 = 91
        店出予定日 = 92
        発注担当者コード = 93
        発注担当者名 = 94
        発注担当電話番号 = 95
        発注承認者コード = 96
        発注メモ = 97
    End Enum

    ''' <summary>
    ''' Runs two passes over the file: the first only checks field counts, the second writes every
    ''' line into 実績ヘダー and 実績明細 in one transaction. Returns X000 with the line count, X001 with the
    ''' first bad line, or X999 after rollback.
    ''' </summary>
    Public Shared Function OrderUpdate(ByVal 処理ファイル名 As String) As clsSystemStructure.処理結果

        Dim チェックエラー As Boolean = False
        Dim 総件数 As Long = 0
        Dim 現在件数 As Long = 0
        ' i only drives the progress bar in the first pass, where the total is not yet known.
        Dim i As Integer = 0
        Dim RET As clsSystemStructure.処理結果
        Dim CN As ADODB.Connection = Nothing
        Dim pgb As New frmProgress
        ' The progress form stays open for both passes and is closed on every return path.
        pgb.Show()
        pgb.Lbl_状況.Text = "発注データチェック中"
        pgb.Refresh()

        RET.ExecCount = 0
        RET.ReturnCode = ""
        RET.ErrorMessage = ""

        Dim pasobj As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Try
            ' Encoding.Default is the system code page; the second pass must read the file the
            ' same way.
            pasobj = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            Dim values As String()
            ' TextFieldParser honours quoted fields, so a comma inside quotes does not split a
            ' field.
            pasobj.TextFieldType = FileIO.FieldType.Delimited
            pasobj.SetDelimiters(",")

            ' Every line must have exactly 99 fields; the first mismatch stops with X001.
            While Not pasobj.EndOfData
                総件数 = 総件数 + 1
                values = pasobj.ReadFields()
                If values.Count <> C_発注項目数 Then
                    チェックエラー = True
                    RET.ExecCount = 0
                    RET.ReturnCode = "X001"
                    ' The record number is 1-based: a third line with 98 fields gives
                    ' "3レコード目の項目数が正しくありません。(項目数:98)".
                    RET.ErrorMessage = CStr(総件数) & "レコード目の項目数が正しくありません。(項目数:" & CStr(values.Count) & ")"
                    Exit While
                End If
                i = i + 1
                ' Keeps i within 0 to 100 so the bar cycles while counting.
                If i > 100 Then i = 0
                pgb.pgb_進行状況.Value = i
                pgb.pgb_進行状況.Refresh()
            End While
            ' Closed before the second pass reopens the file from its start.
            pasobj.Close()

            ' After X001 the database is never opened, so nothing is written.
            If Not チェックエラー Then
                pgb.Lbl_状況.Text = "発注データ更新中"
                pgb.Refresh()
                pasobj = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                pasobj.TextFieldType = FileIO.FieldType.Delimited
                pasobj.SetDelimiters(",")

                CN = New ADODB.Connection
                ' Opened only now, after the whole file passed the field-count check.
                CN.Open(clsAppConfig.GetDB接続文字列)
                ' All header and detail writes share this transaction; nothing is committed until
                ' every line succeeded.
                CN.BeginTrans()

                ' Nothing compares as an empty string, and a key always holds two tabs, so the
                ' first line always writes a header.
                Dim 前伝票 As String = Nothing
                While Not pasobj.EndOfData
                    values = pasobj.ReadFields()

                    ' The header is written on the slip's first line (later lines of the slip
                    ' only add their 実績明細).
                    Dim 伝票キー As String = values(発注メッセージ.百貨店企業ＧＬＮ) & vbTab & values(発注メッセージ.仕入企業ＧＬＮ) & vbTab & values(発注メッセージ.発注伝票番号)
                    ' The tab separators keep keys distinct, e.g. fields "12","3" and "1","23". A
                    ' slip's lines must be consecutive to share one header write; a slip that
                    ' reappears later has its header rewritten from that later line.
                    If 伝票キー <> 前伝票 Then
                        Fs_実績ヘダー更新_発注(CN, values)
                        前伝票 = 伝票キー
                    End If
                    ' Every line writes one detail row, including the line that wrote the header.
                    Fs_実績明細更新_発注(CN, values)

                    現在件数 = 現在件数 + 1
                    ' 総件数 from the first pass is the total, e.g. 50 of 200 lines sets 25.
                    pgb.pgb_進行状況.Value = CInt(現在件数 / 総件数 * 100)
                    pgb.pgb_進行状況.Refresh()
                End While

                ' Commit happens only after the last line; the connection is closed here on
                ' success.
                CN.CommitTrans()
                CN.Close()
                pasobj.Close()

                ' ExecCount counts file lines, i.e. detail rows, not slips.
                RET.ExecCount = 現在件数
                RET.ReturnCode = "X000"
                RET.ErrorMessage = "正常終了"
            End If
            pgb.Close()
            Return RET

        Catch ex As Exception
            ' Closes whichever parser is open, from either pass.
            If pasobj IsNot Nothing Then pasobj.Close()
            ' State 0 means closed, so rollback runs only when the connection was opened; partial
            ' writes from the second pass are undone.
            If CN IsNot Nothing AndAlso CN.State <> 0 Then
                CN.RollbackTrans()
                CN.Close()
            End If
            ' The progress form shows the error before it closes.
            pgb.CsShowExceptionMessage(ex)
            pgb.Close()
            ' Reports the lines processed before the failure, although the rollback undid them.
            RET.ExecCount = 現在件数
            RET.ReturnCode = "X999"
            RET.ErrorMessage = "例外発生:" & ex.Message
            Return RET
        End Try

    End Function

    ''' <summary>
    ''' Opens an updatable recordset on SQL whose ? markers take the given values in order.
    ''' </summary>
    Private Shared Function Fs_レコードセット(ByVal CN As ADODB.Connection, ByVal SQLtxt As String, ByVal ParamArray 値() As Object) As ADODB.Recordset
        ' Every value is bound as a string of up to 255 characters, in the order of the ? markers,
        ' so callers pass values in SQL order.
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = CN
        cmd.CommandText = SQLtxt
        For Each v As Object In 値
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, v))
        Next
        Dim resultRS As New ADODB.Recordset
        ' A dynamic cursor with pessimistic locking gives an updatable recordset, so callers can
        ' AddNew or change fields and then Update.
        resultRS.Open(cmd, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        Return resultRS
    End Function

    ''' <summary>A blank field is stored as Null.</summary>
    Private Shared Function Fs_値(ByVal 項目 As String) As Object
        ' The stored value is trimmed too: " 123 " is stored as "123", and "   " as Null.
        If Trim(項目) = "" Then Return DBNull.Value
        Return Trim(項目)
    End Function

    ''' <summary>
    ''' Writes (or rewrites) the slip's header with status 3 (発注) and the slip totals the file gives.
    ''' </summary>
    Private Shared Sub Fs_実績ヘダー更新_発注(ByVal CN As ADODB.Connection, ByVal row As String())

        ' The lookup uses the same three fields as the slip key in OrderUpdate, with 伝票番号 matched
        ' to the file's 発注伝票番号.
        Dim resultRS As ADODB.Recordset = Fs_レコードセット(CN, _
            "SELECT * FROM 実績ヘダー WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ?", _
            row(発注メッセージ.百貨店企業ＧＬＮ), row(発注メッセージ.仕入企業ＧＬＮ), row(発注メッセージ.発注伝票番号))

        ' Keys and 初回作成日 are set only on insert, so a re-import keeps the first creation date; key
        ' fields are stored as read, without Fs_値 trimming.
        If resultRS.EOF Then
            resultRS.AddNew()
            resultRS.Fields("百貨店企業ＧＬＮ").Value = row(発注メッセージ.百貨店企業ＧＬＮ)
            resultRS.Fields("仕入企業ＧＬＮ").Value = row(発注メッセージ.仕入企業ＧＬＮ)
            resultRS.Fields("伝票番号").Value = row(発注メッセージ.発注伝票番号)   '発注では伝票番号＝発注伝票番号
            resultRS.Fields("初回作成日").Value = Now
        End If
        ' Everything from here is overwritten on each call, including a re-import of an existing
        ' slip.
        resultRS.Fields("百貨店企業コード").Value = row(発注メッセージ.百貨店企業コード)
        resultRS.Fields("百貨店企業名").Value = row(発注メッセージ.百貨店企業名)
        resultRS.Fields("仕入企業コード").Value = row(発注メッセージ.仕入企業コード)
        resultRS.Fields("仕入企業名").Value = row(発注メッセージ.仕入企業名)
        ' Status is set to 3 on every write, so re-importing a slip puts it back to 発注.
        resultRS.Fields("送受信ステータス").Value = 3                                                        '発注
        ' A blank GTIN on the slip's first line marks the slip "D", otherwise "J".
        If Trim(row(発注メッセージ.商品コード_ＧＴＩＮ)) = "" Then
            resultRS.Fields("ダラー単品区分").Value = "D"
        Else
            resultRS.Fields("ダラー単品区分").Value = "J"
        End If
        resultRS.Fields("発注伝票番号").Value = row(発注メッセージ.発注伝票番号)
        resultRS.Fields("発注集約管理番号").Value = Fs_値(row(発注メッセージ.発注集約管理番号))
        resultRS.Fields("出荷伝票番号").Value = Fs_値(row(発注メッセージ.出荷伝票番号))
        resultRS.Fields("販売場所コード").Value = Fs_値(row(発注メッセージ.販売場所コード))
        resultRS.Fields("品別番号").Value = Fs_値(row(発注メッセージ.品別番号))
        resultRS.Fields("仕入区分").Value = Fs_値(row(発注メッセージ.仕入区分))
        resultRS.Fields("仕入区分名称").Value = Fs_値(row(発注メッセージ.仕入区分名称))
        resultRS.Fields("発注日").Value = Fs_値(row(発注メッセージ.発注日))
        resultRS.Fields("納入指定日").Value = Fs_値(row(発注メッセージ.納入指定日))
        resultRS.Fields("店出予定日").Value = Fs_値(row(発注メッセージ.店出予定日))
        resultRS.Fields("発注形態").Value = Fs_値(row(発注メッセージ.発注形態))
        resultRS.Fields("発注メモ").Value = Fs_値(row(発注メッセージ.発注メモ))
        resultRS.Fields("仕入企業事業所ＧＬＮ").Value = Fs_値(row(発注メッセージ.仕入企業事業所ＧＬＮ))
        resultRS.Fields("仕入企業事業所コード").Value = Fs_値(row(発注メッセージ.仕入企業事業所コード))
        resultRS.Fields("販売場所区分").Value = Fs_値(row(発注メッセージ.販売場所区分))
        resultRS.Fields("店出場所コード").Value = Fs_値(row(発注メッセージ.店出場所コード))
        resultRS.Fields("店出場所名").Value = Fs_値(row(発注メッセージ.店出場所名))
        resultRS.Fields("売場名").Value = Fs_値(row(発注メッセージ.売場名))
        resultRS.Fields("代行ＡＳＮ").Value = Fs_値(row(発注メッセージ.代行ＡＳＮ))
        resultRS.Fields("ＡＳＮ作成者指示").Value = Fs_値(row(発注メッセージ.ＡＳＮ作成者指示))
        resultRS.Fields("納入形態").Value = Fs_値(row(発注メッセージ.納入形態))
        resultRS.Fields("値札発行区分").Value = Fs_値(row(発注メッセージ.値札発行区分))
        resultRS.Fields("値札方法").Value = Fs_値(row(発注メッセージ.値札方法))
        resultRS.Fields("直接納品先ＧＬＮ").Value = Fs_値(row(発注メッセージ.直接納品先ＧＬＮ))
        resultRS.Fields("直接納品場所名").Value = Fs_値(row(発注メッセージ.直接納品場所名))
        resultRS.Fields("納入先ＧＬＮ").Value = Fs_値(row(発注メッセージ.納入先ＧＬＮ))
        resultRS.Fields("納入先名称").Value = Fs_値(row(発注メッセージ.納入先名称))
        resultRS.Fields("商品出荷元ＧＬＮ").Value = Fs_値(row(発注メッセージ.商品出荷元ＧＬＮ))
        resultRS.Fields("発注担当者コード").Value = Fs_値(row(発注メッセージ.発注担当者コード))
        resultRS.Fields("発注担当者名").Value = Fs_値(row(発注メッセージ.発注担当者名))
        resultRS.Fields("発注担当電話番号").Value = Fs_値(row(発注メッセージ.発注担当電話番号))
        resultRS.Fields("発注承認者コード").Value = Fs_値(row(発注メッセージ.発注承認者コード))
        resultRS.Fields("検品条件").Value = Fs_値(row(発注メッセージ.検品条件))
        resultRS.Fields("税区分").Value = Fs_値(row(発注メッセージ.税区分))
        resultRS.Fields("税率").Value = Fs_値(row(発注メッセージ.税率))
        ' Slip totals are read from the line that wrote the header, i.e. the slip's first line in
        ' the file.
        resultRS.Fields("発注伝票売価金額合計").Value = Fs_値(row(発注メッセージ.売価金額合計))
        resultRS.Fields("発注伝票原価金額合計").Value = Fs_値(row(発注メッセージ.原価金額合計))
        resultRS.Fields("発注伝票原価消費税金額合計").Value = Fs_値(row(発注メッセージ.原価消費税金額合計))
        resultRS.Fields("発注伝票発注数量合計").Value = Fs_値(row(発注メッセージ.発注数量合計))
        ' 最終更新日 changes on every import, 初回作成日 only on the first.
        resultRS.Fields("最終更新日").Value = Now
        ' Update writes the row inside the open transaction; Close releases the recordset before
        ' the next line.
        resultRS.Update()
        resultRS.Close()

    End Sub

    ''' <summary>
    ''' Writes (or rewrites) one 実績明細 line, keyed on the slip and its 発注伝票行番号.
    ''' </summary>
    Private Shared Sub Fs_実績明細更新_発注(ByVal CN As ADODB.Connection, ByVal row As String())

        ' CInt throws on a blank or non-numeric line number, which ends the import with X999 and
        ' rolls back everything.
        Dim resultRS As ADODB.Recordset = Fs_レコードセット(CN, _
            "SELECT * FROM 実績明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 伝票番号 = ? AND 伝票行番号 = ?", _
            row(発注メッセージ.百貨店企業ＧＬＮ), row(発注メッセージ.仕入企業ＧＬＮ), row(発注メッセージ.発注伝票番号), _
            CInt(row(発注メッセージ.発注伝票行番号)))

        ' As with the header, key fields and 初回作成日 are set only for a new row.
        If resultRS.EOF Then
            resultRS.AddNew()
            resultRS.Fields("百貨店企業ＧＬＮ").Value = row(発注メッセージ.百貨店企業ＧＬＮ)
            resultRS.Fields("仕入企業ＧＬＮ").Value = row(発注メッセージ.仕入企業ＧＬＮ)
            resultRS.Fields("伝票番号").Value = row(発注メッセージ.発注伝票番号)
            resultRS.Fields("伝票行番号").Value = CInt(row(発注メッセージ.発注伝票行番号))
            resultRS.Fields("初回作成日").Value = Now
        End If
        resultRS.Fields("仕入伝票番号").Value = Fs_値(row(発注メッセージ.仕入伝票番号))
        resultRS.Fields("仕入伝票行番号").Value = Fs_値(row(発注メッセージ.仕入伝票行番号))
        resultRS.Fields("発注伝票行番号").Value = CInt(row(発注メッセージ.発注伝票行番号))
        resultRS.Fields("出荷伝票行番号").Value = Fs_値(row(発注メッセージ.出荷伝票行番号))
        resultRS.Fields("百貨店商品コード").Value = Fs_値(row(発注メッセージ.百貨店商品コード))
        resultRS.Fields("百貨店商品補助コード").Value = Fs_値(row(発注メッセージ.百貨店商品補助コード))
        resultRS.Fields("取引条件コード").Value = Fs_値(row(発注メッセージ.取引条件コード))
        resultRS.Fields("商品コード_ＧＴＩＮ").Value = Fs_値(row(発注メッセージ.商品コード_ＧＴＩＮ))
        resultRS.Fields("取引先型番").Value = Fs_値(row(発注メッセージ.取引先型番))
        resultRS.Fields("取引先型番補助").Value = Fs_値(row(発注メッセージ.取引先型番補助))
        resultRS.Fields("商品名称").Value = Fs_値(row(発注メッセージ.商品名称))
        resultRS.Fields("商品名称半角カナ").Value = Fs_値(row(発注メッセージ.商品名称半角カナ))
        resultRS.Fields("標準カラーコード").Value = Fs_値(row(発注メッセージ.標準カラーコード))
        resultRS.Fields("メーカーカラーコード").Value = Fs_値(row(発注メッセージ.メーカーカラーコード))
        resultRS.Fields("カラー名称").Value = Fs_値(row(発注メッセージ.カラー名称))
        resultRS.Fields("カラー名称半角カナ").Value = Fs_値(row(発注メッセージ.カラー名称半角カナ))
        resultRS.Fields("共通サイズコード").Value = Fs_値(row(発注メッセージ.共通サイズコード))
        resultRS.Fields("メーカーサイズコード").Value = Fs_値(row(発注メッセージ.メーカーサイズコード))
        resultRS.Fields("サイズ名称").Value = Fs_値(row(発注メッセージ.サイズ名称))
        resultRS.Fields("サイズ名称半角カナ").Value = Fs_値(row(発注メッセージ.サイズ名称半角カナ))
        resultRS.Fields("値札種別").Value = Fs_値(row(発注メッセージ.値札種別))
        resultRS.Fields("小売指示売単価税抜").Value = Fs_値(row(発注メッセージ.小売指示売単価税抜))
        resultRS.Fields("小売指示売単価税込").Value = Fs_値(row(発注メッセージ.小売指示売単価税込))
        resultRS.Fields("マークダウン後売単価税抜").Value = Fs_値(row(発注メッセージ.マークダウン後売単価税抜))
        resultRS.Fields("マークダウン後売単価税込").Value = Fs_値(row(発注メッセージ.マークダウン後売単価税込))
        resultRS.Fields("原単価税抜").Value = Fs_値(row(発注メッセージ.原単価税抜))
        resultRS.Fields("原単価税込").Value = Fs_値(row(発注メッセージ.原単価税込))
        ' A blank quantity is stored as 0 rather than Null; any other value is stored untrimmed.
        resultRS.Fields("発注数量").Value = IIf(Trim(row(発注メッセージ.発注数量)) = "", 0, row(発注メッセージ.発注数量))
        resultRS.Fields("発注単位数").Value = Fs_値(row(発注メッセージ.発注単位数))
        resultRS.Fields("発注単位入数").Value = Fs_値(row(発注メッセージ.発注単位入数))
        resultRS.Fields("スキャン指定区分").Value = Fs_値(row(発注メッセージ.スキャン指定区分))
        ' 仕入区分 is copied to the detail as well as the header.
        resultRS.Fields("仕入区分").Value = Fs_値(row(発注メッセージ.仕入区分))
        resultRS.Fields("最終更新日").Value = Now
        resultRS.Update()
        resultRS.Close()

    End Sub

End Class
