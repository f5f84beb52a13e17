' Edits the store-level 品別番号 master through two MultiRow grids. Tbl_H_Hinbetsu holds one
' bulk-entry row bound to a one-row 品別番号マスタ全店DataTable, and Tbl_D_Hinbetsu shows the search result
' bound to the model's HinbetsuList. Search builds a clsMainModel from the department combo and
' the store list with PfGetFormInputModel, runs clsCheckBus and then clsSearchBus, and PsViewModel
' binds the result, sizes the number column and unlocks the bulk row. Grid edits, the set-all
' button and Delete change 入力状態区分 on the bound DataRows. Decide validates those rows, asks about
' dependent masters through PfChProfile, fills DeleteHinbetsuList and passes the checked model to
' clsUpdateBus. Input_Tenpo carries the store selection from Search into Decide, and Decide does
' nothing until a search has bound a list.
Option Explicit On

Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.MVCCommon.clsBaseModel
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.GV.S20110.dsDao
Imports OBDATEC.UserControll
Imports GrapeCity.Win.MultiRow


Public Class frmMain

#Region "変数の定義"

    ''' <summary>
    ''' Written on every Search press from Cmb_Dept.SelectedDeptGLN, before the input check runs, so
    ''' it changes even when the check then rejects the search. Being Shared, other classes can read
    ''' it without a form instance.
    ''' </summary>
    Public Shared SlectedDeptGLN As String = String.Empty

    ''' <summary>
    ''' The comma/quote formatted store list captured when a search passes its check. Decide copies
    ''' it into SearchTenpoGLN, so the update uses the stores that were searched even if the store
    ''' list has changed since.
    ''' </summary>
    Dim Input_Tenpo As String = String.Empty

    ''' <summary>
    ''' Cell names in the upper bulk-entry grid. They must match the names defined in that grid's
    ''' template, because every lookup below goes through Cells(name).
    ''' </summary>
    Private Const H_HINBETSUNO As String = "H_HinbetsuNo"
    Private Const TCL_BTN_SETALL As String = "Tcl_Btn_SetAll"
    Private Const MRT_H_HINBETSUNO As String = "Mrt_H_HinbetsuNo"
    Private Const MRT_H_URIBANM As String = "Mrt_H_UribaNm"

    ''' <summary>
    ''' Cell names in the lower detail grid, used in the same name-based way as the constants above.
    ''' </summary>
    Private Const MRC_SENTAKU As String = "Mrc_Sentaku"
    Private Const TCL_CMB_TENPO As String = "Tcl_Cmb_Tenpo"
    Private Const MRT_HINBETSUNO As String = "Mrt_HinbetsuNo"
    Private Const MRT_URIBANM As String = "Mrt_UribaNm"

    ''' <summary>
    ''' One changer per grid. The header one is given both the header cell name and the row cell
    ''' name, and the detail one only the row cell name. PsViewModel calls ChangeControl on them
    ''' after each rebinding.
    ''' </summary>
    Private moGridChanger_H As clsChangeGridByDept = Nothing
    Private moGridChanger_D As clsChangeGridByDept = Nothing

    '20140129 追加 start
    Private mdrLastProc As 品別番号マスタ全店Row = Nothing

#End Region

#Region "フォーム初期処理"
    ''' <summary>
    ''' The title is set after InitializeComponent so that the designer-created controls already
    ''' exist.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        '画面名設定
        setTitle("品別番号登録")
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' バインディングソース設定
        Dim odt As New 品別番号マスタ全店DataTable()


        '2013/10/28 Start RT-OBDATEC-50 部課選択肢
        CType(Me.Cmb_Dept, OBDATEC.FW.Observers.clsCmbSubject).AddObserver(Me.Uco_TenpoList)
        '2013/10/28 End RT-OBDATEC-50 部課選択肢

        Me.moGridChanger_H = New clsChangeGridByDept(Me.Tbl_H_Hinbetsu)
        Me.moGridChanger_H.HinCellNm = H_HINBETSUNO
        Me.moGridChanger_H.HinRowCellNm = MRT_H_HINBETSUNO
        Me.moGridChanger_H.ChangeFlg = False

        Me.moGridChanger_D = New clsChangeGridByDept(Me.Tbl_D_Hinbetsu)
        Me.moGridChanger_D.HinRowCellNm = MRT_HINBETSUNO
        Me.moGridChanger_D.ChangeFlg = False

        ' The header grid must end up with exactly one row, because every later access to it goes
        ' through Rows(0).
        Me.Tbl_H_Hinbetsu.Rows.Add()

        'GridMultiRow上部にバインディングソース設定
        Dim oRow As 品別番号マスタ全店Row = odt.New品別番号マスタ全店Row()
        oRow.百貨店企業ＧＬＮ = "0"
        oRow.百貨店店舗ＧＬＮ = "0"
        odt.Add品別番号マスタ全店Row(oRow)

        Me.Tbl_H_Hinbetsu.DataSource = odt
        ' Both bulk-entry cells stay locked until a search has bound a list. PsViewModel unlocks
        ' them and PsClearIkkatsuRow locks them again.
        Call CsSetReadOnly(DirectCast(Me.Tbl_H_Hinbetsu.Rows(0), GrapeCity.Win.MultiRow.Section).Cells(MRT_H_HINBETSUNO), True)
        Call CsSetReadOnly(DirectCast(Me.Tbl_H_Hinbetsu.Rows(0), GrapeCity.Win.MultiRow.Section).Cells(MRT_H_URIBANM), True)

    End Sub

#End Region

#Region "コントロールイベントHandler"


#Region "上部・一括設定行のボタンクリック"

    ''' <summary>
    ''' 一括設定後にデータアクセス
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータを含まないためEventArgs値</param>
    ''' <remarks>すべてに設定ボタンを押下時</remarks>
    Private Sub GridHinInput_CellContentClick(ByVal sender As System.Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_H_Hinbetsu.CellContentClick
        Dim iRow As Integer = 0
        Dim strErrMsg As String = String.Empty
        Dim strHinbetsusNo As String = String.Empty
        Dim strHinmeiMei As String = String.Empty
        Dim blnChanged As Boolean = False

        Try
            ' Only the set-all button cell reacts; clicks on other cells in the header row fall
            ' through without effect.
            If e.CellName = TCL_BTN_SETALL Then

                'ログ出力
                MyBase.WriteBtnPushLog(DirectCast(Tbl_H_Hinbetsu.Rows(e.RowIndex), Section)(e.CellIndex).Value.ToString(), e.CellIndex)

                '「全てに設定」ボタンを押されたらチェック処理を行う
                strErrMsg = clsMultirowUtil.CheckErrBindingSource(Me.Tbl_H_Hinbetsu.Rows(e.RowIndex))
                ' A non-empty message from the header row's check stops the handler before any
                ' detail row is touched.
                If Not String.IsNullOrEmpty(strErrMsg) Then
                    CsShowErrMessage(strErrMsg, String.Empty)
                    Exit Sub
                End If

                '必須チェックOK
                '品別番号を反映する
                Me.Tbl_H_Hinbetsu.Item(0, Me.MRT_H_HINBETSUNO).Value = clsMultirowUtil.GetCellValToString(DirectCast(Tbl_H_Hinbetsu.Rows(0), Section).Cells(Me.MRT_H_HINBETSUNO)).Trim()
                ' Together with the line above, this trims the header values in place, so detail
                ' rows receive trimmed text; for example " 12 " becomes "12".
                Me.Tbl_H_Hinbetsu.Item(0, Me.MRT_H_URIBANM).Value = clsMultirowUtil.GetCellValToString(DirectCast(Tbl_H_Hinbetsu.Rows(0), Section).Cells(Me.MRT_H_URIBANM)).Trim()

                'グリッドのデータバインド
                For iRow = 0 To Tbl_D_Hinbetsu.Rows.Count - 1
                    ' The add-new row has no bound DataRow, so it is skipped before PfGetBindRow
                    ' would be asked for one.
                    If Tbl_D_Hinbetsu.Rows(iRow).IsNewRow Then
                        Continue For
                    End If

                    '削除状態の行は対象外
                    If Me.PfGetBindRow(Tbl_D_Hinbetsu.Rows(iRow)).入力状態区分 <> InputType.削除状態 Then

                        'データアクセス処理
                        strHinbetsusNo = clsMultirowUtil.GetCellValToString(DirectCast(Tbl_H_Hinbetsu.Rows(0), Section).Cells(MRT_H_HINBETSUNO))
                        ' The header values are read again for each detail row; they are the same
                        ' on every pass of the loop.
                        strHinmeiMei = clsMultirowUtil.GetCellValToString(DirectCast(Tbl_H_Hinbetsu.Rows(0), Section).Cells(MRT_H_URIBANM))

                        ' Only empty detail cells are filled, and existing values are never
                        ' overwritten. For example, with header "05" and detail numbers "" and
                        ' "07", the first row becomes "05" and the second keeps "07".
                        If Not String.IsNullOrEmpty(strHinbetsusNo) Then
                            If clsMultirowUtil.GetCellValToString(DirectCast(Tbl_D_Hinbetsu.Rows(iRow), Section).Cells(Me.MRT_HINBETSUNO)) = String.Empty Then
                                DirectCast(Tbl_D_Hinbetsu.Rows(iRow), Section).Cells(Me.MRT_HINBETSUNO).Value = strHinbetsusNo
                                blnChanged = True
                            End If
                        End If

                        If Not String.IsNullOrEmpty(strHinmeiMei) Then
                            If clsMultirowUtil.GetCellValToString(DirectCast(Tbl_D_Hinbetsu.Rows(iRow), Section).Cells(Me.MRT_URIBANM)) = String.Empty Then
                                DirectCast(Tbl_D_Hinbetsu.Rows(iRow), Section).Cells(Me.MRT_URIBANM).Value = strHinmeiMei
                                blnChanged = True
                            End If
                        End If

                        '入力状態区分と選択フラグ以外を自分自身で更新すると、バインドソースの主キーを重複するため
                        '必ず自分でEndEditを呼ぶ
                        If blnChanged = True Then
                            CType(Tbl_D_Hinbetsu.Rows(iRow).DataBoundItem, DataRowView).Row.EndEdit()
                        End If

                    End If
                Next
            End If

        Catch ex As Exception
            ' An exception ends the loop early. Rows already filled before it keep their new
            ' values.
            MyBase.CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region

#Region "コントロールボタン処理"

    Private Sub Btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Search.Click
        Dim poModel As clsMainModel = Nothing
        Dim poSearchBus As clsSearchBus = Nothing
        Dim poCheckbus As clsCheckBus = Nothing

        Try

            'ログ出力
            MyBase.WriteBtnPushLog(sender, False)

            SlectedDeptGLN = Cmb_Dept.SelectedDeptGLN

            'プロパティの値を取得
            poModel = Me.PfGetFormInputModel()

            '画面の必須入力チェック
            poCheckbus = New clsCheckBus(poModel, clsCheckBus.CheckFuncKey.PageCheck)
            ' Runs the page-level input check. Anything other than OK from CsShowModelMsg ends the
            ' search here.
            poCheckbus.CsActionBus()
            If Not MyBase.CsShowModelMsg(poCheckbus.Model) = Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If

            ' Saved only after the check passes. The bulk row is then cleared and locked before
            ' the new result is bound.
            Input_Tenpo = poModel.TenpoGLN

            '2012.09.10 一括追加行を初期化
            Call PsClearIkkatsuRow()

            'フォームに入力された条件を取得、一覧を更新する。
            poSearchBus = New clsSearchBus(poModel)
            ' The search bus fills the model's HinbetsuList, and PsViewModel binds it to the
            ' detail grid.
            poSearchBus.CsActionBus()

            'モデルを画面に戻す
            Me.PsViewModel(poSearchBus.Model)

            CsChangeStyle(Me.Tbl_D_Hinbetsu)
            ' Runs after the grid has been rebound and restyled, so the read-only lock on default
            ' rows' store combo applies to the rows now shown.
            SetEnabledFalse()

        Catch ex As Exception

            'エラー処理
            MyBase.CsShowExceptionMessage(ex)

        End Try
    End Sub

    Private Sub Btn_Deside_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Decide.Click

        Dim poCheckbus As clsCheckBus = Nothing
        Dim poUpdatebus As clsUpdateBus = Nothing
        Dim poModel As clsMainModel = Nothing
        Dim strErrMsg As String = String.Empty
        Dim strDelMsg As String = String.Empty
        Dim oDt As 品別番号マスタ全店DataTable = Nothing

        Try

            'ログ出力
            MyBase.WriteBtnPushLog(sender, False)

            '小売と品別番号の必須入力チェック
            strErrMsg = clsMultirowUtil.CheckNullBindingSource(Me.Tbl_D_Hinbetsu)
            ' The required-value check covers the whole grid and reports through a plain
            ' MessageBox rather than the base-class error dialog.
            If strErrMsg <> String.Empty Then
                MessageBox.Show(strErrMsg)
                Exit Sub
            End If

            '小売と品別番号の文字種チェック
            For Each oRow As GrapeCity.Win.MultiRow.Row In Me.Tbl_D_Hinbetsu.Rows

                ' The add-new row is not bound data, so it is skipped.
                If oRow.IsNewRow Then
                    Continue For
                End If

                '新規入力状態の行のみチェック
                If Me.PfGetBindRow(oRow).入力状態区分 = InputType.新規入力状態 Then
                    ' Only rows still in 新規入力状態 get the character-type check. Rows loaded by the
                    ' search pass through unchecked.
                    strErrMsg = clsMultirowUtil.CheckErrBindingSource(oRow)

                    If Not strErrMsg = String.Empty Then
                        ' Focus moves to the failing row's number cell before the message, so the
                        ' user lands on the value to correct.
                        Me.Tbl_D_Hinbetsu.Focus()
                        Me.Tbl_D_Hinbetsu.CurrentCell = oRow(MRT_HINBETSUNO)
                        MessageBox.Show(strErrMsg)
                        Exit Sub
                    End If
                End If
            Next

            'プロパティの値を取得
            poModel = Me.PfGetFormInputModel()

            '確定データが空ならば以降の処理を行わない
            If poModel.HinbetsuList Is Nothing Then
                ' HinbetsuList is Nothing when no search has bound a list, so there is nothing to
                ' confirm.
                Exit Sub
            End If

            strDelMsg = String.Empty
            oDt = Nothing
            oDt = CType(Me.Tbl_D_Hinbetsu.DataSource, 品別番号マスタ全店DataTable)
            ' PfChProfile returns the first warning it finds, or an empty string. Cancel on that
            ' question stops the confirmation, and OK carries on.
            strDelMsg = Me.PfChProfile(oDt)

            If Not String.IsNullOrEmpty(strDelMsg) Then
                If CsShowQuestionMessage(strDelMsg, String.Empty) = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
            End If

            ' The update uses the store list from the last search, not the current selection.
            poModel.SearchTenpoGLN = Me.Input_Tenpo

            '画面の必須入力チェック
            poCheckbus = New clsCheckBus(poModel, clsCheckBus.CheckFuncKey.Kakutei)
            ' Runs the confirmation-level check. Only an OK result lets the confirmation question
            ' appear.
            poCheckbus.CsActionBus()
            If Not MyBase.CsShowModelMsg(poCheckbus.Model) = Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If

            '確定するメッセージ
            If MyBase.CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            ' Must run before the update bus is built, because it rebuilds DeleteHinbetsuList from
            ' the rows marked 削除状態 in the model that is passed on.
            Call Me.PsCheckIsHinbetsuChanged(poCheckbus.Model)    '2013.06.20 ch

            '確定処理（INSERT）
            poUpdatebus = New clsUpdateBus(poCheckbus.Model)
            ' The update bus gets the checked model, which shares the grid's DataTable through
            ' HinbetsuList.
            poUpdatebus.CsActionBus()

            MessageBox.Show("rI1005：確定処理が終了しました。")

            ' PsViewModel unlocks the bulk row when a list is present. The clear that follows
            ' locks it again, so after confirmation the bulk row is blank and read-only.
            PsViewModel(poUpdatebus.Model)
            Call PsClearIkkatsuRow()

        Catch ex As Exception
            'エラー処理
            MyBase.CsShowExceptionMessage(ex)
        End Try
    End Sub

    Private Sub Btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Delete.Click

        Dim oDt As dsDao.品別番号マスタ全店DataTable = Nothing
        Dim blnSelect As Boolean = False    '選択されているチェックフラグ
        Dim retList As New List(Of dsDao.品別番号マスタ全店Row)    '新規入力行を格納

        Try

            'ログ出力
            MyBase.WriteBtnPushLog(sender, False)

            ' Nothing is bound before the first search, so there is nothing to delete.
            If Me.Tbl_D_Hinbetsu.DataSource Is Nothing Then
                Exit Sub
            End If

            oDt = CType(Me.Tbl_D_Hinbetsu.DataSource, 品別番号マスタ全店DataTable)

            For Each row As 品別番号マスタ全店Row In oDt
                ' Rows already marked 削除状態 are not counted again.
                If row.入力状態区分 = InputType.削除状態 Then Continue For

                'チェックがついている行のみ
                If row.Is選択Null() OrElse Not row.選択 Then Continue For

                '行のステータスを設定する
                If row.入力状態区分 = InputType.新規入力状態 Or row.Is品別番号Null Then
                    '新規追加された行
                    retList.Add(row)
                Else
                    ' A row loaded from the database is only marked 削除状態 and stays in the table,
                    ' so Decide can send it for deletion. Rows that are new (新規入力状態 or with a null
                    ' 品別番号) are collected for removal from the table instead.
                    row.入力状態区分 = InputType.削除状態
                End If

                ' Set for both kinds of checked row, so the warning below appears only when no row
                ' was checked.
                blnSelect = True    '選択された場合
            Next

            'DELETE
            For Each row As 品別番号マスタ全店Row In retList
                ' Removal is deferred to this second loop, so the table is not changed while the
                ' first loop enumerates it.
                Dim selRow As DataRowView = Nothing

                'バインドソースの行を取得する
                For Each srow As Row In Me.Tbl_D_Hinbetsu.Rows
                    ' Grid rows with no bound item, such as the add-new row, cannot match.
                    If srow.DataBoundItem Is Nothing Then
                        Continue For
                    End If

                    ' The grid row is matched by comparing its underlying DataRow with the
                    ' collected row through Equals.
                    If CType(srow.DataBoundItem, DataRowView).Row.Equals(row) Then
                        selRow = CType(srow.DataBoundItem, DataRowView)
                        Exit For
                    End If
                Next

                'データソースから行を削除
                oDt.Remove品別番号マスタ全店Row(row)
                '行のステータスを削除状態にする
                If selRow IsNot Nothing Then
                    selRow.Row.Delete()
                End If
            Next

            ' Restyles the grid and then lets SetRowReadOnly enable the select box on every bound
            ' row.
            CsChangeStyle(Me.Tbl_D_Hinbetsu)
            Call SetRowReadOnly()

            ' After SetRowReadOnly, the select check box of the last grid row is explicitly
            ' disabled again.
            DirectCast(Me.Tbl_D_Hinbetsu.Rows.Last(), GrapeCity.Win.MultiRow.Section).Cells(MRC_SENTAKU).Enabled = False

            ' The grid is restyled even when nothing was checked; only the warning depends on the
            ' selection.
            If blnSelect = False Then
                MessageBox.Show("rC1502：削除対象のデータをチェックしてください。")
            End If

        Catch ex As Exception
            'エラー処理
            MyBase.CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region

    '2010.12.10 データ追加 BEGIN --------------------------------------------------------------------

    ''' <summary>
    ''' デフォルトの×ボタンの文言を変更する。
    ''' </summary>
    ''' <remarks>抽出した条件が変更されていた場合、
    ''' 変更内容が保存されていないとメッセージを表示する。</remarks>
    Protected Overrides Function CsCheckCloseBtn() As DialogResult

        '2013.03.25 ch start
        Dim piDialog As DialogResult = Windows.Forms.DialogResult.OK
        '2013.03.25 ch end

        Dim poModel As clsMainModel = Nothing
        ' The model is read from the current grid, so it reflects unsaved edits.
        poModel = Me.PfGetFormInputModel()


        '確定イベントのデータが存在しなければ、処理終了
        If poModel.HinbetsuList Is Nothing Then
            ' Before any search there is no list, so the form closes without a question.
            Return piDialog
        End If


        '変更があったかをチェックバスに投げる
        Dim poCheckBus As New clsCheckBus(poModel, clsCheckBus.CheckFuncKey.GridCheck)

        ' Changed rows are tested first, and checked rows only when no row has changed. Either
        ' case shows the same question, and any other state returns OK.
        If poCheckBus.PfIsExistChangedRow = True Then
            piDialog = MyBase.CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", "")

        'チェックされている行があった場合
        ElseIf poCheckBus.PfIsExistCheckedRow Then
            ' When changed rows and checked rows both exist, the question is asked once and its
            ' answer is returned.
            piDialog = MyBase.CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", "")
        End If

        '2013.03.25 ch start
        Return piDialog
        '2013.03.25 ch end

    End Function

#End Region

#Region "グリッドイベント"

    ''' <summary>
    ''' Clears IsCheckUnique while it works. Cancelled, unbound, status-less and 削除状態 rows leave
    ''' without further checks, and those early exits return with IsCheckUnique still False. Only a
    ''' row that reaches the end sets it back to True.
    ''' </summary>
    Private Sub Tbl_D_Hinbetsu_RowValidating(ByVal sender As System.Object, ByVal e As GrapeCity.Win.MultiRow.CellCancelEventArgs) Handles Tbl_D_Hinbetsu.RowValidating
        '下部グリッドの必須入力チェック
        Dim strErrMsg As String = String.Empty
        Dim poRow As Row = Nothing
        Dim paKey As DataColumn() = Nothing
        Dim poDt As 品別番号マスタ全店DataTable = Nothing
        Dim oBindRow As 品別番号マスタ全店Row = Nothing

        Try

            ' IsCheckUnique is cleared first, before any exit, so the table's uniqueness checking
            ' is off while the row is judged.
            If Me.Tbl_D_Hinbetsu.DataSource IsNot Nothing Then
                CType(Me.Tbl_D_Hinbetsu.DataSource, 品別番号マスタ全店DataTable).IsCheckUnique = False
            End If

            ' A row already cancelled by an earlier handler is not checked again.
            If e.Cancel Then
                Exit Sub
            End If

            poRow = Me.Tbl_D_Hinbetsu.Rows(e.RowIndex)

            oBindRow = Me.PfGetBindRow(poRow)
            If oBindRow Is Nothing Then Exit Sub

            ' A row with no 入力状態区分 has not been set up as data yet, so it is not validated.
            If oBindRow.Is入力状態区分Null Then Exit Sub

            If oBindRow.入力状態区分 = InputType.削除状態 Then Exit Sub

            poDt = CType(Me.Tbl_D_Hinbetsu.DataSource, 品別番号マスタ全店DataTable)

            '2011.01.13 BEGIN ------------------------------------------------------------------
            paKey = poDt.PrimaryKey
            ' The primary key is removed so the first check runs without the DataTable's key
            ' constraint. The saved key array is put back right after the check.
            poDt.PrimaryKey = Nothing

            strErrMsg = clsMultirowUtil.CheckErrBindingSource(Me.Tbl_D_Hinbetsu.Rows(e.RowIndex))

            poDt.PrimaryKey = paKey
            '2011.01.13 END --------------------------------------------------------------------

            If Not String.IsNullOrEmpty(strErrMsg) And strErrMsg <> "rE1046：既にデータが存在します。このデータは登録できません。" Then
                'rE1046以外のエラー
                CsShowErrMessage(strErrMsg, String.Empty)
                ' Any error other than the exact rE1046 duplicate text cancels the row change. A
                ' duplicate is let through here so that PsMatchDeletedRow can first reuse a
                ' deleted row with the same store and number.
                e.Cancel = True
                Exit Sub
            End If

            '削除行を上書きしてしまった場合、あらかじめ確定としてマージしておく
            Call PsMatchDeletedRow(e.RowIndex)

            ' The second check runs with the key restored and after the merge. Any error still
            ' reported, including a duplicate, cancels the row.
            strErrMsg = clsMultirowUtil.CheckErrBindingSource(poRow)
            If Not String.IsNullOrEmpty(strErrMsg) Then
                CsShowErrMessage(strErrMsg, String.Empty)
                e.Cancel = True
            End If

            '2011.01.13 BEGIN ------------------------------------------------------------------
            If Me.Tbl_D_Hinbetsu.DataSource IsNot Nothing Then
                CType(Me.Tbl_D_Hinbetsu.DataSource, 品別番号マスタ全店DataTable).IsCheckUnique = True
            End If
            '2011.01.13 END --------------------------------------------------------------------

        Catch ex As Exception
            MyBase.CsShowExceptionMessage(ex)
        End Try
    End Sub

    '2011.01.12 Add Begin
    ''' <summary>
    ''' RowValidatedイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>新規入力した行を選択可能にする</remarks>
    Private Sub Tbl_D_Hinbetsu_RowValidated(ByVal sender As Object, ByVal e As CellEventArgs) Handles Tbl_D_Hinbetsu.RowValidated
        ' Works together with RowsAdded: new rows start with the select box disabled, and it is
        ' enabled only once the row has validated.
        Dim s As Section = Nothing

        Try

            'デフォルト行を除く
            If Me.Tbl_D_Hinbetsu.Rows(e.RowIndex).IsNewRow Then
                Exit Sub
            End If

            s = DirectCast(Me.Tbl_D_Hinbetsu.Rows(e.RowIndex), GrapeCity.Win.MultiRow.Section)
            s.Cells(MRC_SENTAKU).Enabled = True

        Catch ex As Exception
            MyBase.CsShowExceptionMessage(ex)
        End Try
    End Sub
    '2011.01.12 Add End

    '2012.01.10 BEGIN ----------------------------------------------------------------------------
    Private Sub Tbl_D_Hinbetsu_RowsAdded(sender As Object, e As RowsAddedEventArgs) Handles Tbl_D_Hinbetsu.RowsAdded

        Try

            ' Rowが追加されるときに選択チェックを無効にする
            Dim s As Section = DirectCast(Me.Tbl_D_Hinbetsu.Rows(e.RowIndex), Section)
            ' Every row added to the grid starts with the select box disabled until it passes
            ' RowValidated.
            s.Cells(MRC_SENTAKU).Enabled = False

        Catch ex As Exception
            MyBase.CsShowExceptionMessage(ex)
        End Try


        '2012.01.10 END ------------------------------------------------------------------------------

    End Sub

    Private Sub Tbl_D_Hinbetsu_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_D_Hinbetsu.CellValueChanged

        Dim poBindSource As 品別番号マスタ全店Row = Nothing

        Try

            ' Changes on unbound or status-less rows do not affect the row state.
            poBindSource = Me.PfGetBindRow(Me.Tbl_D_Hinbetsu.Rows(e.RowIndex))
            If poBindSource Is Nothing Then
                Exit Sub
            End If
            If poBindSource.Is入力状態区分Null Then
                Exit Sub
            End If

            '20130705 ログでデータが更新されるとき、選択のチェック処理は変更扱いしない start
            If e.CellName = MRC_SENTAKU Then
                ' Ticking or unticking the select box is not treated as an edit.
                Exit Sub
            End If
            '20130705 ログでデータが更新されるとき、選択のチェック処理は変更扱いしない end

            '新規入力済の場合、変更ステータスへ遷移させる
            If poBindSource.入力状態区分 = InputType.新規入力済 Then

                ' A 新規入力済 row that is edited goes back to 新規入力 and is restyled. Rows in any other
                ' state keep their status.
                poBindSource.入力状態区分 = InputType.新規入力

                'スタイル設定
                CsChangeStyle(Me.Tbl_D_Hinbetsu)

            End If

        Catch ex As Exception
            MyBase.CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

#Region "処理"

    ''' <summary>
    ''' 入力項目をモデルへ格納する処理
    ''' </summary>
    ''' <returns>入力項目が格納されたモデル</returns>
    ''' <remarks>データバインドのソースと、画面の値が同一である場合、格納を行う</remarks>
    ''' <history>
    '''   <hitem>
    '''     <date>2010.12.27</date>
    '''     <content>新規作成</content>
    '''   </hitem>
    ''' </history>
    Private Function PfGetFormInputModel() As clsMainModel
        ' Fills only the values that are available, so unset properties keep clsMainModel's
        ' defaults.
        Dim PoRetModel As New clsMainModel()

        'コントロールと対応したプロパティ
        If Me.Cmb_Dept.SelectedValue IsNot Nothing And IsDBNull(Me.Cmb_Dept.SelectedIndex) = False Then
            ' SelectedIndex is an Integer, so IsDBNull on it is False and the condition depends on
            ' SelectedValue alone.
            PoRetModel.DeptGLN = Me.Cmb_Dept.SelectedValue.ToString()
        End If

        If Uco_TenpoList.CfGetSelectedTenpoFormatCommaQuote() IsNot Nothing Then
            PoRetModel.TenpoGLN = Uco_TenpoList.CfGetSelectedTenpoFormatCommaQuote()
        End If

        '下部グリッドコントロールのバインドソースをモデルにセットする
        If Me.Tbl_D_Hinbetsu.DataSource IsNot Nothing Then
            ' CType does not copy the table, so the model and the grid share the same DataTable.
            ' Changes made by the buses show in the grid.
            PoRetModel.HinbetsuList = CType(Me.Tbl_D_Hinbetsu.DataSource, 品別番号マスタ全店DataTable)
        End If

        Return PoRetModel
    End Function

    ''' <summary>
    ''' モデルをフォームに適用する処理
    ''' </summary>
    ''' <param name="poModel">モデル</param>
    ''' <remarks>モデルのデータを読み取り専用コントロールへ移行する処理を行う</remarks>
    ''' <history>
    '''   <hitem>
    '''     <date>2010.12.28</date>
    '''     <content>新規作成</content>
    '''   </hitem>
    '''   <hitem>
    '''     <date>2012/03　追記　2012.03.13 モデルの項目増</date>
    '''   </hitem>
    ''' </history>
    Private Sub PsViewModel(ByVal poModel As clsMainModel)
        Dim poTemplate As Template = Nothing
        Dim drHeader As 品別番号マスタ全店Row = Nothing

        '会社
        If Not String.IsNullOrEmpty(poModel.DeptGLN) Then
            ' An empty DeptGLN leaves the combo's current selection unchanged.
            Cmb_Dept.SelectedValue = poModel.DeptGLN
        End If

        'グリッドのバインドソースを設定する
        Tbl_D_Hinbetsu.AllowUserToAddRows = False
        ' Adding rows is turned off before rebinding. It is turned back on only further down, and
        ' only when a list exists.
        Tbl_D_Hinbetsu.DataSource = poModel.HinbetsuList

        '品別番号長の切り替え
        Tbl_D_Hinbetsu.AllowUserToAddRows = False
        Tbl_D_Hinbetsu.DataSource = poModel.HinbetsuList

        If poModel.HinbetsuList IsNot Nothing Then
            ' Both the detail table and the one-row header table get the same MaxLength for 品別番号,
            ' taken from the length SelectedHinbetsuLen returns for the department.
            poModel.HinbetsuList.品別番号Column.MaxLength = Me.moGridChanger_H.SelectedHinbetsuLen(poModel.DeptGLN)
            CType(Tbl_H_Hinbetsu.DataSource, 品別番号マスタ全店DataTable).品別番号Column.MaxLength = Me.moGridChanger_H.SelectedHinbetsuLen(poModel.DeptGLN)
        End If

        '選択された会社より、グリッドの品別番号列を初期化する
        Me.moGridChanger_H.ChangeControl(Me.Cmb_Dept.SelectedDeptGLN, Me.Cmb_Dept.DataSource)

        If Me.Tbl_D_Hinbetsu.DataSource IsNot Nothing Then
            ' The detail changer runs only when a table is bound; the header changer above runs
            ' every time.
            Me.moGridChanger_D.ChangeControl(Me.Cmb_Dept.SelectedDeptGLN, Me.Cmb_Dept.DataSource)
        End If

        '並び順設定
        Dim oSort_Tensaki As New GrapeCity.Win.MultiRow.SortItem(TCL_CMB_TENPO)
        Dim oSort_Hinmei As New GrapeCity.Win.MultiRow.SortItem(MRT_HINBETSUNO)
        ' Sorts by store first and then by 品別番号.
        Tbl_D_Hinbetsu.Sort(New GrapeCity.Win.MultiRow.SortItem() {oSort_Tensaki, oSort_Hinmei})

        If poModel.HinbetsuList IsNot Nothing Then
            'テンプレート再設定
            poTemplate = Me.Tbl_D_Hinbetsu.Template
            ' The template's store combo is initialised with the department and the selected
            ' stores, so rows added later offer only those stores.
            Dim oTensakimei As Tcl_Cmb_Tenpo = DirectCast(poTemplate.Row.Cells(Me.TCL_CMB_TENPO), Tcl_Cmb_Tenpo)
            oTensakimei.Init(Me.Cmb_Dept.SelectedValue.ToString(), Me.Uco_TenpoList.CfGetSelectedTenpo())
            poTemplate.Row.BackColor = clsSystemConst.C_新規入力色
            ' The modified template is assigned back before adding rows is enabled, so new rows
            ' use its combo setup and 新規入力色.
            Me.Tbl_D_Hinbetsu.Template = poTemplate
            Tbl_D_Hinbetsu.AllowUserToAddRows = True


            '2012.03 追記　2012.03.13 モデルの項目増
            Call CsSetReadOnly(DirectCast(Me.Tbl_H_Hinbetsu.Rows(0), GrapeCity.Win.MultiRow.Section).Cells(MRT_H_HINBETSUNO), False)
            ' The bulk-entry cells are unlocked only when a list is bound.
            Call CsSetReadOnly(DirectCast(Me.Tbl_H_Hinbetsu.Rows(0), GrapeCity.Win.MultiRow.Section).Cells(MRT_H_URIBANM), False)
        End If

        'スタイル最適化
        CsChangeStyle(Me.Tbl_D_Hinbetsu)

        'スタイル最適化
        Call Me.SetRowReadOnly()

    End Sub

    ''' <summary>
    ''' 各行のDataBoundItem（C1InputItem）からバインドされているデータを取得する
    ''' </summary>
    ''' <param name="poGcRow">GcMultiRow.Row</param>
    ''' <returns>入力データを格納している品別番号マスタ全店Row</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' <hitem>
    ''' <date>2011.05.19</date>
    ''' <content>新規作成</content>
    ''' </hitem>
    ''' </history>
    Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As 品別番号マスタ全店Row

        If poGcRow Is Nothing Then
            Return Nothing
        End If

        If poGcRow.DataBoundItem Is Nothing Then
            Return Nothing
        End If

        ' Returns the typed DataRow behind the grid row's DataRowView. Callers treat Nothing as an
        ' unbound row.
        Return CType(CType(poGcRow.DataBoundItem, DataRowView).Row, 品別番号マスタ全店Row)

    End Function

    '2011.01.14 Add Begin
    ''' <summary>
    ''' 削除された行の場合、すぐ挿入する
    ''' </summary>
    ''' <param name="piRowIndex">行番号</param>
    ''' <remarks></remarks>
    Private Sub PsMatchDeletedRow(ByVal piRowIndex As Integer)
        ' Called from RowValidating after a duplicate was let through. It reuses a 削除状態 row with
        ' the same store and number by moving that row's 主キー補助 past the current maximum.
        Dim poDt As 品別番号マスタ全店DataTable = Nothing
        Dim poGcRow As Row = Nothing
        Dim strTensaki As String = String.Empty
        Dim strHinbetsuNo As String = String.Empty
        Dim oBindRow As 品別番号マスタ全店Row = Nothing

        If Me.Tbl_D_Hinbetsu.DataSource IsNot Nothing Then
            poDt = CType(Me.Tbl_D_Hinbetsu.DataSource, 品別番号マスタ全店DataTable)
            poGcRow = Me.Tbl_D_Hinbetsu.Rows(piRowIndex)
            oBindRow = Me.PfGetBindRow(poGcRow)

            strTensaki = clsMultirowUtil.GetCellValToString(DirectCast(poGcRow, GrapeCity.Win.MultiRow.Section).Cells(TCL_CMB_TENPO))

            ' Without both a store and a number there is nothing to match, so the method returns
            ' early.
            If String.IsNullOrEmpty(strTensaki) Then Exit Sub

            strHinbetsuNo = clsMultirowUtil.GetCellValToString(DirectCast(poGcRow, GrapeCity.Win.MultiRow.Section).Cells(MRT_HINBETSUNO))

            If String.IsNullOrEmpty(strHinbetsuNo) Then Exit Sub

            For Each row As 品別番号マスタ全店Row In poDt.Rows
                ' Matches only a deleted row whose 主キー補助 is 1 and whose store and 品別番号 equal the
                ' edited row's.
                If row.入力状態区分 = InputType.削除状態 And row.百貨店店舗ＧＬＮ = strTensaki And row.品別番号 = strHinbetsuNo And row.主キー補助 = 1 Then
                    ' Takes the largest 主キー補助 among all rows with this 品別番号 across every store,
                    ' doubling apostrophes for the Select expression. For example, existing values
                    ' 1 and 2 make the deleted row 3.
                    Dim maxSub As String = poDt.Select(String.Format("品別番号 = '{0}'", strHinbetsuNo.Replace("'", "''")), "主キー補助 DESC")(0).Item("主キー補助").ToString
                    row.主キー補助 = Integer.Parse(maxSub) + 1
                    ' The edited grid row, not the deleted one, becomes 新規入力, and its store and
                    ' number cells are locked.
                    oBindRow.入力状態区分 = InputType.新規入力
                    Call CsSetReadOnly(DirectCast(poGcRow, GrapeCity.Win.MultiRow.Section).Cells(TCL_CMB_TENPO), True)
                    Call CsSetReadOnly(DirectCast(poGcRow, GrapeCity.Win.MultiRow.Section).Cells(MRT_HINBETSUNO), True)
                    CsChangeStyle(Me.Tbl_D_Hinbetsu)
                End If
            Next
        End If
    End Sub
    '2011.01.14 Add End

    '2011.01.28 Add Start 自治体検索後の一覧に更新分、登録分が全てRO。選択も出来ない
    ''' <summary>
    ''' 自治体検索後の一覧に更新分、登録分が全てRO。選択も出来ない処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetRowReadOnly()
        ' Runs after each rebinding and after Delete.
        Dim odRow As 品別番号マスタ全店Row
        Dim nInputState As Integer = 0

        For Each row As GrapeCity.Win.MultiRow.Row In Me.Tbl_D_Hinbetsu.Rows
            odRow = Me.PfGetBindRow(row)

            If odRow IsNot Nothing Then
                '登録済の値があれば読み取り専用
                nInputState = odRow.入力状態区分

                ' Rows in 新規入力済 or 新規入力 get their non-empty store and number cells locked. Rows in
                ' other states stay editable.
                If nInputState = InputType.新規入力済 Or nInputState = InputType.新規入力 Then

                    If Not String.IsNullOrEmpty(odRow.百貨店店舗ＧＬＮ) Then
                        Call CsSetReadOnly(DirectCast(row, GrapeCity.Win.MultiRow.Section).Cells(TCL_CMB_TENPO), True)
                    End If

                    If Not String.IsNullOrEmpty(odRow.品別番号) Then
                        Call CsSetReadOnly(DirectCast(row, GrapeCity.Win.MultiRow.Section).Cells(MRT_HINBETSUNO), True)
                    End If

                End If

                ' The select box is enabled on every bound row, whatever its state.
                DirectCast(row, GrapeCity.Win.MultiRow.Section).Cells(Me.MRC_SENTAKU).Enabled = True
            End If
        Next
    End Sub
    '2011.01.28 Add End

    '2013.02.05
    ''' <summary>
    ''' （情報専用）リセットボタン押下時、一括設定行をクリアする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsClearIkkatsuRow()

        ' Both values are set to DBNull and then committed by the grid's EndEdit and the
        ' DataRowView's EndEdit, so the one-row table holds the cleared values.
        Me.Tbl_H_Hinbetsu.Rows(0).Cells(Me.MRT_H_HINBETSUNO).Value = DBNull.Value
        Me.Tbl_H_Hinbetsu.Rows(0).Cells(Me.MRT_H_URIBANM).Value = DBNull.Value

        Me.Tbl_H_Hinbetsu.EndEdit()

        If Me.Tbl_H_Hinbetsu.Rows(0).DataBoundItem IsNot Nothing Then
            CType(Me.Tbl_H_Hinbetsu.Rows(0).DataBoundItem, DataRowView).EndEdit()
        End If

        ' The cells are locked again. Only PsViewModel unlocks them, when a list is bound.
        Call CsSetReadOnly(DirectCast(Me.Tbl_H_Hinbetsu.Rows(0), GrapeCity.Win.MultiRow.Section).Cells(MRT_H_HINBETSUNO), True)
        Call CsSetReadOnly(DirectCast(Me.Tbl_H_Hinbetsu.Rows(0), GrapeCity.Win.MultiRow.Section).Cells(MRT_H_URIBANM), True)

    End Sub

    ''' <summary>
    ''' モデルスタイル更新
    ''' </summary>
    ''' <history>
    ''' <hitem>
    ''' <date>2011.09.08</date>
    ''' <content>No.315対応</content>
    ''' </hitem>
    ''' </history>
    Private Sub SetEnabledFalse()
        ' Locks the store combo only on rows flagged デフォルト行, setting ReadOnly and the read-only
        ' colour directly rather than through CsSetReadOnly.
        Dim odRow As 品別番号マスタ全店Row
        For Each row As GrapeCity.Win.MultiRow.Row In Me.Tbl_D_Hinbetsu.Rows
            odRow = Me.PfGetBindRow(row)

            If odRow Is Nothing = False AndAlso odRow.デフォルト行 Then
                'デフォルト行のコンボボックスはRO
                DirectCast(row, GrapeCity.Win.MultiRow.Section).Cells(TCL_CMB_TENPO).ReadOnly = True
                DirectCast(row, GrapeCity.Win.MultiRow.Section).Cells(TCL_CMB_TENPO).Style.BackColor = clsSystemConst.C_読み取り専用色
            End If
        Next
    End Sub


    ''' <summary>
    ''' 上部品別番号欄の幅調整
    ''' </summary>
    ''' <param name="sender">イベントに関連付けられたコントロール</param>
    ''' <param name="e">イベントデータを含まない</param>
    ''' <remarks></remarks>
    Private Sub Tbl_H_Hinbetsu_CellResize(sender As Object, e As CellEventArgs) Handles Tbl_H_Hinbetsu.CellResizeCompleted
        ' The two lists pair header cells with detail cells by position. After a resize, the
        ' matching detail cell in row 0 is widened or narrowed by the difference; for example, a
        ' header 120 wide and a cell 100 wide gives HorizontalResize(20).
        Dim poHeaderCell As Cell = DirectCast(Me.Tbl_H_Hinbetsu.ColumnHeaders(0), GrapeCity.Win.MultiRow.Section).Cells(e.CellIndex)
        Dim lstHeaderName As New List(Of String)(New String() {"H_No", "H_Sentaku", "H_Ten", H_HINBETSUNO, "H_UribaNm"})
        Dim lstRowName As New List(Of String)(New String() {"rowHeaderCell1", MRC_SENTAKU, TCL_CMB_TENPO, MRT_HINBETSUNO, MRT_URIBANM})
        Dim piIndex As Integer = lstHeaderName.IndexOf(e.CellName)
        Dim poTargetCell As Cell
        Dim piHeaderW As Integer
        Dim piTargetCellW As Integer

        ' With no detail rows there is no cell to resize.
        If Me.Tbl_D_Hinbetsu.Rows.Count = 0 Then Exit Sub

        poTargetCell = DirectCast(Me.Tbl_D_Hinbetsu.Rows(0), GrapeCity.Win.MultiRow.Section).Cells(lstRowName(piIndex))
        piHeaderW = poHeaderCell.Width
        piTargetCellW = poTargetCell.Width

        poTargetCell.HorizontalResize(piHeaderW - piTargetCellW)
    End Sub

    ''' <summary>
    ''' 確定処理の時、品別番号が変わったかをチェックする
    ''' </summary>
    ''' <param name="poModel">対象モデル</param>
    ''' <history>
    ''' <hitem>
    ''' <date>2013.06.20</date>
    ''' <content>新規作成</content>
    ''' </hitem>
    ''' </history>
    Private Sub PsCheckIsHinbetsuChanged(ByRef poModel As clsMainModel)

        Dim poDataRow As 品別番号マスタ全店Row = Nothing

        ' The list is cleared first, so repeated confirmations do not pile up entries.
        poModel.DeleteHinbetsuList.Clear()

        ' Each row of the bound table is passed on; only deleted ones add entries.
        For Each poDataRow In poModel.HinbetsuList
            Me.PsSetChangedHinbetsu(poDataRow, poModel)
        Next

    End Sub

    ''' <summary>
    ''' 品別番号が変わったかをチェックする
    ''' </summary>
    ''' <param name="prowList">品別番号マスタ全件データテーブルの行</param>
    ''' <param name="poModel">対象モデル</param>
    ''' <history>
    ''' <hitem>
    ''' <date>2013.06.20</date>
    ''' <content>新規作成</content>
    ''' </hitem>
    ''' </history>
    Private Sub PsSetChangedHinbetsu(ByVal prowList As 品別番号マスタ全店Row _
                                , ByRef poModel As clsMainModel)

        ' Only rows in 削除状態 produce an entry, holding the company GLN, store GLN and 品別番号 of the
        ' row.
        Dim poHinbetsu As clsHinbetsu = Nothing

        ' 削除の場合、リストを取得する
        If prowList.入力状態区分 = InputType.削除状態 Then

            poHinbetsu = New clsHinbetsu()
            poHinbetsu.HKigyoGLN = prowList.百貨店企業ＧＬＮ
            poHinbetsu.HTenpoGLN = prowList.百貨店店舗ＧＬＮ
            poHinbetsu.Hinbetsu = prowList.品別番号

            poModel.DeleteHinbetsuList.Add(poHinbetsu)

        End If

    End Sub

#End Region

#Region "品別番号プロファィルをチェック"

    ''' <summary>
    ''' 品別番号プロファィルをチェック
    ''' </summary>
    ''' <param name="poSource">画面D3グリッドの入力した条件</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    '''    <hitem>
    '''        <date>2013.08.14</date>
    '''        <content>品別番号使用されたかをチェックする</content>
    '''    </hitem>
    ''' </history>
    Private Function PfChProfile(ByVal poSource As dsDao.品別番号マスタ全店DataTable) As String
        ' Looks only at 削除状態 rows and queries three tables by company, store and 品別番号, in a fixed
        ' order. The first hit returns the rQ1031 question at once. With no hit, or no deleted
        ' row, it returns an empty string.
        Dim poResMsg As String = String.Empty

        '2013.08.14 start
        Dim dt取引条件マスタ As dsDao.取引条件マスタDataTable = Nothing
        Dim ta取引条件マスタ As dsDaoTableAdapters.取引条件マスタTableAdapter = Nothing

        Dim dt百貨店商品コードマスタ As dsDao.百貨店商品コードマスタDataTable = Nothing
        Dim ta百貨店商品コードマスタ As dsDaoTableAdapters.百貨店商品コードマスタTableAdapter = Nothing

        Dim dt商品マスタ_プロファイル As dsDao.商品マスタ_プロファイルDataTable = Nothing
        Dim ta商品マスタ_プロファイル As dsDaoTableAdapters.商品マスタ_プロファイルTableAdapter = Nothing
        '2013.08.14 end

        For Each dr As 品別番号マスタ全店Row In poSource

            '2013.08.14 start
            ta取引条件マスタ = New dsDaoTableAdapters.取引条件マスタTableAdapter
            dt取引条件マスタ = New dsDao.取引条件マスタDataTable

            ta百貨店商品コードマスタ = New dsDaoTableAdapters.百貨店商品コードマスタTableAdapter
            dt百貨店商品コードマスタ = New dsDao.百貨店商品コードマスタDataTable

            ta商品マスタ_プロファイル = New dsDaoTableAdapters.商品マスタ_プロファイルTableAdapter
            dt商品マスタ_プロファイル = New dsDao.商品マスタ_プロファイルDataTable
            '2013.08.14 end

            If dr.入力状態区分 = InputType.削除状態 Then
                '2013.08.14 start
                ta取引条件マスタ.FillByDeptTenHin(dt取引条件マスタ, dr.百貨店企業ＧＬＮ, dr.百貨店店舗ＧＬＮ, dr.品別番号)
                ' A non-zero count means the number is still in use there, so the same question is
                ' returned without checking the remaining tables or rows.
                If dt取引条件マスタ.Rows.Count <> 0 Then
                    poResMsg = "rQ1031：削除しようとしている品別番号は、百貨店商品コードマスタまたは取引条件コードマスタまたは小売別商品マスタで使用されています。" & vbCrLf & "削除した場合は、使用しているマスタからも削除されます。" & vbCrLf & "よろしいですか？"
                    Return poResMsg
                End If
                ta百貨店商品コードマスタ.FillByDeptTenHin(dt百貨店商品コードマスタ, dr.百貨店企業ＧＬＮ, dr.百貨店店舗ＧＬＮ, dr.品別番号)
                If dt百貨店商品コードマスタ.Rows.Count <> 0 Then
                    poResMsg = "rQ1031：削除しようとしている品別番号は、百貨店商品コードマスタまたは取引条件コードマスタまたは小売別商品マスタで使用されています。" & vbCrLf & "削除した場合は、使用しているマスタからも削除されます。" & vbCrLf & "よろしいですか？"
                    Return poResMsg
                End If
                ta商品マスタ_プロファイル.FillByDeptTenHin(dt商品マスタ_プロファイル, dr.百貨店企業ＧＬＮ, dr.百貨店店舗ＧＬＮ, dr.品別番号)
                If dt商品マスタ_プロファイル.Rows.Count <> 0 Then
                    poResMsg = "rQ1031：削除しようとしている品別番号は、百貨店商品コードマスタまたは取引条件コードマスタまたは小売別商品マスタで使用されています。" & vbCrLf & "削除した場合は、使用しているマスタからも削除されます。" & vbCrLf & "よろしいですか？"
                    Return poResMsg
                End If
                '2013.08.14 end
            End If
        Next
        ' Reached only when no deleted row is used in any of the three tables.
        Return poResMsg
    End Function
#End Region
End Class
