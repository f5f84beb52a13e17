' Imports a comma-separated size master file in two passes over the same file. The first pass
' reads every record, rejects any record that does not have exactly five fields, runs the
' per-field checks on the rest, and counts good and bad records. The second pass runs only when no
' record failed. It reopens the file and writes each row through one database transaction,
' committed at the end. The three lookup helpers below check a row's codes against コードリスト, カラーマスタ
' or サイズマスタ, and they report misses to Lbx_ErrBox with one-based column numbers.
Imports ADODB
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo
Imports System.Text

Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

    ''' <summary>
    ''' カラーマスタ・サイズマスタ関連更新処理
    ''' </summary>
    ''' <param name="処理ファイル名">処理ファイル名</param>
    Sub PurSizeMstUpdate(ByVal 処理ファイル名 As String)

        'エラーフラグ日付チェック(True:エラーあり、False:エラーなし)
        Dim BlnDateErrFlg As Boolean = False

        'データエラーフラグ(True:エラーあり、False:エラーなし)
        Dim DataErrFlg As Boolean = False

        'コードリストエラーフラグ
        Dim CodeListErrorFlg As Boolean = False

        ' レコード数 counts every record read in the check pass and is the denominator for the import
        ' progress bar. 書込レコード数 grows only while importing, so it stays 0 whenever any record
        ' fails.
        Dim 書込レコード数 As Long = 0 '書込レコード数
        Dim レコード数 As Long = 0 'レコード数
        Dim エラー件数 As Long = 0 'エラー件数
        Dim 正常件数 As Long = 0 '正常件数
        ' The check pass does not know the total record count, so this counter cycles the progress
        ' bar from 0 to 100. For example, record 101 makes it 101, it resets to 0, and the bar
        ' restarts.
        Dim ループカウンタ As Integer = 0

        ' The progress form is closed on the normal path and in both Catch blocks, but not in
        ' Finally.
        Dim frmPgs As frmProgress = New frmProgress()
        frmPgs.Show()
        frmPgs.Lbl_状況.Text = "サイズマスタデータチェック中"
        frmPgs.Refresh()

        ' These are declared outside Try so that Finally can close the reader and roll back an
        ' open connection.
        Dim Reader As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim cn_Import As Connection = Nothing

        Try
            'データチェック(テキストファイル)
            Reader = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)

            '区切り文字を「,」に設定
            Reader.TextFieldType = FileIO.FieldType.Delimited
            ' A line the parser cannot split raises MalformedLineException, which is handled by
            ' the first Catch.
            Reader.SetDelimiters(",")

            While Not Reader.EndOfData

                レコード数 += 1

                '読み込んだ行をフィールドに分割
                Dim row As String() = Reader.ReadFields()

                ' When the field count is wrong, the content checks are skipped, so they never
                ' index past a short row.
                If row.Count <> 5 Then
                    BlnDateErrFlg = True
                    Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の項目数が正しくありません。(項目数:" & CStr(row.Count) & ")")
                Else
                    SizeCheckDNumber(row, DataErrFlg, レコード数)

                    SizeCheckType(row, CodeListErrorFlg, レコード数)
                End If


                ' A record counts as a single error however many checks failed. The flags are
                ' cleared afterwards so one bad record does not mark the next.
                If BlnDateErrFlg Or DataErrFlg Or CodeListErrorFlg Then
                    エラー件数 += 1
                Else
                    正常件数 += 1
                End If
                BlnDateErrFlg = False

                DataErrFlg = False
                CodeListErrorFlg = False


                ループカウンタ = ループカウンタ + 1
                If ループカウンタ > 100 Then
                    ループカウンタ = 0
                End If

                frmPgs.pgb_進行状況.Value = ループカウンタ 'frmプログレス進行状況バー
                frmPgs.pgb_進行状況.Refresh()

            End While

            Reader.Close()

            ' Any error in the check pass leaves the database untouched.
            If エラー件数 = 0 Then '処理エラーなし

                'データインポート(テキストファイル)
                Reader = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)

                '区切り文字を「,」に設定
                Reader.TextFieldType = FileIO.FieldType.Delimited
                Reader.SetDelimiters(",")

                ' All rows share one transaction. If a write throws before the commit, the
                ' connection is still open, and Finally rolls back every row written so far.
                cn_Import = New Connection
                cn_Import.Open(clsAppConfig.GetDB接続文字列)
                cn_Import.BeginTrans()

                While Not Reader.EndOfData

                    Dim row As String() = Reader.ReadFields()

                    ' Rows are written without field-count checks here, relying on the check pass
                    ' having accepted every record.
                    Fs_サイズマスタ更新_サイズマスタ項目(cn_Import, row)

                    書込レコード数 += 1

                    ' Progress is written records over checked records. For example, 3 of 12 gives
                    ' CInt(0.25 * 100) = 25.
                    frmPgs.pgb_進行状況.Value = CInt((書込レコード数 / レコード数) * 100)
                    frmPgs.pgb_進行状況.Refresh()

                End While

                ' Closing after the commit changes the state from adStateOpen, so Finally does not
                ' roll back a committed import.
                cn_Import.CommitTrans()
                cn_Import.Close()

                Reader.Close()

            End If

            Lbl_OkCount_Value.Text = 正常件数.ToString & "件"
            Lbl_ErrCount_Value.Text = エラー件数.ToString & "件"
            Lbl_Input_Value.Text = 書込レコード数.ToString & "件"

            frmPgs.Close()

            ' With errors, rE2024 is shown. With no errors and nothing written, for example an
            ' empty file where both counts are 0, rE1034 is shown. Otherwise the success message
            ' is shown.
            If エラー件数 <> 0 Then

                CsShowErrMessage("rE2024：入力データチェックにてエラーがありました。エラー内容を確認し、修正後再度取込みを行なって下さい。", String.Empty)

            Else

                If 書込レコード数 <> 0 Then
                    CsShowInfomationMessage("rI1001：処理が終了しました。", String.Empty)
                Else
                    CsShowErrMessage("rE1034：ファイルフォーマットが正しくありません。", String.Empty)
                End If

            End If

        Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException

            ' The counts shown are those reached when the malformed line was hit. No rows have
            ' been written if it happened in the check pass.
            Lbl_OkCount_Value.Text = 正常件数.ToString & "件"
            Lbl_ErrCount_Value.Text = エラー件数.ToString & "件"
            Lbl_Input_Value.Text = 書込レコード数.ToString & "件"

            CsShowErrMessage("rE2036：選択されたファイルをＣＳＶとして認識できませんでした。" & vbCrLf & "ファイルを確認してください。", String.Empty)

            frmPgs.Close()

        Catch ex As Exception

            Lbl_OkCount_Value.Text = 正常件数.ToString & "件"
            Lbl_ErrCount_Value.Text = エラー件数.ToString & "件"
            Lbl_Input_Value.Text = 書込レコード数.ToString & "件"

            frmPgs.CsShowExceptionMessage(ex)

            frmPgs.Close()

        Finally
            If Reader IsNot Nothing Then Reader.Close()
            ' A rollback happens only if an exception left the connection open, that is, after
            ' Open and before the Close that follows CommitTrans.
            If cn_Import IsNot Nothing AndAlso cn_Import.State = ObjectStateEnum.adStateOpen Then
                cn_Import.RollbackTrans()
                cn_Import.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' コードリストチェック(細分類マスタ)
    ''' </summary>
    ''' <param name="CN">コネクションクラス</param>
    ''' <param name="row">データ行</param>
    Private Sub Fs_コードリストチェック_商品マスタ項目(ByVal CN As Connection _
                                                  , ByVal row As String() _
                                                  , ByVal レコード数 As Long _
                                                  , ByRef コードリストエラー As Boolean _
                                                  , ByVal リストチェック As Integer)

        ' The RS_W objects are used only for the company-information fallback when リストチェック is 3.
        Dim StrSQL As New StringBuilder
        Dim SqlStr As String = String.Empty
        Dim RS As New Recordset

        Dim StrSQL_W As New StringBuilder
        Dim SqlStr_W As String = String.Empty
        Dim RS_W As New Recordset

        '細分類コードの既存データ検索
        StrSQL = New StringBuilder
        ' Every branch filters on 区分 0 plus a 番号 chosen by リストチェック. When リストチェック is not 0, 1, 2,
        ' 3, 8 or 9, no WHERE clause is added and the whole table is read.
        StrSQL.Append("SELECT * FROM コードリスト ")

        If リストチェック = 0 Then
            StrSQL.Append("WHERE  区分 = " & CStr(0) & " AND")
            StrSQL.Append("       番号 = " & CStr(31) & " AND")
            ' Single quotes in the code are doubled so the value stays inside the SQL string
            ' literal.
            StrSQL.Append("       コード = '" & Replace(row(7), "'", "''") & "'")

        ElseIf リストチェック = 1 Then
            StrSQL.Append("WHERE  区分 = " & CStr(0) & " AND")
            StrSQL.Append("       番号 = " & CStr(7) & " AND")
            StrSQL.Append("       コード = '" & Replace(row(8), "'", "''") & "'")

        ElseIf リストチェック = 2 Then
            StrSQL.Append("WHERE  区分 = " & CStr(0) & " AND")
            StrSQL.Append("       番号 = " & CStr(6) & " AND")
            StrSQL.Append("       コード = '" & Replace(row(13), "'", "''") & "'")

        ElseIf リストチェック = 3 Then
            ' When column 15 is empty, the check falls back to the company default category
            ' instead of failing.
            If String.IsNullOrEmpty(row(15)) = False Then
                StrSQL.Append("WHERE  区分 = " & CStr(0) & " AND")
                StrSQL.Append("       番号 = " & CStr(17) & " AND")
                StrSQL.Append("       コード = '" & Replace(row(15), "'", "''") & "'")
            Else
                StrSQL_W = New StringBuilder
                StrSQL_W.Append("SELECT * FROM 企業情報マスタ ")

                SqlStr_W = StrSQL_W.ToString()
                RS_W.Open(SqlStr_W, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
                ' The value is read from the first record returned. A non-numeric value makes
                ' Integer.Parse throw to the caller.
                Dim 商品カテゴリー As Integer = Integer.Parse(RS_W.Fields("商品カテゴリー").Value.ToString)
                RS_W.Close()

                StrSQL.Append("WHERE  区分 = " & CStr(0) & " AND")
                StrSQL.Append("       番号 = " & CStr(17) & " AND")
                StrSQL.Append("       コード = '" & CStr(商品カテゴリー) & "'")
            End If
        ElseIf リストチェック = 8 Then
            StrSQL.Append("WHERE  区分 = " & CStr(0) & " AND")
            StrSQL.Append("       番号 = " & CStr(19) & " AND")
            StrSQL.Append("       コード = '" & Replace(row(40), "'", "''") & "'")
        ElseIf リストチェック = 9 Then
            StrSQL.Append("WHERE  区分 = " & CStr(0) & " AND")
            StrSQL.Append("       番号 = " & CStr(27) & " AND")
            StrSQL.Append("       コード = '" & Replace(row(47), "'", "''") & "'")

        End If

        SqlStr = StrSQL.ToString()

        RS.Open(SqlStr, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)

        ' An empty result right after Open means no matching code exists. The ByRef flag is only
        ' ever set here, never cleared, so the caller must reset it per record.
        If RS.EOF Then
            コードリストエラー = True
            If リストチェック = 0 Then
                ' Messages use one-based column numbers, so row(7) is reported as column 8.
                Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(8) & "項目(商品管理区分)がコードリストにありません。")
            ElseIf リストチェック = 1 Then
                Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(9) & "項目(プロパー_セール区分)がコードリストにありません。")
            ElseIf リストチェック = 2 Then
                Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(14) & "項目(シーズンコード)がコードリストにありません。")
            ElseIf リストチェック = 3 Then
                Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(16) & "項目(商品カテゴリー)がコードリストにありません。")
            ElseIf リストチェック = 8 Then
                Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(41) & "項目(税区分)がコードリストにありません。")
            ElseIf リストチェック = 9 Then
                Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(48) & "項目(納入形態)がコードリストにありません。")
            End If
        End If

        RS.Close()

    End Sub

    ''' <summary>
    ''' カラーマスタチェック(色マスタ) 
    ''' </summary>
    ''' <param name="CN">コネクションクラス</param>
    ''' <param name="row">データ行</param>
    Private Sub Fs_カラーマスタチェック_商品マスタ項目(ByVal CN As Connection _
                                                        , ByVal row As String() _
                                                        , ByVal レコード数 As Long _
                                                        , ByRef コードリストエラー As Boolean)

        Dim StrSQL As New StringBuilder
        Dim SqlStr As String = String.Empty
        Dim RS As New Recordset


        'カラーマスタの既存データ検索
        StrSQL = New StringBuilder
        StrSQL.Append("SELECT * FROM カラーマスタ ")
        ' Column index 54 is reported as column 55 in the message.
        StrSQL.Append("WHERE  メーカーカラーコード = '" & Replace(row(54), "'", "''") & "'")

        SqlStr = StrSQL.ToString()

        RS.Open(SqlStr, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)

        If RS.EOF Then
            コードリストエラー = True
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(55) & "項目(メーカーカラーコード)がカラーマスタにありません。")
        End If

        RS.Close()

    End Sub

    ''' <summary>
    ''' サイズマスタチェック(細分類マスタ) 
    ''' </summary>
    ''' <param name="CN">コネクションクラス</param>
    ''' <param name="row">データ行</param>
    Private Sub Fs_サイズマスタチェック_商品マスタ項目(ByVal CN As Connection _
                                                        , ByVal row As String() _
                                                        , ByVal レコード数 As Long _
                                                        , ByRef コードリストエラー As Boolean)

        Dim StrSQL As New StringBuilder
        Dim SqlStr As String = String.Empty
        Dim RS As New Recordset


        'サイズマスタの既存データ検索
        StrSQL = New StringBuilder
        StrSQL.Append("SELECT * FROM サイズマスタ ")
        ' The size must match on both 細分類コード and メーカーサイズコード together. A maker size code that
        ' exists under a different 細分類コード still counts as missing.
        StrSQL.Append("WHERE  細分類コード = '" & Replace(row(55), "'", "''") & "' And")
        StrSQL.Append("       メーカーサイズコード = '" & Replace(row(56), "'", "''") & "'")

        SqlStr = StrSQL.ToString()

        RS.Open(SqlStr, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)

        ' Like the other lookups, this sets the flag only on a miss and adds one message per
        ' failing record.
        If RS.EOF Then
            コードリストエラー = True
            Lbx_ErrBox.Items.Add(CStr(レコード数) & "レコード目の" & CStr(57) & "項目(メーカーサイズコード)がサイズマスタにありません。")
        End If

        RS.Close()

    End Sub


End Class
