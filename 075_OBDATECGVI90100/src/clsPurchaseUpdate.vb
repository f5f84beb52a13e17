Imports OBDATEC.FW.SystemInfo.clsSystemStructure
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' Receive import of 仕入計上 files (the translator's 仕入実績受信CSV, 85 fields a line): each line
''' writes its slip's 仕入計上伝票ヘダー, the slip line's 仕入計上伝票明細 and one 仕入計上商品明細, the
''' rows I10100 and I10110 list.
''' </summary>
Public Class clsPurchaseUpdate

    ''' <summary>
    ''' Every record must have exactly this many fields. Otherwise the first pass of PurchaseUpdate
    ''' rejects the file before any database work starts.
    ''' </summary>
    Private Const C_仕入計上項目数 As Long = 85

    ''' <summary>
    ''' Zero-based field positions within one CSV record. Fields 0 to 20 are not read by this class.
    ''' </summary>
    Private Enum 仕入計上メッセージ
        百貨店企業ＧＬＮ = 21
        百貨店企業コード = 22
        百貨店企業名 = 23
        仕入企業ＧＬＮ = 24
        仕入企業コード = 25
        仕入企業名 = 26
        仕入企業事業所ＧＬＮ = 27
        仕入企業事業所コード = 28
        支払法人名 = 29
        支払法人ＧＬＮ = 30
        計上店舗ＧＬＮ = 31
        計上店舗名 = 32
        販売場所コード = 33
        仕入区分 = 34
        仕入取引区分 = 36
        返品理由 = 37
        プロパー_セール区分 = 38
        販売場所区分 = 39
        データ処理番号 = 40
        伝票番号_仕入_返品 = 41
        伝票行番号_仕入_返品 = 42
        発注伝票番号 = 43
        ''' <summary>
        ''' Positions 35, 55 and 59 have no member, so those fields are never read, but the count
        ''' check against C_仕入計上項目数 still requires them.
        ''' </summary>
        POSレシート番号 = 44
        POS番号 = 45
        商品コード_ＧＴＩＮ = 46
        取引先型番 = 47
        取引先型番補助 = 48
        品別番号 = 49
        取引条件コード = 50
        百貨店商品コード = 51
        商品名称 = 52
        商品名称半角カナ = 53
        メーカーカラーコード = 54
        カラー名称 = 56
        カラー名称半角カナ = 57
        メーカーサイズコード = 58
        サイズ名称 = 60
        サイズ名称半角カナ = 61
        百貨店商品補助コード = 62
        原単価税込 = 63
        原単価税抜 = 64
        実売単価税抜 = 65
        小売指示売単価税込 = 66
        小売指示売単価税抜 = 67
        実売単価税込 = 68
        行原価金額 = 69
        行売価金額 = 70
        行消費税金額 = 71
        伝票原価金額合計 = 72
        伝票売価金額合計 = 73
        伝票消費税金額合計 = 74
        税区分 = 75
        税率 = 76
        元伝票番号_仕入_返品 = 77
        数量_仕入_返品 = 78
        譲渡年月１ = 79
        譲渡年月２ = 80
        買掛計上日 = 81
        返品メモ = 82
        原価率 = 83
        百貨店商品補助コード_単品 = 84
    End Enum

    ''' <summary>
    ''' Makes two passes over the file. The first checks the field count of every record, and the
    ''' second writes to the database in one transaction. Returns X000 on success, X001 for a wrong
    ''' field count and X999 on an exception.
    ''' </summary>
    Public Shared Function PurchaseUpdate(ByVal 処理ファイル名 As String) As 処理結果

        ' Abort is set only by the field-count check and keeps the second pass from running.
        ' RowCount from the first pass is the denominator for the second pass's progress.
        Dim Abort As Boolean = False
        Dim RowCount As Long = 0
        Dim ImportCount As Long = 0
        Dim ProgressCount As Integer = 0
        Dim CN As ADODB.Connection = Nothing
        ' The form is shown modeless and the loops below never yield, so each label or bar change
        ' is followed by an explicit Refresh to get it painted.
        Dim frm As New frmProgress
        frm.Show()

        frm.Lbl_状況.Text = "仕入計上データチェック中"
        frm.Refresh()

        ' The result is cleared first so the caller sees defined values on every exit path.
        PurchaseUpdate.ExecCount = 0
        PurchaseUpdate.ReturnCode = ""
        PurchaseUpdate.ErrorMessage = ""

        Dim tfp As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Try
            ' Encoding.Default reads the file in the system's ANSI code page.
            tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            tfp.TextFieldType = FileIO.FieldType.Delimited
            tfp.SetDelimiters(",")

            ' This pass only counts fields and never parses their contents. A bad date or number
            ' therefore surfaces in the second pass as an exception, which gives X999 and a
            ' rollback.
            While Not tfp.EndOfData
                RowCount = RowCount + 1
                Dim Row As String() = tfp.ReadFields()
                'レコード項目数チェック
                If Row.Count <> C_仕入計上項目数 Then
                    ' Stops at the first bad record. Nothing has touched the database yet, so
                    ' there is nothing to undo. Example: a third record with 84 fields gives X001
                    ' with a message naming record 3 and 84.
                    Abort = True
                    PurchaseUpdate.ExecCount = 0
                    PurchaseUpdate.ReturnCode = "X001"
                    PurchaseUpdate.ErrorMessage = CStr(RowCount) & "レコード目の項目数が正しくありません。(項目数:" & Row.Count & ")"
                    Exit While
                End If
                ' The total is not known during this pass, so the bar just cycles from 1 to 100,
                ' and the 101st step resets it to 0.
                ProgressCount = ProgressCount + 1
                If ProgressCount > 100 Then ProgressCount = 0
                frm.pgb_進行状況.Value = ProgressCount
                frm.pgb_進行状況.Refresh()
            End While
            ' TextFieldParser cannot rewind, so the file is reopened with a fresh parser for the
            ' write pass.
            tfp.Close()

            If Abort = False Then
                frm.Lbl_状況.Text = "仕入計上データ更新中"
                frm.Refresh()
                tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                tfp.TextFieldType = FileIO.FieldType.Delimited
                tfp.SetDelimiters(",")

                CN = New ADODB.Connection
                CN.Open(clsAppConfig.GetDB接続文字列)
                ' All writes for all records share this transaction and become visible together at
                ' CommitTrans.
                CN.BeginTrans()

                While Not tfp.EndOfData
                    Dim Row As String() = tfp.ReadFields()
                    ImportCount = ImportCount + 1
                    ' Each record runs all three insert-or-update steps in this order, so a slip
                    ' spread over several records is looked up and rewritten once per record.
                    Fs_仕入計上伝票ヘダー更新(CN, Row)
                    Fs_仕入計上伝票明細更新(CN, Row)
                    Fs_仕入計上商品明細更新(CN, Row, ImportCount)
                    ' Example: record 3 of 8 gives 3 / 8 * 100 = 37.5, which CInt rounds to 38. An
                    ' empty file never enters this loop, so RowCount 0 is never divided by, and
                    ' the run ends X000 with ExecCount 0.
                    frm.pgb_進行状況.Value = CInt(ImportCount / RowCount * 100)
                    frm.pgb_進行状況.Refresh()
                End While

                CN.CommitTrans()
                CN.Close()
                tfp.Close()

                PurchaseUpdate.ExecCount = ImportCount
                PurchaseUpdate.ReturnCode = "X000"
                PurchaseUpdate.ErrorMessage = "正常終了"
            End If
            ' Reached on both the X000 and the X001 paths.
            frm.Close()

        Catch ex As Exception
            If tfp IsNot Nothing Then tfp.Close()
            ' State 0 is adStateClosed. An open connection means the transaction may hold writes,
            ' which the rollback discards.
            If CN IsNot Nothing AndAlso CN.State <> 0 Then
                CN.RollbackTrans()
                CN.Close()
            End If
            frm.CsShowExceptionMessage(ex)
            frm.Close()
            ' ImportCount here counts the records the second pass had reached, the failing one
            ' included, even though the rollback undoes their writes.
            PurchaseUpdate.ExecCount = ImportCount
            PurchaseUpdate.ReturnCode = "X999"
            PurchaseUpdate.ErrorMessage = "例外発生:" & ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Opens an updatable recordset on SQL whose ? markers take the given values in order.
    ''' </summary>
    Private Shared Function Fs_レコードセット(ByVal CN As ADODB.Connection, ByVal SQLtxt As String, ByVal ParamArray 値() As Object) As ADODB.Recordset
        ' Every value is appended as an input adVarWChar of size 255, so Dates and numbers in the
        ' key are declared as text parameters. Their order must match the ? markers.
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = CN
        cmd.CommandText = SQLtxt
        For Each v As Object In 値
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, v))
        Next
        Dim resultRS As New ADODB.Recordset
        ' A dynamic cursor with pessimistic locking makes the recordset updatable, so callers can
        ' AddNew, set fields and Update through it inside the caller's transaction.
        resultRS.Open(cmd, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        Return resultRS
    End Function

    ''' <summary>A blank field is stored as Null.</summary>
    Private Shared Function Fs_値(ByVal 項目 As String) As Object
        ' Example: "  12 " is stored as "12", and "   " as Null.
        If Trim(項目) = "" Then Return DBNull.Value
        Return Trim(項目)
    End Function

    ''' <summary>Slip key of a record: 百貨店, 仕入企業, 計上店舗, 伝票番号, 品別番号, 買掛計上日.</summary>
    Private Shared Function Fs_伝票キー(ByVal Row As String()) As Object()
        ' The order must match the ? markers of C_伝票条件. CDate throws on an unreadable 買掛計上日, which
        ' PurchaseUpdate turns into X999.
        Return New Object() {Row(仕入計上メッセージ.百貨店企業ＧＬＮ), Row(仕入計上メッセージ.仕入企業ＧＬＮ), Row(仕入計上メッセージ.計上店舗ＧＬＮ), _
                             Row(仕入計上メッセージ.伝票番号_仕入_返品), Row(仕入計上メッセージ.品別番号), CDate(Row(仕入計上メッセージ.買掛計上日))}
    End Function

    ''' <summary>
    ''' Callers append further AND conditions after this text, and the matching values after those
    ''' of Fs_伝票キー, in the same order.
    ''' </summary>
    Private Const C_伝票条件 As String = " WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 計上店舗ＧＬＮ = ? AND [伝票番号_仕入_返品] = ? AND 品別番号 = ? AND 買掛計上日 = ?"

    ''' <summary>Sets the slip key fields on a new row.</summary>
    Private Shared Sub Fs_伝票キー設定(ByVal resultRS As ADODB.Recordset, ByVal Row As String())
        ' Key fields are written raw, not through Fs_値, so a new row stores them exactly as they
        ' were passed to the lookup.
        resultRS.Fields("百貨店企業ＧＬＮ").Value = Row(仕入計上メッセージ.百貨店企業ＧＬＮ)
        resultRS.Fields("仕入企業ＧＬＮ").Value = Row(仕入計上メッセージ.仕入企業ＧＬＮ)
        resultRS.Fields("計上店舗ＧＬＮ").Value = Row(仕入計上メッセージ.計上店舗ＧＬＮ)
        resultRS.Fields("伝票番号_仕入_返品").Value = Row(仕入計上メッセージ.伝票番号_仕入_返品)
        resultRS.Fields("品別番号").Value = Row(仕入計上メッセージ.品別番号)
        resultRS.Fields("買掛計上日").Value = CDate(Row(仕入計上メッセージ.買掛計上日))
    End Sub

    Private Shared Sub Fs_仕入計上伝票ヘダー更新(ByVal CN As ADODB.Connection, ByVal Row As String())
        ' The Object() from Fs_伝票キー is passed as the whole ParamArray, giving the six values in
        ' order.
        Dim resultRS As ADODB.Recordset = Fs_レコードセット(CN, "SELECT * FROM 仕入計上伝票ヘダー" & C_伝票条件, Fs_伝票キー(Row))
        ' No match adds a row with the key. Otherwise the first matching row is updated, so
        ' repeated records of one slip rewrite the same header.
        If resultRS.EOF Then
            resultRS.AddNew()
            Fs_伝票キー設定(resultRS, Row)
        End If
        ' All non-key columns are rewritten on every record, so for a slip spread over several
        ' records the values of its last record in the file stay. A blank field overwrites a
        ' stored value with Null.
        resultRS.Fields("百貨店企業コード").Value = Fs_値(Row(仕入計上メッセージ.百貨店企業コード))
        resultRS.Fields("百貨店企業名").Value = Fs_値(Row(仕入計上メッセージ.百貨店企業名))
        resultRS.Fields("仕入企業コード").Value = Fs_値(Row(仕入計上メッセージ.仕入企業コード))
        resultRS.Fields("仕入企業名").Value = Fs_値(Row(仕入計上メッセージ.仕入企業名))
        resultRS.Fields("仕入企業事業所ＧＬＮ").Value = Fs_値(Row(仕入計上メッセージ.仕入企業事業所ＧＬＮ))
        resultRS.Fields("仕入企業事業所コード").Value = Fs_値(Row(仕入計上メッセージ.仕入企業事業所コード))
        resultRS.Fields("支払法人名").Value = Fs_値(Row(仕入計上メッセージ.支払法人名))
        resultRS.Fields("支払法人ＧＬＮ").Value = Fs_値(Row(仕入計上メッセージ.支払法人ＧＬＮ))
        resultRS.Fields("計上店舗名").Value = Fs_値(Row(仕入計上メッセージ.計上店舗名))
        resultRS.Fields("販売場所コード").Value = Fs_値(Row(仕入計上メッセージ.販売場所コード))
        resultRS.Fields("発注伝票番号").Value = Fs_値(Row(仕入計上メッセージ.発注伝票番号))
        resultRS.Fields("仕入区分").Value = Fs_値(Row(仕入計上メッセージ.仕入区分))
        resultRS.Fields("仕入取引区分").Value = Fs_値(Row(仕入計上メッセージ.仕入取引区分))
        resultRS.Fields("元伝票番号_仕入_返品").Value = Fs_値(Row(仕入計上メッセージ.元伝票番号_仕入_返品))
        resultRS.Fields("返品メモ").Value = Fs_値(Row(仕入計上メッセージ.返品メモ))
        resultRS.Fields("税区分").Value = Fs_値(Row(仕入計上メッセージ.税区分))
        resultRS.Fields("税率").Value = Fs_値(Row(仕入計上メッセージ.税率))
        resultRS.Fields("仕入返品伝票原価金額合計").Value = Fs_値(Row(仕入計上メッセージ.伝票原価金額合計))
        resultRS.Fields("仕入返品伝票売価金額合計").Value = Fs_値(Row(仕入計上メッセージ.伝票売価金額合計))
        resultRS.Fields("仕入返品伝票消費税金額合計").Value = Fs_値(Row(仕入計上メッセージ.伝票消費税金額合計))
        ' Close after Update releases the row before the next lookup.
        resultRS.Update()
        resultRS.Close()
    End Sub

    Private Shared Sub Fs_仕入計上伝票明細更新(ByVal CN As ADODB.Connection, ByVal Row As String())
        Dim key As New List(Of Object)(Fs_伝票キー(Row))
        ' The slip line number is the seventh key value. CInt throws if it is not numeric.
        key.Add(CInt(Row(仕入計上メッセージ.伝票行番号_仕入_返品)))
        Dim resultRS As ADODB.Recordset = Fs_レコードセット(CN, "SELECT * FROM 仕入計上伝票明細" & C_伝票条件 & " AND [伝票行番号_仕入_返品] = ?", key.ToArray)
        If resultRS.EOF Then
            resultRS.AddNew()
            Fs_伝票キー設定(resultRS, Row)
            resultRS.Fields("伝票行番号_仕入_返品").Value = CInt(Row(仕入計上メッセージ.伝票行番号_仕入_返品))
        End If
        resultRS.Fields("返品理由").Value = Fs_値(Row(仕入計上メッセージ.返品理由))
        resultRS.Fields("販売場所区分").Value = Fs_値(Row(仕入計上メッセージ.販売場所区分))
        resultRS.Fields("プロパー_セール区分").Value = Fs_値(Row(仕入計上メッセージ.プロパー_セール区分))
        resultRS.Fields("百貨店商品コード").Value = Fs_値(Row(仕入計上メッセージ.百貨店商品コード))
        resultRS.Fields("百貨店商品補助コード").Value = Fs_値(Row(仕入計上メッセージ.百貨店商品補助コード))
        resultRS.Fields("取引条件コード").Value = Fs_値(Row(仕入計上メッセージ.取引条件コード))
        resultRS.Fields("原価率").Value = Fs_値(Row(仕入計上メッセージ.原価率))
        resultRS.Fields("仕入返品伝票行原価金額").Value = Fs_値(Row(仕入計上メッセージ.行原価金額))
        resultRS.Fields("仕入返品伝票行売価金額").Value = Fs_値(Row(仕入計上メッセージ.行売価金額))
        resultRS.Fields("仕入返品伝票行消費税金額").Value = Fs_値(Row(仕入計上メッセージ.行消費税金額))
        resultRS.Fields("譲渡年月１").Value = Fs_値(Row(仕入計上メッセージ.譲渡年月１))
        resultRS.Fields("譲渡年月２").Value = Fs_値(Row(仕入計上メッセージ.譲渡年月２))
        ' 仕入取引区分 is stored on the header, on this line and on the product row alike.
        resultRS.Fields("仕入取引区分").Value = Fs_値(Row(仕入計上メッセージ.仕入取引区分))
        resultRS.Update()
        resultRS.Close()
    End Sub

    ''' <summary>
    ''' One product row per record, keyed on the slip line and the record's データ処理番号 (its
    ''' number in the file where the translator leaves it blank).
    ''' </summary>
    Private Shared Sub Fs_仕入計上商品明細更新(ByVal CN As ADODB.Connection, ByVal Row As String(), ByVal 件数 As Long)
        ' A non-numeric データ処理番号 is replaced by the record's position in the file. Example: a third
        ' record with a blank field gets 3, so re-importing the same file in the same order finds
        ' the same rows.
        Dim データ処理番号 As Decimal = If(IsNumeric(Row(仕入計上メッセージ.データ処理番号)), CDec(Row(仕入計上メッセージ.データ処理番号)), 件数)
        Dim key As New List(Of Object)(Fs_伝票キー(Row))
        key.Add(CInt(Row(仕入計上メッセージ.伝票行番号_仕入_返品)))
        key.Add(データ処理番号)
        Dim resultRS As ADODB.Recordset = Fs_レコードセット(CN, "SELECT * FROM 仕入計上商品明細" & C_伝票条件 & " AND [伝票行番号_仕入_返品] = ? AND データ処理番号 = ?", key.ToArray)
        If resultRS.EOF Then
            resultRS.AddNew()
            Fs_伝票キー設定(resultRS, Row)
            resultRS.Fields("伝票行番号_仕入_返品").Value = CInt(Row(仕入計上メッセージ.伝票行番号_仕入_返品))
            ' Only a new row gets its key. An existing row keeps its key and has just the fields
            ' below rewritten.
            resultRS.Fields("データ処理番号").Value = データ処理番号
        End If
        resultRS.Fields("POS番号").Value = Fs_値(Row(仕入計上メッセージ.POS番号))
        resultRS.Fields("POSレシート番号").Value = Fs_値(Row(仕入計上メッセージ.POSレシート番号))
        resultRS.Fields("商品コード_ＧＴＩＮ").Value = Fs_値(Row(仕入計上メッセージ.商品コード_ＧＴＩＮ))
        resultRS.Fields("取引先型番").Value = Fs_値(Row(仕入計上メッセージ.取引先型番))
        resultRS.Fields("取引先型番補助").Value = Fs_値(Row(仕入計上メッセージ.取引先型番補助))
        resultRS.Fields("商品名称").Value = Fs_値(Row(仕入計上メッセージ.商品名称))
        resultRS.Fields("商品名称半角カナ").Value = Fs_値(Row(仕入計上メッセージ.商品名称半角カナ))
        resultRS.Fields("メーカーカラーコード").Value = Fs_値(Row(仕入計上メッセージ.メーカーカラーコード))
        resultRS.Fields("カラー名称").Value = Fs_値(Row(仕入計上メッセージ.カラー名称))
        resultRS.Fields("カラー名称半角カナ").Value = Fs_値(Row(仕入計上メッセージ.カラー名称半角カナ))
        resultRS.Fields("メーカーサイズコード").Value = Fs_値(Row(仕入計上メッセージ.メーカーサイズコード))
        resultRS.Fields("サイズ名称").Value = Fs_値(Row(仕入計上メッセージ.サイズ名称))
        resultRS.Fields("サイズ名称半角カナ").Value = Fs_値(Row(仕入計上メッセージ.サイズ名称半角カナ))
        resultRS.Fields("百貨店商品補助コード_単品").Value = Fs_値(Row(仕入計上メッセージ.百貨店商品補助コード_単品))
        resultRS.Fields("原単価税込").Value = Fs_値(Row(仕入計上メッセージ.原単価税込))
        resultRS.Fields("原単価税抜").Value = Fs_値(Row(仕入計上メッセージ.原単価税抜))
        resultRS.Fields("実売単価税込").Value = Fs_値(Row(仕入計上メッセージ.実売単価税込))
        resultRS.Fields("実売単価税抜").Value = Fs_値(Row(仕入計上メッセージ.実売単価税抜))
        resultRS.Fields("小売指示売単価税込").Value = Fs_値(Row(仕入計上メッセージ.小売指示売単価税込))
        resultRS.Fields("小売指示売単価税抜").Value = Fs_値(Row(仕入計上メッセージ.小売指示売単価税抜))
        resultRS.Fields("数量_仕入_返品").Value = Fs_値(Row(仕入計上メッセージ.数量_仕入_返品))
        resultRS.Fields("譲渡年月１").Value = Fs_値(Row(仕入計上メッセージ.譲渡年月１))
        resultRS.Fields("譲渡年月２").Value = Fs_値(Row(仕入計上メッセージ.譲渡年月２))
        resultRS.Fields("仕入取引区分").Value = Fs_値(Row(仕入計上メッセージ.仕入取引区分))
        resultRS.Update()
        resultRS.Close()
    End Sub

End Class
