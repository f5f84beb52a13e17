' Lets the user pick a department-store company and store from two linked combo boxes, search that
' store's sales-location rows into a MultiRow grid, add or mark rows for deletion, and commit
' them. Each button handler reads the screen into a clsMainModel through PfGetFormInputModel and
' runs a check business object, then a search or update business object. It pushes the resulting
' model back with PsViewModel. Every bound row carries a 入力状態区分 status that drives the grid
' events: unentered rows turn new on first edit, checked rows become deleted, deleted rows skip
' validation, and a new row whose code matches a deleted row revives it. moGridChanger is created
' in frmMain_Load, and the search handler and PsViewModel both rely on it.
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.UserControll
Imports GrapeCity.Win.MultiRow

'-----------------------------------------------------------------------
' <summary>
'   店出場所登録フォーム
' </summary>
'-----------------------------------------------------------------------
Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

#Region "定数宣言"
    '-------------------------------------------------------------------------
    '   列に関する情報
    '--------------------------------------------------------------------------
    '変数名 = [カラム名]
    '選択チェックボックス
    Private Const MRC_SENTAKU As String = "Mrc_Sentaku"
    '出場所コードカラム名
    Private Const MRT_MISEDASHICD As String = "Mrt_MisedashiCd"
    '出場所名カラム名
    Private Const MRT_MISEDASHINM As String = "Mrt_MisedashiNm"
#End Region

#Region "フィールド"
    '店出場所登録フォームのフィールドを宣言する

    '変更追跡オブジェクト
    Private moGridChanger As clsChangeGridByDept = Nothing
    '最後に処理した出場所
    Private mdrLastProc As dsDao.店出場所マスタRow = Nothing

#End Region

#Region "コンストラクタ"
    '-----------------------------------------------------------------------
    ' <summary>
    '   コンストラクタ
    ' </summary>
    ' <remarks>フォームのコンストラクタを指定する</remarks>
    '-----------------------------------------------------------------------
    Public Sub New()
        '      -- 処理           --

        ' プロジェクトのデザイナーで必要です。
        InitializeComponent()

        'タイトルを設定する
        setTitle("店出場所登録")

    End Sub

#End Region

#Region "ボタンイベント"

    '-----------------------------------------------------------------------
    ' <summary>
    '   検索ボタンクリックイベント
    ' </summary>
    ' <param name="sender">コントロール全般</param>
    ' <param name="e">コントロール全般のイベント引数</param>
    ' <remarks>
    '   検索処理を実行する。
    ' </remarks>
    ' <histry>
    '   2015.01.09 Create
    '           </histry>
    '-----------------------------------------------------------------------
    Private Sub Btn_Search_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Search.Click

        Dim ioMainModel As clsMainModel = Nothing
        Dim ioSearchBus As clsSearchBus = Nothing
        Dim ioCheckBus As clsCheckBus = Nothing

        Try
            '   -- 前処理      --
            WriteBtnPushLog(sender, False)

            ' The model is rebuilt from the screen on every click, so the checks see the current
            ' combo selections and the table currently bound to the grid.
            ioMainModel = PfGetFormInputModel()

            ' The SEARCH check pattern runs first; if CsShowModelMsg returns anything other than
            ' OK, the search stops and the grid keeps whatever it already shows.
            ioCheckBus = New clsCheckBus(ioMainModel, clsCheckBus.enumChkPtn.SEARCH)
            ioCheckBus.CsActionBus()

            'CheckBusの結果をメッセージ出力
            If CsShowModelMsg(ioCheckBus.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            ' With both combos set, moGridChanger decides whether the selected company uses sales
            ' locations at all. If it does not, the grid is unbound and row adding is switched
            ' off, so nothing can be typed in.
            If Not String.IsNullOrEmpty(Cmb_Dept.SelectedValue.ToString) AndAlso Not String.IsNullOrEmpty(Cmb_Tenpo.SelectedValue.ToString) AndAlso
                False = moGridChanger.IsMisedashiEnabled(Cmb_Dept.SelectedValue.ToString) Then
                CsShowErrMessage("rE1532：この小売は店出場所を使用しませんので登録の必要はありません。", Cmb_Dept.Name)
                Tbl_Misedashi.DataSource = Nothing
                Tbl_Misedashi.AllowUserToAddRows = False
                Exit Sub
            End If

            'BusCtrlを生成、処理の実行
            ioSearchBus = New clsSearchBus(ioMainModel)
            ' The search bus fills the model's list, and PsViewModel then rebinds the grid to that
            ' list.
            ioSearchBus.CsActionBus()

            '   -- 後処理      --
            PsViewModel(ioSearchBus.Model)

        Catch ex As Exception
            ' Exceptions anywhere in the check/search chain are shown to the user instead of
            ' propagating, so the form stays open.
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    '-----------------------------------------------------------------------
    ' <summary>
    '   確定ボタンクリックイベント
    ' </summary>
    ' <param name="sender">コントロール全般</param>
    ' <param name="e">コントロール全般のイベント引数</param>
    ' <remarks>
    '   確定処理を実行する。
    ' </remarks>
    ' <histry>
    '   2015.01.08 Create
    '           </histry>
    '-----------------------------------------------------------------------
    Private Sub Btn_Deside_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Decide.Click

        'Check用
        Dim ioCheckBus As clsCheckBus = Nothing

        Dim ioRegistBus As clsUpdateBus = Nothing
        Dim ioMainModel As clsMainModel = Nothing

        Try

            '   -- 前処理      --
            WriteBtnPushLog(sender, False)

            ioMainModel = PfGetFormInputModel()

            ' Nothing is bound until a search has run, so the commit click returns without a
            ' message in that state.
            If ioMainModel.MisedashiList Is Nothing Then
                Exit Sub
            End If

            ' The UPDATE check's resulting model (ioCheckBus.Model) is what the update bus
            ' receives, not the raw model read from the screen.
            ioCheckBus = New clsCheckBus(ioMainModel, clsCheckBus.enumChkPtn.UPDATE)
            ioCheckBus.CsActionBus()

            'CheckBusの結果をメッセージ出力
            If CsShowModelMsg(ioCheckBus.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            ' Only an explicit Cancel aborts; any other answer goes on to the update.
            If CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = DialogResult.Cancel Then
                Exit Sub
            End If

            ' After the update, its model is rebound through PsViewModel, so the grid shows the
            ' saved state and the row statuses it returns.
            ioRegistBus = New clsUpdateBus(ioCheckBus.Model)
            ioRegistBus.CsActionBus()

            '   -- 後処理      --
            MessageBox.Show("rI1005：確定処理が終了しました。")

            '更新後のModelを画面に表示する
            PsViewModel(ioRegistBus.Model)

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    '-----------------------------------------------------------------------
    ' <summary>
    '   削除ボタンクリックイベント
    ' </summary>
    ' <param name="sender">コントロール全般</param>
    ' <param name="e">コントロール全般のイベント引数</param>
    ' <remarks>
    '   行を削除する
    ' </remarks>
    ' <histry>
    '   2015.01.08 Create
    '           </histry>
    '-----------------------------------------------------------------------
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        Dim lodtHinmokuBunrui As dsDao.店出場所マスタDataTable = Nothing
        Dim lblnIsExistSentaku As Boolean = False
        Dim llstDeletedRows As New List(Of dsDao.店出場所マスタRow)

        Try
            '   -- 前処理      --
            WriteBtnPushLog(sender, False)

            ' Without a bound table there are no rows to mark, so the click does nothing.
            If Tbl_Misedashi.DataSource Is Nothing Then
                Exit Sub
            End If

            lodtHinmokuBunrui = DirectCast(Tbl_Misedashi.DataSource, dsDao.店出場所マスタDataTable)
            '選択された行を抽出
            For Each lodrHinmokuBunrui As dsDao.店出場所マスタRow In lodtHinmokuBunrui
                ' A row qualifies when it is not already deleted and its 選択 check is set; a null
                ' 選択 counts as unchecked.
                If lodrHinmokuBunrui.入力状態区分 <> clsMultirowUtil.enumRowStatus.削除済行 AndAlso Not lodrHinmokuBunrui.Is選択Null AndAlso lodrHinmokuBunrui.選択 Then
                    ' Removal is deferred to the second loop because taking rows out of the table
                    ' while this For Each enumerates it would invalidate the enumerator.
                    If lodrHinmokuBunrui.入力状態区分 = clsMultirowUtil.enumRowStatus.更新済行 Then
                        '削除とは別に、削除対象から外すため対象行を保持しておく
                        '（データを削除すると元に戻されてしまうため）
                        llstDeletedRows.Add(lodrHinmokuBunrui)
                    End If
                    ' Every qualifying row is marked deleted. Rows with other statuses stay in the
                    ' table with the deleted mark, while the 更新済行 ones are also taken out below.
                    lodrHinmokuBunrui.入力状態区分 = clsMultirowUtil.enumRowStatus.削除済行
                    lblnIsExistSentaku = True
                End If
            Next

            '保持した行をテーブルから外す
            For Each lodrHinmokuBunrui As dsDao.店出場所マスタRow In llstDeletedRows
                ' The typed Remove call takes the row out of the table completely rather than only
                ' changing its status.
                lodtHinmokuBunrui.Remove店出場所マスタRow(lodrHinmokuBunrui)
            Next

            'エラー
            If lblnIsExistSentaku = False Then
                ' Reached only when no row qualified; in that case the removal list is also empty,
                ' so the table is unchanged.
                MessageBox.Show("rC1502：削除対象のデータをチェックしてください。")
                Exit Sub
            Else
                ' Styles are reapplied so the newly marked rows show their deleted appearance.
                clsMultirowUtil.CsChangeStyle(Tbl_Misedashi)
            End If


        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region

#Region "入力チェック"
    ''' <summary>
    ''' Called when the form is asked to close. It returns OK without prompting when nothing is
    ''' bound or nothing has changed; otherwise it returns the user's answer to the confirmation
    ''' question.
    ''' </summary>
    Protected Overrides Function CsCheckCloseBtn() As System.Windows.Forms.DialogResult

        '未確定の変更がある場合は終了確認メッセージを表示し、
        'その結果を戻り値に設定する
        Dim loRtn As DialogResult = DialogResult.OK
        Dim ioMainModel As clsMainModel = Nothing

        ioMainModel = PfGetFormInputModel()
        If ioMainModel.MisedashiList Is Nothing Then
            Return loRtn
        End If
        ' The CANCEL check object is never run through CsActionBus; only its two row queries are
        ' used here.
        Dim ioCheckBus = New clsCheckBus(ioMainModel, clsCheckBus.enumChkPtn.CANCEL)

        ' Changed rows are tested before checked rows, but both lead to the same question, so
        ' either condition alone triggers it.
        If ioCheckBus.PfIsExistChangedRow = True Then
            '更新された行が存在する場合、終了確認を行う
            loRtn = CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", "")
        ElseIf ioCheckBus.PfIsExistCheckedRow = True Then
            'チェックされた行が存在する場合、終了確認を行う
            loRtn = CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", "")
        End If

        ' The caller receives OK when no prompt was shown.
        Return loRtn

    End Function

#End Region

#Region "テーブルイベント"

    '-----------------------------------------------------------------------
    ' <summary>
    '   Tbl_Misedashi行検証イベント
    ' </summary>
    ' <param name="sender">コントロール全般</param>
    ' <param name="e">コントロール全般のイベント引数</param>
    ' <remarks>
    ' </remarks>
    ' <histry>
    '   2015.01.23 Create
    '           </histry>
    '-----------------------------------------------------------------------
    Private Sub Tbl_Misedashi_RowValidating(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellCancelEventArgs) Handles Tbl_Misedashi.RowValidating
        ' Runs when the user leaves a grid row and can keep them on it by setting e.Cancel. It
        ' checks the bound row for binding errors, revives a matching deleted row, and then checks
        ' again.
        Try
            Dim lodtMisedashi As dsDao.店出場所マスタDataTable = Nothing
            Dim lodrMisedashi As dsDao.店出場所マスタRow = Nothing
            Dim lstrErrMessage As String = String.Empty
            Dim lodtcPrimary As DataColumn() = Nothing
            Dim loGcRow As Row = Tbl_Misedashi.Rows(e.RowIndex)


            'Bind元から対象行を取得
            lodrMisedashi = PfGetBindRow(Tbl_Misedashi.Rows(e.RowIndex))
            ' Rows with no bound data item, such as the empty add-row, are not validated.
            If lodrMisedashi Is Nothing Then
                Exit Sub
            End If

            '入力状態区分が設定されていないなら、EXIT SUBする
            '（他のエラーにより当Rowが追加されていない場合など）
            If lodrMisedashi.Is入力状態区分Null Then
                Exit Sub
            End If

            '削除対象は検証しない
            If lodrMisedashi.入力状態区分 = clsMultirowUtil.enumRowStatus.削除済行 Then
                ' Rows marked deleted are left alone even if their cells hold invalid values, so
                ' deleting a bad row never blocks navigation.
                Exit Sub
            End If

            'DataTable取得
            lodtMisedashi = DirectCast(Tbl_Misedashi.DataSource, dsDao.店出場所マスタDataTable)

            'キー一時保管
            lodtcPrimary = lodtMisedashi.PrimaryKey
            'データセットのキー制約項目をクリア
            lodtMisedashi.PrimaryKey = Nothing
            ' The table's primary key is saved, cleared around this binding check and restored
            ' right after, so the key constraint does not take part in this check. The restored
            ' key then applies to all later work on the table.
            lstrErrMessage = clsMultirowUtil.CheckErrBindingSource(loGcRow)
            '制約を元に戻す
            lodtMisedashi.PrimaryKey = lodtcPrimary

            'エラーがあればメッセージを表示する
            If Not String.IsNullOrEmpty(lstrErrMessage) Then
                CsShowErrMessage(lstrErrMessage, String.Empty)
                ' Cancelling keeps focus on the row until the error is corrected.
                e.Cancel = True
                Exit Sub
            End If


            ' A detached row is created here (New…Row does not add it to the table) to record the
            ' name and code of the row that just passed validation.
            mdrLastProc = lodtMisedashi.New店出場所マスタRow
            mdrLastProc.店出場所名称 = clsMultirowUtil.GetCellValToString(loGcRow.Cells(MRT_MISEDASHINM))
            mdrLastProc.店出場所コード = clsMultirowUtil.GetCellValToString(loGcRow.Cells(MRT_MISEDASHICD))

            '削除フラグをＯＮにしているものがあるかチェック
            '（削除フラグ追加時に一緒に追加された行は選択変更時にDeleteTbl上に残ってしまうため）
            PsMatchDeletedRow(e.RowIndex)

            ' The binding check is repeated because PsMatchDeletedRow may have changed this row's
            ' status and another row's 主キー補助.
            lstrErrMessage = clsMultirowUtil.CheckErrBindingSource(loGcRow)
            If Not String.IsNullOrEmpty(lstrErrMessage) Then
                CsShowErrMessage(lstrErrMessage, String.Empty)
                e.Cancel = True
            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    '-----------------------------------------------------------------------
    ' <summary>
    '   選択されたRowが完全に離れた時に発生するイベント
    ' </summary>
    ' <param name="sender">コントロール全般</param>
    ' <param name="e">コントロール全般のイベント引数</param>
    ' <remarks>
    '   2015.01.21 Create
    '   コード、出場所の入力が完了した際に選択を有効にする
    ' </remarks>
    '-----------------------------------------------------------------------
    Private Sub Tbl_Misedashi_RowValidated(sender As Object, e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_Misedashi.RowValidated
        ' Only rows that have passed validation get their selection checkbox enabled. The add-row
        ' stays disabled, because RowsAdded disabled it.
        Try
            '新規行を飛ばす
            If Tbl_Misedashi.Rows(e.RowIndex).IsNewRow Then
                Exit Sub
            Else
                '選択可能にする
                Tbl_Misedashi.Rows(e.RowIndex).Cells(MRC_SENTAKU).Enabled = True
            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' <summary>
    '   新規行が追加された直後に発生するイベント
    ' </summary>
    ' <param name="sender">コントロール全般</param>
    ' <param name="e">コントロール全般のイベント引数</param>
    ' <remarks>
    '   2015.01.21 Create
    '   新規行追加時に選択を無効にする
    ' </remarks>
    '-----------------------------------------------------------------------
    Private Sub Tbl_Misedashi_RowsAdded(sender As Object, e As GrapeCity.Win.MultiRow.RowsAddedEventArgs) Handles Tbl_Misedashi.RowsAdded
        ' A freshly added row cannot be ticked for deletion until its code and name have been
        ' entered and the row validated.
        Try
            'セルを選択不可にする
            Tbl_Misedashi.Rows(e.RowIndex).Cells(MRC_SENTAKU).Enabled = False

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub


    '-----------------------------------------------------------------------
    ' <summary>
    '   セルの値が変更された後に発生するイベント
    ' </summary>
    ' <param name="sender">コントロール全般</param>
    ' <param name="e">コントロール全般のイベント引数</param>
    ' <remarks>
    '   未入力行に値が入力された場合、新規行に変更する
    ' </remarks>
    '-----------------------------------------------------------------------
    Private Sub Tbl_Misedashi_CellValueChanged(sender As Object, e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_Misedashi.CellValueChanged
        ' Promotes a row from 未入力 to 新規行 on its first real data edit.
        Dim lodrMisedashi As dsDao.店出場所マスタRow = Nothing

        Try

            'Bind元から対象行を取得
            lodrMisedashi = PfGetBindRow(Tbl_Misedashi.Rows(e.RowIndex))
            If lodrMisedashi Is Nothing Then
                Exit Sub
            End If

            '入力状態区分が設定されていないなら、EXIT SUBする
            '（他のエラーにより当Rowが追加されていない場合など）
            If lodrMisedashi.Is入力状態区分Null Then
                Exit Sub
            End If
            '選択列の変更はEXIT SUB
            If e.CellName = MRC_SENTAKU Then
                ' Ticking or unticking the selection box is not data entry, so it never promotes a
                ' row.
                Exit Sub
            End If

            ' For example, the first name typed into an 未入力 row flips it to 新規行 and restyles the
            ' grid; later edits find it already 新規行 and change nothing.
            If lodrMisedashi.入力状態区分 = clsMultirowUtil.enumRowStatus.未入力 Then
                lodrMisedashi.入力状態区分 = clsMultirowUtil.enumRowStatus.新規行
                'マルチヘッド設定
                clsMultirowUtil.CsChangeStyle(Tbl_Misedashi)
            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region

#Region "画面設定(Model ⇒ View)"
    '-----------------------------------------------------------------------
    ' <summary>
    '   画面項目取得(入力)
    ' </summary>
    ' <remarks>
    '   画面の各項目をModelに設定する。
    ' </remarks>
    '-----------------------------------------------------------------------
    Private Function PfGetFormInputModel() As clsMainModel
        ' Combo values are copied only when a selection exists; otherwise DeptGLN and TenpoGLN
        ' keep the model's defaults.
        Dim loModel As New clsMainModel

        '百貨店企業ＧＬＮ
        If Cmb_Dept.SelectedValue IsNot Nothing And Not IsDBNull(Cmb_Dept.SelectedIndex) Then
            loModel.DeptGLN = Me.Cmb_Dept.SelectedValue.ToString
        End If

        '百貨店店舗ＧＬＮ
        If Me.Cmb_Tenpo.SelectedValue IsNot Nothing And Not IsDBNull(Me.Cmb_Tenpo.SelectedIndex) Then
            loModel.TenpoGLN = Me.Cmb_Tenpo.SelectedValue.ToString
        End If

        If Tbl_Misedashi.DataSource IsNot Nothing Then
            ' The model gets the grid's own bound table through DirectCast rather than a copy, so
            ' checks and updates work directly on the rows edited in the grid.
            loModel.MisedashiList = DirectCast(Tbl_Misedashi.DataSource, dsDao.店出場所マスタDataTable)
        End If

        Return loModel

    End Function

    '-----------------------------------------------------------------------
    ' <summary>
    '   入力内容設定
    ' </summary>
    ' <remarks>
    '   Modelの値を画面にセットする
    ' </remarks>
    '-----------------------------------------------------------------------
    Private Sub PsViewModel(ByVal poModel As clsMainModel)
        ' Rebinds the grid to the model's list and then reapplies every setting that depends on
        ' the bound rows.
        Dim loTmp As Template = Nothing

        '百貨店企業ＧＬＮ
        If Not String.IsNullOrEmpty(poModel.DeptGLN) Then
            Cmb_Dept.SelectedValue = poModel.DeptGLN
        End If

        If Not String.IsNullOrEmpty(poModel.TenpoGLN) Then
            Cmb_Tenpo.SelectedValue = poModel.TenpoGLN
        End If

        ' Row adding is switched off before rebinding and turned back on only when a list exists,
        ' so a model without a list leaves the grid with no input row.
        Tbl_Misedashi.AllowUserToAddRows = False
        Tbl_Misedashi.DataSource = poModel.MisedashiList
        If poModel.MisedashiList IsNot Nothing Then
            ' The code column's maximum length is taken from moGridChanger for the model's
            ' company, so typed codes are limited per company.
            poModel.MisedashiList.店出場所コードColumn.MaxLength = moGridChanger.SelectedMiseDashiLen(poModel.DeptGLN)
        End If

        'メニュー単位で出場所の制御を行う
        moGridChanger.ChangeControl(Cmb_Dept.SelectedDeptGLN, Cmb_Dept.DataSource)

        ' Rows are shown in code order after every rebind.
        Tbl_Misedashi.Sort(MRT_MISEDASHICD)

        If poModel.MisedashiList IsNot Nothing Then
            '新規追加行の表示色を変更する
            loTmp = Tbl_Misedashi.Template
            ' The row template's background is set to the new-input colour, and the template is
            ' assigned back so the grid applies it to rows added from now on.
            loTmp.Row.BackColor = clsSystemConst.C_新規入力色
            Tbl_Misedashi.Template = loTmp
            Tbl_Misedashi.AllowUserToAddRows = True
        End If

        ' Styling and read-only locking run last because both walk the rows that have just been
        ' bound.
        clsMultirowUtil.CsChangeStyle(Tbl_Misedashi)
        SetRowReadOnly()

    End Sub
#End Region

#Region "共通処理"
    '-----------------------------------------------------------------------
    ' <summary>
    '   対象行のDataBoundItemを返すメソッド
    ' </summary>
    ' <param name="poGcRow">対象行</param>
    ' <returns>dsDao.店出場所マスタRow</returns>
    ' <remarks></remarks>
    ' <histry>
    '   2015.02.24
    '           </histry>
    '-----------------------------------------------------------------------
    Private Function PfGetBindRow(poGcRow As GrapeCity.Win.MultiRow.Row) As dsDao.店出場所マスタRow
        ' Returns Nothing for a missing row or a row with no data item behind it; every caller
        ' treats Nothing as a reason to skip.
        If poGcRow Is Nothing Then
            Return Nothing
        End If
        If poGcRow.DataBoundItem Is Nothing Then
            Return Nothing
        Else
            ' The grid is bound to a DataTable, so each data item is a DataRowView; its underlying
            ' typed row is returned so callers can use the named columns.
            Return DirectCast(DirectCast(poGcRow.DataBoundItem, System.Data.DataRowView).Row, dsDao.店出場所マスタRow)
        End If
    End Function

    '-----------------------------------------------------------------------
    ' <summary>
    '   削除済行の復活
    ' </summary>
    ' <remarks>
    '   削除対象になっていた店出場所を復活
    ' </remarks>
    '-----------------------------------------------------------------------
    Private Sub PsMatchDeletedRow(ByVal piRowIndex As Integer)
        ' Called from RowValidating. If the validated row's code matches a deleted row whose 主キー補助
        ' is 1, that deleted row's 主キー補助 is raised above the highest for the code. The edited row
        ' then becomes 新規行, its code is locked and its checkbox is enabled.
        Dim lodtMisedashi As dsDao.店出場所マスタDataTable = Nothing
        Dim loGcRow As Row = Nothing
        Dim lstrMiseCd As String = String.Empty
        Dim lirowMisedashi As dsDao.店出場所マスタRow = Nothing
        Dim liRowIdx As Integer = 0
        If Tbl_Misedashi.DataSource IsNot Nothing Then
            lodtMisedashi = DirectCast(Tbl_Misedashi.DataSource, dsDao.店出場所マスタDataTable)
            loGcRow = Tbl_Misedashi.Rows(piRowIndex)
            lirowMisedashi = PfGetBindRow(loGcRow)
            lstrMiseCd = clsMultirowUtil.GetCellValToString(loGcRow.Cells(MRT_MISEDASHICD))
            '2015/6/18 deleteflg削除
            If String.IsNullOrEmpty(lstrMiseCd) Then
                ' An empty code cannot match any deleted row.
                Exit Sub
            End If
            For Each Row As dsDao.店出場所マスタRow In lodtMisedashi.Rows
                'Deleteに含まれている店コードを行追加時、削除フラグがオンのレコードを復活させる
                '2015/6/18 deleteflg追加
                If Row.入力状態区分 = clsMultirowUtil.enumRowStatus.削除済行 And Row.店出場所コード = lstrMiseCd And Row.主キー補助 = 1 Then
                    Dim Sort As String = "主キー補助 DESC"
                    ' Single quotes are doubled so the filter expression stays valid; a code O'K
                    ' becomes the literal 'O''K'.
                    Dim Filter As String = String.Format("店出場所コード = '{0}'", lstrMiseCd.Replace("'", "''"))
                    ' Sorted descending, ms(0) holds the largest 主键补助 value for the code; the
                    ' matched row itself meets the filter, so the array is never empty. If the
                    ' largest value is 1, the deleted row gets 2.
                    Dim ms As DataRow() = lodtMisedashi.Select(Filter, Sort)
                    Dim lstrNo = ms(0)("主キー補助").ToString()
                    Row.主キー補助 = Integer.Parse(lstrNo) + 1
                    lirowMisedashi.入力状態区分 = clsMultirowUtil.enumRowStatus.新規行
                    ' Locking the code cell after revival stops the user from changing the code
                    ' that tied this row to the deleted one.
                    clsMultirowUtil.CsSetReadOnly(loGcRow.Cells(MRT_MISEDASHICD), True)

                    clsMultirowUtil.CsChangeStyle(Tbl_Misedashi)
                    ' The revived row counts as entered, so its selection box is enabled without
                    ' waiting for RowValidated.
                    loGcRow.Cells(MRC_SENTAKU).Enabled = True
                    Exit Sub
                End If
                liRowIdx += 1
            Next
        End If
    End Sub

    ''' <summary>
    ''' 行全体を更新チェック不能項目のみの行をプロテクトする。
    ''' </summary>
    Private Sub SetRowReadOnly()
        ' Scans every grid row after binding and locks the code cell of rows whose status is 未入力
        ' or 新規行; rows with other statuses are left as the styling step set them.
        Dim loRow As dsDao.店出場所マスタRow = Nothing
        Dim liStatus As Integer = 0

        For Each loGcRow As GrapeCity.Win.MultiRow.Row In Tbl_Misedashi.Rows
            loRow = PfGetBindRow(loGcRow)
            If loRow IsNot Nothing Then
                liStatus = loRow.入力状態区分
                If liStatus = clsMultirowUtil.enumRowStatus.未入力 Or liStatus = clsMultirowUtil.enumRowStatus.新規行 Then
                    clsMultirowUtil.CsSetReadOnly(loGcRow.Cells(MRT_MISEDASHICD), True)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Links the store combo to the company combo and creates moGridChanger with the grid and the
    ''' code column name. Btn_Search_Click and PsViewModel both call moGridChanger, so this setup
    ''' must run before either.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '2015_02_06　コンボボックス追加
        '関連付けを行う
        Cmb_Dept.AddObserver(Cmb_Tenpo)

        moGridChanger = New clsChangeGridByDept(Tbl_Misedashi)
        moGridChanger.MisedashiRowCellNm = MRT_MISEDASHICD

        'デフォルトでは変更追跡を行わない
        moGridChanger.ChangeFlg = False

    End Sub
#End Region

End Class
