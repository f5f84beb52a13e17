' Maintains one retailer's store records in a GrapeCity MultiRow grid bound to a typed 百貨店情報マスタ
' DataTable. PfGetFormInputModel packs the selected retailer and the bound table into a
' clsMainModel. That model goes through clsCheckBus and then clsSearchBus or clsUpdateBus, and
' PsViewModel binds the search result back to the grid. Each row carries an input state (入力状態区分)
' that the handlers move between 更新前, 通常, 新規 and 削除済み. Grid colours and the read-only GLN cell are
' recomputed from that state through clsMultirowUtil.CsChangeStyle and SetRowReadOnly. Row
' validation checks for duplicates, then moves a deleted row with the same GLN off 主キー補助 1 through
' PsMatchDeletedRow before checking again.
Imports OBDATEC.FW.frmBase
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo

'******************************************************************************
'*  処理名        : 店舗マスタ
'*
'*  ソース名      : frmMain.vb
'*  Ver           : 
'*  機能概要      ：
'*　説明          : View
'-----------------------------------------------------------------------------
'*
'*  作成日時      : 
'-----------------------------------------------------------------------------
'*  更新日時      : 2014/9/9
'*　更新内容      : #51566 店舗マスタ閾値チェック対応
'-----------------------------------------------------------------------------
'*
'******************************************************************************
Public Class frmMain

#Region "変数"

    '***********************************************************************************************
    '   メンバ定数宣言
    '***********************************************************************************************
    ''' <summary>Grid選択チェック列名</summary>
    Private Const C_選択 As String = "Mrc_Sentaku"
    ''' <summary>Grid店舗コード列名</summary>
    Private Const C_店舗コード As String = "Mrt_TenpoCd"

    ''' <summary>Grid店舗GLN列名</summary>
    Private Const C_店舗GLN As String = "Mrt_TenpoGLN"

    ''' <summary>Grid店舗名称列名</summary>
    Private Const C_店舗名称 As String = "Mrl_TenpoNM"

    ''' <summary>Grid店舗略称名称列名</summary>
    Private Const C_店舗略称名称 As String = "Mrl_TenpoSNM"

    ''' <summary>Grid納品場所列名</summary>
    Private Const C_納品場所 As String = "Mrc_NouhinBasyo"

    '***********************************************************************************************
    '   メンバー変数宣言
    '***********************************************************************************************
    ''' <summary>Grid設定用Type</summary>
    Private moGridSource As clsMainModel = Nothing

    ''' <summary>削除対象行</summary>
    Private moRemoveRow As dsDao.百貨店情報マスタRow = Nothing

    ''' <summary>削除対象行Index</summary>
    Private moRowIndex As Integer = -1

    ''' <summary>最後に処理したレコードのコピー</summary>
    Private mdrLastProc As dsDao.百貨店情報マスタRow = Nothing

#End Region

#Region "メソッド"


#Region "コンストラクタ"

    '******************************************************************************
    '概　要：コンストラクタ
    '詳　細：
    '戻り値：-
    '備　考：
    '******************************************************************************
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        setTitle("店舗情報登録")

    End Sub

#End Region

#Region "イベント"


    '********************************************************************************
    '機能概要：検索ボタンイベント
    '詳細　　：
    '戻り値　：
    '備考　　：
    '*******************************************************************************
    Private Sub Btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Search.Click

        ' Logs the button press and then runs the check-and-search sequence in ExecSearch.
        Try
            'ボタンログ
            WriteBtnPushLog(sender, False)

            '検索処理を行う
            ExecSearch()
        Catch ex As Exception

            ' Exceptions are shown in a dialog rather than escaping the event handler, so the form
            ' stays open after a failed search.
            Call CsShowExceptionMessage(ex)

        End Try
    End Sub

    '********************************************************************************
    '機能概要：確定ボタンイベント
    '詳細　　：
    '戻り値　：
    '備考　　：
    '*******************************************************************************
    Private Sub Btn_Deside_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Deside.Click

        'チェックBUS 
        Dim loCheckBus As clsCheckBus = Nothing
        ' Confirming validates in 確定 mode, shows the checker's messages and asks the user. It then
        ' passes the checker's model, not the raw form model, to clsUpdateBus.
        Dim loModel As clsMainModel = Nothing

        Try
            'ボタンログ
            WriteBtnPushLog(sender, False)

            'モデル取得
            loModel = PfGetFormInputModel()

            'バリデートチェックを行う
            'DaoParamを生成
            loCheckBus = New clsCheckBus(loModel, E_Mode.確定)

            'チェック処理実行
            loCheckBus.CsActionBus()

            'モデルに設定されているエラーを表示
            If Me.CsShowModelMsg(loCheckBus.Model) <> Windows.Forms.DialogResult.OK Then
                ' Any result other than OK from showing the checker's messages ends the confirm
                ' before anything is updated.
                Exit Sub
            End If

            'ユーザー問い合わせ(処理を行っても宜しいですか？)
            If Me.CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = Windows.Forms.DialogResult.Cancel Then
                ' Only Cancel aborts; any other answer goes on to the update.
                Exit Sub
            End If

            '更新バスを生成します。 
            Dim loUpBus As New clsUpdateBus(loCheckBus.Model)
            'UpdateBusを呼び出します。
            loUpBus.CsActionBus()

            '確定処理終了のメッセージを出力する
            Me.CsShowInfomationMessage("rI1005：確定処理が終了しました。", String.Empty)

            ' After a successful update the grid is unbound rather than refreshed, so the user
            ' must search again to see the saved rows. Turning off AllowUserToAddRows stops a
            ' blank add-row from appearing on the empty grid.
            Me.Tbl_Tenpo.DataSource = Nothing
            Me.Tbl_Tenpo.AllowUserToAddRows = False

        Catch ex As Exception

            Call CsShowExceptionMessage(ex)

        End Try

    End Sub


    '********************************************************************************
    '機能概要：削除ボタンイベント
    '詳細　　：
    '戻り値　：
    '備考　　：
    '*******************************************************************************
    Private Sub Btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Delete.Click

        ' Deletion works in two passes. Selected rows in state 新規 are collected and removed from
        ' the DataTable, while other selected rows are only flagged 削除済み and stay in the table.
        ' Removal waits for a second loop because removing rows from the table inside the For Each
        ' over it would invalidate the enumerator.
        Dim loTable As dsDao.百貨店情報マスタDataTable = Nothing
        Dim loRemoveTable As List(Of dsDao.百貨店情報マスタRow) = Nothing
        ' Stays True unless at least one row that is not already deleted has its 選択 box ticked.
        Dim bNothing As Boolean = True

        Try

            'ボタンログ
            WriteBtnPushLog(sender, False)
            ' There is no bound table before the first search or after a confirm, so there is
            ' nothing to delete.
            If Me.Tbl_Tenpo.DataSource Is Nothing Then
                Exit Sub
            End If

            loTable = DirectCast(Tbl_Tenpo.DataSource, dsDao.百貨店情報マスタDataTable)
            loRemoveTable = New List(Of dsDao.百貨店情報マスタRow)

            'チェック対象の確認
            For Each loRow As dsDao.百貨店情報マスタRow In loTable

                ' The Is選択Null test must come before reading 選択, because reading a DBNull column
                ' on a typed row throws. AndAlso keeps that read from happening.
                If (loRow.入力状態区分 <> E_DC入力状態.削除済み AndAlso Not loRow.Is選択Null) Then

                    If (loRow.選択) Then
                        bNothing = False

                        If (loRow.入力状態区分 = E_DC入力状態.新規) Then
                            loRemoveTable.Add(loRow)
                        Else
                            ' Existing rows are only flagged, so they keep their place in the
                            ' table and a later update can see them as deleted.
                            loRow.入力状態区分 = E_DC入力状態.削除済み
                        End If
                    End If
                End If
            Next

            ' The message is shown but execution goes on; with nothing collected the removal loop
            ' does nothing and the grid is simply restyled.
            If (bNothing) Then
                '削除対象のデータをチェックしてください。
                Me.CsShowErrMessage("rC1502：削除対象のデータをチェックしてください。", String.Empty)
            End If

            '削除対象行が存在する場合
            For Each loRemoveRow As dsDao.百貨店情報マスタRow In loRemoveTable
                loTable.Remove百貨店情報マスタRow(loRemoveRow)
            Next

            ' Background colours are recomputed from each row's bound state, so flagged and
            ' removed rows change appearance at once.
            clsMultirowUtil.CsChangeStyle(Me.Tbl_Tenpo)

            ' While AllowUserToAddRows is on, the last grid row is the add-row; its 選択 box stays
            ' disabled, as set in RowsAdded.
            Me.Tbl_Tenpo.Rows.Last.Cells(C_選択).Enabled = False


        Catch ex As Exception

            Call CsShowExceptionMessage(ex)

        End Try

    End Sub

    '****************************************************************************
    'ｳｨﾝﾄﾞｳ閉じるボタン押下時ｲﾍﾞﾝﾄ
    Protected Overrides Function CsCheckCloseBtn() As DialogResult

        ' Runs when the window close button is pressed. The checker in 閉じる mode puts any message,
        ' such as a pending-change warning, into ModelMsg. The base form gets OK when there is no
        ' message and the user's answer otherwise. Unlike the button handlers, exceptions here are
        ' not caught.
        Dim loModel As clsMainModel = Nothing
        Dim loCheckBus As clsCheckBus
        Dim loDialogResult As DialogResult = Windows.Forms.DialogResult.OK

        'モデル取得
        loModel = PfGetFormInputModel()

        'バリデートチェックを行う
        'DaoParamを生成
        loCheckBus = New clsCheckBus(loModel, E_Mode.閉じる)
        'チェック処理実行
        loCheckBus.CsActionBus()

        '変更がある場合、メッセージを表示する
        If loCheckBus.Model.ModelMsg <> String.Empty Then
            loDialogResult = Me.CsShowQuestionMessage(loCheckBus.Model.ModelMsg, String.Empty)
        End If

        Return loDialogResult

    End Function

    '******************************************************************************
    '機能　：Gridの行が他の行と同一であるか確認します。
    '詳細　：
    '備考　：
    '******************************************************************************
    Private Sub Tbl_Tenpo_RowValidating(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellCancelEventArgs) Handles Tbl_Tenpo.RowValidating
        ' Runs before focus leaves an edited row; setting e.Cancel rejects leaving the row. The
        ' sequence is a duplicate check, a copy of the row's values, renumbering of a matching
        ' deleted row, locking of GLN cells and a second duplicate check.
        Try
            Dim loTable As dsDao.百貨店情報マスタDataTable = Nothing
            '重複行チェック文字
            Dim strChk As String = String.Empty
            '対象行index
            Dim intRowIndex As Integer = e.RowIndex
            Dim loRow = Tbl_Tenpo.Rows(e.RowIndex)
            Dim loDrvTemp As dsDao.百貨店情報マスタRow = Nothing

            If Tbl_Tenpo.DataSource Is Nothing Then
                Return
            End If

            ' PfGetBindRow is called only for its checks; its result is not kept.
            loTable = DirectCast(Tbl_Tenpo.DataSource, dsDao.百貨店情報マスタDataTable)
            Call PfGetBindRow(loRow)

            '主キーを取得 
            Dim loKeys = loTable.PrimaryKey
            '主キーを一時的に解除
            loTable.PrimaryKey = Nothing

            ' The check runs with the table's PrimaryKey cleared, so no unique key constraint is
            ' enforced while it runs. The saved key array is put back right after. A non-empty
            ' result is the error message to show.
            strChk = clsMultirowUtil.CheckErrBindingSource(loRow)

            '元に戻す
            loTable.PrimaryKey = loKeys

            If (String.IsNullOrEmpty(strChk) = False) Then
                Call Me.CsShowErrMessage(strChk, String.Empty)
                e.Cancel = True
                Return
            End If

            ' New百貨店情報マスタRow creates a detached row that is not added to the table. It holds a
            ' string copy of the five edited cells as the last processed record.
            Me.mdrLastProc = loTable.New百貨店情報マスタRow
            With Me.mdrLastProc
                '選択後Dataを設定
                .百貨店店舗ＧＬＮ = clsMultirowUtil.GetCellValToString(loRow.Cells(C_店舗GLN))
                .百貨店店舗コード = clsMultirowUtil.GetCellValToString(loRow.Cells(C_店舗コード))
                .百貨店店舗名 = clsMultirowUtil.GetCellValToString(loRow.Cells(C_店舗名称))
                .百貨店店舗略称名 = clsMultirowUtil.GetCellValToString(loRow.Cells(C_店舗略称名称))
                .納品場所ＧＬＮ = clsMultirowUtil.GetCellValToString(loRow.Cells(C_納品場所))

            End With

            '直前に削除した行の主キー補助を変更する
            Call PsMatchDeletedRow(e.RowIndex)

            ' Re-locks GLN cells, because PsMatchDeletedRow may have just moved this row to 通常.
            SetRowReadOnly()

            '再度、重複チェックを行う
            strChk = clsMultirowUtil.CheckErrBindingSource(loRow)
            ' The second check runs with the primary key restored and after any renumbering, so an
            ' error here also keeps the user on the row.
            If (String.IsNullOrEmpty(strChk) = False) Then
                Call Me.CsShowErrMessage(strChk, String.Empty)
                e.Cancel = True
                Return
            End If

        Catch ex As Exception
            Call CsShowExceptionMessage(ex)

        End Try
    End Sub

    '******************************************************************************
    '機能　：行が他の行と同一でないことが確認されるとき、発生します。
    '詳細　：
    '備考　：
    '******************************************************************************
    Private Sub Tbl_Tenpo_RowValidated(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_Tenpo.RowValidated

        ' The second If is always true when reached, so a validated existing row always gets its
        ' 選択 box enabled. The add-row's box stays disabled.
        Try

            '追加行の場合
            If Me.Tbl_Tenpo.Rows(e.RowIndex).IsNewRow = True Then
                Exit Sub
            End If

            '追加行以外の場合
            If Me.Tbl_Tenpo.Rows(e.RowIndex).IsNewRow = False Then
                Me.Tbl_Tenpo.Rows(e.RowIndex)(C_選択).Enabled = True
            End If

        Catch ex As Exception

            Call CsShowExceptionMessage(ex)

        End Try

    End Sub
    '******************************************************************************
    '機能　：行が追加されるときに発生します。
    '詳細　：
    '      ：
    '      ：
    '戻り値：
    '備考　：
    '******************************************************************************
    Private Sub Tbl_Tenpo_RowsAdded(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.RowsAddedEventArgs) Handles Tbl_Tenpo.RowsAdded

        Try

            ' Rows start with 選択 disabled, so a row cannot be ticked for deletion until it has
            ' passed validation in RowValidated.
            Me.Tbl_Tenpo.Rows(e.RowIndex).Cells(C_選択).Enabled = False

        Catch ex As Exception

            Call CsShowExceptionMessage(ex)

        End Try

    End Sub

    '******************************************************************************
    '機能　：セル内容が変更されるとき、発生します。
    '詳細　：
    '      ：
    '      ：
    '戻り値：
    '備考　：
    '******************************************************************************
    Private Sub Tbl_Tenpo_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_Tenpo.CellValueChanged

        ' An edit to any cell except 選択 on a row in state 更新前 moves it to 通常 and restyles the
        ' grid. The checkbox is excluded so that ticking a row for deletion does not count as an
        ' edit. Unbound rows, such as the add-row, and rows with a null state are ignored.
        Dim loRegist As dsDao.百貨店情報マスタRow = Nothing

        Try
            'バインドされた行の情報を取得する
            loRegist = PfGetBindRow(Me.Tbl_Tenpo.Rows(e.RowIndex))
            If loRegist Is Nothing Then
                Exit Sub
            End If

            If loRegist.Is入力状態区分Null Then
                Exit Sub
            End If

            '選択チェックボックスが変更されたとき
            If e.CellName = C_選択 Then
                Exit Sub

            ElseIf loRegist.入力状態区分 = E_DC入力状態.更新前 Then
                '登録状態を更新済にする
                loRegist.入力状態区分 = E_DC入力状態.通常

                '設定されたバインド情報から背景色を設定する
                clsMultirowUtil.CsChangeStyle(Me.Tbl_Tenpo)

            End If
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try

    End Sub

    '******************************************************************************
    '機能　：フォームロード
    '詳細　：
    '備考　：
    '******************************************************************************
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On load, focus goes to the retailer combo, the first input needed for a search.
        Try
            'カーソルを小売に移動する
            Cmb_Dept.Focus()

        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try

    End Sub
#End Region

#Region "ロジック"


    '********************************************************************************
    '概要　：検索用画面の入力項目からFormModelに設定する
    '引数　：無し
    '戻り値：FormModel
    '備考　：
    '*******************************************************************************
    Private Function PfGetFormInputModel() As clsMainModel

        ' A fresh model is built on every call. TenpoList refers to the bound DataTable itself, so
        ' checks and updates work on the rows the grid shows. DeptGLN keeps its default when no
        ' retailer is selected.
        Dim loRet As New clsMainModel

        '小売
        If Me.Cmb_Dept.SelectedValue IsNot Nothing And _
            Not IsDBNull(Me.Cmb_Dept.SelectedIndex) Then

            loRet.DeptGLN = Me.Cmb_Dept.SelectedValue.ToString
        End If

        If Me.Tbl_Tenpo.DataSource IsNot Nothing Then
            loRet.TenpoList = DirectCast(Me.Tbl_Tenpo.DataSource, dsDao.百貨店情報マスタDataTable)
        End If

        Return loRet

    End Function

    '********************************************************************************
    '概要　：FormModelの条件を画面に設定する
    '引数　：clsMainModel
    '戻り値：無し
    '備考　：
    '*******************************************************************************
    Private Sub PsViewModel(ByVal poModel As clsMainModel)

        ' Add-rows are switched off before rebinding and switched back on only when a list came
        ' back. Before that, the template's 納品場所 cell is initialised for the selected retailer and
        ' its row colour is set to the new-input colour. The template is assigned back so that
        ' these changes take effect.
        Dim ltpl As GrapeCity.Win.MultiRow.Template = Nothing

        If Not String.IsNullOrEmpty(poModel.DeptGLN) Then
            Me.Cmb_Dept.SelectedValue = poModel.DeptGLN
        End If

        Me.Tbl_Tenpo.AllowUserToAddRows = False
        ' A Nothing list unbinds the grid, leaving it empty with no add-row.
        Me.Tbl_Tenpo.DataSource = poModel.TenpoList

        If poModel.TenpoList IsNot Nothing Then
            ltpl = Me.Tbl_Tenpo.Template

            '追加行の色
            DirectCast(ltpl.Row.Cells(C_納品場所), OBDATEC.UserControll.Tcl_Cmb_NouhinBasyo).init(Me.Cmb_Dept.SelectedValue.ToString())
            ltpl.Row.BackColor = clsSystemConst.C_新規入力色

            Me.Tbl_Tenpo.Template = ltpl
            Me.Tbl_Tenpo.AllowUserToAddRows = True
        End If


        '設定されたバインド情報から背景色を設定する
        clsMultirowUtil.CsChangeStyle(Me.Tbl_Tenpo)

        ' Styling and locking run after binding because both read each row's bound input state.
        SetRowReadOnly()

    End Sub

    '********************************************************************************
    '機能概要：指定行のデータベース情報を取得する
    '詳細　　：
    '戻り値　：dsDao.百貨店情報マスタRow
    '備考　　：
    '*******************************************************************************
    Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As dsDao.百貨店情報マスタRow


        ' Null rows and rows with no bound item, such as the add-row, give Nothing, and every
        ' caller checks for it.
        If poGcRow Is Nothing Then Return Nothing
        If poGcRow.DataBoundItem Is Nothing Then Return Nothing

        ' Binding to a DataTable yields DataRowView items, so the underlying typed row is returned
        ' and edits through it reach the table directly.
        Return DirectCast(DirectCast(poGcRow.DataBoundItem, Data.DataRowView).Row, dsDao.百貨店情報マスタRow)

    End Function

    '********************************************************************************
    '機能概要：直前に削除した行の主キー補助を変更する
    '詳細　　：
    '戻り値　：無し
    '備考　　：
    '*******************************************************************************
    Private Sub PsMatchDeletedRow(ByVal piRowIndex As Integer)

        ' Looks for a deleted row whose GLN matches the edited row and whose 主キー補助 is still 1.
        ' That row gets the table's highest 主キー補助 for that GLN plus one, and the edited row
        ' becomes 通常 with its 選択 box enabled. Example: a deleted row X/1 and an edited row X/1
        ' give a highest value of 1, so the deleted row becomes X/2. Only the first match changes.
        Dim loTable As dsDao.百貨店情報マスタDataTable = Nothing
        Dim loRowTemp As GrapeCity.Win.MultiRow.Row = Nothing
        Dim loRegistRow As dsDao.百貨店情報マスタRow = Nothing


        Dim lsTenpoGLN As String = String.Empty
        Dim lsOrderNo As String = String.Empty
        Dim lsOrderKey As String = String.Empty

        ' Both fields are reset on every call, before any early exit.
        Me.moRemoveRow = Nothing
        Me.moRowIndex = -1

        '対象データがある場合
        If Me.Tbl_Tenpo.DataSource IsNot Nothing Then

            loRegistRow = PfGetBindRow(Me.Tbl_Tenpo.Rows(piRowIndex))
            If loRegistRow Is Nothing Then
                Exit Sub
            End If

            ' A row with no input state cannot be compared, so it is left unchanged.
            If loRegistRow.Is入力状態区分Null Then
                Exit Sub
            End If

            'データの登録状態が削除済以外の場合
            If loRegistRow.入力状態区分 <> E_DC入力状態.削除済み Then

                loTable = DirectCast(Me.Tbl_Tenpo.DataSource, dsDao.百貨店情報マスタDataTable)

                loRowTemp = Me.Tbl_Tenpo.Rows(piRowIndex)

                With loRowTemp

                    lsTenpoGLN = clsMultirowUtil.GetCellValToString(.Cells(C_店舗GLN))

                    ' A blank GLN cannot match any row, so there is nothing to renumber.
                    If String.IsNullOrEmpty(lsTenpoGLN) Then
                        Exit Sub
                    End If

                    '同じ店舗ＧＬＮのデータを検索する
                    For Each loRow As dsDao.百貨店情報マスタRow In loTable.Rows

                        ' The highest value is taken by Table.Select with 主キー補助 DESC over every
                        ' row with that GLN, whatever its state, including the edited row. Single
                        ' quotes in the GLN are doubled to escape them in the filter expression.
                        If loRow.入力状態区分 = E_DC入力状態.削除済み And _
                            loRow.百貨店店舗ＧＬＮ = lsTenpoGLN And loRow.主キー補助 = 1 Then

                            '最大の主キー補助を取得
                            Dim lsMaxOrderNum As String = loTable.Select(String.Format("百貨店店舗ＧＬＮ = '{0}'", lsTenpoGLN.Replace("'", "''")), "主キー補助 DESC")(0)("主キー補助").ToString()

                            '最大の主キー補助 + 1 を設定する
                            loRow.主キー補助 = Integer.Parse(lsMaxOrderNum) + 1
                            '登録状態をセットする
                            loRegistRow.入力状態区分 = E_DC入力状態.通常
                            '再度「選択」チェックボックスを有効にする
                            .Cells(C_選択).Enabled = True

                            '見つかった時点で処理終了
                            Exit Sub

                        End If
                    Next

                End With

            End If

        End If

    End Sub

    '********************************************************************************
    '機能　　：有効行と削除行を判断し
    '        ：Rows.ReadOnly をセットする
    '戻り値　：無し
    '備考　　：
    '*******************************************************************************
    Private Sub SetRowReadOnly()

        ' Each bound row in state 更新前 or 通常 gets its GLN cell made read-only; new rows keep GLN
        ' editable. The state is read as an Integer for the comparison. Cells are only ever locked
        ' here, never unlocked.
        Dim loTable As dsDao.百貨店情報マスタRow = Nothing
        Dim liLockFlg As Integer = 0

        For Each loRow As GrapeCity.Win.MultiRow.Row In Tbl_Tenpo.Rows

            loTable = PfGetBindRow(loRow)

            If loTable IsNot Nothing Then

                liLockFlg = loTable.入力状態区分

                If liLockFlg = E_DC入力状態.更新前 Or liLockFlg = E_DC入力状態.通常 Then

                    clsMultirowUtil.CsSetReadOnly(loRow.Cells(C_店舗GLN), True)

                End If

            End If

        Next

    End Sub

#End Region

#Region "検索ロジック"

    '********************************************************************************
    '機能　　：検索ボタン押下時の具体処理を行います。
    '戻り値　：無し
    '備考　　：
    '*******************************************************************************
    Private Sub ExecSearch()

        ' Search validates the form model in 検索 mode and stops unless the message display returns
        ' OK. Then clsSearchBus runs on the same form model, and its result model is shown through
        ' PsViewModel.
        Dim loModel As clsMainModel = Nothing
        Dim loSearchBus As clsSearchBus = Nothing
        Dim loCheckBus As clsCheckBus = Nothing

        'モデル取得
        loModel = PfGetFormInputModel()

        '入力チェック
        'DaoParamを生成
        loCheckBus = New clsCheckBus(loModel, E_Mode.検索)
        'チェック処理実行
        loCheckBus.CsActionBus()
        'モデルに設定されているエラーを表示
        If Me.CsShowModelMsg(loCheckBus.Model) <> DialogResult.OK Then
            Exit Sub
        End If

        'SearchBusの生成
        loSearchBus = New clsSearchBus(loModel)
        'SearchBusの実行
        loSearchBus.CsActionBus()

        'Model情報を画面に設定
        Call PsViewModel(loSearchBus.Model)
    End Sub

#End Region

#End Region

End Class
