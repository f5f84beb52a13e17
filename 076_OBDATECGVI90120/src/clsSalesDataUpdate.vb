' Imports a comma-separated POS sales file of 76-field records into 売上レシート明細, then rebuilds
' 日別売上レシート集計 for each day and store the file touched. SalesDataUpdate reads the file twice. The
' first pass checks each record's field count. Only if every record passes does the second pass
' write each line through Fs_売上レシート明細更新, all in one ADODB transaction. That method records each
' line's day, department-store GLN and store GLN in a dictionary, which Fs_日別売上レシート集計更新 walks
' after the last line to delete and regroup the summary rows.
Imports OBDATEC.FW.SystemInfo.clsSystemStructure
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' Receive import of ＰＯＳ売上 files (the translator's 売上報告（レシート別）受信CSV, 76 fields a line):
''' each line writes one 売上レシート明細 row, then the 日別売上レシート集計 of every day and store the file
''' touched is built again from those rows (the rows I30100 and I30120 list).
''' </summary>
Public Class clsSalesDataUpdate

    ''' <summary>
    ''' Each record must hold exactly this many fields. The enum values below are zero-based indexes
    ''' into the array that ReadFields returns, so 75, the highest, is the last field.
    ''' </summary>
    Private Const C_ＰＯＳ売上項目数 As Long = 76

    ''' <summary>
    ''' Member names double as 売上レシート明細 column names. The copy loop in Fs_売上レシート明細更新 turns a column
    ''' name into its field index with Enum.Parse, so renaming a member breaks that lookup. Index
    ''' positions with no member are never read.
    ''' </summary>
    Private Enum ＰＯＳ売上メッセージ
        百貨店企業ＧＬＮ = 21
        百貨店企業コード = 22
        百貨店企業名 = 23
        仕入企業ＧＬＮ = 24
        仕入企業コード = 25
        仕入企業名 = 26
        仕入企業事業所ＧＬＮ = 27
        仕入企業事業所コード = 28
        計上店舗ＧＬＮ = 29
        計上店舗名 = 30
        解約店舗ＧＬＮ = 31
        解約店舗名 = 32
        販売場所コード = 33
        仕入区分 = 34
        プロパー_セール区分 = 36
        社販区分 = 37
        販売場所区分 = 38
        外商販売区分 = 39
        発生計上区分 = 40
        売上取引区分 = 41
        ターゲット属性 = 42
        ターゲット属性補助 = 43
        データ処理番号 = 44
        POSレシート番号 = 45
        POS番号 = 46
        商品コード_ＧＴＩＮ = 47
        取引先型番 = 48
        取引先型番補助 = 49
        品別番号 = 50
        取引条件コード = 51
        百貨店商品コード = 52
        商品名称 = 53
        商品名称半角カナ = 54
        メーカーカラーコード = 55
        カラー名称 = 57
        カラー名称半角カナ = 58
        メーカーサイズコード = 59
        サイズ名称 = 61
        サイズ名称半角カナ = 62
        百貨店商品補助コード = 63
        実売単価税抜 = 64
        小売指示売単価税込 = 65
        小売指示売単価税抜 = 66
        実売単価税込 = 67
        割引額 = 68
        値引額 = 69
        実売金額税抜 = 70
        実売金額税込 = 71
        売上数量 = 72
        売上日 = 73
        販売時刻 = 74
        販売員コード = 75
    End Enum

    ''' <summary>
    ''' Makes two passes over the file. The first checks the field count of every record, and the
    ''' second writes to the database in one transaction. Returns X000 on success, X001 for a wrong
    ''' field count and X999 on an exception.
    ''' </summary>
    Public Shared Function SalesDataUpdate(ByVal 処理ファイル名 As String) As 処理結果

        Dim Abort As Boolean = False
        Dim RowCount As Long = 0
        Dim ImportCount As Long = 0
        Dim ProgressCount As Integer = 0
        Dim CN As ADODB.Connection = Nothing
        Dim frm As New frmProgress
        frm.Show()

        frm.Lbl_状況.Text = "ＰＯＳ売上データチェック中"
        frm.Refresh()

        SalesDataUpdate.ExecCount = 0
        SalesDataUpdate.ReturnCode = ""
        SalesDataUpdate.ErrorMessage = ""

        Dim tfp As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Try
            tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            tfp.TextFieldType = FileIO.FieldType.Delimited
            tfp.SetDelimiters(",")

            While Not tfp.EndOfData
                RowCount = RowCount + 1
                Dim Row As String() = tfp.ReadFields()
                'レコード項目数チェック
                If Row.Count <> C_ＰＯＳ売上項目数 Then
                    ' The first bad record ends the check. Later records are not counted, the
                    ' second pass is skipped and nothing reaches the database.
                    Abort = True
                    SalesDataUpdate.ExecCount = 0
                    SalesDataUpdate.ReturnCode = "X001"
                    SalesDataUpdate.ErrorMessage = CStr(RowCount) & "レコード目の項目数が正しくありません。(項目数:" & Row.Count & ")"
                    Exit While
                End If
                ProgressCount = ProgressCount + 1
                ' No total is known yet, so the bar cycles: record 100 shows 100, and record 101
                ' resets it to 0.
                If ProgressCount > 100 Then ProgressCount = 0
                frm.pgb_進行状況.Value = ProgressCount
                frm.pgb_進行状況.Refresh()
            End While
            tfp.Close()

            If Abort = False Then
                frm.Lbl_状況.Text = "ＰＯＳ売上データ更新中"
                frm.Refresh()
                ' The file is opened again so the second pass starts from the first record.
                tfp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                tfp.TextFieldType = FileIO.FieldType.Delimited
                tfp.SetDelimiters(",")

                CN = New ADODB.Connection
                CN.Open(clsAppConfig.GetDB接続文字列)
                ' Every detail row and every summary rebuild share this one transaction, so a
                ' failure at any line rolls the whole file back.
                CN.BeginTrans()
                ' Keys join sales day, department-store GLN and store GLN with tabs, so a day and
                ' store met on many lines is summarised once. Each value is {売上日, 百貨店企業ＧＬＮ,
                ' 計上店舗ＧＬＮ}, the order the summary queries bind.
                Dim 集計対象 As New Dictionary(Of String, Object())

                While Not tfp.EndOfData
                    Dim Row As String() = tfp.ReadFields()
                    ImportCount = ImportCount + 1
                    Fs_売上レシート明細更新(CN, Row, 集計対象)
                    frm.pgb_進行状況.Value = CInt(ImportCount / RowCount * 100)
                    frm.pgb_進行状況.Refresh()
                End While

                ' Summaries are rebuilt only after all detail rows are written, so they include
                ' every line of this file.
                Fs_日別売上レシート集計更新(CN, 集計対象)
                CN.CommitTrans()
                CN.Close()
                tfp.Close()

                SalesDataUpdate.ExecCount = ImportCount
                SalesDataUpdate.ReturnCode = "X000"
                SalesDataUpdate.ErrorMessage = "正常終了"
            End If
            frm.Close()

        Catch ex As Exception
            If tfp IsNot Nothing Then tfp.Close()
            ' State 0 is a closed connection. An open one still holds the uncommitted transaction,
            ' so it is rolled back and no row of this file stays.
            If CN IsNot Nothing AndAlso CN.State <> 0 Then
                CN.RollbackTrans()
                CN.Close()
            End If
            frm.CsShowExceptionMessage(ex)
            frm.Close()
            SalesDataUpdate.ExecCount = ImportCount
            SalesDataUpdate.ReturnCode = "X999"
            SalesDataUpdate.ErrorMessage = "例外発生:" & ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Opens an updatable recordset on SQL whose ? markers take the given values in order.
    ''' </summary>
    Private Shared Function Fs_レコードセット(ByVal CN As ADODB.Connection, ByVal SQLtxt As String, ByVal ParamArray 値() As Object) As ADODB.Recordset
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = CN
        cmd.CommandText = SQLtxt
        For Each v As Object In 値
            ' Every value is declared as an input wide-string parameter of up to 255 characters,
            ' bound to the ? markers in order.
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, v))
        Next
        Dim resultRS As New ADODB.Recordset
        ' A dynamic cursor with pessimistic locking gives callers a recordset they can AddNew,
        ' Delete and Update on.
        resultRS.Open(cmd, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        Return resultRS
    End Function

    ''' <summary>A blank field is stored as Null.</summary>
    Private Shared Function Fs_値(ByVal 項目 As String) As Object
        If Trim(項目) = "" Then Return DBNull.Value
        Return Trim(項目)
    End Function


    ''' <summary>
    ''' Writes (or rewrites) the record's receipt line, found by store, sales day, POS, receipt and
    ''' line number, and notes its day and store for the daily summary.
    ''' </summary>
    Private Shared Sub Fs_売上レシート明細更新(ByVal CN As ADODB.Connection, ByVal Row As String(), ByVal 集計対象 As Dictionary(Of String, Object()))
        Dim 売上日 As Date = CDate(Row(ＰＯＳ売上メッセージ.売上日))
        ' Key: department store, supplier, store, sales day, POS, receipt and データ処理番号. A later
        ' line with the same key, even in the same file, finds the row already written and
        ' overwrites it. A new row also gets 初回作成日.
        Dim resultRS As ADODB.Recordset = Fs_レコードセット(CN, _
            "SELECT * FROM 売上レシート明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ? AND 計上店舗ＧＬＮ = ? AND 売上日 = ? AND POS番号 = ? AND POSレシート番号 = ? AND データ処理番号 = ?", _
            Row(ＰＯＳ売上メッセージ.百貨店企業ＧＬＮ), Row(ＰＯＳ売上メッセージ.仕入企業ＧＬＮ), Row(ＰＯＳ売上メッセージ.計上店舗ＧＬＮ), 売上日, _
            Row(ＰＯＳ売上メッセージ.POS番号), Row(ＰＯＳ売上メッセージ.POSレシート番号), CDec(Val(Row(ＰＯＳ売上メッセージ.データ処理番号))))
        If resultRS.EOF Then
            resultRS.AddNew()
            resultRS.Fields("初回作成日").Value = Now
        End If
        resultRS.Fields("売上日").Value = 売上日
        ' Val reads the leading number, so "12a" gives 12 and a blank field gives 0. The lookup
        ' converts the same way.
        resultRS.Fields("データ処理番号").Value = CDec(Val(Row(ＰＯＳ売上メッセージ.データ処理番号)))
        If Trim(Row(ＰＯＳ売上メッセージ.販売時刻)) = "" Then
            resultRS.Fields("販売時刻").Value = DBNull.Value
        Else
            ' Only the time of day of the sales-time field is used, added to 売上日 to give one
            ' date-time.
            resultRS.Fields("販売時刻").Value = 売上日.Add(CDate(Row(ＰＯＳ売上メッセージ.販売時刻)).TimeOfDay)
        End If
        resultRS.Fields("単品ダラー区分").Value = If(Trim(Row(ＰＯＳ売上メッセージ.商品コード_ＧＴＩＮ)) = "", "D", "J")
        ' Each name must match both an enum member and a column. Enum.Parse throws on a name it
        ' lacks, ending the import with X999. 売上日 and データ処理番号 are written above with their own
        ' conversions.
        For Each 項目 As String In New String() {"百貨店企業ＧＬＮ", "百貨店企業コード", "百貨店企業名", "仕入企業ＧＬＮ", "仕入企業コード", "仕入企業名", _
                                                 "仕入企業事業所ＧＬＮ", "仕入企業事業所コード", "計上店舗ＧＬＮ", "計上店舗名", "解約店舗ＧＬＮ", "解約店舗名", _
                                                 "販売場所コード", "仕入区分", "プロパー_セール区分", "社販区分", "販売場所区分", "外商販売区分", "発生計上区分", _
                                                 "売上取引区分", "ターゲット属性", "ターゲット属性補助", "POSレシート番号", "POS番号", "商品コード_ＧＴＩＮ", _
                                                 "取引先型番", "取引先型番補助", "品別番号", "取引条件コード", "百貨店商品コード", "商品名称", "商品名称半角カナ", _
                                                 "メーカーカラーコード", "カラー名称", "カラー名称半角カナ", "メーカーサイズコード", "サイズ名称", "サイズ名称半角カナ", _
                                                 "百貨店商品補助コード", "実売単価税抜", "小売指示売単価税込", "小売指示売単価税抜", "実売単価税込", "割引額", "値引額", _
                                                 "実売金額税抜", "実売金額税込", "売上数量", "販売員コード"}
            ' Each column takes the field of the same name.
            resultRS.Fields(項目).Value = Fs_値(Row(CInt([Enum].Parse(GetType(ＰＯＳ売上メッセージ), 項目))))
        Next
        resultRS.Fields("最終更新日").Value = Now
        resultRS.Update()
        resultRS.Close()

        集計対象(売上日.ToString("yyyyMMdd") & vbTab & Row(ＰＯＳ売上メッセージ.百貨店企業ＧＬＮ) & vbTab & Row(ＰＯＳ売上メッセージ.計上店舗ＧＬＮ)) = _
            New Object() {売上日, Row(ＰＯＳ売上メッセージ.百貨店企業ＧＬＮ), Row(ＰＯＳ売上メッセージ.計上店舗ＧＬＮ)}
    End Sub

    ''' <summary>
    ''' These columns both select and group the summary. The copy loop splits on commas and trims,
    ''' so a column added here must exist in both 売上レシート明細 and 日別売上レシート集計.
    ''' </summary>
    Private Const C_集計列 As String = "品別番号, 商品コード_ＧＴＩＮ, 取引先型番, カラー名称, サイズ名称, 百貨店商品コード, 取引条件コード, 売上取引区分, 実売単価税抜, 実売単価税込"

    ''' <summary>
    ''' Builds the 日別売上レシート集計 rows of each touched day and store again from 売上レシート明細: one
    ''' row per product, trade class and unit price with the summed quantity and amounts; the product
    ''' code is the GTIN, or the department store's product code where the GTIN is blank. The day is
    ''' added to 日別売上実績 when missing.
    ''' </summary>
    Private Shared Sub Fs_日別売上レシート集計更新(ByVal CN As ADODB.Connection, ByVal 集計対象 As Dictionary(Of String, Object()))
        For Each 対象 As Object() In 集計対象.Values
            ' Passing the Object array to the ParamArray uses it as the argument list itself, so
            ' its three values bind to the three ? markers in order.
            Dim delRS As ADODB.Recordset = Fs_レコードセット(CN, "SELECT * FROM 日別売上レシート集計 WHERE 売上日 = ? AND 百貨店企業ＧＬＮ = ? AND 計上店舗ＧＬＮ = ?", 対象)
            While Not delRS.EOF
                delRS.Delete()
                delRS.MoveNext()
            End While
            delRS.Close()

            ' The grouping covers every detail row of that day and store already in the table,
            ' from earlier imports too, and across suppliers because 仕入企業ＧＬＮ is not grouped. For
            ' example, lines of one product at one price with quantities 2 and 3 give one row with
            ' 合計売上数量 5.
            Dim sumRS As ADODB.Recordset = Fs_レコードセット(CN, _
                "SELECT " & C_集計列 & ", SUM(売上数量) AS 合計売上数量, SUM(実売金額税抜) AS 合計実売金額税抜, SUM(実売金額税込) AS 合計実売金額税込 " & _
                "FROM 売上レシート明細 WHERE 売上日 = ? AND 百貨店企業ＧＬＮ = ? AND 計上店舗ＧＬＮ = ? GROUP BY " & C_集計列, 対象)
            Dim addRS As ADODB.Recordset = Fs_レコードセット(CN, "SELECT * FROM 日別売上レシート集計 WHERE 売上日 = ? AND 百貨店企業ＧＬＮ = ? AND 計上店舗ＧＬＮ = ?", 対象)
            While Not sumRS.EOF
                addRS.AddNew()
                addRS.Fields("売上日").Value = 対象(0)
                addRS.Fields("百貨店企業ＧＬＮ").Value = 対象(1)
                addRS.Fields("計上店舗ＧＬＮ").Value = 対象(2)
                For Each 項目 As String In C_集計列.Split(","c)
                    addRS.Fields(Trim(項目)).Value = sumRS.Fields(Trim(項目)).Value
                Next
                ' Fs_値 stored blank GTINs as Null, so a Null GTIN falls back to 百貨店商品コード, matching
                ' the D/J choice made for the detail row.
                addRS.Fields("商品コード").Value = If(IsDBNull(sumRS.Fields("商品コード_ＧＴＩＮ").Value), sumRS.Fields("百貨店商品コード").Value, sumRS.Fields("商品コード_ＧＴＩＮ").Value)
                addRS.Fields("合計売上数量").Value = sumRS.Fields("合計売上数量").Value
                addRS.Fields("合計実売金額税抜").Value = sumRS.Fields("合計実売金額税抜").Value
                addRS.Fields("合計実売金額税込").Value = sumRS.Fields("合計実売金額税込").Value
                addRS.Update()
                sumRS.MoveNext()
            End While
            addRS.Close()
            sumRS.Close()

            ' A new 日別売上実績 row gets only 売上日. An existing day is left as it is.
            Dim dayRS As ADODB.Recordset = Fs_レコードセット(CN, "SELECT * FROM 日別売上実績 WHERE 売上日 = ?", 対象(0))
            If dayRS.EOF Then
                dayRS.AddNew()
                dayRS.Fields("売上日").Value = 対象(0)
                dayRS.Update()
            End If
            dayRS.Close()
        Next
    End Sub

End Class
