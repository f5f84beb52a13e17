' Drives the 販売場所登録 screen. A department combo box picks the retailer, and a MultiRow grid is
' bound to a 販売場所マスタDataTable. Search, confirm and close each gather the screen into a
' clsMainModel through PfGetFormInputModel and run clsCheckBus with a distinct mode number. Search
' and confirm then pass the model to clsSearchBus or clsUpdateBus and rebind the result through
' PsViewModel. Each row's 入力状態区分 is state shared by the buttons and grid events: 2 marks logical
' deletion, ticked rows in state 1 are removed outright by delete, and rows in -1 or 0 keep their
' code cell read-only. moGridChanger is created in the Load handler, so search and display depend
' on Load having run first.
Imports OBDATEC.FW.DataAccess.Dao.ｍ販売場所.Dao
Imports OBDATEC.FW.DataAccess.Dao.ｍ販売場所.dsDao
Imports OBDATEC.FW.DataAccess.Dao.共通.Dao
Imports OBDATEC.FW.DataAccess.Dao.共通.dsDao

Imports GrapeCity.Win.MultiRow
Imports OBDATEC.FW.CommonProc.clsMultirowUtil
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo.clsSystemConst
Imports OBDATEC.UserControll


''' <summary>
''' 画面名    ：販売場所登録
''' 説明      ：販売場所登録の画面テンプレートFrom
''' </summary>
''' <remarks>販売場所登録の定義を行う</remarks>
Public Class frmMain

#Region "Field"

    ''' <summary>選択行のマルチロジック用定数</summary>
    Private Const MRC_SENTAKU As String = "Mrc_Sentaku"
    ''' <summary>販売場所コードのマルチロジック用定数</summary>
    Private Const MRT_HANBAIBASHOCD As String = "Mrt_HanbaibashoCd"
    ''' <summary>販売場所名のマルチロジック用定数</summary>
    Private Const MRT_HANBAIBASHONM As String = "Mrt_HanbaibashoNM"

    ''' <summary>
    ''' 直近処理レコード
    ''' </summary>
    Private mdrLastProc As 販売場所マスタRow = Nothing

    ''' <summary>現在選択している小売に応じてコントロールの設定を変更するクラス</summary>
    Private moGridChanger As clsChangeGridByDept = Nothing

#End Region

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        setTitle("販売場所登録")
    End Sub

    ''' <summary>
    ''' ロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' 小売に応じてコントロールの設定を変更するクラスのnewをかけておく
        moGridChanger = New clsChangeGridByDept(Tbl_Hanbaibasho)
        ' Points the changer at the code column by cell name; the same constant is used for
        ' sorting and for locking code cells elsewhere in this form.
        moGridChanger.HanbaiRowCellNm = MRT_HANBAIBASHOCD
        moGridChanger.ChangeFlg = False
    End Sub

#Region "ボタン押下処理"

    ''' <summary>
    ''' 販売場所登録画面「検索」押下処理
    ''' 概要：ボタン押下による検索処理を行う
    ''' </summary>
    Private Sub Btn_Search_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Search.Click

        Dim oMainModel As clsMainModel = Nothing
        Dim oSearchBus As clsSearchBus = Nothing
        Dim oCheckBus As clsCheckBus = Nothing

        Try
            WriteBtnPushLog(sender, False)

            '画面から入力された情報を収集
            oMainModel = PfGetFormInputModel()

            'チェック処理
            oCheckBus = New clsCheckBus(oMainModel, 1)
            ' The search path uses check mode 1; the messages in the checked model decide below
            ' whether the search goes on.
            oCheckBus.CsActionBus()

            ' Any result other than OK from the message display stops the search before the grid
            ' is touched.
            If CsShowModelMsg(oCheckBus.Model) <> System.Windows.Forms.DialogResult.OK Then

                Exit Sub

            End If

            '※　販売場所を使用しない小売か
            If Not String.IsNullOrEmpty(Cmb_Dept.SelectedValue.ToString) Then
                ' When the selected retailer does not use 販売場所, the grid is unbound and row adding
                ' is turned off, so nothing can be entered and the search bus never runs.
                If moGridChanger.IsHanbaibasyoEnabled(Cmb_Dept.SelectedValue.ToString) = False Then
                    CsShowErrMessage("rE1531：この小売は販売場所を使用しませんので登録の必要はありません。", Cmb_Dept.Name)
                    Tbl_Hanbaibasho.DataSource = Nothing
                    Tbl_Hanbaibasho.AllowUserToAddRows = False
                    Exit Sub
                End If
            End If

            '検索バスを実行
            oSearchBus = New clsSearchBus(oMainModel)
            oSearchBus.CsActionBus()

            'Modelを画面に設定
            PsViewModel(oSearchBus.Model)

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 販売場所登録画面「確定」押下処理
    ''' 概要：確定ボタン押下による更新処理を行う
    ''' </summary>
    Private Sub Btn_Deside_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Decide.Click

        Dim oUpdateBus As clsUpdateBus = Nothing
        Dim oMainModel As clsMainModel = Nothing
        Dim oCheckBus As clsCheckBus = Nothing

        Try
            WriteBtnPushLog(sender, False)

            '画面から入力された情報を収集
            oMainModel = PfGetFormInputModel()

            ' With no bound table there is nothing to confirm, so the click ends quietly without
            ' any message.
            If oMainModel.NouhinbasyoList Is Nothing Then
                Exit Sub
            End If

            'チェック処理
            oCheckBus = New clsCheckBus(oMainModel, 2)
            ' The confirm path uses check mode 2, and its model, not the raw input model, is what
            ' the update bus receives below.
            oCheckBus.CsActionBus()

            If CsShowModelMsg(oCheckBus.Model) <> System.Windows.Forms.DialogResult.OK Then

                Exit Sub

            End If

            ' Cancel on the confirmation question aborts before any database work.
            If (CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = System.Windows.Forms.DialogResult.Cancel) Then
                Exit Sub
            End If

            'DB更新処理
            oUpdateBus = New clsUpdateBus(oCheckBus.Model)
            ' The update bus works on the checked model, and its returned model is rebound to the
            ' grid afterwards.
            oUpdateBus.CsActionBus()

            'DB更新処理が終わったことをユーザに知らせる
            MessageBox.Show("rI1005：確定処理が終了しました。")

            'Modelを画面に設定
            PsViewModel(oUpdateBus.Model)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 販売場所登録「削除」押下処理
    ''' 概要：チェックの入っているレコードを削除する処理
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Delete.Click

        Dim moDt As 販売場所マスタDataTable = Nothing
        Dim moRow As 販売場所マスタRow = Nothing
        Dim bLogicalDeleted As Boolean = False
        Dim dellist As New List(Of 販売場所マスタRow)

        Try

            WriteBtnPushLog(sender, False)

            ' 販売場所が存在していない場合
            If (Tbl_Hanbaibasho.DataSource Is Nothing) Then
                ' 処理終了
                Return
            End If
            ' The grid's bound table is edited in place, so every state change below shows up
            ' directly in the grid.
            moDt = Tbl_Hanbaibasho.DataSource

            'チェック状態で、業務的に削除を行う
            For Each moRow In moDt
                ' A row is acted on only if its tick is set and not null and it is not already 2.
                ' Ticked rows in state 1 are queued for removal, and every other ticked row stays
                ' in the table marked 2.
                If moRow.入力状態区分 <> 2 AndAlso _
                    Not moRow.Is選択Null AndAlso moRow.選択 Then
                    If moRow.入力状態区分 = 1 Then
                        dellist.Add(moRow)
                    End If
                    moRow.入力状態区分 = 2
                    bLogicalDeleted = True
                End If
            Next

            '新規追加で追加された行を削除
            For Each dellist_row In dellist
                ' Removal happens after the loop, because removing rows from the table while For
                ' Each walks it would break the enumeration.
                moDt.Remove販売場所マスタRow(dellist_row)
            Next

            ' The message appears only when nothing was ticked; ticking only new rows still counts
            ' as a deletion.
            If bLogicalDeleted = False Then
                MessageBox.Show("rC1502：削除対象のデータをチェックしてください。")
                Exit Sub
            End If

            'スタイル更新
            CsChangeStyle(Tbl_Hanbaibasho)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 終了ボタン押下処理
    ''' </summary>
    Protected Overrides Function CsCheckCloseBtn() As System.Windows.Forms.DialogResult

        ' Defaults to OK, so closing goes ahead when there is no bound table or nothing pending.
        Dim oRes As System.Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.OK
        Dim oMainModel As clsMainModel = Nothing

        '画面から入力された情報を収集
        oMainModel = PfGetFormInputModel()

        If oMainModel.NouhinbasyoList Is Nothing Then
            Return oRes
        Else
            'チェック処理
            Dim oCheckBus As New clsCheckBus(oMainModel, 3)
            ' If either condition holds, the question is asked once and its answer is
            ' returned.
            If oCheckBus.PfIsExistChangedRow() Then
                oRes = CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", "")
            ElseIf oCheckBus.PfIsExistCheckedRow() Then
                oRes = CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", "")
            End If
            Return oRes
        End If

    End Function

#End Region

#Region "グリッドイベント処理"

    ''' <summary>
    ''' 販売場所登録グリッドの行バリデート中処理
    ''' 概要：該当行のバリデートによる入力チェック処理を行う
    ''' 　　　基本事項であるため、ここではRequiredだけ設定しておく
    ''' </summary>
    Private Sub Tbl_Nouhinbasyo_RowValidating(ByVal sender As Object, ByVal e As CellCancelEventArgs) Handles Tbl_Hanbaibasho.RowValidating
        Dim moPrimaryKey As DataColumn() = Nothing
        Dim drRow As 販売場所マスタRow = Nothing
        Dim sErrMsg As String = String.Empty

        '2012/10/1 データグリッドビュー化に伴うエラー表示処理修正 ここから
        Dim oGcRow As Row = Nothing

        Try
            oGcRow = Tbl_Hanbaibasho.Rows(e.RowIndex)
            'グリッド上の該当酔う
            drRow = PfGetBindRow(Tbl_Hanbaibasho.Rows(e.RowIndex))

            ' Unbound rows, rows with no state and rows marked 2 skip validation entirely.
            If drRow Is Nothing Then
                Return
            End If
            If drRow.Is入力状態区分Null Then
                Return
            End If
            '削除行であるときは処理しない
            If drRow.入力状態区分 = 2 Then
                Return
            End If
            With DirectCast(Tbl_Hanbaibasho.DataSource, 販売場所マスタDataTable)

                'エラーメッセージを取得する⇔列に設定された検証規則に違反するものがあればそのメッセージが返ってくる
                '多項目の一意制約はテーブルの制約なので、グリッドの１列に対するバリデートに使うべきではない
                'ただし、新規行はエラーにすることが分かっているので新規行のときは一意制約違反のメッセージにする
                moPrimaryKey = .PrimaryKey
                ' The key is put back right after the call, so the table's uniqueness rule is
                ' lifted for this single check only.
                .PrimaryKey = Nothing
                sErrMsg = CheckErrBindingSource(Tbl_Hanbaibasho.Rows(e.RowIndex))
                .PrimaryKey = moPrimaryKey

                '一意制約違反がある
                If Not String.IsNullOrEmpty(sErrMsg) Then
                    CsShowErrMessage(sErrMsg, String.Empty)
                    e.Cancel = True
                    Return
                Else
                    ' Once the row passes, a code matching a row marked 2 can turn this entry back
                    ' into that earlier row; see PsMatchDeletedRow.
                    PsMatchDeletedRow(e.RowIndex)
                End If
            End With

            ' The second check runs with the primary key restored, so a row that still clashes is
            ' reported and its validation is cancelled.
            sErrMsg = CheckErrBindingSource(oGcRow)

            If Not String.IsNullOrEmpty(sErrMsg) Then
                CsShowErrMessage(sErrMsg, String.Empty)
                e.Cancel = True
            End If



        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    Private Sub Tbl_Nouhinbasyo_RowValidated(ByVal sender As Object, ByVal e As CellEventArgs) Handles Tbl_Hanbaibasho.RowValidated

        Try

            ' The new-input row keeps its tick box disabled, while any other row that passes
            ' validation gets it enabled, undoing what RowsAdded set.
            If Tbl_Hanbaibasho.Rows(e.RowIndex).IsNewRow Then
                Return
            End If


            Tbl_Hanbaibasho.Rows(e.RowIndex).Cells(MRC_SENTAKU).Enabled = True

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 販売場所登録グリッドの行追加完了処理
    ''' 概要：販売場所登録グリッドの行追加完了時の処理
    ''' </summary>
    ''' <exception cref="other">
    ''' 他の例外処理については以下に列挙する
    ''' <list>
    ''' <item>例外事象: その他エラー</item>
    ''' </list>
    ''' </exception>
    Private Sub Tbl_Nouhinbasyo_RowsAdded(ByVal sender As Object, ByVal e As RowsAddedEventArgs) Handles Tbl_Hanbaibasho.RowsAdded

        ' Added rows start with the tick box disabled, so a row cannot be ticked for deletion
        ' until it has been validated.
        Try
            'チェックボックスを非活性にする
            Tbl_Hanbaibasho.Rows(e.RowIndex).Cells(MRC_SENTAKU).Enabled = False
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' セルの値の変更処理
    ''' </summary>
    ''' <exception cref="other">
    ''' 他の例外処理については以下に列挙する
    ''' <list>
    ''' <item>例外事象: その他エラー</item>
    ''' </list>
    ''' </exception>
    Private Sub Tbl_Nouhinbasyo_CellValueChanged(ByVal sender As Object, ByVal e As CellEventArgs) Handles Tbl_Hanbaibasho.CellValueChanged
        Dim moData As 販売場所マスタRow = Nothing

        Try
            'グリッド上の該当行
            moData = PfGetBindRow(Tbl_Hanbaibasho.Rows(e.RowIndex))

            'グリッド上に該当行なし
            If moData Is Nothing Then
                Return
            End If
            If moData.Is入力状態区分Null Then
                Return
            End If
            ' Ticking or unticking never changes 入力状態区分; only edits to other cells move a -1 row
            ' to 0 and restyle the grid.
            If e.CellName = MRC_SENTAKU Then
                Return
            End If
            '自画面ではなく他MDI起動時にチェックされている行のみ変更する
            If moData.入力状態区分 = -1 Then
                moData.入力状態区分 = 0
                Call CsChangeStyle(Tbl_Hanbaibasho)
            End If

        Catch ex As Exception

            CsShowExceptionMessage(ex)

        End Try
    End Sub

#End Region

#Region "Private処理"

    ''' <summary>
    ''' 値取得処理
    ''' 概要：画面上の値を収集する
    ''' </summary>
    ''' <returns>モデル</returns>
    Private Function PfGetFormInputModel() As clsMainModel
        Dim oModel As New clsMainModel

        If Cmb_Dept.SelectedValue IsNot Nothing And Not IsDBNull(Cmb_Dept.SelectedIndex) Then

            oModel.DeptGLN = Cmb_Dept.SelectedValue.ToString

        End If

        If Tbl_Hanbaibasho.DataSource IsNot Nothing Then

            ' The model holds the bound table itself, so checks and updates work on the same rows
            ' the grid shows.
            oModel.NouhinbasyoList = DirectCast(Tbl_Hanbaibasho.DataSource, 販売場所マスタDataTable)

        End If


        Return oModel
    End Function

    ''' <summary>
    ''' 値設定処理
    ''' 概要：画面上の表示にモデルの値を設定する
    ''' </summary>
    ''' <param name="poModel">モデル</param>
    Private Sub PsViewModel(poModel As clsMainModel)

        Dim GridTemplate As Global.GrapeCity.Win.MultiRow.Template = Nothing

        If String.IsNullOrEmpty(poModel.DeptGLN) = False Then

            Cmb_Dept.SelectedValue = poModel.DeptGLN


        End If

        ' Row adding is switched off before rebinding and turned back on below only when there is
        ' a table to add into.
        Tbl_Hanbaibasho.AllowUserToAddRows = False

        Tbl_Hanbaibasho.DataSource = poModel.NouhinbasyoList

        'グリッドの文字数制限を更新
        If poModel.NouhinbasyoList IsNot Nothing Then
            ' The code column's length limit comes from the department in the model, so it is
            ' reset on every search or confirm.
            poModel.NouhinbasyoList.販売場所コードColumn.MaxLength = moGridChanger.SelectedHanbaiLen(poModel.DeptGLN)
        End If


        moGridChanger.ChangeControl(Cmb_Dept.SelectedDeptGLN, Cmb_Dept.DataSource)


        ' Rows are shown ordered by 販売場所コード after each rebind.
        Tbl_Hanbaibasho.Sort(MRT_HANBAIBASHOCD)

        If poModel.NouhinbasyoList IsNot Nothing Then
            'テンプレートの色の設定
            GridTemplate = Tbl_Hanbaibasho.Template()

            ' The template row, which supplies rows the user adds, gets C_新規入力色 so new input
            ' stands out from loaded rows.
            GridTemplate.Row.BackColor = C_新規入力色

            Tbl_Hanbaibasho.Template = GridTemplate

            '行の追加を許可
            Tbl_Hanbaibasho.AllowUserToAddRows = True
        End If

        'スタイル更新
        Call CsChangeStyle(Tbl_Hanbaibasho)

        ' Runs last, after restyling, so the read-only code cells are set on the final bound rows.
        Call SetRowReadOnly()

    End Sub


    ''' <summary>
    ''' 行からモデルEntityを取得
    ''' 概要：販売場所マスタの行からモデルEntityを取得する
    ''' </summary>
    ''' <param name="poGcRow"></param>
    ''' <returns></returns>
    Private Function PfGetBindRow(poGcRow As Row) As 販売場所マスタRow

        If poGcRow Is Nothing Then
            Return Nothing
        End If
        If poGcRow.DataBoundItem Is Nothing Then
            Return Nothing
        End If
        ' Bound rows come through a DataRowView, so the typed row is taken from its Row property.
        Return DirectCast(DirectCast(poGcRow.DataBoundItem, DataRowView).Row, 販売場所マスタRow)

    End Function

    ''' <summary>
    ''' 削除された行と重複した場合にその行を復活させる
    ''' </summary>
    ''' <param name="piRowIndex"></param>
    Private Sub PsMatchDeletedRow(piRowIndex As Integer)
        Dim moDataTable As 販売場所マスタDataTable = Nothing
        Dim moGcRow As Row = Nothing
        Dim sName As String = String.Empty
        Dim sDeletedHanbaihashoCD As String = String.Empty
        Dim oMstDataTable As Type = GetType(販売場所マスタDataTable)
        Dim oData As 販売場所マスタRow = Nothing

        If Tbl_Hanbaibasho.DataSource Is Nothing Then
            Return
        End If

        moDataTable = DirectCast(Tbl_Hanbaibasho.DataSource, 販売場所マスタDataTable)
        moGcRow = Tbl_Hanbaibasho.Rows(piRowIndex)
        oData = PfGetBindRow(moGcRow)
        '該当行の販売場所コードの値を退避
        sDeletedHanbaihashoCD = GetCellValToString(moGcRow.Cells(MRT_HANBAIBASHOCD))

        ' An empty code cannot match a deleted row, so nothing is restored.
        If String.IsNullOrEmpty(sDeletedHanbaihashoCD) Then
            Return
        End If

        '同じデータテーブル内の販売場所コードマスタの行を取得
        For Each deletdedDT As 販売場所マスタRow In moDataTable.Rows
            ' 削除データ検索
            If deletdedDT.入力状態区分 = 2 And deletdedDT.販売場所コード = sDeletedHanbaihashoCD And deletdedDT.主キー補助 = 1 Then
                ' 主キー補助をインクリメントしつつDBからデータを取得してBindingSourceに入れる
                Dim MainKey As String = moDataTable.Select(String.Format("販売場所コード = '{0}'", sDeletedHanbaihashoCD.Replace("'", "''")), "主キー補助 DESC")(0)("主キー補助").ToString
                deletdedDT.主キー補助 = (Int32.Parse(MainKey) + 1)
                ' The entry being validated, not the deleted row, is set to state 0, and its code
                ' cell is then locked like an existing row's.
                oData.入力状態区分 = 0

                '追加した行の販売場所コードを読み込み専用にする
                CsSetReadOnly(moGcRow.Cells(MRT_HANBAIBASHOCD), True)
                'スタイル更新
                CsChangeStyle(Tbl_Hanbaibasho)
                moGcRow.Cells(MRC_SENTAKU).Enabled = True
                ' Stops at the first match, so at most one deleted row is renumbered per
                ' validation.
                Exit Sub
            End If
        Next

    End Sub


    ''' <summary>
    ''' 入力状態区分による読み込み専用の設定
    ''' </summary>
    Private Sub SetRowReadOnly()
        Dim drDeliveryKb As 販売場所マスタRow = Nothing
        Dim intEventFlg As Integer = 0

        '全ての行に対して処理
        For Each gcRow As GrapeCity.Win.MultiRow.Row In Tbl_Hanbaibasho.Rows

            drDeliveryKb = PfGetBindRow(gcRow)
            If drDeliveryKb IsNot Nothing Then
                intEventFlg = drDeliveryKb.入力状態区分
                ' States -1 and 0 lock the code cell; rows in state 1 or 2 keep whatever setting
                ' they already had.
                If intEventFlg = -1 Or intEventFlg = 0 Then
                    '主キーは読み込み専用にする
                    CsSetReadOnly(gcRow.Cells(MRT_HANBAIBASHOCD), True)
                End If
            End If
        Next

    End Sub

#End Region

End Class
