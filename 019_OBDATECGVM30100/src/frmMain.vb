' Drives the colour master view/entry screen: it loads colour rows into a MultiRow grid, tracks
' each row's edit state, and writes the changes back on confirm. Each row's 入力状態区分 follows the
' transitions coded here: -1 becomes 0 when a cell is edited; a selected row in state 1 is removed
' on delete, while other states become 2. SetLoadDisply is the single load path, used at startup
' and after a successful confirm. The RowsAdded, RowValidating and RowValidated handlers together
' gate the select checkbox and validate required codes. Confirm and close both pass the bound
' DataTable to clsCheckBus, with mode 1 and mode 2 respectively.
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo
Imports GrapeCity.Win.MultiRow

''' <summary>
''' カラー照会/登録画面
''' </summary>
''' <remarks></remarks>
Public Class frmMain

    Private mdrLastProc As dsDao.カラーマスタRow = Nothing

    ''' <summary>
    ''' Cell names from the grid template, used to address cells by name in the event handlers
    ''' below.
    ''' </summary>
    Private Const C_選択 As String = "Mrc_Sentaku"
    Private Const C_メーカーカラーコード As String = "Mrt_MColorCd"
    Private Const C_カラー名称 As String = "Mrt_ColorName"
    Private Const C_カラー名称半角カナ As String = "Mrt_ColorNHK"
    Private Const C_標準カラーコード As String = "Mrt_HColorCd"

    ''' <summary>コンストラクタ</summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        setTitle("カラーマスタ照会/登録")

    End Sub

    ''' <summary>画面表示時処理</summary>
    ''' <remarks></remarks>
    Private Sub frmColor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oNew_Template As GrapeCity.Win.MultiRow.Template = Nothing

        Try

            ' The row back colour is changed on the template, and the template is then assigned
            ' back to the grid so the change is applied. This is done before data is loaded.
            oNew_Template = Tbl_ColorList.Template
            oNew_Template.Row.BackColor = clsSystemConst.C_新規入力色
            Tbl_ColorList.Template = oNew_Template

            Call SetLoadDisply()

        Catch ex As Exception

            Call CsShowExceptionMessage(ex)

        End Try

    End Sub

    ''' <summary>削除ボタン押下時処理</summary>
    ''' <remarks></remarks>
    Private Sub Btn_ColorDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ColorDelete.Click

        Dim odatRes As dsDao.カラーマスタDataTable = Nothing
        Dim iChk_Checked As Integer = 0
        Dim oColDel As New List(Of dsDao.カラーマスタRow)

        Try

            Call WriteBtnPushLog(sender, False)

            ' If no search has bound a table yet, there is nothing to delete.
            If Tbl_ColorList.DataSource Is Nothing Then
                Exit Sub
            End If

            odatRes = CType(Tbl_ColorList.DataSource, dsDao.カラーマスタDataTable)
            Dim drEdit As dsDao.カラーマスタRow = Nothing
            Dim drBind As dsDao.カラーマスタRow = Nothing

            ' Rows in state 1 are only collected here and removed after the loop, because removing
            ' rows from the table while enumerating it would break the For Each. Other selected
            ' rows stay in the table and are marked 2 so the confirm step can act on them; rows
            ' already in state 2 are skipped.
            For Each drEdit In odatRes
                If drEdit.Is選択Null = False Then

                    If drEdit.選択 AndAlso drEdit.入力状態区分 <> 2 Then
                        If drEdit.入力状態区分 = 1 Then
                            oColDel.Add(drEdit)
                        Else
                            drEdit.入力状態区分 = 2
                        End If
                        iChk_Checked = 1
                    End If
                End If
            Next

            For Each drBind In oColDel
                odatRes.RemoveカラーマスタRow(drBind)
            Next

            ' The warning only appears when no selected row qualified. Rows already in state 2 do
            ' not count as selected.
            If iChk_Checked = 0 Then
                Call CsShowWarningMessage("rC1502：削除対象のデータをチェックしてください。", String.Empty)
                Exit Sub
            End If

            ' Restyles the grid so that rows which changed state show the new state's look.
            clsMultirowUtil.CsChangeStyle(Tbl_ColorList)

        Catch ex As Exception

            Call CsShowExceptionMessage(ex)

        End Try

    End Sub

    ''' <summary>確定ボタン押下時処理</summary>
    ''' <remarks></remarks>
    Private Sub Btn_ColorInput_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ColorInput.Click

        Dim oModel As clsMainModel = Nothing
        Dim oCheck As clsCheckBus = Nothing

        Try

            Call WriteBtnPushLog(sender, False)

            '確定処理
            oModel = PfGetFormInputModel()
            ' Mode 1 runs the confirm-time checks. The update bus runs only if the check messages
            ' are accepted and the user then confirms the question.
            oCheck = New clsCheckBus(oModel, 1)
            oCheck.CsActionBus()
            If CsShowModelMsg(oCheck.Model) = DialogResult.OK Then

                If CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = DialogResult.Cancel Then
                    Exit Sub
                End If

                Dim oInput As New clsInputBus(oModel)
                oInput.CsActionBus()

                'インフォメーションメッセージ表示
                Call CsShowInfomationMessage("rI1005：確定処理が終了しました。", String.Empty)
                ' Reloads from a fresh search so the grid reflects the stored data and the new
                ' states.
                Call SetLoadDisply()
            End If

        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>セルの値が変更された時の処理</summary>
    ''' <remarks></remarks>
    Private Sub Tbl_ColorList_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_ColorList.CellValueChanged

        Dim odrEdit As dsDao.カラーマスタRow = Nothing
        Try

            ' The bound row is looked up before the cell-name test. For the uncommitted new row it
            ' is Nothing.
            odrEdit = PfGetBindRow(Tbl_ColorList.Rows(e.RowIndex))

            ' Ticking the select checkbox is not an edit, so it must not move an untouched row out
            ' of state -1.
            If e.CellName = C_選択 Then
                Exit Sub
            End If

            If odrEdit Is Nothing Then
                Exit Sub
            End If

            ' Only the first edit of an untouched row changes its state. Rows in states 1 and 2
            ' keep their state.
            If odrEdit.入力状態区分 = -1 Then
                odrEdit.入力状態区分 = 0
                clsMultirowUtil.CsChangeStyle(Tbl_ColorList)
            End If

        Catch ex As Exception
            'エラーメッセージ
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>バインドされたデータを取得する</summary>
    ''' <param name="poGcRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As dsDao.カラーマスタRow
        If poGcRow Is Nothing Then
            Return Nothing
        End If

        ' The grid's placeholder new row has no DataBoundItem, so callers get Nothing for it and
        ' must handle that.
        If poGcRow.DataBoundItem Is Nothing Then
            Return Nothing
        End If
        Return CType(CType(poGcRow.DataBoundItem, DataRowView).Row, dsDao.カラーマスタRow)
    End Function

    ''' <summary>行の制御を行う</summary>
    ''' <remarks></remarks>
    Private Sub SetRowReadOnly()

        Dim drBind As dsDao.カラーマスタRow = Nothing
        Dim iInputSts = 0

        For Each oRows As GrapeCity.Win.MultiRow.Row In Tbl_ColorList.Rows

            drBind = PfGetBindRow(oRows)
            If drBind IsNot Nothing Then

                iInputSts = drBind.入力状態区分

                '既存行は「メーカーカラーコード」を編集不可にする
                If iInputSts = -1 Or iInputSts = 0 Then
                    clsMultirowUtil.CsSetReadOnly(oRows.Cells.Item(C_メーカーカラーコード), True)
                End If

            End If


        Next
    End Sub

    ''' <summary>画面表示処理</summary>
    ''' <remarks></remarks>
    Private Sub SetLoadDisply()

        Dim oModel As clsMainModel = Nothing
        Dim oFirst As clsSerchBus = Nothing

        'ロード中はイベント発動させない
        Tbl_ColorList.AllowUserToAddRows = False

        oModel = New clsMainModel()
        oFirst = New clsSerchBus(oModel)
        oFirst.CsActionBus()

        'マルチローにマッピング
        Tbl_ColorList.DataSource = oFirst.Model.ColorList

        '新規入力行表示可能にする
        Tbl_ColorList.AllowUserToAddRows = True

        'スタイルの設定
        Call clsMultirowUtil.CsChangeStyle(Tbl_ColorList)

        '行の制御を行う
        SetRowReadOnly()

    End Sub

    ''' <summary>新規行追加時処理</summary>
    ''' <remarks></remarks>
    Private Sub Tbl_ColorList_RowsAdded(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.RowsAddedEventArgs) Handles Tbl_ColorList.RowsAdded

        Try

            ' A freshly added row cannot be selected for delete until it has been validated.
            ' Tbl_ColorList_RowValidated re-enables the checkbox.
            Tbl_ColorList.Rows(e.RowIndex).Cells(C_選択).Enabled = False

        Catch ex As Exception

            'エラーメッセージ
            CsShowExceptionMessage(ex)

        End Try

    End Sub

    ''' <summary>行完了時処理</summary>
    ''' <remarks></remarks>
    Private Sub Tbl_ColorList_RowValidated(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_ColorList.RowValidated

        Try
            '新規行以外の選択を可能にする
            If Tbl_ColorList.Rows(e.RowIndex).IsNewRow Then
                Exit Sub
            End If

            Tbl_ColorList.Rows(e.RowIndex).Item(C_選択).Enabled = True

        Catch ex As Exception

            'エラーメッセージ
            CsShowExceptionMessage(ex)

        End Try

    End Sub

    ''' <summary>行確定時処理</summary>
    ''' <remarks></remarks>
    Private Sub Tbl_ColorList_RowValidating(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellCancelEventArgs) Handles Tbl_ColorList.RowValidating

        Dim odatEdit As dsDao.カラーマスタDataTable = Nothing
        Dim oEditRow As GrapeCity.Win.MultiRow.Row = Nothing
        Dim strメーカカラーコード As String = String.Empty
        Dim str標準カラーコード As String = String.Empty
        Dim strカラー名称 As String = String.Empty
        Dim strカラー名称半角カナ As String = String.Empty
        Dim strErrCheck As String = String.Empty
        Dim rowGrid As GrapeCity.Win.MultiRow.Row = Tbl_ColorList.Rows(e.RowIndex)
        Dim dr As dsDao.カラーマスタRow = Nothing

        Try

            'データソースの取得
            odatEdit = CType(Tbl_ColorList.DataSource, dsDao.カラーマスタDataTable)
            'テンプレートの取得
            oEditRow = Tbl_ColorList.Rows(e.RowIndex)
            dr = PfGetBindRow(oEditRow)

            If dr Is Nothing Then
                Exit Sub
            End If

            ' Rows already marked for deletion are not validated, so they never block leaving the
            ' row.
            If dr.入力状態区分 = 2 Then
                '削除済無視
                Exit Sub
            End If


            ' The table's primary key is cleared only for this first binding check and is restored
            ' right after, so the key-dependent renumbering below runs against the real key.
            Dim okey As DataColumn() = odatEdit.PrimaryKey
            odatEdit.PrimaryKey = Nothing
            strErrCheck = clsMultirowUtil.CheckErrBindingSource(rowGrid)
            odatEdit.PrimaryKey = okey
            If Not String.IsNullOrEmpty(strErrCheck) Then
                CsShowErrMessage(strErrCheck, String.Empty)
                e.Cancel = True
                Exit Sub
            End If

            strメーカカラーコード = clsMultirowUtil.GetCellValToString(oEditRow.Cells(C_メーカーカラーコード))
            str標準カラーコード = clsMultirowUtil.GetCellValToString(oEditRow.Cells(C_標準カラーコード))

            strカラー名称 = clsMultirowUtil.GetCellValToString(oEditRow.Cells(C_カラー名称))
            strカラー名称半角カナ = clsMultirowUtil.GetCellValToString(oEditRow.Cells(C_カラー名称半角カナ))

            ' This handles re-entering a code that belongs to a deleted row. It looks for a
            ' deleted row with the same maker code and 主キー補助 = 1. That row is moved to the highest
            ' 主キー補助 found for the code plus one; for example, if the highest is 3, the deleted row
            ' becomes 4. The edited row is then set to state 0 and its checkbox is enabled. Only
            ' the first match is handled.
            For Each drFix As dsDao.カラーマスタRow In odatEdit.Rows

                '削除済の同一コード行がある場合は主キー補助を採番し直す
                If drFix.入力状態区分 = 2 And _
                   drFix.メーカーカラーコード = strメーカカラーコード And _
                   drFix.主キー補助 = 1 Then

                    'rowに最初にヒットしたものの主キーに１を加算
                    '主キーを加算するためには最初にヒットした主キーを取得し１を加算する流れ
                    Dim strO1 = odatEdit.Select(String.Format("メーカーカラーコード = '{0}'", strメーカカラーコード), "主キー補助 DESC")(0)("主キー補助").ToString
                    drFix.主キー補助 = Integer.Parse(strO1) + 1

                    dr.入力状態区分 = 0

                    oEditRow.Cells(C_選択).Enabled = True
                    Exit For
                End If
            Next

            ' Reapplied here because the row may just have changed to state 0, which now locks its
            ' maker colour code.
            Call SetRowReadOnly()

            ' The binding check is run again after the renumbering, this time with the primary key
            ' in place.
            strErrCheck = clsMultirowUtil.CheckErrBindingSource(oEditRow)
            If Not String.IsNullOrEmpty(strErrCheck) Then
                CsShowErrMessage(strErrCheck, String.Empty)
                e.Cancel = True
                Exit Sub
            End If

            '未入力の場合は処理しない
            If strメーカカラーコード = String.Empty And _
                str標準カラーコード = String.Empty And _
                strカラー名称 = String.Empty And _
                strカラー名称半角カナ = String.Empty Then
                Exit Sub
            End If

            ' Values are trimmed, so whitespace-only input counts as missing. The maker code is
            ' checked before the standard code, and only the first missing one is selected and
            ' reported. Cancelling keeps focus on the row.
            If Trim(strメーカカラーコード) = "" Then
                oEditRow.Cells(C_メーカーカラーコード).Selected = True
                oEditRow.Cells(C_カラー名称).Selected = False
                oEditRow.Cells(C_カラー名称半角カナ).Selected = False
                oEditRow.Cells(C_標準カラーコード).Selected = False
                CsShowErrMessage("rE1017：誤った値が指定されています。", String.Empty)
                e.Cancel = True
            ElseIf Trim(str標準カラーコード) = "" Then
                oEditRow.Cells(C_メーカーカラーコード).Selected = False
                oEditRow.Cells(C_カラー名称).Selected = False
                oEditRow.Cells(C_カラー名称半角カナ).Selected = False
                oEditRow.Cells(C_標準カラーコード).Selected = True
                CsShowErrMessage("rE1017：誤った値が指定されています。", String.Empty)
                e.Cancel = True
            End If

        Catch ex As Exception

            'エラーメッセージ
            CsShowExceptionMessage(ex)

        End Try

    End Sub

    ''' <summary>画面入力内容から更新用モデルへの変換</summary>
    ''' <returns>パラメータ</returns>
    ''' <remarks></remarks>
    Private Function PfGetFormInputModel() As clsMainModel
        Dim oModel As New clsMainModel()

        If Tbl_ColorList.DataSource IsNot Nothing Then
            ' The model holds the same DataTable object that the grid is bound to, so the check
            ' and update buses see the grid's current edits and states. If nothing is bound,
            ' ColorList keeps the model's default.
            oModel.ColorList = DirectCast(Tbl_ColorList.DataSource, dsDao.カラーマスタDataTable)
        End If

        Return oModel
    End Function

    ''' <summary>閉じるボタン押下処理</summary>
    ''' <returns>処理対象が元々なかった場合、([キャンセル]閉じるボタン押下時処理実行せず次の処理へ行く場合、([OK]初期メッセージ「閉じてよろしいですか?」を表示し閉じる)</returns>
    ''' <remarks>閉じる確認メッセージを表示する場合実装</remarks>
    Protected Overrides Function CsCheckCloseBtn() As System.Windows.Forms.DialogResult
        Dim oModel As clsMainModel = Nothing
        Dim oCheck As clsCheckBus = Nothing
        Dim oRtn As DialogResult = DialogResult.OK

        oModel = PfGetFormInputModel()
        ' Mode 2 runs the close-time check. If it yields a message, that message is asked as a
        ' question and the user's answer is returned; otherwise closing proceeds with OK.
        oCheck = New clsCheckBus(oModel, 2)
        oCheck.CsActionBus()

        If oCheck.Model.ModelMsg <> String.Empty Then
            oRtn = CsShowQuestionMessage(oCheck.Model.ModelMsg, String.Empty)
        End If

        Return oRtn
    End Function

End Class
