Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 画面名    ：取引条件登録
''' 説明      ：小売・店舗・品別番号を選んで取引条件マスタを一覧し、追加・変更・削除して確定する
''' </summary>
Public Class frmMain

#Region "Field"

    ''' <summary>選択のセル名</summary>
    Private Const MRC_SENTAKU As String = "Mrc_Sentaku"
    ''' <summary>コードのセル名</summary>
    Private Const MRT_CODE As String = "Mrt_TorihikiJokenCd"

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        setTitle("取引条件登録")
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' ロード：小売→店舗→品別番号のコンボボックスをつなぎ、一覧のコンボボックスセルを用意する
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' The combos are linked in company, store, number order, matching the order in which
            ' the search check reports missing selections.
            Cmb_Dept.AddObserver(Cmb_Tenpo)
            Cmb_Tenpo.AddObserver(Cmb_Hinbetsu)

            Dim loTemplate As New tmpTorihikijk
        ' The three combo cells are each initialised on the template before the template is
        ' assigned to the grid.
        DirectCast(loTemplate.Row.Cells("Tcl_Cmb_ShiireKbn"), OBDATEC.UserControll.Tcl_Cmb_SirKbn).Init()
        DirectCast(loTemplate.Row.Cells("Tcl_Cmb_GenkaCalKbn"), OBDATEC.UserControll.Tcl_Cmb_GenkaSansyutsuKbn).Init()
        DirectCast(loTemplate.Row.Cells("Tcl_Cmb_GenkaNyuryokuKbn"), OBDATEC.UserControll.Tcl_Cmb_GenkaInputKbn).Init()
            Tbl_Torihikijk.Template = loTemplate
            ' Adding rows stays off until a search has bound a table; PsViewModel turns it on.
            Tbl_Torihikijk.AllowUserToAddRows = False
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 検索ボタン
    ''' </summary>
    Private Sub Btn_Search_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Search.Click
        Try
            WriteBtnPushLog(sender, False)

            ' Mode 1 checks only the three selections; any answer other than OK to the model
            ' message stops before the database is read.
            Dim loCheckBus As New clsCheckBus(PfGetFormInputModel(), 1)
            loCheckBus.CsActionBus()
            If CsShowModelMsg(loCheckBus.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            ' The checked model carries the selections into the search, which replaces its list
            ' with freshly read rows.
            Dim loSearchBus As New clsSearchBus(loCheckBus.Model)
            loSearchBus.CsActionBus()
            PsViewModel(loSearchBus.Model)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 確定ボタン
    ''' </summary>
    Private Sub Btn_Deside_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Decide.Click
        Try
            WriteBtnPushLog(sender, False)

            Dim loModel As clsMainModel = PfGetFormInputModel()
            ' Before any search there is nothing to save, so the button does nothing.
            If loModel.TorihikiList Is Nothing Then
                Exit Sub
            End If
            '入力中の行も検証して一覧に加える（通らなければ確定しない）
            If Not Me.ValidateChildren() Then
                Exit Sub
            End If

            ' The model wraps the grid's own table, so the check sees the rows exactly as the grid
            ' holds them.
            Dim loCheckBus As New clsCheckBus(loModel, 2)
            loCheckBus.CsActionBus()
            If CsShowModelMsg(loCheckBus.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            ' Cancel at the confirmation stops with nothing written.
            If CsShowQuestionMessage(clsQuestionMessage.rQ1001, String.Empty) = DialogResult.Cancel Then
                Exit Sub
            End If

            Dim loUpdateBus As New clsUpdateBus(loCheckBus.Model)
            ' On an exception the form shows it and the grid stays bound to the unsaved table,
            ' with the row states intact.
            loUpdateBus.CsActionBus()

            CsShowInfomationMessage(clsInformationMessage.rI1005, String.Empty)
            ' Rebinding is needed because the save replaced the model's list with a reloaded
            ' table.
            PsViewModel(loUpdateBus.Model)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 削除ボタン：選択した行のうち、新規行は一覧から除き、登録済の行は削除（2）にする
    ''' </summary>
    Private Sub Btn_Delete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Delete.Click
        Try
            WriteBtnPushLog(sender, False)

            If Tbl_Torihikijk.DataSource Is Nothing Then
                Exit Sub
            End If

            Dim loTable As dsDao.取引条件マスタDataTable = DirectCast(Tbl_Torihikijk.DataSource, dsDao.取引条件マスタDataTable)
            Dim loRemove As New List(Of dsDao.取引条件マスタRow)
            Dim lbSelected As Boolean = False
            ' For each ticked row not yet marked 2, new rows (1) are collected for removal and the
            ' rest become 2; e.g. a ticked loaded row becomes 2, a ticked new row leaves the
            ' table, and an unticked changed row stays 0.
            For Each loRow As dsDao.取引条件マスタRow In loTable
                If loRow.入力状態区分 <> 2 AndAlso Not loRow.Is選択Null AndAlso loRow.選択 Then
                    lbSelected = True
                    If loRow.入力状態区分 = 1 Then
                        loRemove.Add(loRow)
                    Else
                        loRow.入力状態区分 = 2
                    End If
                End If
            Next
            ' Removal happens after the loop, because removing rows from the table while it is
            ' being enumerated would break the enumeration.
            For Each loRow As dsDao.取引条件マスタRow In loRemove
                loTable.Remove取引条件マスタRow(loRow)
            Next

            ' No tick on any unmarked row means no row was changed; only the warning is shown.
            If Not lbSelected Then
                CsShowErrMessage(clsWarningMessage.rC1502, String.Empty)
                Exit Sub
            End If
            ' The grid styling is refreshed after the row states have changed.
            clsMultirowUtil.CsChangeStyle(Tbl_Torihikijk)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' セルの値が変わったとき：読み込んだままの行を変更（0）にする（選択のチェックは除く）
    ''' </summary>
    Private Sub Grid_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_Torihikijk.CellValueChanged
        Try
            ' PfGetBindRow returns Nothing for a grid row with no bound data row, and such rows
            ' are ignored.
            Dim loRow As dsDao.取引条件マスタRow = PfGetBindRow(Tbl_Torihikijk.Rows(e.RowIndex))
            ' Ticking the selection cell is not an edit; the close check reports ticks separately
            ' through PfIsExistCheckedRow.
            If loRow Is Nothing OrElse loRow.Is入力状態区分Null OrElse e.CellName = MRC_SENTAKU Then
                Exit Sub
            End If
            ' Only loaded rows move to 0; new rows stay 1 and rows marked 2 stay 2, so Delete's
            ' choice between removing and marking is unaffected.
            If loRow.入力状態区分 = -1 Then
                loRow.入力状態区分 = 0
                clsMultirowUtil.CsChangeStyle(Tbl_Torihikijk)
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 行の検証：各列の入力と、取引条件の重複（入力中の新規行も）。エラーなら行に留まる
    ''' </summary>
    Private Sub Grid_RowValidating(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellCancelEventArgs) Handles Tbl_Torihikijk.RowValidating
        Try
            Dim loGcRow As GrapeCity.Win.MultiRow.Row = Tbl_Torihikijk.Rows(e.RowIndex)
            Dim loRow As dsDao.取引条件マスタRow = PfGetBindRow(loGcRow)
            ' Rows marked 2 are not validated because the save deletes them.
            If loRow Is Nothing OrElse loRow.Is入力状態区分Null OrElse loRow.入力状態区分 = 2 Then
                Exit Sub
            End If

            '列ごとの検証は主キーを外して行い、削除にした同じ取引条件の行を除けてから重複を見る
            Dim loTable As dsDao.取引条件マスタDataTable = DirectCast(Tbl_Torihikijk.DataSource, dsDao.取引条件マスタDataTable)
            ' The key is taken off for the first check and restored before PsMatchDeletedRow, so
            ' the second check runs with the key in place.
            Dim loKey As DataColumn() = loTable.PrimaryKey
            loTable.PrimaryKey = Nothing
            Dim lsErrMsg As String = clsMultirowUtil.CheckErrBindingSource(loGcRow)
            loTable.PrimaryKey = loKey
            If String.IsNullOrEmpty(lsErrMsg) Then
                ' Only when the columns pass is a deleted row with the same 取引条件 moved aside and
                ' the row checked again, so reusing a deleted condition is not treated as a clash.
                PsMatchDeletedRow(loRow)
                lsErrMsg = clsMultirowUtil.CheckErrBindingSource(loGcRow)
            End If

            If Not String.IsNullOrEmpty(lsErrMsg) Then
                CsShowErrMessage(lsErrMsg, String.Empty)
                ' Cancel keeps the user on the row until it is fixed, and makes ValidateChildren
                ' in the save handler return False.
                e.Cancel = True
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるとき：未確定の変更があれば確認する
    ''' </summary>
    Protected Overrides Function CsCheckCloseBtn() As DialogResult
        ' Mode 3 sets rQ1013 only when rows are pending or still ticked.
        Dim loCheckBus As New clsCheckBus(PfGetFormInputModel(), 3)
        loCheckBus.CsActionBus()
        If loCheckBus.Model.ModelMsg <> String.Empty Then
            ' The user's answer is returned to the base close handling; with nothing pending, OK
            ' is returned without asking.
            Return CsShowQuestionMessage(loCheckBus.Model.ModelMsg, String.Empty)
        End If
        Return DialogResult.OK
    End Function

#End Region

#Region "ロジック"

    ''' <summary>
    ''' 画面の入力項目からモデルを作る
    ''' </summary>
    Private Function PfGetFormInputModel() As clsMainModel
        Dim loModel As New clsMainModel
        ' Unselected combos leave the model's empty strings, which the mode-1 check then reports.
        If Cmb_Dept.SelectedValue IsNot Nothing Then
            loModel.DeptGLN = Cmb_Dept.SelectedValue.ToString
        End If
        If Cmb_Tenpo.SelectedValue IsNot Nothing Then
            loModel.TenpoGLN = Cmb_Tenpo.SelectedValue.ToString
        End If
        If Cmb_Hinbetsu.SelectedValue IsNot Nothing Then
            loModel.HinbetsuNo = Cmb_Hinbetsu.SelectedValue.ToString
        End If
        If Tbl_Torihikijk.DataSource IsNot Nothing Then
            ' The model gets the grid's own DataTable object, so checks and saves work on the rows
            ' the grid shows.
            loModel.TorihikiList = DirectCast(Tbl_Torihikijk.DataSource, dsDao.取引条件マスタDataTable)
        End If
        Return loModel
    End Function

    ''' <summary>
    ''' モデルを画面に表示する
    ''' </summary>
    Private Sub PsViewModel(ByVal poModel As clsMainModel)
        ' Adding is turned off before rebinding and turned on again only when a table is bound, so
        ' with no list the grid offers no blank row.
        Tbl_Torihikijk.AllowUserToAddRows = False
        Tbl_Torihikijk.DataSource = poModel.TorihikiList
        If poModel.TorihikiList IsNot Nothing Then
            Tbl_Torihikijk.AllowUserToAddRows = True
        End If
        clsMultirowUtil.CsChangeStyle(Tbl_Torihikijk)
        For Each loGcRow As GrapeCity.Win.MultiRow.Row In Tbl_Torihikijk.Rows
            Dim loRow As dsDao.取引条件マスタRow = PfGetBindRow(loGcRow)
            If loRow IsNot Nothing AndAlso loRow.入力状態区分 = -1 Then
                ' The condition cells of loaded rows are locked because delete and update find the
                ' stored row by 取引条件; new rows keep an editable condition.
                clsMultirowUtil.CsSetReadOnly(loGcRow.Cells(MRT_CODE), True)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 削除（2）にした行と同じ取引条件が入力された行：削除の行の主キー補助を進め、キーが重ならないようにする
    ''' （確定では削除してから登録する）
    ''' </summary>
    Private Sub PsMatchDeletedRow(ByVal poRow As dsDao.取引条件マスタRow)
        Dim loTable As dsDao.取引条件マスタDataTable = DirectCast(Tbl_Torihikijk.DataSource, dsDao.取引条件マスタDataTable)
        Dim liMax As Integer = 0
        ' A row without a 取引条件 has nothing to match, so the method returns.
        If poRow.IsNull(loTable.取引条件Column) Then Exit Sub
        For Each loRow As dsDao.取引条件マスタRow In loTable
            ' liMax becomes the largest 主キー補助 among all rows with this 取引条件, including poRow
            ' itself.
            If loRow.取引条件 = poRow.取引条件 Then liMax = Math.Max(liMax, loRow.主キー補助)
        Next
        For Each loRow As dsDao.取引条件マスタRow In loTable
            ' Only the first other row marked 2 with the same 取引条件 and the same 主キー補助 moves, to
            ' liMax + 1; e.g. deleted X at 0 and new X at 0 give liMax 0, so the deleted row
            ' becomes 1 and the two rows no longer share a key.
            If loRow IsNot poRow AndAlso loRow.入力状態区分 = 2 AndAlso loRow.取引条件 = poRow.取引条件 AndAlso loRow.主キー補助 = poRow.主キー補助 Then
                loRow.主キー補助 = liMax + 1
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' グリッドの行に連結したデータの行
    ''' </summary>
    Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As dsDao.取引条件マスタRow
        ' A grid row with no DataBoundItem yields Nothing, and every caller skips such rows.
        If poGcRow Is Nothing OrElse poGcRow.DataBoundItem Is Nothing Then Return Nothing
        Return DirectCast(DirectCast(poGcRow.DataBoundItem, DataRowView).Row, dsDao.取引条件マスタRow)
    End Function

#End Region

End Class
