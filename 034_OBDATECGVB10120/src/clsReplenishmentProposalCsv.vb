' Imports department-store delivery proposal CSV files from a configured folder into result header
' and detail tables, showing progress in a dialog this class creates. CsImportCsvFiles prepares
' the folders, lists the matching files and asks for confirmation. It then handles each file in
' turn: every line is read and validated into an in-memory DataTable, and the file is either
' rejected with an error report and moved to the err folder, or inserted in one transaction and
' moved to the bkup folder. One clsMyCheckParams instance per file carries the cross-line state,
' while Static locals in the check methods cache column indexes and master rows for the lifetime
' of this object.
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.FW.CommonProc

Public Class clsReplenishmentProposalCsv

    '
    ' メソッドの外でDim宣言すれば、局所変数でもメンバー変数のように値を保持しますが、
    ' 全てのメソッドから参照できるため、一般的にはNG。
    ' 値は保持するがメソッド内に範囲を絞る => Static宣言
    ' ただし、初期化は１度だけしか行われないので、メソッドを抜ける前に初期化する必要が
    ' ある。
    '

    Const C_MY_NAME As String = "納品提案CSV取込"

    ''' <summary>
    ''' Created, shown and closed inside CsImportCsvFiles. Every status and progress update goes
    ''' through it, so the methods that refresh progress rely on it existing for the length of one
    ''' import run.
    ''' </summary>
    Private mDlg_progress As frmProgress
    'CSV取込の処理状況を表示するダイアログ
    '   このクラスが自分で生成するダイアログ
    Private mDao As clsDao
    '   ファイル単位で１つのdaoを使い回す
    Private mTargetDirectory As String = ""
    ''' <summary>
    ''' PfSetupTargetFolders sets these to the err and bkup subfolders of the target folder,
    ''' creating them when absent. Rejected CSVs are moved to the first and imported ones to the
    ''' second, and a same-named file already there is replaced.
    ''' </summary>
    Private mErrorDirectory As String = ""
    Private mBackupDirectory As String = ""
    ''' <summary>
    ''' Total physical line count of all listed files. The progress bar treats twice this number as
    ''' 100 percent: one step for each line read, plus one for each row entered or rejected.
    ''' </summary>
    Private mAllCsvRecCount As Integer = 0
    Private mCompletedFileCount As Integer = 0
    ''' <summary>
    ''' These counters are reset at the start of each CsImportCsvFiles. They are only increased
    ''' after a file's transaction commits, so a file whose insert throws contributes nothing to the
    ''' summary.
    ''' </summary>
    Private mCompletedHeaderCount As Integer = 0
    Private CompletedDetailCount As Integer = 0
    ''' <summary>
    ''' Holds the error report paths written during the current run. PsShowCompleteDialogs lists
    ''' them when there is at least one.
    ''' </summary>
    Private mErrorFileList As New ArrayList
    '   エラーがあったファイルのフルパス
    Private mCsvData As New DataTable
    '   取り込んだCSVをいったん格納する先
    Private mCsvCheckList As New ArrayList
    ''' <summary>
    ''' Rebuilt for each file. PfReadCsvFile treats the file as valid only when this table ends with
    ''' zero rows. Item numbers stored here are zero-based CSV column indexes.
    ''' </summary>
    Private mCsvErrorListData As New DataTable
    '   CSV項目にエラーがあった場合に、行番号や項目番号、エラーメッセージを格納するテーブル
    Private mTaxPersent As Decimal
    '   消費税率
    Private mCompanyDataRow As DataRow = Nothing
    ''' <summary>
    ''' A template built once per run. Each file starts from a shallow Clone of it, so the extra 税率
    ''' checker appended for reduced-rate files does not carry over to the next file. The checker
    ''' objects themselves are shared between the clones.
    ''' </summary>
    Private mCsvCheckListDef As New ArrayList
    'CSV項目チェックリストの状態を保存する
    '（読み込み単位でのチェックを行う為に必要）
    Private keigenFlag As Boolean = False
    'CSVデータの設定内容が軽減税率ならセット
    '（読み込み単位でのチェックを行う為に必要）


    Private Const C_I001 As String = "{0}件の納品(搬入)提案CSVを取り込みました。取込件数は伝票{1}件、明細{2}件です。"
    Private Const C_I002 As String = "{0}件の納品(搬入)提案CSVを取り込みます。処理を開始してよろしいですか？"
    Private Const C_E001 As String = "システム設定（納品提案CSV取込.取込対象フォルダ）が正しく設定されていません。"
    Private Const C_E002 As String = "取込対象フォルダが存在しませんでした。フォルダ={0}"
    Private Const C_E003 As String = "取込対象となる納品（搬入）提案CSVが存在しません。フォルダ={0}"
    Private Const C_E004 As String = "納品(搬入)提案CSV取込時にエラーがありました。" & vbCrLf & _
                                     "以下のエラーファイルの内容を確認し、エラーを修正して再度取り込みを実施してください。"

    ''' <summary>
    ''' Returns -1 when the folder setting is missing or the folder does not exist. Returns 0 when
    ''' no file matches or the user answers No. Otherwise returns the number of files whose rows
    ''' were committed. An unexpected exception is shown through the dialog and stops the loop over
    ''' files, but the completion dialogs still appear and the count reached so far is returned.
    ''' </summary>
    Public Function CsImportCsvFiles() As Integer
        'CSVファイル群を取り込み、実績ヘッダー、実績明細に登録する。
        '（エラーがあった場合はエラーファイルの作成と、通知のみ）
        'メイン処理

        Dim lng_result As Integer
        'OK:  正常に取り込みが行われた、または、対象がない場合、取込件数
        '       (取り込んだファイル数を返す。)
        'NG：問題が発生した場合=-1

        'フィールドの初期化
        mAllCsvRecCount = 0
        mCompletedFileCount = 0
        mCompletedHeaderCount = 0
        CompletedDetailCount = 0
        ' A new list for each run, so error files from an earlier call on the same object are not
        ' reported again.
        mErrorFileList = New ArrayList
        'ダイアログを表示
        mDlg_progress = New frmProgress
        mDlg_progress.Lbl_状況.Text = C_MY_NAME
        ' Show is modeless and the import runs on this same thread, so the explicit Refresh calls
        ' are what repaint the dialog between steps.
        mDlg_progress.Show()
        Try
            Try
                '取込対象フォルダ(mTargetDirectory)
                '　　エラーフォルダ(mTargetDirectory\err)
                '　　バックアップフォルダ(mTargetDirectory\bkup)
                If Not PfSetupTargetFolders() Then
                    ' PfSetupTargetFolders has already shown its own critical message, so only the
                    ' -1 result is left to return.
                    Return -1
                End If
                Dim al_csv_paths As New ArrayList
                ' The list is filled in place. When nothing matches, the helper shows its own
                ' message and lng_result is still 0 at this point.
                If Not PfGetCsvFileList(al_csv_paths) Then
                    Return lng_result
                End If
                ' The number shown is the count of files, not lines. Answering No returns 0
                ' without touching any file.
                If MsgBox(String.Format(C_I002, al_csv_paths.Count), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, C_MY_NAME) = MsgBoxResult.No Then
                    Return lng_result
                End If

                mDlg_progress.Lbl_状況.Text = "納品提案CSV取込処理中..."
                mDlg_progress.Refresh()
                ' Counting lines before any parsing gives the progress bar a fixed total. This
                ' must come before the first PsRefreshProgressDialog call, because that method's
                ' Static total is computed from this field only on its first call.
                mAllCsvRecCount = PfCountAllCsvLines(al_csv_paths)
                mCsvCheckList = PfCreateCsvCheckList()
                ' Saved after building, so each file can return to the base 28-field layout
                ' whatever was appended for the previous file.
                mCsvCheckListDef = mCsvCheckList.Clone
                ' Only the first row of the purchasing-company table is used; its GLN, codes and
                ' names feed every header insert. ElementAtOrDefault gives Nothing when the table
                ' is empty.
                mCompanyDataRow = clsAppConfig.Get仕入企業テーブル.AsEnumerable.ElementAtOrDefault(0)
                For Each csv_file_path As String In al_csv_paths
                    ' A validation failure affects only its own file. An exception, however,
                    ' leaves this loop, and the remaining files stay in the target folder.
                    PfProcessCsvFile(csv_file_path)
                Next
            Catch ex As Exception
                '予想外のエラー
                mDlg_progress.CsShowExceptionMessage(ex)
            Finally
                ' Runs even after an exception. It adds the whole line count, which pushes the bar
                ' to its capped maximum of 100 percent.
                PsRefreshProgressDialog(mAllCsvRecCount, "納品提案CSV取込完了")
            End Try
            ' Placed after the inner Try so that it also reports the files finished before an
            ' exception.
            PsShowCompleteDialogs()

            lng_result = mCompletedFileCount
        Finally
            ' The outer Finally closes the dialog on every exit path, including the early Return
            ' statements inside the inner Try.
            mDlg_progress.Close()
        End Try
        Return lng_result
    End Function


    ''' <summary>
    ''' The target folder comes from the system setting keyed by C_MY_NAME. An empty value and a
    ''' nonexistent folder each show their own critical message and return False.
    ''' </summary>
    Private Function PfSetupTargetFolders() As Boolean
        '対象フォルダの存在チェック
        mTargetDirectory = clsAppConfig.Getシステム設定(C_MY_NAME, "")
        If String.IsNullOrEmpty(mTargetDirectory) Then
            MsgBox(C_E001, MsgBoxStyle.Critical, C_MY_NAME)
            Return False
        End If
        If Not FileIO.FileSystem.DirectoryExists(mTargetDirectory) Then
            MsgBox(String.Format(C_E002, mTargetDirectory), MsgBoxStyle.Critical, C_MY_NAME)
            Return False
        End If
        'エラーフォルダとバックアップフォルダの存在チェック
        mErrorDirectory = FileIO.FileSystem.CombinePath(mTargetDirectory, "err")
        ' Creating err and bkup here means the later moves never have to check that these folders
        ' exist.
        If Not FileIO.FileSystem.DirectoryExists(mErrorDirectory) Then
            FileIO.FileSystem.CreateDirectory(mErrorDirectory)
        End If
        mBackupDirectory = FileIO.FileSystem.CombinePath(mTargetDirectory, "bkup")
        If Not FileIO.FileSystem.DirectoryExists(mBackupDirectory) Then
            FileIO.FileSystem.CreateDirectory(mBackupDirectory)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Only the target folder itself is searched for "納品提案.*". Files already moved to err or bkup
    ''' are therefore not picked up again, and neither are error reports, whose names start with
    ''' "err.". Returns False with a warning when nothing matches.
    ''' </summary>
    Private Function PfGetCsvFileList(ByVal csv_path_list As ArrayList) As Boolean
        'CSVファイル名の一覧を取得する

        For Each file_info As System.IO.FileInfo In FileIO.FileSystem.GetDirectoryInfo(mTargetDirectory).GetFiles("納品提案.*")
            csv_path_list.Add(file_info.FullName)
        Next
        If csv_path_list.Count = 0 Then
            MsgBox(String.Format(C_E003, mTargetDirectory), MsgBoxStyle.Exclamation, C_MY_NAME)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Counts lines with ReadLine rather than parsed records. The result is used only to size the
    ''' progress bar.
    ''' </summary>
    Private Function PfCountAllCsvLines(ByVal csv_path_list As ArrayList) As Integer
        '全CSVの行数を数える
        '（ヘッダー行も含む）
        Dim rtn_line_count As Integer = 0

        For Each csv_file_path As String In csv_path_list
            Dim fi_csv As New FileIO.TextFieldParser(csv_file_path)
            Do Until fi_csv.EndOfData
                fi_csv.ReadLine()
                rtn_line_count += 1
            Loop
            fi_csv.Close()
        Next
        Return rtn_line_count
    End Function

    ''' <summary>
    ''' Handles one file. It picks the checker list, appending a 29th 税率 field for reduced-rate
    ''' files, and builds fresh data and error tables. It then either writes the error report and
    ''' moves the CSV to err, or enters the rows and moves it to bkup. A new dao is created for each
    ''' file, and its connection is closed in Finally on every path.
    ''' </summary>
    Private Function PfProcessCsvFile(ByVal csv_path As String) As Boolean
        mDao = New clsDao

        Try
            'CSV項目チェックリストをファイル単位で初期化する
            mCsvCheckList = New ArrayList
            mCsvCheckList = mCsvCheckListDef.Clone
            ' Set per file. PfReadCsvFile reads it to decide whether the rate check runs, and
            ' PfCreateList_実績ヘダー reads it to decide where the header tax rate comes from.
            keigenFlag = False

            ' Compares the first nine characters of the name, which is exactly the length of
            ' "納品提案.軽減税率". For example, "納品提案.軽減税率_001.csv" matches and "納品提案.001.csv" does not.
            If Left(IO.Path.GetFileName(csv_path), 9) = "納品提案.軽減税率" Then
                ' Appended last so the 28 base fields keep their indexes; each line of such a file
                ' must then have 29 fields.
                mCsvCheckList.Add(New clsCsvItemChecker("税率", C_CsvItemType.数値, 1, 0, 3, 1))
                keigenFlag = True
            End If

            ' Built after the checker list is final, so the table gets one column per checker, in
            ' the same order as the CSV fields.
            mCsvData = PfCreateCsvData()
            mCsvErrorListData = PfCreateCsvErrorListData()
            If Not PfReadCsvFile(csv_path) Then
                ' The report is written next to the CSV before the CSV is moved. As a result the
                ' report stays in the target folder while the CSV goes to err.
                PfWriteErrorFile(csv_path)
                PsMoveFile(csv_path, mErrorDirectory)
                ' Rows that will not be entered still advance the bar by their count, matching the
                ' one step each entered row would have taken.
                PsRefreshProgressDialog(mCsvData.Rows.Count)
                Return False
            End If

            ' Exceptions from the insert are not caught here; they propagate to CsImportCsvFiles.
            ' The CSV is left in place because the move below is skipped.
            PsEntryCsvData()
            PsMoveFile(csv_path, mBackupDirectory)
        Finally
            '   伝票単位でトランザクションをコミットするので、ロールバックは行われない。
            '   したがって、ここでデータベースのコネクションをクローズしないと
            '   発生したエラーの原因となった変更データが残ったままになる。
            mDao.CN.Close()
        End Try
    End Function

    ''' <summary>
    ''' Keeps the file name and changes only the folder. An existing file at the destination is
    ''' deleted first because File.Move does not overwrite.
    ''' </summary>
    Private Sub PsMoveFile(ByVal cur_path As String, ByVal dir_path As String)
        Dim ti_path As String = FileIO.FileSystem.CombinePath(dir_path, FileIO.FileSystem.GetName(cur_path))
        '既に存在した場合は上書きする
        If IO.File.Exists(ti_path) Then
            IO.File.Delete(ti_path)
        End If
        IO.File.Move(cur_path, ti_path)
    End Sub

    ''' <summary>
    ''' Parses the file as comma-separated text in the system default encoding. Each line is
    ''' type-checked field by field against mCsvCheckList and stored in mCsvData, and only lines
    ''' that pass every field check go on to the master and cross-line checks. One clsMyCheckParams
    ''' carries the line number, the current slip and the running totals across this file's lines.
    ''' Returns True only when no error row was recorded.
    ''' </summary>
    Private Function PfReadCsvFile(ByVal csv_path As String) As Boolean
        Dim my_params As New clsMyCheckParams
        Dim TaxRateList As New ArrayList
        Dim NewTaxRateList As New ArrayList
        Dim ApplyDate As DateTime

        ' Loads the current and new tax-rate lists and the date the new rates apply from. Only
        ' PfCheck_TaxRate uses them, but they are fetched for every file.
        Call mDao.Fs_GetTaxRateInfo(TaxRateList, NewTaxRateList, ApplyDate)

        Dim fi_csv As New FileIO.TextFieldParser(csv_path, System.Text.Encoding.Default)
        fi_csv.SetDelimiters(",")
        Do Until fi_csv.EndOfData
            Try
                Dim items() As String = fi_csv.ReadFields

                ' Line numbers are 1-based and count every record, including rejected ones, so
                ' error reports point to the record's position in the file.
                my_params.CsvLineNumber += 1

                '項目数チェック(mCsvCheckListと一致するか)
                If items.Length <> mCsvCheckList.Count Then
                    ' A line with the wrong field count is reported at item 0 and never gets a
                    ' data row. The whole file will still be rejected because an error row now
                    ' exists.
                    PsAddCsvErrorList(my_params, 0, "項目数が正しくありません。")
                    Continue Do
                End If
                '各項目のタイプをチェックし、mCsvDataに格納する
                my_params.CsvDataRow = mCsvData.Rows.Add(New Object() {})
                ' The empty row is added first and filled by column index, so a field that fails
                ' its type check leaves its column empty. IsValid is reset for each line and
                ' cleared by any PsAddCsvErrorList call, so it reflects only this line's errors.
                my_params.IsValid = True
                For item_idx As Integer = 0 To items.Length - 1
                    Dim my_checker As clsCsvItemChecker = mCsvCheckList.Item(item_idx)
                    If my_checker.CsCheck(items(item_idx)) Then
                        my_params.CsvDataRow.Item(item_idx) = items(item_idx)
                    Else
                        PsAddCsvErrorList(my_params, item_idx, my_checker.ErrorMessage)
                        ' A type error in any field switches off the shipping and stock
                        ' line-number sequence checks for the rest of this file. Those counters
                        ' are only reset when they are not -1.
                        my_params.ShipSlipLineNo = -1
                        my_params.StockSlipLineNo = -1
                    End If
                Next
                If my_params.IsValid Then
                    '各項目の妥当性チェック
                    PfCheckCsvItems(my_params)
                    ' PfCheckCsvItems records its errors through PsAddCsvErrorList, and that is
                    ' what decides the file's validity. The rate check below therefore runs for
                    ' every type-valid line, even one that PfCheckCsvItems has just marked with
                    ' errors.
                    If keigenFlag = True Then
                        PfCheck_TaxRate(my_params, TaxRateList, NewTaxRateList, ApplyDate)
                    End If
                End If
            Catch ex As FileIO.MalformedLineException
                ' ReadFields threw before the counter was advanced, so it is advanced here to keep
                ' the numbering in step.
                my_params.CsvLineNumber += 1
                PsAddCsvErrorList(my_params, 0, "レコードがCSVとして認識できません。")
            Finally
                ' プログレスバーを１レコード分進める
                PsRefreshProgressDialog(1)
            End Try
        Loop

        '最後に読んだ伝票の合計を設定する
        If my_params.SlipTopRow IsNot Nothing Then
            ' The last slip has no following slip change to flush its totals, so they are written
            ' into that slip's first row here.
            my_params.SlipTopRow.Item("数量合計") = my_params.TotalQuantity
            my_params.SlipTopRow.Item("売価合計") = my_params.TotalSellPrice
            my_params.SlipTopRow.Item("原価合計") = my_params.TotalCostPrice
        End If

        fi_csv.Close()
        ' A single error anywhere in the file rejects the entire file.
        Return mCsvErrorListData.Rows.Count = 0
    End Function
    ''' <summary>
    ''' The order of these entries is the required CSV field order. Each position is also the index
    ''' used by PfGetCsvItemIndex, by mCsvData columns and by error item numbers. There are 28
    ''' entries. Inserting or reordering entries would shift indexes that callers have already
    ''' cached in Static locals.
    ''' </summary>
    Private Function PfCreateCsvCheckList() As ArrayList
        Dim al_csv_check_list As New ArrayList

        al_csv_check_list.Add(New clsCsvItemChecker("出荷伝票番号", C_CsvItemType.数字, 1, 0, 13, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("仕入伝票番号", C_CsvItemType.数字, 0, 13, 0, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("ダラー単品区分", C_CsvItemType.文字, 1, 1, 0, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("小売", C_CsvItemType.数字, 1, 0, 3, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("店舗", C_CsvItemType.数字, 1, 0, 13, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("品別番号", C_CsvItemType.数字, 1, 0, 10, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("発注形態", C_CsvItemType.数字, 1, 0, 2, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("発注集約管理番号", C_CsvItemType.数字, 0, 0, 13, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("税区分", C_CsvItemType.数字, 1, 1, 0, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("仕入区分", C_CsvItemType.数字, 1, 0, 2, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("販売場所", C_CsvItemType.数字, 0, 0, 10, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("納品場所", C_CsvItemType.数字, 1, 0, 13, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("店出場所", C_CsvItemType.数字, 0, 0, 13, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("販売場所区分", C_CsvItemType.数字, 0, 1, 0, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("発注希望日", C_CsvItemType.日付, 1, 8, 0, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("納入希望日", C_CsvItemType.日付, 1, 8, 0, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("摘要", C_CsvItemType.全角文字, 0, 0, 60, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("出荷伝票行番号", C_CsvItemType.数字, 1, 1, 3, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("仕入伝票行番号", C_CsvItemType.数字, 0, 1, 3, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("百貨店商品コード", C_CsvItemType.数字, 0, 0, 20, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("取引条件コード", C_CsvItemType.数字, 0, 0, 10, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("百貨店商品補助コード", C_CsvItemType.数字, 0, 0, 14, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("JANコード", C_CsvItemType.数字, 0, 0, 14, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("型番", C_CsvItemType.英数カナ, 0, 0, 30, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("商品名", C_CsvItemType.全角文字, 0, 0, 50, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("納品提案数量", C_CsvItemType.数値, 1, 1, 5, 0))
        al_csv_check_list.Add(New clsCsvItemChecker("原単価", C_CsvItemType.数値, 0, 0, 8, 2))
        al_csv_check_list.Add(New clsCsvItemChecker("売単価", C_CsvItemType.数値, 0, 0, 8, 0))

        Return al_csv_check_list
    End Function

    ''' <summary>
    ''' Columns for the CSV fields come first, in checker order, so CSV field i is column i. The
    ''' columns after them hold names and codes copied from master tables during validation, the
    ''' generated slip number and the per-slip totals. 商品マスタ is typed Object so it can hold the
    ''' product master DataRow found for a J line.
    ''' </summary>
    Private Function PfCreateCsvData() As DataTable
        'CSVファイル取込用のDataTable
        Dim my_table As New DataTable

        For Each my_checker As clsCsvItemChecker In mCsvCheckList
            my_table.Columns.Add(my_checker.ItemName)
        Next
        my_table.Columns.Add("百貨店企業ＧＬＮ")
        my_table.Columns.Add("百貨店企業コード")
        my_table.Columns.Add("百貨店企業名")
        my_table.Columns.Add("伝票形式")
        my_table.Columns.Add("仕入企業事業所ＧＬＮ")
        my_table.Columns.Add("仕入企業事業所コード")
        my_table.Columns.Add("仕入企業ＧＬＮ")
        my_table.Columns.Add("伝票番号")
        my_table.Columns.Add("百貨店店舗ＧＬＮ")
        my_table.Columns.Add("百貨店店舗名")
        my_table.Columns.Add("納品場所名称")
        my_table.Columns.Add("店出場所名称")
        my_table.Columns.Add("売場名称")
        my_table.Columns.Add("仕入区分名称")
        my_table.Columns.Add("原価入力区分")
        my_table.Columns.Add("商品マスタ", GetType(Object))
        my_table.Columns.Add("数量合計")
        my_table.Columns.Add("売価合計")
        my_table.Columns.Add("原価合計")
        Return my_table
    End Function
    ''' <summary>
    ''' Runs the master and cross-line checks for one type-valid line. It first looks up the
    ''' retailer of the file's first line; if that fails, nothing else runs. Slip-level fields are
    ''' checked only on the first line of each shipping slip number, detected by comparing with
    ''' LastShipSlipNo. Line numbers, stock slip, product fields and totals are checked on every
    ''' line. Which product fields are checked depends on the slip's ダラー単品区分.
    ''' </summary>
    Private Function PfCheckCsvItems(ByVal check_params As clsMyCheckParams) As Boolean
        Dim lng_result As Boolean = True

        '百貨店企業マスタにて情報取得
        If Not GetHyakkaKigyouGLN(check_params) Then
            Return False
        End If

        ' When the first line's retailer GLN equals this constant, the shipping slip number must
        ' be exactly 7 characters. Slips that share all but the last two characters must then
        ' agree on their header fields. Every other retailer gets the duplicate-number checks
        ' instead.
        If check_params.FastStoreGLN = clsCommonUtil.そごう西武ＧＬＮ Then
            '出荷伝票番号の桁数と枝番の検証
            If check_params.CsvDataRow.Item(PfGetCsvItemIndex("出荷伝票番号")).ToString.Length <> 7 Then
                Dim t_err_message As String = "出荷伝票番号は、サンプル百貨店の場合7桁でなければなりません。"
                PsAddCsvErrorList(check_params, PfGetCsvItemIndex("出荷伝票番号"), t_err_message)
            ElseIf Not PfCheck_出荷枝番チェック(check_params) Then
                Return False
            End If

        Else
            '出荷伝票番号の項目検証
            If Not PfCheck_出荷伝票番号(check_params) Then
                Return False
            End If
        End If
        '出荷伝票番号が先に検証を終えたレコードと異なる場合のみ伝票単位の項目を検証する
        Static ship_slip_no_idx As Integer = PfGetCsvItemIndex("出荷伝票番号")
        ' The Static index is looked up once for this object. It resolves to 0 under either
        ' checker list, because 出荷伝票番号 is the first entry.
        Dim CsvShukkaDenpNo As String = check_params.CsvDataRow.Item(ship_slip_no_idx).ToString
        ' This update must come after the shipping slip check above. That check uses the old
        ' LastShipSlipNo to detect a new slip and reset its counters and totals.
        If check_params.LastShipSlipNo <> CsvShukkaDenpNo Then
            check_params.LastShipSlipNo = CsvShukkaDenpNo

            'ダラー単品区分の項目検証
            lng_result = lng_result And PfCheck_ダラー単品区分(check_params)
            '小売の項目検証
            If Not PfCheck_小売(check_params) Then
                ' The store lookup depends on the retailer master having been loaded. The delivery
                ' place check compares against the store GLN that the store check sets, so a
                ' failure earlier in this chain skips the rest of it.
                lng_result = False
            ElseIf Not PfCheck_店舗(check_params) Then
                lng_result = False
            Else
                '販売場所の項目検証
                lng_result = lng_result And PfCheck_販売場所(check_params)
                '納品場所の項目検証
                lng_result = lng_result And PfCheck_納品場所(check_params)
                '店出場所の項目検証
                lng_result = lng_result And PfCheck_店出場所(check_params)
                '品別番号の項目検証
                lng_result = lng_result And PfCheck_品別番号(check_params)
            End If
            '発注形態の項目検証
            lng_result = lng_result And PfCheck_発注形態(check_params)
            '税区分の項目検証
            lng_result = lng_result And PfCheck_税区分(check_params)

            '仕入区分の項目検証
            lng_result = lng_result And PfCheck_仕入区分(check_params)
            '販売場所区分の項目検証
            lng_result = lng_result And PfCheck_販売場所区分(check_params)
            '発注希望日の項目検証
            lng_result = lng_result And PfCheck_発注希望日(check_params)
            '納入希望日の項目検証
            lng_result = lng_result And PfCheck_納入希望日(check_params)

        End If

        '出荷伝票行番号の項目検証
        lng_result = lng_result And PfCheck_出荷伝票行番号(check_params)

        '仕入伝票番号の項目検証
        If check_params.SlipFormat <> "" AndAlso check_params.SlipFormat <> "03" Then
            ' Stock slip fields are checked only when the retailer master gave a slip format other
            ' than empty or "03". With "03", the list builders later clear the stock slip columns
            ' before insert.
            If PfCheck_仕入伝票番号(check_params) Then
                '仕入伝票行番号の項目検証
                lng_result = lng_result And PfCheck_仕入伝票行番号(check_params)
            Else
                lng_result = False
            End If
        End If

        'ダラー単品区分により検証する項目を切り替える
        Select Case check_params.DollarJanType
            ' DollarJanType is taken from the slip's first line, so every line of a slip is
            ' checked in the same mode. D lines check the codes and prices given in the CSV; J
            ' lines check the JAN code against the product master. Any other value skips the
            ' product checks, but PfCheck_ダラー単品区分 has already recorded an error for it on the
            ' slip's first line.
            Case "D"
                '百貨店商品コードの項目検証
                lng_result = lng_result And PfCheck_百貨店商品コード(check_params)
                '取引条件コードの項目検証
                lng_result = lng_result And PfCheck_取引条件コード(check_params)
                '百貨店商品補助コードの項目検証
                lng_result = lng_result And PfCheck_百貨店商品補助コード(check_params)
                '型番の項目検証
                lng_result = lng_result And PfCheck_型番(check_params)
                '納品提案数量の項目検証
                lng_result = lng_result And PfCheck_納品提案数量(check_params)
                '原単価の項目検証
                lng_result = lng_result And PfCheck_原単価(check_params)
                '売単価の項目検証
                lng_result = lng_result And PfCheck_売単価(check_params)
            Case "J"
                'JANコードの項目検証
                lng_result = lng_result And PfCheck_JANコード(check_params)
                '納品提案数量の項目検証
                lng_result = lng_result And PfCheck_納品提案数量(check_params)
        End Select

        ' Runs last because it uses the Quantity set by PfCheck_納品提案数量. For J lines it also uses
        ' the product master row stored by PfCheck_JANコード.
        lng_result = lng_result And PfCheck_出荷伝票合計(check_params)

        '検証結果(１つでもエラーがあればFalse)
        Return lng_result
    End Function
    ''' <summary>
    ''' On a new shipping slip number, this check does the following: it flushes the previous slip's
    ''' totals into that slip's first row, makes this row the new top row, and records the slip's
    ''' D/J type, tax type and stock type. It also resets the line counters (unless they are
    ''' disabled at -1) and the totals, then checks that the number is not repeated in the file or
    ''' already registered. The Static message survives between calls, so every later line of a
    ''' rejected slip reports the same error again.
    ''' </summary>
    Private Function PfCheck_出荷伝票番号(ByVal check_params As clsMyCheckParams) As Boolean
        Static ship_slip_no_idx As Integer = PfGetCsvItemIndex("出荷伝票番号")
        Static t_err_message1 As String = ""
        Dim ShukkaDNo As String = check_params.CsvDataRow.Item(ship_slip_no_idx).ToString

        '出荷番号が変わっていたら
        If check_params.LastShipSlipNo <> ShukkaDNo Then
            t_err_message1 = ""
            '前の伝票の合計を更新
            If check_params.SlipTopRow IsNot Nothing Then
                check_params.SlipTopRow.Item("数量合計") = check_params.TotalQuantity
                check_params.SlipTopRow.Item("売価合計") = check_params.TotalSellPrice
                check_params.SlipTopRow.Item("原価合計") = check_params.TotalCostPrice
            End If
            check_params.SlipTopRow = check_params.CsvDataRow
            check_params.DollarJanType = check_params.CsvDataRow.Item("ダラー単品区分").ToString
            check_params.TaxType = check_params.CsvDataRow.Item("税区分").ToString
            check_params.StockType = check_params.CsvDataRow.Item("仕入区分").ToString

            If check_params.ShipSlipLineNo <> -1 Then
                check_params.ShipSlipLineNo = 0
            End If
            If check_params.StockSlipLineNo <> -1 Then
                check_params.StockSlipLineNo = 0
            End If
            check_params.TotalQuantity = 0      '数量の累計初期化
            check_params.TotalSellPrice = 0     '売価金額の累計初期化
            check_params.TotalCostPrice = 0     '原価金額の累計初期化

            '出荷伝票番号の重複チェック
            If check_params.ShipSlipUsedList.Contains(ShukkaDNo) Then
                ' A number seen earlier in the file, but not on the previous line, means the
                ' slip's lines are not contiguous or the number is reused. Only first-time numbers
                ' are checked against the database.
                t_err_message1 = "出荷伝票番号がファイル内で重複しています。"
            Else
                check_params.ShipSlipUsedList.Add(ShukkaDNo)
                If Not mDao.CfCheck_Dupl_出荷伝票番号(ShukkaDNo) Then
                    t_err_message1 = "出荷伝票番号は既に登録済です。"
                End If
            End If
        End If

        If t_err_message1 <> "" Then
            PsAddCsvErrorList(check_params, ship_slip_no_idx, t_err_message1)
            check_params.LastShipSlipNo = ShukkaDNo
            Return False

        End If

        Return True
    End Function


    ''' <summary>
    ''' Groups lines by the shipping slip number without its last two characters. The first line of
    ''' a group records its header fields, and each later line of the group is compared with them
    ''' field by field. Mismatching field names are joined into one message. For example, with
    ''' "1234501" first and a later "1234502" differing in 店舗 and 摘要, the message becomes
    ''' "店舗,摘要が出荷伝票番号単位で相違しています。". The slip-change bookkeeping below mirrors PfCheck_出荷伝票番号, without
    ''' its duplicate checks.
    ''' </summary>
    Private Function PfCheck_出荷枝番チェック(ByVal check_params As clsMyCheckParams) As Boolean
        Dim rtnValue As Boolean
        Dim ErrItemName As String

        'エラーメッセージ内に項目名を記述する為、文字列型とする
        Static t_err_message1 As String = ""
        ErrItemName = "出荷伝票番号"

        Static ship_slip_no_idx As Integer = PfGetCsvItemIndex("出荷伝票番号")
        Dim ShukkaDNo As String = check_params.CsvDataRow.Item(ship_slip_no_idx).ToString

        t_err_message1 = ""

        ' Reached only after the length was checked to be 7, so Substring drops exactly the last
        ' two characters.
        If check_params.LastShipSlipNoEdaNashi <> ShukkaDNo.Substring(0, ShukkaDNo.Length - 2) Then
            check_params.LastShipSlipNoEdaNashi = ShukkaDNo.Substring(0, ShukkaDNo.Length - 2)
            check_params.ChkShiireDenpyouNo = check_params.CsvDataRow.Item("仕入伝票番号").ToString
            check_params.ChkDallerTanpinKbn = check_params.CsvDataRow.Item("ダラー単品区分").ToString
            check_params.ChkKouri = check_params.CsvDataRow.Item("小売").ToString
            check_params.ChkTenpo = check_params.CsvDataRow.Item("店舗").ToString
            check_params.ChkHinbetsuNo = check_params.CsvDataRow.Item("品別番号").ToString
            check_params.ChkHachuuKeitai = check_params.CsvDataRow.Item("発注形態").ToString
            check_params.ChkHachuShuyakuKanriNo = check_params.CsvDataRow.Item("発注集約管理番号").ToString
            check_params.ChkZeiKbn = check_params.CsvDataRow.Item("税区分").ToString
            check_params.ChkShiireKbn = check_params.CsvDataRow.Item("仕入区分").ToString
            check_params.ChkHanbaiBasho = check_params.CsvDataRow.Item("販売場所").ToString
            check_params.ChkNouhinBasho = check_params.CsvDataRow.Item("納品場所").ToString
            check_params.ChkTenshutsuBasho = check_params.CsvDataRow.Item("店出場所").ToString
            check_params.ChkHanbaiBashoKbn = check_params.CsvDataRow.Item("販売場所区分").ToString
            check_params.ChkHachuKibouBi = check_params.CsvDataRow.Item("発注希望日").ToString
            check_params.ChkNounyuKibouBi = check_params.CsvDataRow.Item("納入希望日").ToString
            check_params.ChkTekiyou = check_params.CsvDataRow.Item("摘要").ToString
            check_params.ChkTorihikiJokenCd = check_params.CsvDataRow.Item("取引条件コード").ToString


        Else
            '最初の項目である、出荷伝票番号はチェックしない。
            ErrItemName = "仕入伝票番号"
            If check_params.ChkShiireDenpyouNo <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName

            End If
            ErrItemName = "ダラー単品区分"
            If check_params.ChkDallerTanpinKbn <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If


            ErrItemName = "小売"
            If check_params.ChkKouri <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "店舗"
            If check_params.ChkTenpo <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "品別番号"
            If check_params.ChkHinbetsuNo <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "発注形態"
            If check_params.ChkHachuuKeitai <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If


            ErrItemName = "発注集約管理番号"
            If check_params.ChkHachuShuyakuKanriNo <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "税区分"
            If check_params.ChkZeiKbn <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "仕入区分"
            If check_params.ChkShiireKbn <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "販売場所"
            If check_params.ChkHanbaiBasho <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "納品場所"
            If check_params.ChkNouhinBasho <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "店出場所"
            If check_params.ChkTenshutsuBasho <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "販売場所区分"
            If check_params.ChkHanbaiBashoKbn <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "発注希望日"
            If check_params.ChkHachuKibouBi <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "納入希望日"
            If check_params.ChkNounyuKibouBi <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "摘要"
            If check_params.ChkTekiyou <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

            ErrItemName = "取引条件コード"
            If check_params.ChkTorihikiJokenCd <> check_params.CsvDataRow.Item(ErrItemName).ToString Then
                t_err_message1 = t_err_message1 & "," & ErrItemName
            End If

        End If

        '出荷伝票番号が変わっていたら
        If check_params.LastShipSlipNo <> ShukkaDNo Then
            '前の伝票の合計を更新
            If check_params.SlipTopRow IsNot Nothing Then
                check_params.SlipTopRow.Item("数量合計") = check_params.TotalQuantity
                check_params.SlipTopRow.Item("売価合計") = check_params.TotalSellPrice
                check_params.SlipTopRow.Item("原価合計") = check_params.TotalCostPrice
            End If
            check_params.SlipTopRow = check_params.CsvDataRow
            check_params.DollarJanType = check_params.CsvDataRow.Item("ダラー単品区分").ToString
            check_params.TaxType = check_params.CsvDataRow.Item("税区分").ToString
            check_params.StockType = check_params.CsvDataRow.Item("仕入区分").ToString


            If check_params.ShipSlipLineNo <> -1 Then
                check_params.ShipSlipLineNo = 0
            End If
            If check_params.StockSlipLineNo <> -1 Then
                check_params.StockSlipLineNo = 0
            End If
            check_params.TotalQuantity = 0      '数量の累計初期化
            check_params.TotalSellPrice = 0     '売価金額の累計初期化
            check_params.TotalCostPrice = 0     '原価金額の累計初期化
        End If


        If t_err_message1 <> "" Then
            ' Each field name was appended with a leading comma, so the first one is trimmed
            ' before the fixed suffix is added.
            t_err_message1 = t_err_message1.TrimStart(CChar(",")) & "が出荷伝票番号単位で相違しています。"

            PsAddCsvErrorList(check_params, ship_slip_no_idx, t_err_message1)

            'エラー時は行番号の検証を行わない
            check_params.ShipSlipLineNo = -1
            ' A mismatch turns off both line-number sequence checks for the rest of the file.
            check_params.StockSlipLineNo = -1
            rtnValue = False
        Else
            rtnValue = True
        End If

        Return rtnValue

    End Function

    ''' <summary>
    ''' The stock slip number is required here. When the number changes, the stock line counter is
    ''' reset and the number is checked for reuse in the file or in the database. The Static message
    ''' persists between calls, so later lines carrying the same rejected number report it again,
    ''' while lines with an accepted number return True.
    ''' </summary>
    Private Function PfCheck_仕入伝票番号(ByVal check_params As clsMyCheckParams) As Boolean
        Static shiire_denpyo_no_idx As Integer = PfGetCsvItemIndex("仕入伝票番号")
        'エラーメッセージ内に項目名を記述する為、文字列型とする
        Static t_err_message1 As String = ""

        Dim ShirrePno As String = CStr(check_params.CsvDataRow.Item(shiire_denpyo_no_idx))

        If Not PfCheck_必須入力(check_params, "", shiire_denpyo_no_idx, ShirrePno) Then
            Return False
        End If

        If check_params.LastStockSlipNo <> ShirrePno Then
            check_params.LastStockSlipNo = ShirrePno
            t_err_message1 = ""
            If check_params.StockSlipLineNo <> -1 Then
                check_params.StockSlipLineNo = 0
            End If
            If check_params.StockSlipUsedList.Contains(ShirrePno) Then
                t_err_message1 = "仕入伝票番号がファイル内で重複しています。"
            Else
                check_params.StockSlipUsedList.Add(ShirrePno)
                If Not mDao.CfCheck_Dupl_仕入伝票番号(ShirrePno) Then
                    t_err_message1 = "仕入伝票番号は既に登録済です。"
                End If
            End If
        End If

        If t_err_message1 <> "" Then
            PsAddCsvErrorList(check_params, shiire_denpyo_no_idx, t_err_message1)
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Only "D" and "J" are accepted. The value checked here also becomes the slip's DollarJanType.
    ''' </summary>
    Private Function PfCheck_ダラー単品区分(ByVal check_params As clsMyCheckParams) As Boolean
        Static dollar_tanpin_kbn_idx As Integer = PfGetCsvItemIndex("ダラー単品区分")

        Dim t_dollar_tanpin_kbn As String = check_params.CsvDataRow.Item(dollar_tanpin_kbn_idx).ToString

        If t_dollar_tanpin_kbn <> "D" And t_dollar_tanpin_kbn <> "J" Then
            PsAddCsvErrorList(check_params, dollar_tanpin_kbn_idx, "ダラー単品区分に規約外の値が設定されています。")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' All lines of a file must name one retailer. The first distinct code is looked up and
    ''' remembered, and any later different code is rejected, whether or not it exists in the
    ''' master. A lookup also clears the dao's store GLN and 品別番号, and loads the slip format, line
    ''' aggregation method, maximum line count and sub-code length into check_params. The Static row
    ''' is reused for lines with the same code.
    ''' </summary>
    Private Function PfCheck_小売(ByVal check_params As clsMyCheckParams) As Boolean
        Static kouri_idx As Integer = PfGetCsvItemIndex("小売")
        Static row_hyakka_kigyou As DataRow = Nothing

        Dim t_hyakkakigyou_code As String = check_params.CsvDataRow.Item(kouri_idx).ToString

        If check_params.LastRetailer <> t_hyakkakigyou_code Then
            row_hyakka_kigyou = mDao.CfGetRow_百貨店企業マスタ(t_hyakkakigyou_code)
            If row_hyakka_kigyou Is Nothing Then
                '百貨店企業マスタが存在しない旨を記録
                PsAddCsvErrorList(check_params, kouri_idx, "小売がマスタに登録されていません。")
                Return False

            End If

            '小売が先行レコードと異なるもの
            If check_params.LastRetailer <> "" Then
                PsAddCsvErrorList(check_params, kouri_idx, "小売が先行するレコードと一致していません。")
                Return False
            End If

            check_params.LastRetailer = t_hyakkakigyou_code

            mDao.DepartGLN = row_hyakka_kigyou.Item("百貨店企業GLN").ToString
            mDao.StoreGLN = ""
            mDao.HinBan = ""

            check_params.SlipFormat = row_hyakka_kigyou.Item("伝票形式").ToString
            check_params.SlipSumType = row_hyakka_kigyou.Item("伝票行集約方法").ToString
            check_params.SlipMaxLine = row_hyakka_kigyou.Item("伝票最大行数").ToString
            check_params.ShohinSubCDMax = CInt(row_hyakka_kigyou.Item("百貨店商品補助コード桁数"))

        End If

        '企業マスタから取るべき情報を設定する

        check_params.CsvDataRow.Item("百貨店企業ＧＬＮ") = row_hyakka_kigyou.Item("百貨店企業ＧＬＮ")
        check_params.CsvDataRow.Item("百貨店企業コード") = row_hyakka_kigyou.Item("百貨店企業コード")
        check_params.CsvDataRow.Item("百貨店企業名") = row_hyakka_kigyou.Item("百貨店企業名")
        check_params.CsvDataRow.Item("伝票形式") = row_hyakka_kigyou.Item("伝票形式")

        Return True
    End Function

    ''' <summary>
    ''' Looks up the store only when the code differs from the last accepted store. The dao's store
    ''' GLN and 品別番号 are cleared first, so a failed lookup leaves neither set. The store GLN kept in
    ''' the dao is what PfCheck_納品場所 compares against, and the Static row supplies the GLN and name
    ''' written to each slip's first row.
    ''' </summary>
    Private Function PfCheck_店舗(ByVal check_params As clsMyCheckParams) As Boolean
        Static tenpo_idx As Integer = PfGetCsvItemIndex("店舗")
        Static row_tenpo As DataRow = Nothing

        Dim t_tenpo As String = check_params.CsvDataRow.Item(tenpo_idx).ToString

        '店舗が先行レコードと異なるもの
        If check_params.LastStore <> t_tenpo Then
            check_params.LastStore = ""
            mDao.StoreGLN = ""
            mDao.HinBan = ""
            row_tenpo = mDao.CfGetRow_百貨店情報マスタ(t_tenpo)
            If row_tenpo Is Nothing Then
                '百貨店店舗マスタが存在しない旨を記録
                PsAddCsvErrorList(check_params, tenpo_idx, "店舗がマスタに登録されていません。")
                Return False  '店舗マスタが存在しない時点で検証をやめる
            End If
            check_params.LastStore = t_tenpo
            mDao.StoreGLN = row_tenpo.Item("百貨店店舗ＧＬＮ").ToString
        End If

        '百貨店店舗ＧＬＮ
        check_params.CsvDataRow.Item("百貨店店舗ＧＬＮ") = row_tenpo.Item("百貨店店舗ＧＬＮ")
        '百貨店店舗名
        check_params.CsvDataRow.Item("百貨店店舗名") = row_tenpo.Item("百貨店店舗名")
        Return True
    End Function

    ''' <summary>
    ''' The lookup supplies the sales floor name. On success the number is stored in the dao. The
    ''' product code, trade condition and JAN checks run their master lookups only while that value
    ''' is non-empty.
    ''' </summary>
    Private Function PfCheck_品別番号(ByVal check_params As clsMyCheckParams) As Boolean
        Static hin_betu_ban_gou_idx As Integer = PfGetCsvItemIndex("品別番号")
        '品別番号の取得

        Dim hinBetu_bango As String = check_params.CsvDataRow.Item(hin_betu_ban_gou_idx).ToString
        Dim row_hinbetu_masu As DataRow = mDao.CfGetRow_品別番号マスタ(hinBetu_bango)

        If row_hinbetu_masu Is Nothing Then  '品別番号が存在しない
            PsAddCsvErrorList(check_params, hin_betu_ban_gou_idx, "品別番号がマスタに登録されていません。")
            Return False
        Else
            check_params.CsvDataRow.Item("売場名称") = row_hinbetu_masu.Item("売場名称")
            mDao.HinBan = hinBetu_bango
        End If

        Return True

    End Function

    ''' <summary>
    ''' The value must exist in the code list for 発注形態. Nothing is copied into the row.
    ''' </summary>
    Private Function PfCheck_発注形態(ByVal check_params As clsMyCheckParams) As Boolean
        Static fixed_hcchu_kei_tai_index As Integer = PfGetCsvItemIndex("発注形態")

        Dim t_hachuUKeitai As String = check_params.CsvDataRow.Item(fixed_hcchu_kei_tai_index).ToString

        '発注形態のコードリストに存在するか
        If mDao.CfGetRow_コードリスト(clsDao.C_コードリスト番号.発注形態, t_hachuUKeitai) Is Nothing Then
            '存在しない場合エラー
            PsAddCsvErrorList(check_params, fixed_hcchu_kei_tai_index, "発注形態がコードリストに登録されていません。")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Only membership is checked here. The slip's TaxType, which product checks compare with
    ''' master values, was taken from this same column when the slip started.
    ''' </summary>
    Private Function PfCheck_税区分(ByVal check_params As clsMyCheckParams) As Boolean
        Static zei_kubun_idx As Integer = PfGetCsvItemIndex("税区分")

        Dim t_zeikubun As String = check_params.CsvDataRow.Item(zei_kubun_idx).ToString

        '税区分のコードリストに存在するか
        If mDao.CfGetRow_コードリスト(clsDao.C_コードリスト番号.税区分, t_zeikubun) Is Nothing Then
            '存在しない場合エラー
            PsAddCsvErrorList(check_params, zei_kubun_idx, "税区分がコードリストに登録されていません。")
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' Besides checking the code list, this copies the list's 内容 text into 仕入区分名称 for the header
    ''' insert.
    ''' </summary>
    Private Function PfCheck_仕入区分(ByVal check_params As clsMyCheckParams) As Boolean
        Static stk_type_idx As Integer = PfGetCsvItemIndex("仕入区分")

        Dim t_StkType As String = check_params.CsvDataRow.Item(stk_type_idx).ToString
        Dim row_stk_type_mst As DataRow

        row_stk_type_mst = mDao.CfGetRow_コードリスト(clsDao.C_コードリスト番号.仕入区分, t_StkType)
        '仕入区分のコードリストに存在するか
        If row_stk_type_mst Is Nothing Then
            '存在しない場合エラー
            PsAddCsvErrorList(check_params, stk_type_idx, "仕入区分がコードリストに登録されていません。")
            Return False
        End If

        'コードリスト：内容の転記
        check_params.CsvDataRow.Item("仕入区分名称") = row_stk_type_mst.Item("内容")
        Return True

    End Function

    ''' <summary>
    ''' An empty value is allowed; only a non-empty value must exist in the master.
    ''' </summary>
    Private Function PfCheck_販売場所(ByVal check_params As clsMyCheckParams) As Boolean
        Static hanbai_basyo_idx As Integer = PfGetCsvItemIndex("販売場所")

        Dim t_hanbai_basyo As String = check_params.CsvDataRow.Item(hanbai_basyo_idx).ToString

        'データがある場合は販売場所マスタに存在するか
        If t_hanbai_basyo <> "" AndAlso mDao.CfGetRow_販売場所マスタ(t_hanbai_basyo) Is Nothing Then
            'データがあり、存在しない場合エラー
            PsAddCsvErrorList(check_params, hanbai_basyo_idx, "販売場所がマスタに登録されていません。")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' A delivery place equal to the store GLN needs no lookup and leaves 納品場所名称 empty. In that
    ''' case PfCreateList_実績ヘダー uses the store name instead.
    ''' </summary>
    Private Function PfCheck_納品場所(ByVal check_params As clsMyCheckParams) As Boolean
        Static nouhin_basyo_idx As Integer = PfGetCsvItemIndex("納品場所")
        Dim t_nouhinbasyu As String = check_params.CsvDataRow.Item(nouhin_basyo_idx).ToString

        '納品場所が店舗ＧＬＮと違う場合に限りチェック
        If t_nouhinbasyu <> mDao.StoreGLN Then
            Dim row_nouhin_basyo As DataRow = mDao.CfGetRow_納品場所マスタ(t_nouhinbasyu)
            If row_nouhin_basyo Is Nothing Then
                '納品場所が納品場所マスタにない
                PsAddCsvErrorList(check_params, nouhin_basyo_idx, "納品場所がマスタに登録されていません。")
                Return False
            End If
            check_params.CsvDataRow.Item("納品場所名称") = row_nouhin_basyo.Item("納品場所名称")
        End If
        Return True
    End Function

    ''' <summary>
    ''' A found location's name goes into 店出場所名称, which becomes a header value.
    ''' </summary>
    Private Function PfCheck_店出場所(ByVal check_params As clsMyCheckParams) As Boolean
        Static tensyutu_basyo_idx As Integer = PfGetCsvItemIndex("店出場所")
        Dim t_tensyutu_basyo As String = check_params.CsvDataRow.Item(tensyutu_basyo_idx).ToString

        '空白は許容する
        If t_tensyutu_basyo <> "" Then

            Dim row_tensyutu_basyo As DataRow = mDao.CfGetRow_店出場所マスタ(t_tensyutu_basyo)
            If row_tensyutu_basyo Is Nothing Then
                PsAddCsvErrorList(check_params, tensyutu_basyo_idx, "店出場所がマスタに登録されていません。")
                Return False
            End If
            check_params.CsvDataRow.Item("店出場所名称") = row_tensyutu_basyo.Item("店出場所名称")

        End If

        Return True
    End Function

    ''' <summary>
    ''' As with 販売場所, an empty value passes and only a non-empty one must be in the code list.
    ''' </summary>
    Private Function PfCheck_販売場所区分(ByVal check_params As clsMyCheckParams) As Boolean
        Static hanbai_basyo_kubun_idx As Integer = PfGetCsvItemIndex("販売場所区分")

        Dim t_hanbai_basyo_kubun As String = check_params.CsvDataRow.Item(hanbai_basyo_kubun_idx).ToString

        'データがあり販売場所区分コードリストに存在しない場合エラー
        If t_hanbai_basyo_kubun <> "" AndAlso mDao.CfGetRow_コードリスト(clsDao.C_コードリスト番号.販売場所区分, t_hanbai_basyo_kubun) Is Nothing Then
            PsAddCsvErrorList(check_params, hanbai_basyo_kubun_idx, "販売場所区分がコードリストに登録されていません。")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Compared as yyyyMMdd strings. For two eight-digit values of that form, string order equals
    ''' date order. Today itself passes.
    ''' </summary>
    Private Function PfCheck_発注希望日(ByVal check_params As clsMyCheckParams) As Boolean
        Static hcchu_kibou_bi As Integer = PfGetCsvItemIndex("発注希望日")

        '当日より前の日付はエラー
        If check_params.CsvDataRow.Item(hcchu_kibou_bi).ToString < Today.ToString("yyyyMMdd") Then
            PsAddCsvErrorList(check_params, hcchu_kibou_bi, "発注希望日には当日以降を指定してください。")
            Return False
        End If

        Return True
    End Function


    ''' <summary>
    ''' The delivery date must be strictly later than the order date, compared the same way as
    ''' strings. Equal dates fail.
    ''' </summary>
    Private Function PfCheck_納入希望日(ByVal check_params As clsMyCheckParams) As Boolean
        Static nou_nnyuu_kibou_bi_index As Integer = PfGetCsvItemIndex("納入希望日")
        Dim t_nounyuKibouBi As String = check_params.CsvDataRow.Item(nou_nnyuu_kibou_bi_index).ToString
        Dim t_hachuKibouBi As String = check_params.CsvDataRow.Item("発注希望日").ToString

        If t_hachuKibouBi <> "" AndAlso t_nounyuKibouBi <= t_hachuKibouBi Then
            PsAddCsvErrorList(check_params, nou_nnyuu_kibou_bi_index, "納入希望日には発注希望日＋１日以降を指定してください。")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Line numbers within a shipping slip must run 1, 2, 3 with no gaps or repeats, since
    ''' ShipSlipLineNo is reset to 0 at each new slip. For example, after 3, a value of 3 is
    ''' reported as a duplicate, 5 as unsorted, and 0 is rejected on its own. A negative counter
    ''' means the check was switched off by an earlier error in the file.
    ''' </summary>
    Private Function PfCheck_出荷伝票行番号(ByVal check_params As clsMyCheckParams) As Boolean
        Static ship_slip_line_no_idx As Integer = PfGetCsvItemIndex("出荷伝票行番号")

        Dim t_shukka_line_no As String = check_params.CsvDataRow.Item(ship_slip_line_no_idx).ToString

        If check_params.ShipSlipLineNo < 0 Then
            '行番号の検査を行わない
            Return True
        End If

        '出荷伝票行番号が連続していない場合はエラー
        '（順番が正しくない場合と、同一番号がある場合）
        Dim before_line_no As Integer = check_params.ShipSlipLineNo
        ' The counter takes this line's value before the checks run, so the next line is compared
        ' with this number even when this line failed.
        check_params.ShipSlipLineNo = Integer.Parse(t_shukka_line_no)
        If check_params.ShipSlipLineNo = 0 Then
            PsAddCsvErrorList(check_params, ship_slip_line_no_idx, "出荷伝票行番号にゼロが指定されています。(行番号は１から開始してください。)")
            Return False
        End If
        If check_params.ShipSlipLineNo = before_line_no Then
            PsAddCsvErrorList(check_params, ship_slip_line_no_idx, "出荷伝票行番号が重複しています。")
            Return False
        End If
        If check_params.ShipSlipLineNo <> before_line_no + 1 Then
            PsAddCsvErrorList(check_params, ship_slip_line_no_idx, "出荷伝票行番号が正しくソートされていません。")
            Return False
        End If

        '伝票形式により伝票最大行数のチェックを行う

        If check_params.SlipMaxLine <> "" Then
            ' The maximum line count applies only when the retailer master gives one. Format "02"
            ' checks D slips and those J slips whose aggregation method is "J"; format "03" checks
            ' every slip; other formats are not limited.
            Select Case check_params.SlipFormat

                Case "02"

                    If (check_params.DollarJanType = "D" Or _
                        (check_params.DollarJanType = "J" And _
                         check_params.SlipSumType = "J")) AndAlso _
                       CInt(t_shukka_line_no) > CInt(check_params.SlipMaxLine) Then
                        PsAddCsvErrorList(check_params, ship_slip_line_no_idx, "出荷伝票行番号が伝票最大行数をオーバーしています。")
                        Return False
                    End If

                Case "03"
                    If CInt(t_shukka_line_no) > CInt(check_params.SlipMaxLine) Then
                        PsAddCsvErrorList(check_params, ship_slip_line_no_idx, "出荷伝票行番号が伝票最大行数をオーバーしています。")
                        Return False
                    End If

            End Select

        End If

        Return True
    End Function

    ''' <summary>
    ''' Unlike shipping line numbers, stock line numbers may repeat the previous value or increase
    ''' by one, so several shipping lines can share a stock line. For example, after 2, both 2 and 3
    ''' pass and 4 fails. The counter is reset to 0 when the stock slip number changes and is
    ''' skipped while negative.
    ''' </summary>
    Private Function PfCheck_仕入伝票行番号(ByVal check_params As clsMyCheckParams) As Boolean
        Static index_shire_denn_no As Integer = PfGetCsvItemIndex("仕入伝票行番号")

        Dim t_shire_den_bano As String = check_params.CsvDataRow.Item(index_shire_denn_no).ToString

        If check_params.StockSlipLineNo < 0 Then
            Return True
        End If

        If Not PfCheck_必須入力(check_params, "", index_shire_denn_no, t_shire_den_bano) Then
            Return False
        End If

        Dim t_befor_den_pno_line_no As Integer = check_params.StockSlipLineNo
        check_params.StockSlipLineNo = Integer.Parse(t_shire_den_bano)
        If check_params.StockSlipLineNo = 0 Then
            PsAddCsvErrorList(check_params, index_shire_denn_no, "仕入伝票行番号にゼロが指定されています。(行番号は１から開始してください。)")
            Return False
        End If
        If check_params.StockSlipLineNo <> t_befor_den_pno_line_no AndAlso check_params.StockSlipLineNo <> t_befor_den_pno_line_no + 1 Then
            PsAddCsvErrorList(check_params, index_shire_denn_no, "仕入伝票行番号が正しくソートされていません。")
            Return False
        End If

        '伝票形式により伝票最大行数のチェックを行う

        If check_params.SlipMaxLine <> "" Then
            ' Format "01" applies the maximum to every slip. Format "02" applies it only to J
            ' slips whose aggregation method is "D".
            Select Case check_params.SlipFormat

                Case "01"
                    If CInt(t_shire_den_bano) > CInt(check_params.SlipMaxLine) Then
                        PsAddCsvErrorList(check_params, index_shire_denn_no, "仕入伝票行番号が伝票最大行数をオーバーしています。")
                        Return False
                    End If

                Case "02"
                    'ダラー単品区分が"J"かつ仕入伝票行集約方法が"D"の場合のみチェックする
                    If check_params.DollarJanType = "J" And _
                       check_params.SlipSumType = "D" Then
                        If CInt(t_shire_den_bano) > CInt(check_params.SlipMaxLine) Then
                            PsAddCsvErrorList(check_params, index_shire_denn_no, "仕入伝票行番号が伝票最大行数をオーバーしています。")
                            Return False
                        End If
                    End If

            End Select
        End If
        Return True

    End Function


    ''' <summary>
    ''' Required for D lines. Master existence and tax type consistency are checked only when the
    ''' category check has set the dao's 品別番号. A blank tax type in the master skips the comparison.
    ''' </summary>
    Private Function PfCheck_百貨店商品コード(ByVal check_params As clsMyCheckParams) As Boolean
        Static hya_kka_ten_syoh_hin_code_idx As Integer = PfGetCsvItemIndex("百貨店商品コード")

        Dim t_hyakkaten_code As String = check_params.CsvDataRow.Item(hya_kka_ten_syoh_hin_code_idx).ToString
        If Not PfCheck_必須入力(check_params, "", hya_kka_ten_syoh_hin_code_idx, t_hyakkaten_code) Then
            Return False
        End If

        If mDao.HinBan <> "" Then
            '百貨店商品コードマスタに存在しない場合エラー
            Dim row_hyakkaten As DataRow
            row_hyakkaten = mDao.CfGetRow_百貨店商品コードマスタ(t_hyakkaten_code)

            If row_hyakkaten Is Nothing Then
                PsAddCsvErrorList(check_params, hya_kka_ten_syoh_hin_code_idx, "百貨店商品コードがマスタに登録されていません。")
                Return False
            End If
            Dim t_zei_kubunn As String = row_hyakkaten.Item("税区分").ToString
            If t_zei_kubunn <> "" AndAlso check_params.TaxType <> t_zei_kubunn Then
                'CSV指定の税区分と百貨店商品コードマスタ上の税区分が異なる場合はエラー
                PsAddCsvErrorList(check_params, hya_kka_ten_syoh_hin_code_idx, "百貨店商品コードの税区分がCSVの設定と不一致です。")
                Return False
            End If

        End If

        Return True
    End Function

    ''' <summary>
    ''' Follows the same pattern, comparing the master's trimmed 仕入区分 with the slip's. On success it
    ''' copies 原価入力区分 into the row; PfCheck_売単価, which runs after it for D lines, reads that value.
    ''' </summary>
    Private Function PfCheck_取引条件コード(ByVal check_params As clsMyCheckParams) As Boolean
        Static tori_hiki_jyouken_cd_idx As Integer = PfGetCsvItemIndex("取引条件コード")

        Dim t_tori_hiki_jyouken_cd As String = check_params.CsvDataRow.Item(tori_hiki_jyouken_cd_idx).ToString
        If Not PfCheck_必須入力(check_params, "", tori_hiki_jyouken_cd_idx, t_tori_hiki_jyouken_cd) Then
            Return False
        End If

        If mDao.HinBan <> "" Then
            '取引条件マスタに存在しない場合エラー
            Dim row_tor_hikijoken As DataRow
            row_tor_hikijoken = mDao.CfGetRow_取引条件マスタ(t_tori_hiki_jyouken_cd)
            If row_tor_hikijoken Is Nothing Then
                PsAddCsvErrorList(check_params, tori_hiki_jyouken_cd_idx, "取引条件コードがマスタに登録されていません。")
                Return False
            End If
            Dim t_siirekbn As String = row_tor_hikijoken.Item("仕入区分").ToString.Trim
            If t_siirekbn <> "" AndAlso check_params.StockType <> t_siirekbn Then
                '取引条件マスタに設定されている仕入区分とCSVの仕入区分が異なった場合エラー
                PsAddCsvErrorList(check_params, tori_hiki_jyouken_cd_idx, "取引条件コードの仕入区分がCSVの設定と不一致です。")
                Return False
            End If

            '原価入力区分の取得
            check_params.CsvDataRow.Item("原価入力区分") = row_tor_hikijoken.Item("原価入力区分").ToString

        End If
        Return True
    End Function

    ''' <summary>
    ''' An empty code, or a maximum of zero, skips the length check. For example, with a maximum of
    ''' 6, a 7-character code fails.
    ''' </summary>
    Private Function PfCheck_百貨店商品補助コード(ByVal check_params As clsMyCheckParams) As Boolean
        Static ho_zyo_cd_idx As Integer = PfGetCsvItemIndex("百貨店商品補助コード")

        Dim t_ho_zyo_Cd As String = check_params.CsvDataRow.Item(ho_zyo_cd_idx).ToString

        If t_ho_zyo_Cd <> "" Then
            If check_params.ShohinSubCDMax > 0 AndAlso check_params.ShohinSubCDMax < t_ho_zyo_Cd.Length Then
                '最大桁数があり、それをオーバーした場合エラー
                PsAddCsvErrorList(check_params, ho_zyo_cd_idx, "百貨店商品補助コードが最大桁数をオーバーしています。")
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Only presence is checked; the type check already limited the characters and length.
    ''' </summary>
    Private Function PfCheck_型番(ByVal check_params As clsMyCheckParams) As Boolean
        Static kata_ban_idx As Integer = PfGetCsvItemIndex("型番")

        Dim t_kata_ban As String = check_params.CsvDataRow.Item(kata_ban_idx).ToString
        If Not PfCheck_必須入力(check_params, "", kata_ban_idx, t_kata_ban) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Required for J lines. When the category is set, the product master row must exist and agree
    ''' with the slip's tax type and stock type. The row is then stored in the 商品マスタ column, and
    ''' both PfCheck_出荷伝票合計 and PfCreateList_実績明細_J read it from there.
    ''' </summary>
    Private Function PfCheck_JANコード(ByVal check_params As clsMyCheckParams) As Boolean
        Static jan_code_idx As Integer = PfGetCsvItemIndex("JANコード")

        Dim t_jan_code As String = check_params.CsvDataRow.Item(jan_code_idx).ToString
        If Not PfCheck_必須入力(check_params, "", jan_code_idx, t_jan_code) Then
            Return False
        End If

        '商品マスタに存在しない場合エラー
        If mDao.HinBan <> "" Then
            Dim row_syouhinmasuta As DataRow

            row_syouhinmasuta = mDao.CfGetRow_商品マスタ(t_jan_code)
            If row_syouhinmasuta Is Nothing Then
                PsAddCsvErrorList(check_params, jan_code_idx, "JANコードがマスタに登録されていません。")
                Return False
            End If
            Dim t_zei_kubunn As String = row_syouhinmasuta.Item("税区分").ToString
            If t_zei_kubunn <> "" AndAlso check_params.TaxType <> t_zei_kubunn Then
                'CSV指定の税区分と商品マスタ上の税区分が異なる場合はエラー
                PsAddCsvErrorList(check_params, jan_code_idx, "JANコードの税区分がCSVの設定と不一致です。")
                Return False
            End If
            Dim t_siirekbn As String = row_syouhinmasuta.Item("仕入区分").ToString.Trim
            If t_siirekbn <> "" AndAlso check_params.StockType <> t_siirekbn Then
                '商品マスタに設定されている仕入区分とCSVの仕入区分が異なった場合エラー
                PsAddCsvErrorList(check_params, jan_code_idx, "JANコードの仕入区分がCSVの設定と不一致です。")
                Return False
            End If
            check_params.CsvDataRow.Item("商品マスタ") = row_syouhinmasuta

        End If
        Return True
    End Function

    ''' <summary>
    ''' The value is stored in check_params.Quantity for the totals check that runs after it. Values
    ''' below 1 fail.
    ''' </summary>
    Private Function PfCheck_納品提案数量(ByVal check_params As clsMyCheckParams) As Boolean
        Static nou_hin_tei_an_su_ryou As Integer = PfGetCsvItemIndex("納品提案数量")
        Dim t_nouhin_teian_suryou As String = check_params.CsvDataRow.Item(nou_hin_tei_an_su_ryou).ToString

        If Not PfCheck_必須入力(check_params, "", nou_hin_tei_an_su_ryou, t_nouhin_teian_suryou) Then
            Return False
        End If

        check_params.Quantity = CLng(t_nouhin_teian_suryou)

        If check_params.Quantity < 1 Then
            PsAddCsvErrorList(check_params, nou_hin_tei_an_su_ryou, "納品提案数量には１以上を指定してください。")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Only presence is checked; the price itself is multiplied into the totals later.
    ''' </summary>
    Private Function PfCheck_原単価(ByVal check_params As clsMyCheckParams) As Boolean
        Static gen_tann_ka_indix As Integer = PfGetCsvItemIndex("原単価")

        Dim t_gen_tann_ka As String = check_params.CsvDataRow.Item(gen_tann_ka_indix).ToString
        If Not PfCheck_必須入力(check_params, "", gen_tann_ka_indix, t_gen_tann_ka) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' When 原価入力区分 is "02", the unit price must be at least 1. This uses the value copied by
    ''' PfCheck_取引条件コード earlier on the same line.
    ''' </summary>
    Private Function PfCheck_売単価(ByVal check_params As clsMyCheckParams) As Boolean
        Static urie_tann_ka_index As Integer = PfGetCsvItemIndex("売単価")

        Dim t_urie_tann_ka As String = check_params.CsvDataRow.Item(urie_tann_ka_index).ToString
        If Not PfCheck_必須入力(check_params, "", urie_tann_ka_index, t_urie_tann_ka) Then
            Return False
        End If
        Dim l_urie_tann_ka As Long = CLng(t_urie_tann_ka)

        '原価入力区分：原価率入力の場合
        If check_params.CsvDataRow("原価入力区分").ToString = "02" Then
            If l_urie_tann_ka < 1 Then
                PsAddCsvErrorList(check_params, urie_tann_ka_index, "売単価には0以上指定してください。（原価入力区分＝原価率入力）")
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Adds this line into the slip's running totals and rejects values that would not fit. The
    ''' limits are a total quantity of 1,000,000 or more, a line amount of 1,000,000,000 or more,
    ''' and a slip total of 10,000,000,000 or more. D lines take their unit prices from the CSV. J
    ''' lines take them from the product master: tax-included when the slip's tax type is "2",
    ''' tax-excluded otherwise. For example, a cost of 1,500 times quantity 700,000 gives
    ''' 1,050,000,000 and fails the line limit.
    ''' </summary>
    Private Function PfCheck_出荷伝票合計(ByVal check_params As clsMyCheckParams) As Boolean
        '数量の合計、売価・原価金額および合計が大きすぎないかチェックする
        If check_params.Quantity > 0 Then
            Dim t_genka As Double = 0
            Dim t_baika As Double = 0
            If check_params.DollarJanType = "D" Then  ' ダラー単品区分がDの時
                Double.TryParse(check_params.CsvDataRow("原単価").ToString, t_genka)
                Double.TryParse(check_params.CsvDataRow("売単価").ToString, t_baika)
            ElseIf check_params.CsvDataRow.Item("商品マスタ") IsNot DBNull.Value Then
                Dim row_syouhinmasuta As DataRow = check_params.CsvDataRow.Item("商品マスタ")
                '税区分が内税の場合
                If check_params.TaxType = "2" Then
                    Double.TryParse(row_syouhinmasuta.Item("店別原単価税込").ToString, t_genka)
                    Double.TryParse(row_syouhinmasuta.Item("小売指示売単価税込").ToString, t_baika)
                Else
                    Double.TryParse(CStr(row_syouhinmasuta.Item("店別原単価税抜")), t_genka)
                    Double.TryParse(CStr(row_syouhinmasuta.Item("小売指示売単価税抜")), t_baika)
                End If
            End If

            '数量合計

            check_params.TotalQuantity += check_params.Quantity

            ' The quantity total error is recorded against the 原単価 column index, not the quantity
            ' column.
            If check_params.TotalQuantity >= 1000000 Then
                PsAddCsvErrorList(check_params, PfGetCsvItemIndex("原単価"), "納品提案数量の合計が6桁をオーバーしています。")
                Return False
            End If

            '原価計
            If t_genka <> 0 Then
                If t_genka * check_params.Quantity >= 1000000000 Then
                    PsAddCsvErrorList(check_params, PfGetCsvItemIndex("原単価"), "原価金額が9桁をオーバーしています。")
                    Return False
                End If
                ' The Double product is converted when added to the Long total. The line limit
                ' above keeps each added amount below ten digits.
                check_params.TotalCostPrice += t_genka * check_params.Quantity

                If check_params.TotalCostPrice >= 10000000000 Then
                    PsAddCsvErrorList(check_params, PfGetCsvItemIndex("原単価"), "原価金額の合計額が10桁をオーバーしています。")
                    Return False
                End If
            End If

            '売価計
            If t_baika <> 0 Then
                If t_baika * check_params.Quantity >= 1000000000 Then
                    PsAddCsvErrorList(check_params, PfGetCsvItemIndex("売単価"), "売価金額が9桁をオーバーしています。")
                    Return False
                End If
                check_params.TotalSellPrice += t_baika * check_params.Quantity

                If check_params.TotalSellPrice >= 10000000000 Then
                    PsAddCsvErrorList(check_params, PfGetCsvItemIndex("売単価"), "売価金額の合計額が10桁をオーバーしています。")
                    Return False
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' An empty string counts as missing. The message is item_name followed by fixed text, and the
    ''' item index identifies the field in the report.
    ''' </summary>
    Private Function PfCheck_必須入力(ByVal check_params As clsMyCheckParams, ByVal item_name As String, ByVal item_idx As Integer, ByVal csv_value As String) As Boolean
        '必須項目にデータが入っているかのチェック
        If String.IsNullOrEmpty(csv_value) Then
            PsAddCsvErrorList(check_params, item_idx, item_name & "が設定されていません（必須項目）。")
            Return False
        End If
        Return True
    End Function

    Private Sub PsEntryCsvData()
        '取り込んだCSVを実績ヘッダー、実績明細に登録する
        'ファイル単位でコミットする。
        'エラーがあった場合はDBをロールバックする。

        Dim header_count As Integer = 0
        Dim detail_count As Integer = 0

        Dim latest_header_row As DataRow = Nothing


        mDao.TR = mDao.CN.BeginTransaction
        Try
            For Each data_row As DataRow In mCsvData.Rows
                If CInt(data_row.Item("出荷伝票行番号")) = 1 Then
                    latest_header_row = data_row
                    ' For the retailer GLN constant also tested in PfCheckCsvItems, the number
                    ' comes from PfShukkaDenpyouHantei, so branch-numbered slips share a base
                    ' number. Other retailers get a fresh number for each slip.
                    If data_row.Item("百貨店企業ＧＬＮ") = clsCommonUtil.そごう西武ＧＬＮ Then
                        data_row.Item("伝票番号") = PfShukkaDenpyouHantei(data_row.Item("出荷伝票番号"))
                    Else
                        data_row.Item("伝票番号") = clsCommonUtil.Cf_納品提案番号取得(mDao.DepartGLN)
                    End If

                    '実績ヘッダーの登録
                    Dim params As ArrayList = PfCreateList_実績ヘダー(data_row)
                    mDao.CfInsert_実績ヘダー(params)
                    header_count += 1
                End If
                ' The D/J mode is read from the header row, so every detail line of a slip uses
                ' the same list builder and insert.
                If latest_header_row.Item("ダラー単品区分") = "D" Then
                    '実績明細のインサート
                    Dim params As ArrayList = PfCreateList_実績明細_D(data_row, latest_header_row)
                    mDao.CfInsert_実績明細_D(params)
                Else
                    '実績明細のインサート
                    Dim params As ArrayList = PfCreateList_実績明細_J(data_row, latest_header_row)
                    mDao.CfInsert_実績明細_J(params)
                End If
                detail_count += 1
                ' Each entered row advances the bar by one, covering the second half of the
                ' doubled total.
                PsRefreshProgressDialog(1)
            Next
            mDao.TR.Commit()
            ' Clearing TR after the commit is how the Finally block tells success from failure;
            ' the run counters are added only after this point.
            mDao.TR = Nothing


            mCompletedFileCount += 1
            mCompletedHeaderCount += header_count
            CompletedDetailCount += detail_count
        Finally
            If (Not mDao.TR Is Nothing) Then
                mDao.TR.Rollback()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Builds the header insert values in the positional order CfInsert_実績ヘダー expects. The values
    ''' mix CSV fields, master names copied during validation, the slip totals and the purchasing
    ''' company row. It writes 仕入企業ＧＬＮ back into the row because the detail builders read it from
    ''' the header row. It also sets mTaxPersent, which PfGetTax reads at position 35, so the rate
    ''' must be set before that entry is added.
    ''' </summary>
    Private Function PfCreateList_実績ヘダー(ByVal csv_row As DataRow) As ArrayList
        '実績ヘッダーテーブルの登録に必要な値をArrayListに格納して返す

        csv_row.Item("仕入企業ＧＬＮ") = mCompanyDataRow.Item("仕入企業ＧＬＮ")

        ' The delivery place name falls back to the store name when PfCheck_納品場所 left it empty.
        Dim t_nouhin_basyo_meisyo As Object = DBNull.Value
        If csv_row.Item("納品場所名称").ToString <> "" Then
            t_nouhin_basyo_meisyo = csv_row.Item("納品場所名称")
        Else
            t_nouhin_basyo_meisyo = csv_row.Item("百貨店店舗名")
        End If

        ' Reduced-rate files use the rate given in the CSV. Other files take the configured rate
        ' in effect on the delivery date.
        If keigenFlag = True Then
            mTaxPersent = Decimal.Parse(csv_row("税率"))
        Else
            mTaxPersent = clsAppConfig.Get税率(clsDao.CfParseDate(CStr(csv_row("納入希望日"))))
        End If

        Dim l_param As New ArrayList
        '0-
        l_param.Add(csv_row.Item("百貨店企業ＧＬＮ"))
        '1-
        l_param.Add(csv_row.Item("百貨店企業コード"))
        '2-
        l_param.Add(csv_row.Item("百貨店企業名"))
        '3-
        l_param.Add(mCompanyDataRow.Item("仕入企業ＧＬＮ"))
        '4-
        l_param.Add(mCompanyDataRow.Item("仕入企業コード"))
        '5-
        l_param.Add(mCompanyDataRow.Item("仕入企業名称"))
        '6-
        l_param.Add("1")
        '7-
        l_param.Add(csv_row.Item("ダラー単品区分"))
        '8-
        l_param.Add(csv_row.Item("伝票番号"))
        '9-
        l_param.Add(csv_row.Item("伝票番号"))
        '10-
        l_param.Add(csv_row.Item("発注集約管理番号"))
        '11-
        l_param.Add(csv_row.Item("出荷伝票番号"))
        '12-
        l_param.Add(csv_row.Item("販売場所"))
        '13-
        l_param.Add(csv_row.Item("品別番号"))
        '14-
        l_param.Add(csv_row.Item("仕入区分"))
        '15-
        l_param.Add(csv_row.Item("仕入区分名称"))
        '16-
        l_param.Add(clsDao.CfParseDate(csv_row.Item("納入希望日")))
        '17-
        l_param.Add(clsDao.CfParseDate(csv_row.Item("発注希望日")))
        '18-
        l_param.Add(csv_row.Item("発注形態"))
        '19-
        l_param.Add(csv_row.Item("摘要"))
        '20-
        l_param.Add(mCompanyDataRow.Item("仕入企業事業所ＧＬＮ"))
        '21-
        l_param.Add(mCompanyDataRow.Item("仕入企業事業所コード"))
        '22-
        l_param.Add(csv_row.Item("販売場所区分"))
        '23-
        l_param.Add(csv_row.Item("店出場所"))
        '24-
        l_param.Add(csv_row.Item("店出場所名称"))
        '25-
        l_param.Add(csv_row.Item("売場名称"))
        '26-
        l_param.Add(csv_row.Item("納品場所"))
        '27-
        l_param.Add(t_nouhin_basyo_meisyo)
        '28-
        l_param.Add(csv_row.Item("百貨店店舗ＧＬＮ"))
        '29-
        l_param.Add(csv_row.Item("百貨店店舗名"))
        '30-
        l_param.Add(mCompanyDataRow.Item("商品出荷元ＧＬＮ"))
        '31-
        l_param.Add(csv_row.Item("税区分"))
        '32-
        If keigenFlag = True Then
            l_param.Add(csv_row.Item("税率"))
        Else
            l_param.Add(mTaxPersent)
        End If

        '33-
        l_param.Add(csv_row.Item("売価合計"))
        '34-
        l_param.Add(csv_row.Item("原価合計"))
        '35-
        l_param.Add(PfGetTax(csv_row))
        '36-
        l_param.Add(csv_row.Item("数量合計"))


        Return l_param
    End Function

    ''' <summary>
    ''' Builds the detail values for a D line from the CSV unit prices. With tax type "2", the
    ''' prices fill the tax-included slots and the tax-excluded slots stay DBNull, and the reverse
    ''' otherwise. For format "03", the stock slip fields are cleared in the row first. For one
    ''' retailer GLN constant, the stock slip number is characters 7 to 12 of the generated slip
    ''' number and the stock line equals the shipping line. For another, the last value is the
    ''' proposed quantity instead of 1.
    ''' </summary>
    Private Function PfCreateList_実績明細_D(ByVal csv_row As DataRow, ByVal header_row As DataRow) As ArrayList
        '税区分により税込・税抜の単価を振り分ける
        Dim zeikomi_gentannka As Object = DBNull.Value
        Dim zeinuki_gentannka As Object = DBNull.Value

        If header_row.Item("税区分").ToString = "2" Then
            zeikomi_gentannka = csv_row.Item("原単価")
        Else
            zeinuki_gentannka = csv_row.Item("原単価")
        End If

        Dim zeikomi_jyoudai As Object = DBNull.Value
        Dim zeinuki_jyoudai As Object = DBNull.Value

        If header_row.Item("税区分").ToString = "2" Then
            zeikomi_jyoudai = csv_row.Item("売単価")
        Else
            zeinuki_jyoudai = csv_row.Item("売単価")
        End If

        If header_row.Item("伝票形式").ToString = "03" Then
            csv_row.Item("仕入伝票番号") = DBNull.Value
            csv_row.Item("仕入伝票行番号") = DBNull.Value
        End If

        '明細データ作成
        Dim TGVALUE As New ArrayList

        TGVALUE.Add(header_row.Item("百貨店企業ＧＬＮ"))

        TGVALUE.Add(header_row.Item("仕入企業ＧＬＮ"))

        TGVALUE.Add(header_row.Item("伝票番号"))

        If header_row.Item("百貨店企業ＧＬＮ").ToString = clsCommonUtil.近鉄ＧＬＮ Then
            TGVALUE.Add(Mid(CStr(header_row.Item("伝票番号")), 7, 6))
        Else
            TGVALUE.Add(csv_row.Item("仕入伝票番号"))
        End If

        TGVALUE.Add(csv_row.Item("出荷伝票行番号"))

        TGVALUE.Add(csv_row.Item("出荷伝票行番号"))

        If header_row.Item("百貨店企業ＧＬＮ").ToString = clsCommonUtil.近鉄ＧＬＮ Then
            TGVALUE.Add(csv_row.Item("出荷伝票行番号"))
        Else
            TGVALUE.Add(csv_row.Item("仕入伝票行番号"))
        End If

        TGVALUE.Add(csv_row.Item("出荷伝票行番号"))

        TGVALUE.Add(csv_row.Item("百貨店商品コード"))

        TGVALUE.Add(csv_row.Item("百貨店商品補助コード"))

        TGVALUE.Add(csv_row.Item("取引条件コード"))

        TGVALUE.Add(csv_row.Item("型番"))

        TGVALUE.Add(csv_row.Item("商品名"))

        TGVALUE.Add(zeinuki_jyoudai)

        TGVALUE.Add(zeikomi_jyoudai)

        TGVALUE.Add(zeinuki_gentannka)

        TGVALUE.Add(zeikomi_gentannka)

        TGVALUE.Add(csv_row.Item("納品提案数量"))

        If header_row.Item("百貨店企業ＧＬＮ").ToString = clsCommonUtil.京王ＧＬＮ Then
            TGVALUE.Add(csv_row.Item("納品提案数量"))
        Else
            TGVALUE.Add(1)
        End If

        Return TGVALUE

    End Function

    ''' <summary>
    ''' Builds the detail values from the product master row that PfCheck_JANコード stored in the 商品マスタ
    ''' column. It applies the same format "03" clearing and stock-number rules as the D builder.
    ''' The order quantity is normally the master's 発注単位数. For one retailer GLN constant, it is the
    ''' proposed quantity divided by the master's 発注単位入数 and rounded up, so 25 pieces at 12 per unit
    ''' gives 3.
    ''' </summary>
    Private Function PfCreateList_実績明細_J(ByVal csv_row As DataRow, ByVal header_row As DataRow) As ArrayList
        Dim jan_data As DataRow = csv_row.Item("商品マスタ")

        If header_row.Item("伝票形式").ToString = "03" Then
            csv_row.Item("仕入伝票番号") = DBNull.Value
            csv_row.Item("仕入伝票行番号") = DBNull.Value
        End If

        Dim l_mList As New ArrayList
        l_mList.Add(header_row.Item("百貨店企業ＧＬＮ"))

        l_mList.Add(header_row.Item("仕入企業ＧＬＮ"))

        l_mList.Add(header_row.Item("伝票番号"))

        If header_row.Item("百貨店企業ＧＬＮ").ToString = clsCommonUtil.近鉄ＧＬＮ Then
            l_mList.Add(Mid(CStr(header_row.Item("伝票番号")), 7, 6))

        Else
            l_mList.Add(csv_row.Item("仕入伝票番号"))

        End If

        l_mList.Add(csv_row.Item("出荷伝票行番号"))

        l_mList.Add(csv_row.Item("出荷伝票行番号"))

        If header_row.Item("百貨店企業ＧＬＮ").ToString = clsCommonUtil.近鉄ＧＬＮ Then
            l_mList.Add(csv_row.Item("出荷伝票行番号"))

        Else
            l_mList.Add(csv_row.Item("仕入伝票行番号"))

        End If

        l_mList.Add(csv_row.Item("出荷伝票行番号"))

        l_mList.Add(jan_data.Item("百貨店商品コード"))

        l_mList.Add(jan_data.Item("百貨店補助コード"))

        l_mList.Add(jan_data.Item("取引条件コード"))

        l_mList.Add(csv_row.Item("JANコード"))

        l_mList.Add(jan_data.Item("取引先型番"))

        l_mList.Add(jan_data.Item("取引先型番補助"))

        l_mList.Add(jan_data.Item("商品名称"))

        l_mList.Add(jan_data.Item("商品名称半角カナ"))

        l_mList.Add(jan_data.Item("標準カラーコード"))

        l_mList.Add(jan_data.Item("メーカーカラーコード"))

        l_mList.Add(jan_data.Item("カラー名称半角カナ"))

        l_mList.Add(jan_data.Item("カラー名称"))

        l_mList.Add(jan_data.Item("共通サイズコード"))

        l_mList.Add(jan_data.Item("メーカーサイズコード"))

        l_mList.Add(jan_data.Item("サイズ名称半角カナ"))

        l_mList.Add(jan_data.Item("サイズ名称"))

        l_mList.Add(jan_data.Item("小売指示売単価税抜"))

        l_mList.Add(jan_data.Item("小売指示売単価税込"))

        l_mList.Add(jan_data.Item("店別原単価税抜"))

        l_mList.Add(jan_data.Item("店別原単価税込"))

        l_mList.Add(csv_row.Item("納品提案数量"))

        '特定の百貨店では数量がバラの個数で挙がってくるので
        '   発注単位に換算する

        If header_row.Item("百貨店企業ＧＬＮ").ToString = clsCommonUtil.京王ＧＬＮ Then
            l_mList.Add(Convert.ToInt32(Math.Ceiling(CDec(csv_row.Item("納品提案数量")) / CDec(jan_data.Item("発注単位入数")))))

        Else
            l_mList.Add(jan_data.Item("発注単位数"))

        End If

        l_mList.Add(jan_data.Item("発注単位入数"))

        Return l_mList
    End Function


    ''' <summary>
    ''' Computes tax on the slip's 原価合計 by passing it, the tax type and mTaxPersent to
    ''' C_TaxMoneyCalc, which fills the tax-included, tax-excluded and tax amounts. Only the tax
    ''' amount is returned. mTaxPersent goes through a string-to-Double conversion first, which
    ''' leaves 0 if it cannot be parsed.
    ''' </summary>
    Private Function PfGetTax(ByVal csv_row As DataRow) As Decimal
        Dim genka_goukei As Decimal = CDec(csv_row.Item("原価合計"))
        Dim tax_persent As Double = 0

        Dim zeikomi_kingaku As Decimal = 0
        Dim zeinuki_kingaku As Decimal = 0
        Dim zei_gaku As Decimal = 0

        Double.TryParse(CStr(mTaxPersent), tax_persent)
        clsCommonUtil.C_TaxMoneyCalc(CStr(csv_row.Item("税区分")), genka_goukei, tax_persent, zeikomi_kingaku, zeinuki_kingaku, zei_gaku)
        Return zei_gaku


    End Function
    ''' <summary>
    ''' Assigning to the function name sets the return value. The line and item columns are
    ''' integers, so the error report sorts them numerically rather than as text.
    ''' </summary>
    Private Function PfCreateCsvErrorListData() As DataTable
        'CSVの各項目のチェックでエラーが検出された場合に
        '行番号、項目番号、エラーメッセージを格納するテーブルを
        'メモリに作成する
        PfCreateCsvErrorListData = New DataTable
        With PfCreateCsvErrorListData.Columns
            .Add("行番号", GetType(Int32))
            .Add("項目番号", GetType(Int32))
            .Add("エラーメッセージ")
        End With
    End Function

    ''' <summary>
    ''' Every check reports through this method. Clearing IsValid is how PfReadCsvFile learns that
    ''' the current line failed.
    ''' </summary>
    Private Sub PsAddCsvErrorList(ByVal check_params As clsMyCheckParams, ByVal csv_item_idx As Integer, ByVal errmsg As String)
        '新規の行を作成して列の設定を行う
        Dim newRow As DataRow = mCsvErrorListData.Rows.Add(New Object() {})
        newRow.Item("行番号") = check_params.CsvLineNumber
        newRow.Item("項目番号") = csv_item_idx
        newRow.Item("エラーメッセージ") = errmsg
        check_params.IsValid = False
    End Sub


    ''' <summary>
    ''' A linear search by checker name over the list active at the time of the call. Callers cache
    ''' the result in Static locals, so it is normally evaluated once per method for this object.
    ''' </summary>
    Private Function PfGetCsvItemIndex(ByVal item_name As String) As Integer
        'mCsvCheckList内に指定されたitem_nameと一致する項目名が無ければ-1を返す
        For idx As Integer = 0 To mCsvCheckList.Count - 1
            Dim checker As clsCsvItemChecker = mCsvCheckList.Item(idx)
            If checker.ItemName = item_name Then
                Return idx
            End If
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Writes "err." plus the CSV name into the CSV's own folder, overwriting any existing file.
    ''' There is one line per error, sorted by line and then item number, for example
    ''' "12行目の店舗がマスタに登録されていません。". The path is recorded for the completion dialog.
    ''' </summary>
    Private Sub PfWriteErrorFile(ByVal csv_path)
        'エラーの記録ファイルの出力
        Dim t_output_file_fullname As String = FileIO.FileSystem.CombinePath( _
            FileIO.FileSystem.GetParentPath(csv_path), _
            "err." & FileIO.FileSystem.GetName(csv_path))
        Dim sw_error_out_file As IO.StreamWriter

        sw_error_out_file = FileIO.FileSystem.OpenTextFileWriter(t_output_file_fullname, False, System.Text.Encoding.Default)

        For Each dataRow As DataRow In mCsvErrorListData.Select("", "行番号, 項目番号")
            sw_error_out_file.WriteLine(String.Format("{0}行目{1}{2}", dataRow.Item("行番号"), "の", dataRow.Item("エラーメッセージ")))
        Next

        sw_error_out_file.Close()
        mErrorFileList.Add(t_output_file_fullname)
        Return
    End Sub

    ''' <summary>
    ''' Shows the error file list first, then the import summary; both appear when some files failed
    ''' and others committed. The summary is skipped when no file committed.
    ''' </summary>
    Private Sub PsShowCompleteDialogs()
        '完了を知らせるダイアログ
        Dim t_Message As New System.Text.StringBuilder

        If mErrorFileList.Count > 0 Then
            t_Message.AppendLine(C_E004)
            t_Message.AppendLine()
            For Each ft As String In mErrorFileList
                t_Message.AppendLine(ft)
            Next

            MsgBox(t_Message.ToString(), _
                   MsgBoxStyle.Exclamation, _
                   C_MY_NAME)
        End If
        If mCompletedFileCount > 0 Then
            t_Message = New System.Text.StringBuilder
            t_Message.AppendFormat(C_I001, mCompletedFileCount, mCompletedHeaderCount, CompletedDetailCount)
            MsgBox(t_Message.ToString(), _
                   MsgBoxStyle.Information, _
                   C_MY_NAME)
        End If
        Return
    End Sub

    ''' <summary>
    ''' Advances a Static counter by add_value in steps of at most 10, repainting after each step
    ''' and never going past the Static total of twice the line count. For example, add_value 25
    ''' adds 10, then 10, then 5. Both Static values are initialized only on the first call for this
    ''' object. The bar shows the counter as a whole-number percentage of the total, and msg, when
    ''' given, replaces the status label first.
    ''' </summary>
    Private Sub PsRefreshProgressDialog(ByVal add_value As Integer, _
                                        Optional ByVal msg As String = Nothing)
        '第一引数はレコード数：その数だけ処理が進行したとみなし、加算される
        '   10ずつ加算して表示を更新する
        Static mall As Integer = mAllCsvRecCount * 2
        Static pg_count As Integer = 0

        If msg IsNot Nothing Then
            mDlg_progress.Lbl_状況.Text = msg
            mDlg_progress.Refresh()
        End If

        While add_value > 0 And pg_count < mall
            If add_value < 10 Then
                pg_count += add_value
            Else
                pg_count += 10
            End If
            add_value -= 10
            ' 上限を超えないようにする
            If pg_count > mall Then
                pg_count = mall
            End If

            '百分率で表示する
            mDlg_progress.pgb_進行状況.Value = CInt((pg_count / mall) * 100)
            mDlg_progress.Refresh()
        End While
    End Sub
    ''' <summary>
    ''' Looks up the retailer of the first line once per file, because FastRetailer starts empty in
    ''' each new clsMyCheckParams; later lines return True immediately. The GLN kept in FastStoreGLN
    ''' decides which shipping slip checks PfCheckCsvItems applies to the whole file. An unknown
    ''' retailer also disables the line-number checks for the file.
    ''' </summary>
    Private Function GetHyakkaKigyouGLN(ByVal check_params As clsMyCheckParams) As Boolean
        '小売の取得
        Static kouri_idx As Integer = PfGetCsvItemIndex("小売")

        Static chk_RetailerData As DataRow = Nothing

        Dim WorkRetailer As String = check_params.CsvDataRow.Item(kouri_idx).ToString

        If check_params.FastRetailer = String.Empty Then
            '百貨店企業マスタにて情報取得
            chk_RetailerData = mDao.CfGetRow_百貨店企業マスタ(WorkRetailer)
            If chk_RetailerData Is Nothing Then
                PsAddCsvErrorList(check_params, kouri_idx, "小売がマスタに登録されていません。")
                check_params.ShipSlipLineNo = -1
                check_params.StockSlipLineNo = -1
                Return False
            End If

            check_params.FastStoreGLN = CStr(chk_RetailerData.Item("百貨店企業ＧＬＮ"))
            check_params.FastRetailer = WorkRetailer
            Return True

        Else   '既に取得済み
            Return True
        End If
    End Function

    Private Function PfShukkaDenpyouHantei(ByVal ShukkaDNo As String) As String

        Dim ShukkaDNoSaisyuu2keta As String

        ShukkaDNoSaisyuu2keta = ShukkaDNo.Substring(0, ShukkaDNo.Length - 2)

        Static LastWork_ShuKa_DNo As String = String.Empty
        Static WorkingShuka_DNo As String = String.Empty

        Static Seq_No As Short = 0

        If LastWork_ShuKa_DNo <> ShukkaDNoSaisyuu2keta Then
            WorkingShuka_DNo = clsCommonUtil.Cf_納品提案番号取得(mDao.DepartGLN)
            Seq_No = 1

        ElseIf LastWork_ShuKa_DNo = ShukkaDNoSaisyuu2keta And Seq_No = 99 Then
            WorkingShuka_DNo = clsCommonUtil.Cf_納品提案番号取得(mDao.DepartGLN)
            Seq_No = 1

        Else
            Seq_No = CShort(Seq_No + 1)
        End If

        LastWork_ShuKa_DNo = ShukkaDNoSaisyuu2keta

        Return WorkingShuka_DNo.Substring(0, WorkingShuka_DNo.Length - 2) & Seq_No.ToString("00")

    End Function

    ''' <summary>
    ''' D lines check the CSV rate against the registered lists for the delivery date. J lines
    ''' compare it with the product master's 税率. For J lines, an empty JAN code or a missing master
    ''' row returns False without adding an error entry. Any exception is rethrown with a prefixed
    ''' message; nothing in PfReadCsvFile catches it, so it ends the import in CsImportCsvFiles.
    ''' </summary>
    Private Function PfCheck_TaxRate(ByVal check_params As clsMyCheckParams, _
                                      ByVal NowTaxRateList As ArrayList, _
                                      ByVal NewTaxRateList As ArrayList, _
                                      ByVal ApplyDate As DateTime) As Boolean
        Try
            Dim t_jan_code As String
            Static jan_code_idx As Integer = PfGetCsvItemIndex("JANコード")
            t_jan_code = check_params.CsvDataRow.Item(jan_code_idx).ToString
            Static csvtaxrate_idx As Integer = PfGetCsvItemIndex("税率")
            Dim csvtaxrate As Decimal = Decimal.Parse(check_params.CsvDataRow.Item(csvtaxrate_idx).ToString)
            Dim masttaxrate As Decimal = 0

            Select Case check_params.DollarJanType
                Case "D" '◆ダラーの場合◆
                    If PfCheck_TaxRateFromRegistList(check_params, _
                                                      NowTaxRateList, _
                                                      NewTaxRateList, _
                                                      ApplyDate) = False Then
                        Return False
                    End If

                Case "J" '◆Ｊコードの場合◆
                    Dim row_syouhinmasuta As DataRow
                    If t_jan_code.Equals(String.Empty) Then
                        Return False
                    End If
                    row_syouhinmasuta = mDao.CfGetRow_商品マスタ(t_jan_code)

                    If row_syouhinmasuta Is Nothing Then
                        Return False
                    End If

                    '------------------------------------------------
                    '--- 商品マスタの税率と比較する ---
                    '------------------------------------------------
                    masttaxrate = Decimal.Parse(row_syouhinmasuta("税率").ToString)

                    If csvtaxrate <> masttaxrate Then
                        PsAddCsvErrorList(check_params, csvtaxrate_idx, "税率に設定された値がマスタに登録されている税率と異なります。")
                        Return False
                    End If

            End Select
            Return True
        Catch ex As Exception
            Throw New Exception("税率チェック処理にて例外エラー発生" & vbCrLf & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' A delivery date on or after ApplyDate selects the new rate list; an earlier date selects the
    ''' current one. The CSV rate must equal one entry of that list. For example, 8 passes against a
    ''' list holding 8 and 10, while 5 fails, and the message names which list was used.
    ''' </summary>
    Private Function PfCheck_TaxRateFromRegistList(ByVal check_params As clsMyCheckParams, _
                                                    ByVal NowTaxRateList As ArrayList, _
                                                    ByVal NewTaxRateList As ArrayList, _
                                                    ByVal ApplyDate As DateTime) As Boolean
        Try
            Static taxrate_idx As Integer = PfGetCsvItemIndex("税率")
            Static nounyu_date As Integer = PfGetCsvItemIndex("納入希望日")
            Dim CsvTaxRate As Decimal = Decimal.Parse(check_params.CsvDataRow.Item(taxrate_idx).ToString)
            Dim CsvNounyubiDate As Date = Date.Parse(clsDao.CfDateString(check_params.CsvDataRow.Item(nounyu_date).ToString))
            Dim CompareFlag As Boolean = False
            Dim TaxRateFlag As String = String.Empty

            ' delivery date on or after the change date: compare with the new tax rates
            ' delivery date before the change date: compare with the current tax rates

            If CsvNounyubiDate >= ApplyDate Then
                For Each DateTaxRate As Decimal In NewTaxRateList
                    If CsvTaxRate = DateTaxRate Then
                        CompareFlag = True
                        Exit For
                    End If
                Next
                TaxRateFlag = "新税率"
            Else
                For Each DateTaxRate As Decimal In NowTaxRateList
                    If CsvTaxRate = DateTaxRate Then
                        CompareFlag = True
                        Exit For
                    End If
                Next
                TaxRateFlag = "現行税率"
            End If

            If CompareFlag = False Then
                PsAddCsvErrorList(check_params, taxrate_idx, "税率に設定された値が企業情報の[" & TaxRateFlag & "]に登録されていません。")
                Return False
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("税率チェック処理にて例外エラー発生" & vbCrLf & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' PfReadCsvFile creates one instance per file, so every Last value, used-number list, line
    ''' counter and total starts fresh for each file. A line counter value of -1 means that sequence
    ''' check is off for the rest of the file. The Chk fields hold the header values from the first
    ''' line of a branch-number group, for PfCheck_出荷枝番チェック.
    ''' </summary>
    Private Class clsMyCheckParams
        'データ検証に必要な事項を集約した
        '構造体のように利用されるクラス
        '１レコードの処理を行うメソッドへの引数にする

        ' １ 基本項目
        Public CsvLineNumber As Integer = 0
        Public CsvDataRow As DataRow = Nothing
        Public IsValid As Boolean = True

        ''' <summary>
        ''' The first data row of the current shipping slip. Totals are written into it when the
        ''' slip changes and at end of file, and the header insert reads them from there.
        ''' </summary>
        Public SlipTopRow As DataRow = Nothing
        Public LastShipSlipNo As String = ""
        '
        Public LastShipSlipNoEdaNashi As String = ""
        Public LastStockSlipNo As String = ""
        Public LastRetailer As String = ""
        Public LastStore As String = ""
        '使用済みの出荷伝票番号
        Public ShipSlipUsedList As New ArrayList
        '出荷伝票行番号の連番の検証
        Public ShipSlipLineNo As Integer = 0
        '使用済みの仕入伝票番号
        Public StockSlipUsedList As New ArrayList
        '仕入伝票行番号の連番の検証
        Public StockSlipLineNo As Integer = 0

        '２ 再利用項目
        Public SlipFormat As String = ""
        Public SlipSumType As String = ""
        Public SlipMaxLine As String = ""
        Public ShohinSubCDMax As Integer = 0
        Public DollarJanType As String = ""
        Public TaxType As String = ""
        Public StockType As String = ""
        ''' <summary>
        ''' The quantity of the latest line, set by PfCheck_納品提案数量 and consumed by PfCheck_出荷伝票合計.
        ''' </summary>
        Public Quantity As Long = 0

        ''' <summary>
        ''' Accumulated by PfCheck_出荷伝票合計 and reset to 0 at each new shipping slip.
        ''' </summary>
        Public TotalQuantity As Long = 0
        Public TotalSellPrice As Long = 0
        Public TotalCostPrice As Long = 0

        Public ChkShiireDenpyouNo As String = ""
        Public ChkDallerTanpinKbn As String = ""
        Public ChkKouri As String = ""
        Public ChkTenpo As String = ""
        Public ChkHinbetsuNo As String = ""
        Public ChkHachuuKeitai As String = ""
        Public ChkHachuShuyakuKanriNo As String = ""
        Public ChkZeiKbn As String = ""
        Public ChkShiireKbn As String = ""
        Public ChkHanbaiBasho As String = ""
        Public ChkNouhinBasho As String = ""
        Public ChkTenshutsuBasho As String = ""
        Public ChkHanbaiBashoKbn As String = ""
        Public ChkHachuKibouBi As String = ""
        Public ChkNounyuKibouBi As String = ""
        Public ChkTekiyou As String = ""
        Public ChkTorihikiJokenCd As String = ""
        '最初のレコードの小売情報
        Public FastRetailer As String = ""
        Public FastStoreGLN As String = ""

    End Class

End Class
