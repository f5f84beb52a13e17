' Loads one product master record for the part number given to the constructor, lets the user edit
' its header fields, its option fields and a grid of JAN rows, and writes the changes back. On
' load, ExecSearch runs clsSearchBus and PsViewModel fills the controls, moKataOpModel and the
' grid, and a snapshot of the form is then kept in moPrimModel. On confirm, PfGetFormInputModel
' rebuilds the current state and PfIsUpdateKata compares it with the snapshot to get an update
' type of 0 to 3. Profile lookups then decide which warnings the user must accept, and clsCheckBus
' and clsUpdateBus run in that order before the form closes. Grid rows carry 入力状態区分: 1 rows are
' removed outright on delete, 2 marks a row for deletion, and -1 and 0 rows have their JAN code
' cell locked.
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.GV.C10140

Public Class frmMain

#Region "変数 and 定数"



    '■ サイズ・カラーの型が　「Tcl_Cmb_MColor」,  「Tcl_Cmb_MSize」 の場合

    Private Const C_選択 As String = "Mrt_Check"                                '選択列
    ''' <summary>
    ''' These names must match the cell names in the MultiRow template, because every Cells.Item
    ''' lookup and every combo helper call in this form finds its cell by them.
    ''' </summary>
    Private Const C_サイズ As String = "Mrc_MSize"                              'サイズ列
    Private Const C_カラー As String = "Mrc_MColor"                             'カラー列
    Private Const C_JANコード As String = "Mrt_JANCd"                           'JANコード列
    Private Const C_JAN売価 As String = "Mrt_JANPrice"                          'JAN売価
    Private Const C_レシート商品名 As String = "Mrt_ReceiptName"                'レシート商品名



    '変数
    Dim mKataban As String                      'メニュー側からのパラメータ
    ''' <summary>
    ''' Holds the form state captured right after the first search. PfIsUpdateKata compares against
    ''' it and also blanks its date fields in place, and the button-cell click handler swaps in the
    ''' live grid table as its JANList.
    ''' </summary>
    Dim moPrimModel As New clsMainModel         '初期表示時のデータ保存用Model
    ''' <summary>
    ''' One dialog instance is created with the form and shown again on every click of the part
    ''' number option button.
    ''' </summary>
    Dim mofrmKataOp As New frmKataOp            '型番Opダイアログ
    ''' <summary>
    ''' Holds the option fields that have no control on this form. PsViewModel fills it from the
    ''' search result, the option dialog receives it as its Model, and PfGetFormInputModel copies
    ''' its fields into every model it builds.
    ''' </summary>
    Dim moKataOpModel As New clsMainModel       '型番Opダイアログ格納用Model
    ''' <summary>
    ''' One dialog instance is reused for every button-cell click in the grid. It is fed the clicked
    ''' row and moPrimModel each time.
    ''' </summary>
    Dim mofrmJANOp As New frmJANOp              'JANOPダイアログ

    Private mdrLastProc As dsSyohinMstDao.商品マスタ_カタログ_単品Row = Nothing '最後に処理した行情報
#End Region
#Region "イベント"
    '----------------------------------------------------------------------
    '　機能：コンストラクタ
    '　引数：なし
    '　戻値：なし
    '----------------------------------------------------------------------
    Public Sub New(ByVal PKataban As String)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' The constructor only stores the part number. The search that reads it runs in the Load
        ' handler, so mKataban is set before any data access happens.
        Me.setTitle("商品修正")
        '型番情報設定 DataAccess用
        mKataban = PKataban

    End Sub

    '----------------------------------------------------------
    ' 機能  ：load
    ' 備考  ：
    ' 排他チェック区分：すべて使用可 
    '----------------------------------------------------------
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The combo cells are initialized on the template, and the template is assigned back
            ' to the grid. PsViewModel uses the same fetch, change and reassign pattern when it
            ' recolors the template.
            Dim oTemplate As GrapeCity.Win.MultiRow.Template
            oTemplate = Me.Tbl_JanDetailInfo.Template
            'コンボボックスの初期化
            CType(oTemplate.Row.Cells.Item(C_カラー), OBDATEC.UserControll.Tcl_Cmb_MColor).Initialize()
            CType(oTemplate.Row.Cells.Item(C_サイズ), OBDATEC.UserControll.Tcl_Cmb_MSize).Initialize()
            ' The order matters here. The template is set up before the search binds data, and the
            ' snapshot is taken after PsViewModel has filled the controls. If any step throws, the
            ' snapshot is skipped and moPrimModel stays the empty model created with the field.
            Me.Tbl_JanDetailInfo.Template = oTemplate

            '検索処理実行
            Call Me.ExecSearch()

            'フォームの初期値保持
            moPrimModel = PfGetFormInputModel()

        Catch ex As Exception
            '例外処理
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only Kataban is set as the search condition. PsViewModel reads KataTbl.Rows(0), so a search
    ''' that returns no header row raises an exception, which the Load handler reports.
    ''' </summary>
    Private Sub ExecSearch()
        Dim oModel As New clsMainModel
        Dim oBus As clsSearchBus

        '検索条件設定
        oModel.Kataban = mKataban


        '検索実行
        oBus = New clsSearchBus(oModel)
        ' The bus fills oBus.Model, and that model, not oModel, is the one passed to PsViewModel.
        Call oBus.CsActionBus()


        '検索結果反映
        Call PsViewModel(oBus.Model)
    End Sub

    '----------------------------------------------------------
    ' 機能  ：確定処理
    ' 機能説明 商品マスタの更新 
    ' 備考    ：
    ' 排他チェック区分：すべて使用可 
    '----------------------------------------------------------
    Private Sub Btn_Decision_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Decision.Click

        ' Confirm flow: check that the grid is bound, rebuild the current model, and compute the
        ' update type. Next come the profile warnings, first for the header and then for JAN rows,
        ' then the check bus with process type 2, a final confirmation, and the update bus. Every
        ' warning the user declines returns before anything is written.
        Dim oBus As clsCheckBus = Nothing
        Dim oNowModel As clsMainModel = Nothing
        ' Result of PfIsUpdateKata: 0 means no header change, 1 means header fields changed, 2
        ' means only the tax class changed, and 3 means both changed.
        Dim intUpdateType As Integer = 0
        'プロファイルコントロール
        Dim oProfileTA As OBDATEC.GV.M10120.dsSyohinMstDaoTableAdapters.商品マスタ_プロファイルTableAdapter = Nothing
        Dim oProfileDT As dsSyohinMstDao.商品マスタ_プロファイルDataTable = Nothing
        Dim errMsg As String
        ' Set to 1 once the user has accepted a header-level profile warning. A value of 1 skips
        ' the JAN-level warning loop, so the user is not asked twice.
        Dim intKeepOnChk As Integer = 0 '続行チェック

        Try
            Me.WriteBtnPushLog(sender, False)
            'エラーチェック
            errMsg = clsMultirowUtil.CheckNullBindingSource(Tbl_JanDetailInfo)
            If errMsg <> String.Empty Then
                MessageBox.Show(errMsg)
                Return
            End If

            '入力されたデータをセット
            oNowModel = PfGetFormInputModel()

            'サイズとカラーコードセット
            OBDATEC.UserControll.Tcl_Cmb_MColor.CsSetHyojunCd(Me.Tbl_JanDetailInfo, oNowModel.JANList.標準カラーコードColumn, C_カラー)
            OBDATEC.UserControll.Tcl_Cmb_MColor.CsSetName(Me.Tbl_JanDetailInfo, oNowModel.JANList.カラー名称Column, C_カラー)
            OBDATEC.UserControll.Tcl_Cmb_MColor.CsSetHalfKana(Me.Tbl_JanDetailInfo, oNowModel.JANList.カラー名称半角カナColumn, C_カラー)
            OBDATEC.UserControll.Tcl_Cmb_MSize.CsSetMkCode(Me.Tbl_JanDetailInfo, oNowModel.JANList.メーカーサイズコードColumn, C_サイズ)
            OBDATEC.UserControll.Tcl_Cmb_MSize.CsSetComCd(Me.Tbl_JanDetailInfo, oNowModel.JANList.共通サイズコードColumn, C_サイズ)
            OBDATEC.UserControll.Tcl_Cmb_MSize.CsSetName(Me.Tbl_JanDetailInfo, oNowModel.JANList.サイズ名称Column, C_サイズ)
            OBDATEC.UserControll.Tcl_Cmb_MSize.CsSetHalfName(Me.Tbl_JanDetailInfo, oNowModel.JANList.サイズ名称半角カナColumn, C_サイズ)

            '型番商品マスタに更新があるか判定(戻り値が1，2，3の場合・更新するデータがある場合)
            intUpdateType = PfIsUpdateKata(oNowModel, moPrimModel)

            'プロファイルが登録されているかを判定する
            oProfileTA = New OBDATEC.GV.M10120.dsSyohinMstDaoTableAdapters.商品マスタ_プロファイルTableAdapter
            oProfileDT = New dsSyohinMstDao.商品マスタ_プロファイルDataTable
            ' Profiles are looked up by part number only when header fields or the tax class
            ' changed.
            If intUpdateType <> 0 Then
                oProfileTA.Fill(oProfileDT, oNowModel.Kataban)
                ' Any profile row for the part number means store-level master data already
                ' exists, so the user must confirm before it is affected.
                If oProfileDT.Rows.Count <> 0 Then
                    ' A tax class change (types 2 and 3) gets the rQ1023 warning about store
                    ' masters being deleted. A header-only change (type 1) gets rQ1014.
                    If intUpdateType = 2 Or intUpdateType = 3 Then
                        If Me.CsShowQuestionMessage("rQ1023：既に小売別商品マスタが登録済みの商品マスタの税区分を変更しようとしています。" & vbCrLf & "変更した場合は、該当型番の小売別商品マスタは、全小売において削除されます。" & vbCrLf & "小売別商品マスタの再登録が必要となります。" & vbCrLf & "よろしいですか？", String.Empty) <> Windows.Forms.DialogResult.OK Then Return
                        ' Marks that a profile warning was accepted. This skips the JAN loop
                        ' below, but the final rQ1001 prompt still appears because Continueflg
                        ' stays True.
                        intKeepOnChk = 1
                    Else
                        If Me.CsShowQuestionMessage("rQ1014：既に小売別商品マスタが登録済みの商品マスタを変更・削除しようとしています。" & vbCrLf & "削除した場合は、小売別商品マスタも削除されます。" & vbCrLf & "変更した場合は、小売別商品マスタの再送信が必要となります。" & vbCrLf & "よろしいですか？", String.Empty) <> Windows.Forms.DialogResult.OK Then Return
                        intKeepOnChk = 1
                    End If
                End If

                ' When the tax class changes, every JAN row must count as changed. For example,
                ' rows with states -1, 0 and 1 end up as 0, 0 and 1, because only -1 rows are
                ' touched.
                If intUpdateType = 2 Or intUpdateType = 3 Then
                    '入力状態区分が -1 行は 0（変更）にする
                    For Each oItem As dsSyohinMstDao.商品マスタ_カタログ_単品Row In oNowModel.JANList
                        ' 修正区分 0 is set together with the state, which marks the row as a general
                        ' change rather than a price change.
                        If oItem.入力状態区分 = -1 Then
                            oItem.入力状態区分 = 0
                            oItem.修正区分 = 0
                        End If
                    Next
                    'オブジェクトへ戻す
                    oNowModel.JANList = Me.Tbl_JanDetailInfo.DataSource
                End If
            End If


            'JANの変更を確認する
            Dim Continueflg As Boolean = True
            ' This loop runs only when no header-level warning was shown and accepted. It checks
            ' rows in state 0, the edited existing rows, and skips untouched, new and deleted
            ' rows.
            If intKeepOnChk <> 1 Then
                '初期表示取得したJAN情報とJANリスト取得
                For Each oNowRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row In oNowModel.JANList
                    'JANコードの変更・追加判定
                    If oNowRow.入力状態区分 = 0 Then
                        'プロファイルが登録されているかを判定する
                        oProfileTA.FillByJan(oProfileDT, oNowRow.商品コード_ＧＴＩＮ)
                        ' The profile is looked up by the row's GTIN. One hit is enough to warn
                        ' the user, and the loop stops after the first row that shows a warning.
                        If oProfileDT.Rows.Count <> 0 Then
                            ' 修正区分 1 means the JAN price cell was edited (see the cell-change
                            ' handler), which triggers the rQ1024 price warning. 修正区分 0 triggers
                            ' the general rQ1014 warning.
                            If oNowRow.修正区分 = 1 Then

                                If Me.CsShowQuestionMessage("rQ1024：既に小売別商品マスタが登録済みの商品マスタのＪＡＮ売価を変更しようとしています。" & vbCrLf & "変更した場合は、該当ＪＡＮの小売別商品マスタは、全小売において削除されます。" & vbCrLf & "小売別商品マスタの再登録が必要となります。" & vbCrLf & "よろしいですか？", String.Empty) <> Windows.Forms.DialogResult.OK Then Return
                                ' Once a warning has been accepted, Continueflg False suppresses
                                ' the final rQ1001 prompt, so the user confirms only once.
                                Continueflg = False
                                Exit For
                            ElseIf oNowRow.修正区分 = 0 Then
                                If Me.CsShowQuestionMessage("rQ1014：既に小売別商品マスタが登録済みの商品マスタを変更・削除しようとしています。" & vbCrLf & "削除した場合は、小売別商品マスタも削除されます。" & vbCrLf & "変更した場合は、小売別商品マスタの再送信が必要となります。" & vbCrLf & "よろしいですか？", String.Empty) <> Windows.Forms.DialogResult.OK Then Return
                                Continueflg = False
                                Exit For
                            End If

                        End If
                    End If
                Next
            End If

            'ロジック(クラス)生成
            oBus = New clsCheckBus(
                                oNowModel,     '入力されたデータ
                                2,         '工程区分 2:確定処理
                                intUpdateType
                              )
            ' Process type 2 selects the confirm checks. CsShowModelMsg then shows any messages in
            ' the bus model, and any result other than OK ends the confirm without an update.
            oBus.CsActionBus()


            'メッセージの表示（イレギュラーなし）
            If Me.CsShowModelMsg(oBus.Model) <> Windows.Forms.DialogResult.OK Then

                '処理終了
                Return

            End If

            '警告が無くなった場合は、確認メッセージをあげる
            If Continueflg Then
                ' Unlike the earlier prompts, this one ends the confirm only on Cancel, so any
                ' other dialog result goes on to the update.
                If Me.CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = Windows.Forms.DialogResult.Cancel Then Return
            End If

            'クラスの呼び出し 登録処理実行
            Dim oUpdate As New clsUpdateBus(
                                                oBus.Model,
                                              intUpdateType
                                            )
            ' The update bus receives the model as returned by the check bus, along with the same
            ' update type.
            oUpdate.CsActionBus()
            'メッセージの表示（正常終了時）
            Me.CsShowInfomationMessage("rI1005：確定処理が終了しました。", String.Empty)

            '画面クリア
            Me.Tbl_JanDetailInfo.DataSource = Nothing
            ' After a successful update, the grid source, the snapshot, the option model and the
            ' local model are released just before the form closes.
            moPrimModel = Nothing
            moKataOpModel = Nothing
            oNowModel = Nothing

            'フォームを閉じる
            Me.Close()

        Catch ex As Exception
            '例外処理
            Me.CsShowExceptionMessage(ex)
        End Try

    End Sub
    '----------------------------------------------------------------------
    '　機能：削除クリック
    '　引数：
    '　   ：sender イベントの発生元
    '　   ：e   イベントデータ
    '　戻り：なし
    '----------------------------------------------------------------------
    Private Sub Btn_Delete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Delete.Click

        Dim oBindData As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable = Nothing
        Dim oDeleteList As List(Of dsSyohinMstDao.商品マスタ_カタログ_単品Row) = Nothing
        ' Starts True and becomes False on the first checked row, so True after the loop means
        ' nothing was selected.
        Dim blnHasChkRow As Boolean = True '選択行フラグ
        ' Starts True and becomes False after the first accepted rQ1014 prompt, so the question is
        ' asked at most once per click, however many checked rows have profiles.
        Dim bln削除含有フラグ As Boolean = True
        Dim otypeData As dsSyohinMstDao.商品マスタ_プロファイルDataTable = Nothing

        Try

            Me.WriteBtnPushLog(sender, False)
            ' An unbound grid has nothing to delete.
            If Me.Tbl_JanDetailInfo.DataSource Is Nothing Then Exit Sub

            oBindData = Me.Tbl_JanDetailInfo.DataSource
            oDeleteList = New List(Of dsSyohinMstDao.商品マスタ_カタログ_単品Row)
            For Each oRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row In oBindData

                ' A null selection cell counts as unchecked.
                If Not oRow.Is選択Null AndAlso oRow.選択 Then
                    blnHasChkRow = False

                    'プロファイルが登録されているかを判定する
                    otypeData = New dsSyohinMstDao.商品マスタ_プロファイルDataTable
                    ' A fresh profile table and adapter are used for each checked row. The lookup
                    ' uses both the part number and the row's GTIN.
                    Dim oProfileDA As New OBDATEC.GV.M10120.dsSyohinMstDaoTableAdapters.商品マスタ_プロファイルTableAdapter
                    oProfileDA.FillBy(otypeData, oRow.取引先型番, oRow.商品コード_ＧＴＩＮ)
                    If otypeData.Rows.Count <> 0 Then
                        If bln削除含有フラグ Then
                            If Me.CsShowQuestionMessage("rQ1014：既に小売別商品マスタが登録済みの商品マスタを変更・削除しようとしています。" & vbCrLf & "削除した場合は、小売別商品マスタも削除されます。" & vbCrLf & "変更した場合は、小売別商品マスタの再送信が必要となります。" & vbCrLf & "よろしいですか？", String.Empty) <> Windows.Forms.DialogResult.OK Then Return
                            ' After the user accepts, later checked rows with profiles are
                            ' collected without asking again.
                            bln削除含有フラグ = False
                        End If
                    End If

                    ' Checked rows are collected instead of changed here. Removing rows from the
                    ' table while For Each runs over it would break the enumeration, and a cancel
                    ' must leave every row as it was.
                    oDeleteList.Add(oRow)

                End If
            Next

            '削除対象がない場合、エラーメッセージを出して終わります
            If blnHasChkRow Then
                ' This runs when no row was checked. The grid is left unchanged.
                Me.CsShowErrMessage("rC1502：削除対象のデータをチェックしてください。", String.Empty)
                Exit Sub
            End If

            '新規追加の行に削除フラグがある場合、並べ替えで削除になります
            For Each oRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row In oDeleteList
                ' Rows added in this session (state 1) are removed from the table outright. For
                ' example, checked rows in states 1, 0 and -1 end as one removed row and two rows
                ' in state 2.
                If oRow.入力状態区分 = 1 Then
                    oBindData.Remove商品マスタ_カタログ_単品Row(oRow)
                Else
                    ' Existing rows stay in the table in state 2. PsMatchDeletedRow looks for this
                    ' state when a new row reuses the same GTIN.
                    oRow.入力状態区分 = 2
                End If
            Next
            '20120411行追加
            clsMultirowUtil.CsChangeStyle(Me.Tbl_JanDetailInfo)
        Catch ex As Exception
            '例外処理
            Me.CsShowExceptionMessage(ex)

        End Try

    End Sub
    '----------------------------------------------------------------------
    '　機能：閉じるボタン押下時の処理
    '　引数：なし
    '　戻り：ＯＫ：閉じる
    '　　　：ＣＡＮＣＥＬ：閉じない
    '----------------------------------------------------------------------
    Protected Overrides Function CsCheckCloseBtn() As System.Windows.Forms.DialogResult
        ' Builds the current model and runs the check bus with process type 3 for closing. If the
        ' bus leaves a message in ModelMsg, the user decides whether to close.
        Dim oModel As clsMainModel = Nothing    'クラス生成
        Dim oBus As clsCheckBus = Nothing
        Dim oResult As DialogResult = DialogResult.OK

        oModel = PfGetFormInputModel()

        oBus = New clsCheckBus(
                      oModel,       '入力項目の内容を渡す
                      3            '工程区分　3：閉じる時
                  )
        oBus.CsActionBus()
        'メッセージがある場合、選択（OK：閉じる、CANCEL：閉じない）を求める
        If oBus.Model.ModelMsg <> String.Empty Then
            ' The user's answer becomes the result: OK closes the form and Cancel keeps it open.
            oResult = Me.CsShowQuestionMessage(oBus.Model.ModelMsg, String.Empty)
        End If

        ' With no message the result stays OK, so the form closes without a prompt.
        Return oResult

    End Function

    '----------------------------------------------------------------------
    '　機能：型番オプションボタンクリックイベント
    '　引数：
    '　  sender：   イベント発生元
    '　　 e：    イベントデータ
    '----------------------------------------------------------------------
    Private Sub Btn_KatabanOp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_KatabanOp.Click
        Me.WriteBtnPushLog(sender, False)
        ' The dialog receives moKataOpModel, the same object PfGetFormInputModel reads option
        ' fields from.
        mofrmKataOp.Model = moKataOpModel   'クラスに型番オプションモデルを渡す
        mofrmKataOp.ShowDialog()               '型番Opダイアログ表示
    End Sub
    ''' <summary>
    ''' Tbl_JanDetailInfoセルコンテンツクリック時処理.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>ＪＡＮ詳細情報行クリック時の処理</remarks>
    Private Sub Tbl_JanDetailInfo_CellContentClick(ByVal sender As Object, _
                                                   ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_JanDetailInfo.CellContentClick

        Dim strMsgID As String = String.Empty   'メッセージID
        Dim oEditRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row = Nothing

        Try
            ' The grid field is set to the sender, which is this grid, because the handler is
            ' attached only to Tbl_JanDetailInfo.
            Me.Tbl_JanDetailInfo = CType(sender, GrapeCity.Win.MultiRow.GcMultiRow)

            'ボタンセルがクリックされた行の処理
            If e.Scope = GrapeCity.Win.MultiRow.CellScope.Row AndAlso TypeOf Me.Tbl_JanDetailInfo(e.RowIndex, e.CellIndex) Is GrapeCity.Win.MultiRow.ButtonCell Then
                ' The log entry uses the button cell's text and the row index.
                Me.WriteBtnPushLog(Me.Tbl_JanDetailInfo(e.RowIndex, e.CellIndex).Value.ToString, e.RowIndex)
                'Rowを取得
                oEditRow = PfGetBindRow(Me.Tbl_JanDetailInfo.Rows.Item(e.RowIndex))

                If oEditRow Is Nothing Then Return
                If oEditRow.Is入力状態区分Null Then Return

                ' moPrimModel.JANList is pointed at the live grid table before it is given to the
                ' JAN option dialog, so the dialog sees current row values.
                If Not Me.Tbl_JanDetailInfo.DataSource Is Nothing Then
                    moPrimModel.JANList = Me.Tbl_JanDetailInfo.DataSource
                End If

                '入力されたJANと、JanDatasetの中に一致するデータがあればそれを引き渡す。

                If Not String.IsNullOrEmpty(clsCommonUtil.C_DataGet(oEditRow, moPrimModel.JANList.商品コード_ＧＴＩＮColumn)) Then
                    ' The dialog opens only for rows with a non-empty GTIN. It first receives the
                    ' clicked row, then the whole model.
                    mofrmJANOp.PsAcceptRow(oEditRow)
                    mofrmJANOp.PsViewModelData(moPrimModel)

                    mofrmJANOp.ShowDialog()

                End If
            End If

        Catch ex As Exception
            '処理終了
            '例外処理
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub
    '----------------------------------------------------------------------
    '　機能：グループ設定の選択クリック
    '　引数：
    '　   ：sender イベントの発生元
    '　   ：e   イベントデータ
    '----------------------------------------------------------------------
    Private Sub Btn_GroupSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_GroupSelect.Click
        ' Opens the group search screen seeded with the current group code.
        Dim frmGroupSearch As OBDATEC.GV.C10140.frmMain = Nothing     '商品グループ検索用

        Try
            Me.WriteBtnPushLog(sender, False)

            frmGroupSearch = New OBDATEC.GV.C10140.frmMain
            frmGroupSearch.InputGroupCd = Txt_Group.Text   '初期値に現在のグループコードをセット
            frmGroupSearch.ShowDialog()

            '選択したグループコードを画面に戻す
            If Not String.IsNullOrEmpty(frmGroupSearch.SelectedGroupCd) Then
                ' The text box is changed only when the search screen returns a non-empty code, so
                ' an empty selection keeps the current value.
                Me.Txt_Group.Text = frmGroupSearch.SelectedGroupCd
            End If

        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try

    End Sub


#End Region
#Region "Function"
    ''' <summary>
    ''' Tbl_JanDetailInfoセル内容変更時処理.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_JanDetailInfo_CellValueChanged(ByVal sender As Object, _
                                                   ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_JanDetailInfo.CellValueChanged

        Dim oEditedRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row = Nothing

        Try
            ' Negative row indexes, as from header cells, are ignored.
            If e.RowIndex < 0 Then Return

            oEditedRow = PfGetBindRow(Me.Tbl_JanDetailInfo.Rows.Item(e.RowIndex))

            If oEditedRow Is Nothing Then Return
            If oEditedRow.Is入力状態区分Null Then Return

            ' Ticking the selection checkbox for delete does not mark the row as edited.
            If e.CellName = C_選択 Then Return

            ' The first edit of an untouched row (-1) turns it into a changed row (0). For
            ' example, a -1 row whose price is edited gets 修正区分 1, and a -1 row whose size is
            ' edited gets 修正区分 0.
            If oEditedRow.入力状態区分 = -1 Then
                'DBに無かったデータを修正した場合、処理区分を変更にする
                'ＪＡＮ売価は行KEYではないため
                If (e.CellName = C_JAN売価) Then
                    ' Price is not part of the row key, so a price edit is flagged separately
                    ' through 修正区分 1, which the confirm handler turns into the rQ1024 warning.
                    oEditedRow.修正区分 = 1
                Else
                    oEditedRow.修正区分 = 0
                End If
                ' Once the row is in state 0, later edits go through the ElseIf below. That branch
                ' only raises 修正区分 to 1 for a price edit and never lowers it.
                oEditedRow.入力状態区分 = 0
                '20120411行追加
                clsMultirowUtil.CsChangeStyle(Me.Tbl_JanDetailInfo)
            ElseIf oEditedRow.入力状態区分 = 0 AndAlso (e.CellName = C_JAN売価) Then
                'ＪＡＮ売価を変更したい場合 戻り値に 「1」 を設定します。
                oEditedRow.修正区分 = 1

            End If
        Catch ex As Exception
            '処理終了  
            '例外処理
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    '----------------------------------------------------------------------
    '　機能：グリッドの行エラーチェック
    '　引数：
    '　   ：sender イベントの発生元
    '　   ：e   イベントデータ
    '----------------------------------------------------------------------
    Private Sub Tbl_JanDetailInfo_RowValidating(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellCancelEventArgs) Handles Tbl_JanDetailInfo.RowValidating

        Try

            Dim oKeyCols As DataColumn() = Nothing
            Dim strErrMsg As String = String.Empty
            Dim oBindRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row = Nothing
            Dim strFocusColName As String = String.Empty 'フォーカス位置

            'エラーチェック
            If Me.Tbl_JanDetailInfo.DataSource Is Nothing Then Return
            If e.RowIndex < 0 Then Return
            Dim oGcRow As GrapeCity.Win.MultiRow.Row = Me.Tbl_JanDetailInfo.Rows.Item(e.RowIndex)
            If oGcRow.IsNewRow Then Return

            Dim oDt As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable = CType(Me.Tbl_JanDetailInfo.DataSource, dsSyohinMstDao.商品マスタ_カタログ_単品DataTable)

            ' The table's primary key is removed while the bound row is fetched and the error
            ' check runs, and restored right after. Those two steps therefore run with no key set
            ' on the table.
            oKeyCols = oDt.PrimaryKey
            oDt.PrimaryKey = Nothing
            oBindRow = PfGetBindRow(oGcRow)

            strErrMsg = clsMultirowUtil.CheckErrBindingSource(Tbl_JanDetailInfo.Rows.Item(e.RowIndex))
            ' The key is restored before any message is shown or the row is changed further.
            oDt.PrimaryKey = oKeyCols
            If Not String.IsNullOrEmpty(strErrMsg) Then
                Me.CsShowErrMessage(strErrMsg, String.Empty)
                If strFocusColName <> String.Empty Then
                    Me.Tbl_JanDetailInfo.Focus()
                    Me.Tbl_JanDetailInfo.CurrentCell = oGcRow.Cells(strFocusColName)
                End If
                ' Cancelling validation keeps the user on the row until the error is fixed.
                e.Cancel = True
                Return
            End If

            '削除されたデータに一致する追加行があれば並べ替える
            PsMatchDeletedRow(e.RowIndex, oBindRow.商品コード_ＧＴＩＮ, True)

            'エラーチェック
            strErrMsg = clsMultirowUtil.CheckErrBindingSource(oGcRow)
            ' The row is checked a second time because PsMatchDeletedRow may have just changed its
            ' state and values.
            If Not String.IsNullOrEmpty(strErrMsg) Then
                Me.CsShowErrMessage(strErrMsg, String.Empty)
                e.Cancel = True
                Return
            End If

            ' Only rows added in this session (state 1) are checked for a JAN code that already
            ' exists.
            If oBindRow.入力状態区分 = 1 Then
                Dim strNewRowJanCode As String = String.Empty
                strNewRowJanCode = Me.Tbl_JanDetailInfo.Rows.Item(e.RowIndex).Cells(C_JANコード).Value.ToString.Trim
                ' The lookup uses the trimmed text of the JAN cell. A hit shows rE1046 and keeps
                ' the user on the row.
                If clsComProc.pfExsistJAN(strNewRowJanCode) Then
                    Me.CsShowErrMessage("rE1046：既にデータが存在します。このデータは登録できません。" & vbCrLf & "【JANコード】" & strNewRowJanCode, "")
                    e.Cancel = True
                End If
            End If

            ' A row whose index has become -1 also fails validation.
            If oGcRow.Index = -1 Then e.Cancel = True

        Catch ex As Exception
            '処理終了  
            '例外処理
            Me.CsShowExceptionMessage(ex)
        End Try

    End Sub


    Private Sub Tbl_JanDetailInfo_RowValidated(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_JanDetailInfo.RowValidated
        Try
            ' The empty new-row placeholder keeps its selection checkbox disabled.
            If Me.Tbl_JanDetailInfo.Rows.Item(e.RowIndex).IsNewRow Then Exit Sub


            ' The selection checkbox is enabled only after a row passes validation. Rows are added
            ' with it disabled in the RowsAdded handler, and the header check-all skips disabled
            ' cells.
            Tbl_JanDetailInfo.Rows(e.RowIndex).Cells(C_選択).Enabled = True
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' データグリッド新規行追加時処理.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>新規行追加時の処理</remarks>
    Private Sub Tbl_JanDetailInfo_RowsAdded(ByVal sender As Object, _
                                            ByVal e As GrapeCity.Win.MultiRow.RowsAddedEventArgs) Handles Tbl_JanDetailInfo.RowsAdded

        Try
            ' New rows start with the selection checkbox disabled until RowValidated enables it.
            Tbl_JanDetailInfo.Rows(e.RowIndex).Cells(C_選択).Enabled = False
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' 画面の入力項目をデータセット受け渡しに設定する関数.
    ''' </summary>
    ''' <returns>clsMainModel.</returns>
    ''' <remarks></remarks>
    Private Function PfGetFormInputModel() As clsMainModel

        ' Builds a fresh model from the header controls, the option fields in moKataOpModel and
        ' the grid's bound table. The Load handler, the confirm handler and the close check each
        ' use it.
        Dim oInputModel As New clsMainModel
        '画面値
        oInputModel.GroupCd = Me.Txt_Group.Text                  'グループコード  
        oInputModel.SyohinN = Me.Txt_KatabanN.Text.Trim()                      '商品名
        oInputModel.Kataban = Me.Lbl_Kata_Disp.Text.Trim()               '型番(dataset)
        oInputModel.Yukobi = Me.Txt_Yukobi.Text.Trim                     '有効日
        ' A date made only of slashes and spaces, such as "    /  /  ", is stored as empty so that
        ' it compares equal to a blank date.
        If String.IsNullOrEmpty(oInputModel.Yukobi.Replace("/", "").Trim) Then
            oInputModel.Yukobi = String.Empty
        End If
        oInputModel.TYKaisibi = Me.Txt_TYKaisibi.Text                    '展開予定開始日
        If String.IsNullOrEmpty(oInputModel.TYKaisibi.Replace("/", "").Trim) Then
            oInputModel.TYKaisibi = String.Empty
        End If
        oInputModel.TYSyuryobi = Me.Txt_TYSyuryobi.Text                  '展開予定終了日
        If String.IsNullOrEmpty(oInputModel.TYSyuryobi.Replace("/", "").Trim) Then
            oInputModel.TYSyuryobi = String.Empty
        End If
        oInputModel.DelYoteibi = Me.Txt_DelYoteibi.Text                  '削除予定日
        If String.IsNullOrEmpty(oInputModel.DelYoteibi.Replace("/", "").Trim) Then
            oInputModel.DelYoteibi = String.Empty
        End If
        oInputModel.Irisu = Me.Txt_Irisu.Text.Trim                    '入数(dataset)
        oInputModel.KatabanHojoCd = Me.Txt_KatabanHojoCd.Text.Trim       '型番補助コード
        oInputModel.SyohinBunruiCd = Me.Txt_SyohinBunruiCd.Text.Trim     '商品分類コード
        oInputModel.MBrand = Me.Txt_MBrand.Text.Trim                              'メーカーブランド
        oInputModel.Baika = Me.Txt_Baika.Text.Trim                              '売価
        'データセット値
        '画面値
        If Me.Cmb_ZeiKbn.SelectedIndex >= 0 Then
            oInputModel.ZeiKbn = Me.Cmb_ZeiKbn.SelectedValue.ToString
        Else
            oInputModel.ZeiKbn = String.Empty
        End If
        If Me.Cmb_SeasonCd.SelectedIndex >= 0 Then
            oInputModel.SeasonCd = Me.Cmb_SeasonCd.SelectedValue.ToString
        Else
            oInputModel.SeasonCd = String.Empty
        End If

        ' These fields have no control on this form, so their current values come from
        ' moKataOpModel as last set by PsViewModel or the option dialog.
        oInputModel.KatabanN = moKataOpModel.KatabanN                   '型番名称
        oInputModel.SyohinNHalf = moKataOpModel.SyohinNHalf               '商品名称半角カナ
        oInputModel.SeizoumotoGLN = moKataOpModel.SeizoumotoGLN             '製造元企業ＧＬＮ
        oInputModel.SyohinKanrikbn = moKataOpModel.SyohinKanrikbn            '商品管理区分
        oInputModel.ProSalekbn = moKataOpModel.ProSalekbn                '定商品管理区分
        oInputModel.Sozai1 = moKataOpModel.Sozai1                      '素材１
        oInputModel.Sozai2 = moKataOpModel.Sozai2                      '素材２
        oInputModel.Gensankoku = moKataOpModel.Gensankoku                  '原産国
        oInputModel.SyohinStyle00 = moKataOpModel.SyohinStyle00                 '商品属性（０）
        oInputModel.SyohinStyle01 = moKataOpModel.SyohinStyle01                 '商品属性（１）
        oInputModel.SyohinStyle02 = moKataOpModel.SyohinStyle02                 '商品属性（２）
        oInputModel.SyohinStyle03 = moKataOpModel.SyohinStyle03                 '商品属性（３）
        oInputModel.SyohinStyle04 = moKataOpModel.SyohinStyle04                 '商品属性（４）
        oInputModel.SyohinStyle05 = moKataOpModel.SyohinStyle05                 '商品属性（５）
        oInputModel.SyohinStyle06 = moKataOpModel.SyohinStyle06                 '商品属性（６）
        oInputModel.SyohinStyle07 = moKataOpModel.SyohinStyle07                 '商品属性（７）
        oInputModel.SyohinStyle08 = moKataOpModel.SyohinStyle08                 '商品属性（８）
        oInputModel.SyohinStyle09 = moKataOpModel.SyohinStyle09                 '商品属性（９）
        oInputModel.SyohinStyle10 = moKataOpModel.SyohinStyle10                 '商品属性（１０）
        oInputModel.SyohinStyle11 = moKataOpModel.SyohinStyle11                 '商品属性（１１）
        oInputModel.SyohinStyle12 = moKataOpModel.SyohinStyle12                 '商品属性（１２）
        oInputModel.SyohinStyle13 = moKataOpModel.SyohinStyle13                 '商品属性（１３）
        oInputModel.SyohinStyle14 = moKataOpModel.SyohinStyle14                 '商品属性（１４）
        oInputModel.SyohinStyle15 = moKataOpModel.SyohinStyle15                 '商品属性（１５）
        oInputModel.SyohinStyle16 = moKataOpModel.SyohinStyle16                 '商品属性（１６）
        oInputModel.SyohinStyle17 = moKataOpModel.SyohinStyle17                 '商品属性（１７）
        oInputModel.SyohinStyle18 = moKataOpModel.SyohinStyle18                 '商品属性（１８）
        oInputModel.SyohinStyle19 = moKataOpModel.SyohinStyle19                 '商品属性（１９）
        oInputModel.HattyuTanisu = moKataOpModel.HattyuTanisu                  '発注単位数
        oInputModel.SaisyoHattyuTani = moKataOpModel.SaisyoHattyuTani             '最小発注単位
        oInputModel.NonyuKeitai = moKataOpModel.NonyuKeitai                  '納入形体
        oInputModel.Tebkainendo = moKataOpModel.Tebkainendo                   '展開年度

        ' JANList is set only when the grid is bound. Otherwise it keeps whatever value a new
        ' clsMainModel holds.
        If Not Me.Tbl_JanDetailInfo.DataSource Is Nothing Then
            oInputModel.JANList = Me.Tbl_JanDetailInfo.DataSource
        End If

        PfGetFormInputModel = oInputModel

    End Function

    ''' <summary>
    ''' 商品マスタデータをフォームにセットする
    ''' </summary>
    ''' <param name="poModel">セット元モデル</param>
    ''' <remarks></remarks>
    Private Sub PsViewModel(ByVal poModel As clsMainModel)


        ' Only the first row of KataTbl is read, so the search result must contain at least one
        ' header row.
        Dim oTemp As GrapeCity.Win.MultiRow.Template
        'フォームにデータを設定

        Me.Txt_Group.Text = poModel.KataTbl.Rows(0)("グループ").ToString         'グループコード    
        Me.Lbl_Kata_Disp.Text = poModel.KataTbl.Rows(0)("取引先型番").ToString    '型番
        Me.Txt_KatabanN.Text = poModel.KataTbl.Rows(0)("商品名称").ToString    　　'商品名
        ' The season and tax combos are set only for non-empty values. Otherwise they keep their
        ' current selection.
        If Not String.IsNullOrEmpty(poModel.KataTbl.Rows(0)("シーズンコード").ToString) Then
            Me.Cmb_SeasonCd.SelectedValue = poModel.KataTbl.Rows(0)("シーズンコード").ToString                        'シーズン
        End If
        Me.Txt_MBrand.Text = poModel.KataTbl.Rows(0)("メーカーブランド").ToString 'メーカーブランド
        Me.Txt_Yukobi.Text = poModel.KataTbl.Rows(0)("有効日").ToString            '有効日
        Me.Txt_TYKaisibi.Text = poModel.KataTbl.Rows(0)("展開予定開始日").ToString     '展開予定開始日
        Me.Txt_TYSyuryobi.Text = poModel.KataTbl.Rows(0)("展開予定終了日").ToString    '展開予定終了日
        Me.Txt_DelYoteibi.Text = poModel.KataTbl.Rows(0)("削除予定日").ToString   　　'削除予定日
        If Not String.IsNullOrEmpty(poModel.KataTbl.Rows(0)("税区分").ToString) Then
            Me.Cmb_ZeiKbn.SelectedValue = poModel.KataTbl.Rows(0)("税区分").ToString             '税区分
        End If

        If Not String.IsNullOrEmpty(poModel.KataTbl.Rows(0)("税率").ToString) Then
            Dim dblZeiritu As Double = 0
            ' The rate text is converted to Double and shown with one decimal, so "8" is shown as
            ' "8.0".
            dblZeiritu = poModel.KataTbl.Rows(0)("税率").ToString
            Me.Txt_Zeiritu.Text = String.Format("{0:f1}", dblZeiritu)
        End If
        Me.Txt_Zeiritu.ReadOnly = True        '読み取り専用
        Me.Txt_Zeiritu.TabStop = False
        'db上税区分「2」のデータは 税込値段、「2」以外のデータは 税抜値段 
        If poModel.KataTbl.Rows(0)("税区分").ToString = "2" Then
            ' Tax class "2" shows the tax-included maker price in the price box, and any other
            ' value shows the tax-excluded price.
            Me.Txt_Baika.Text = poModel.KataTbl.Rows(0)("メーカー希望小売価格税込_スタイル").ToString                    '売価   
        Else
            Me.Txt_Baika.Text = poModel.KataTbl.Rows(0)("メーカー希望小売価格税抜_スタイル").ToString                    '売価   
        End If
        Me.Txt_Irisu.Text = poModel.KataTbl.Rows(0)("発注単位入数").ToString                '入数
        Me.Txt_SyohinBunruiCd.Text = poModel.KataTbl.Rows(0)("商品標準分類コード").ToString            '商品標準分類コード
        Me.Txt_KatabanHojoCd.Text = poModel.KataTbl.Rows(0)("取引先型番補助").ToString        '型番補助
        ' Option fields go into moKataOpModel, not into controls, because only the option dialog
        ' shows them.
        moKataOpModel.KatabanN = poModel.KataTbl.Rows(0)("取引先型番名称").ToString                           '型番
        moKataOpModel.SyohinNHalf = poModel.KataTbl.Rows(0)("商品名称半角カナ").ToString                '商品名タブ(半角カナ)
        moKataOpModel.SeizoumotoGLN = poModel.KataTbl.Rows(0)("製造元企業ＧＬＮ").ToString            '製造元企業GLN
        moKataOpModel.SyohinKanrikbn = poModel.KataTbl.Rows(0)("商品管理区分").ToString                 '商品管理区分
        moKataOpModel.ProSalekbn = poModel.KataTbl.Rows(0)("プロパー_セール区分").ToString                 'プロパー区分
        moKataOpModel.Sozai1 = poModel.KataTbl.Rows(0)("素材１").ToString                '素材１
        moKataOpModel.Sozai2 = poModel.KataTbl.Rows(0)("素材２").ToString                '素材２
        moKataOpModel.Gensankoku = poModel.KataTbl.Rows(0)("原産国").ToString                '原産国
        moKataOpModel.SyohinStyle00 = poModel.KataTbl.Rows(0)("商品属性_スタイル_００").ToString                '商品属性（０）
        moKataOpModel.SyohinStyle01 = poModel.KataTbl.Rows(0)("商品属性_スタイル_０１").ToString                '商品属性（１）
        moKataOpModel.SyohinStyle02 = poModel.KataTbl.Rows(0)("商品属性_スタイル_０２").ToString                '商品属性（２）
        moKataOpModel.SyohinStyle03 = poModel.KataTbl.Rows(0)("商品属性_スタイル_０３").ToString                '商品属性（３）
        moKataOpModel.SyohinStyle04 = poModel.KataTbl.Rows(0)("商品属性_スタイル_０４").ToString                '商品属性（４）
        moKataOpModel.SyohinStyle05 = poModel.KataTbl.Rows(0)("商品属性_スタイル_０５").ToString                '商品属性（５）
        moKataOpModel.SyohinStyle06 = poModel.KataTbl.Rows(0)("商品属性_スタイル_０６").ToString                '商品属性（６）
        moKataOpModel.SyohinStyle07 = poModel.KataTbl.Rows(0)("商品属性_スタイル_０７").ToString                '商品属性（７）
        moKataOpModel.SyohinStyle08 = poModel.KataTbl.Rows(0)("商品属性_スタイル_０８").ToString                '商品属性（８）
        moKataOpModel.SyohinStyle09 = poModel.KataTbl.Rows(0)("商品属性_スタイル_０９").ToString                '商品属性（９）
        moKataOpModel.SyohinStyle10 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１０").ToString                '商品属性（１０）
        moKataOpModel.SyohinStyle11 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１１").ToString                '商品属性（１１）
        moKataOpModel.SyohinStyle12 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１２").ToString                '商品属性（１２）
        moKataOpModel.SyohinStyle13 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１３").ToString                '商品属性（１３）
        moKataOpModel.SyohinStyle14 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１４").ToString                '商品属性（１４）
        moKataOpModel.SyohinStyle15 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１５").ToString                '商品属性（１５）
        moKataOpModel.SyohinStyle16 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１６").ToString                '商品属性（１６）
        moKataOpModel.SyohinStyle17 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１７").ToString                '商品属性（１７）
        moKataOpModel.SyohinStyle18 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１８").ToString                '商品属性（１８）
        moKataOpModel.SyohinStyle19 = poModel.KataTbl.Rows(0)("商品属性_スタイル_１９").ToString                '商品属性（１９）
        moKataOpModel.HattyuTanisu = poModel.KataTbl.Rows(0)("発注単位数").ToString                             '発注単位数
        moKataOpModel.SaisyoHattyuTani = poModel.KataTbl.Rows(0)("最小発注単位").ToString                 '最小発注単位
        moKataOpModel.NonyuKeitai = poModel.KataTbl.Rows(0)("納入形態").ToString                           '納入形体
        moKataOpModel.Tebkainendo = poModel.KataTbl.Rows(0)("展開年度").ToString                           '展開年度

        Me.Tbl_JanDetailInfo.DataSource = poModel.JANList
        ' Adding rows is off for an unbound grid and turned back on below only when a JAN table
        ' exists.
        Tbl_JanDetailInfo.AllowUserToAddRows = False
        If Not poModel.JANList Is Nothing Then
            '入力行の新規行の色つけ
            oTemp = Me.Tbl_JanDetailInfo.Template
            oTemp.Row.BackColor = clsSystemConst.C_新規入力色
            oTemp.Row.Cells.Item(C_JANコード).Style.BackColor = clsSystemConst.C_新規入力色
            Me.Tbl_JanDetailInfo.Template = oTemp
            ' CsChangeStyle and SetRowReadOnly follow, which restyle the rows and lock the JAN
            ' code of loaded rows.
            Me.Tbl_JanDetailInfo.AllowUserToAddRows = True
        End If

        '20120403 フレームワークに追加
        Call clsMultirowUtil.CsChangeStyle(Me.Tbl_JanDetailInfo)

        'クリアアンドセット反映
        Me.SetRowReadOnly()

    End Sub

    ''' <summary>
    ''' 削除されたデータと一致するデータを検索し、並べ替える
    ''' </summary>
    ''' <param name="piRowIndex">検査元RowIndex</param>
    ''' <param name="psJANCd">削除されたJANコード</param>
    ''' <remarks></remarks>
    Private Sub PsMatchDeletedRow(ByVal piRowIndex As Integer, ByVal psJANCd As String, ByRef pExsitFlg As Boolean)

        ' Called from RowValidating with the validated row. It looks for a row marked deleted
        ' (state 2) with the same GTIN and 主キー補助 1 that sits on a different grid row. If it finds
        ' one, it gives that deleted row the next free 主キー補助 and turns the validated row into a
        ' change (state 0).
        Dim oBindRows As dsSyohinMstDao.商品マスタ_カタログ_単品DataTable
        Dim oCheckItem As dsSyohinMstDao.商品マスタ_カタログ_単品Row 'チェック対象
        Dim oBindItem As dsSyohinMstDao.商品マスタ_カタログ_単品Row  '検査元商品
        Dim oBindGcRow As GrapeCity.Win.MultiRow.Row = Nothing


        If Not Me.Tbl_JanDetailInfo.DataSource Is Nothing Then
            oBindItem = PfGetBindRow(Me.Tbl_JanDetailInfo.Rows.Item(piRowIndex))
            oBindRows = Me.Tbl_JanDetailInfo.DataSource

            '削除されたデータに一致する新規追加行で且つ主キー補助が最大のものに値を上書きする
            For Each oCheckBindRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row In oBindRows.Rows
                ' Only deleted rows with 主キー補助 1 qualify, so a deleted row that has already been
                ' renumbered is not matched again.
                If oCheckBindRow.入力状態区分 = 2 And _
                    oCheckBindRow.商品コード_ＧＴＩＮ = oBindItem.商品コード_ＧＴＩＮ And _
                    oCheckBindRow.主キー補助 = 1 Then

                    '一致する新規行のＧＲＩＤ上のインデックスを取得する
                    For Each oGcRow As GrapeCity.Win.MultiRow.Row In Tbl_JanDetailInfo.Rows
                        oCheckItem = PfGetBindRow(oGcRow)
                        If Not oCheckItem Is Nothing AndAlso oCheckItem.入力状態区分 = 2 AndAlso oCheckItem.Equals(oCheckBindRow) Then
                            oBindGcRow = oGcRow
                        End If
                    Next
                    ' If the match is the validated row itself, nothing is renumbered.
                    If oBindGcRow.Index <> piRowIndex Then

                        '主キー補助の重複をチェックするため、一致する新規行の主キー補助を並び替える
                        Dim strTmp As String = oBindRows.Select(String.Format("商品コード_ＧＴＩＮ = '{0}'", oBindItem.商品コード_ＧＴＩＮ), "主キー補助 DESC")(0)("主キー補助").ToString()

                        ' Example: if the highest 主キー補助 among rows with this GTIN is 1, the
                        ' deleted row becomes 2, which frees 1 for the validated row.
                        oCheckBindRow.主キー補助 = Integer.Parse(strTmp) + 1

                        ' psJANCd comes from RowValidating as the row's own GTIN, so the row keeps
                        ' that code and is marked as a change with 修正区分 0.
                        oBindItem.商品コード_ＧＴＩＮ = psJANCd '追加行をグループから切り離し、新規登録にする
                        oBindItem.入力状態区分 = 0
                        oBindItem.修正区分 = 0
                        ' A row not yet attached to the table is added so the change is kept. The
                        ' loop then stops after the first match.
                        If oBindItem.RowState = DataRowState.Detached Then oBindRows.Rows.Add(oBindItem)
                        pExsitFlg = True
                        Exit For
                    End If
                End If
            Next

            '20120402
            Me.SetRowReadOnly()


        End If

    End Sub

    '----------------------------------------------------------------------
    '　機能：行を選択不可にする
    '　引数：
    '----------------------------------------------------------------------
    Private Sub SetRowReadOnly()
        ' After this runs, a row in state 0, including one converted by PsMatchDeletedRow, has its
        ' JAN code locked. Other rows are not unlocked here.
        Dim oDataItem As dsSyohinMstDao.商品マスタ_カタログ_単品Row = Nothing '格納オブジェクト
        Dim intInputStatus As Integer = 0

        '全行取得
        For Each oGcRow As GrapeCity.Win.MultiRow.Row In Me.Tbl_JanDetailInfo.Rows

            oDataItem = PfGetBindRow(oGcRow)

            If oDataItem Is Nothing = False Then
                intInputStatus = oDataItem.入力状態区分

                ' Rows from the database (-1) and changed rows (0) cannot have their JAN code
                ' edited. New rows (1) and deleted rows (2) are left alone.
                If intInputStatus = -1 Or intInputStatus = 0 Then
                    clsMultirowUtil.CsSetReadOnly(oGcRow.Cells.Item(C_JANコード), True)
                End If
            End If
        Next
    End Sub
    '----------------------------------------------------------------------
    '　機能：バインドデータの取得
    '　引数：poGcRow  DataGridView.Rowオブジェクト
    '　戻値：dt  取得したバインドデータ
    '----------------------------------------------------------------------
    Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As dsSyohinMstDao.商品マスタ_カタログ_単品Row
        '変換処理
        Dim temp As dsSyohinMstDao.商品マスタ_カタログ_単品Row
        ' Returns Nothing for a missing grid row or for a row with no bound item, such as the
        ' new-row placeholder. Every caller checks for Nothing before using the result.
        If poGcRow Is Nothing Then
            temp = Nothing
        ElseIf poGcRow.DataBoundItem Is Nothing Then
            temp = Nothing
        Else
            ' The bound item of a row in this grid is a DataRowView, and its Row is the typed
            ' table row.
            Dim oDataView As DataRowView = poGcRow.DataBoundItem
            temp = CType(oDataView.Row(), dsSyohinMstDao.商品マスタ_カタログ_単品Row)
        End If

        'クラスを返す
        Return temp
    End Function

    ''' <summary>
    ''' 型番商品マスタ更新判定
    ''' 戻り値：0 型番商品マスタ情報の項目に変更がない合
    '           1 型番商品マスタ情報の項目に変更がある場合（税区分は同じ値です）
    '           2 型番商品マスタ情報の項目に変更がある場合（入力された税区分が異なります）
    ''' </summary>
    ''' <param name="pNowModel">現在のモデル</param>
    ''' <param name="pPrimModel">初期表示時のモデル</param>
    ''' <returns>System.Int32.</returns>
    ''' <remarks></remarks>
    Private Function PfIsUpdateKata(ByVal pNowModel As clsMainModel, ByVal pPrimModel As clsMainModel) As Integer
        '型番商品マスタの変更判定
        Dim intKataban As Integer = 0
        ' Tax class changes are tracked apart from all other header fields so the result can tell
        ' the four cases apart. The date fields of pPrimModel are blanked in place when they hold
        ' only slashes and spaces, which matches how PfGetFormInputModel blanks the current
        ' values.
        Dim intZeiKbnVal As Integer = 0

        '項目判定開始  
        '税区分
        If pNowModel.ZeiKbn <> pPrimModel.ZeiKbn Then intZeiKbnVal = 1

        'グループコード
        If pNowModel.GroupCd <> pPrimModel.GroupCd Then intKataban = 1
        '商品名
        If pNowModel.SyohinN <> pPrimModel.SyohinN Then intKataban = 1
        '有効日
        If String.IsNullOrEmpty(pPrimModel.Yukobi.Replace("/", "").Trim) Then pPrimModel.Yukobi = String.Empty
        ' JAN rows are not compared here, so an edit made only in the grid gives 0.
        If pNowModel.Yukobi <> pPrimModel.Yukobi Then intKataban = 1
        '展開予定開始日
        If String.IsNullOrEmpty(pPrimModel.TYKaisibi.Replace("/", "").Trim) Then pPrimModel.TYKaisibi = String.Empty
        If pNowModel.TYKaisibi <> pPrimModel.TYKaisibi Then intKataban = 1
        '展開予定終了日
        If String.IsNullOrEmpty(pPrimModel.TYSyuryobi.Replace("/", "").Trim) Then pPrimModel.TYSyuryobi = String.Empty
        If pNowModel.TYSyuryobi <> pPrimModel.TYSyuryobi Then intKataban = 1
        '削除予定日
        If String.IsNullOrEmpty(pPrimModel.DelYoteibi.Replace("/", "").Trim) Then pPrimModel.DelYoteibi = String.Empty

        If pNowModel.DelYoteibi <> pPrimModel.DelYoteibi Then intKataban = 1
        '入数
        If pNowModel.Irisu <> pPrimModel.Irisu Then intKataban = 1
        '型番補助
        If pNowModel.KatabanHojoCd <> pPrimModel.KatabanHojoCd Then intKataban = 1
        '商品分類
        If pNowModel.SyohinBunruiCd <> pPrimModel.SyohinBunruiCd Then intKataban = 1
        'メーカーブランド
        If pNowModel.MBrand <> pPrimModel.MBrand Then intKataban = 1
        '売価
        If pNowModel.Baika <> pPrimModel.Baika Then intKataban = 1
        'シーズン
        If pNowModel.SeasonCd <> pPrimModel.SeasonCd Then intKataban = 1
        '型番
        If pNowModel.KatabanN <> pPrimModel.KatabanN Then intKataban = 1
        '商品名称半角カナ
        If pNowModel.SyohinNHalf <> pPrimModel.SyohinNHalf Then intKataban = 1
        '製造元企業ＧＬＮ
        If pNowModel.SeizoumotoGLN <> pPrimModel.SeizoumotoGLN Then intKataban = 1
        '商品管理区分
        If pNowModel.SyohinKanrikbn <> pPrimModel.SyohinKanrikbn Then intKataban = 1
        'プロパー区分
        If pNowModel.ProSalekbn <> pPrimModel.ProSalekbn Then intKataban = 1
        '素材１
        If pNowModel.Sozai1 <> pPrimModel.Sozai1 Then intKataban = 1
        '素材２
        If pNowModel.Sozai2 <> pPrimModel.Sozai2 Then intKataban = 1
        '原産国
        If pNowModel.Gensankoku <> pPrimModel.Gensankoku Then intKataban = 1
        '商品属性（０） 
        If pNowModel.SyohinStyle00 <> pPrimModel.SyohinStyle00 Then intKataban = 1
        '商品属性（１）
        If pNowModel.SyohinStyle01 <> pPrimModel.SyohinStyle01 Then intKataban = 1
        '商品属性（２）
        If pNowModel.SyohinStyle02 <> pPrimModel.SyohinStyle02 Then intKataban = 1
        '商品属性（３） 
        If pNowModel.SyohinStyle03 <> pPrimModel.SyohinStyle03 Then intKataban = 1
        '商品属性（４） 
        If pNowModel.SyohinStyle04 <> pPrimModel.SyohinStyle04 Then intKataban = 1
        '商品属性（５）
        If pNowModel.SyohinStyle05 <> pPrimModel.SyohinStyle05 Then intKataban = 1
        '商品属性（６）
        If pNowModel.SyohinStyle06 <> pPrimModel.SyohinStyle06 Then intKataban = 1
        '商品属性（７） 
        If pNowModel.SyohinStyle07 <> pPrimModel.SyohinStyle07 Then intKataban = 1
        '商品属性（８）
        If pNowModel.SyohinStyle08 <> pPrimModel.SyohinStyle08 Then intKataban = 1
        '商品属性（９） 
        If pNowModel.SyohinStyle09 <> pPrimModel.SyohinStyle09 Then intKataban = 1
        '商品属性（１０）
        If pNowModel.SyohinStyle10 <> pPrimModel.SyohinStyle10 Then intKataban = 1
        '商品属性（１１）
        If pNowModel.SyohinStyle11 <> pPrimModel.SyohinStyle11 Then intKataban = 1
        '商品属性（１２） 
        If pNowModel.SyohinStyle12 <> pPrimModel.SyohinStyle12 Then intKataban = 1
        '商品属性（１３）
        If pNowModel.SyohinStyle13 <> pPrimModel.SyohinStyle13 Then intKataban = 1
        '商品属性（１４）
        If pNowModel.SyohinStyle14 <> pPrimModel.SyohinStyle14 Then intKataban = 1
        '商品属性（１５） 
        If pNowModel.SyohinStyle15 <> pPrimModel.SyohinStyle15 Then intKataban = 1
        '商品属性（１６）
        If pNowModel.SyohinStyle16 <> pPrimModel.SyohinStyle16 Then intKataban = 1
        '商品属性（１７）
        If pNowModel.SyohinStyle17 <> pPrimModel.SyohinStyle17 Then intKataban = 1
        '商品属性（１８） 
        If pNowModel.SyohinStyle18 <> pPrimModel.SyohinStyle18 Then intKataban = 1
        '商品属性（１９）
        If pNowModel.SyohinStyle19 <> pPrimModel.SyohinStyle19 Then intKataban = 1
        '発注単位数
        If pNowModel.HattyuTanisu <> pPrimModel.HattyuTanisu Then intKataban = 1
        '最小発注単位
        If pNowModel.SaisyoHattyuTani <> pPrimModel.SaisyoHattyuTani Then intKataban = 1
        '納入形体
        If pNowModel.NonyuKeitai <> pPrimModel.NonyuKeitai Then intKataban = 1
        '展開年度
        If pNowModel.Tebkainendo <> pPrimModel.Tebkainendo Then intKataban = 1

        ' Example: a changed tax class plus a changed product name gives 3, a changed tax class
        ' alone gives 2, a changed name alone gives 1, and no change gives 0.
        If intZeiKbnVal = 1 Then
            If intKataban = 1 Then
                '型番商品マスタ、税区分に変更あり
                PfIsUpdateKata = 3
            Else
                '税区分のみ変更あり
                PfIsUpdateKata = 2
            End If
        Else
            If intKataban = 1 Then
                '型番商品マスタに変更あり
                PfIsUpdateKata = 1
            Else
                'なし
                PfIsUpdateKata = 0
            End If
        End If

    End Function

    ''' <summary>
    ''' JAN商品マスタ更新判定
    ''' </summary>
    ''' <param name="pNowModel">現在のモデル</param>
    ''' <param name="pPrimModel">初期表示時のモデル</param>
    ''' <returns>System.Int32.</returns>
    ''' <remarks></remarks>
    Private Function PfIsUpdateJan(ByVal pNowModel As clsMainModel, ByVal pPrimModel As clsMainModel) As Integer
        'カラー・サイズは変更があればカラーコード・サイズコードの変更なければナシ

        'JAN商品マスタの変更判定
        'サイズ・カラーのコード・値以外の変更後テーブルチェック、変更の場合 1を返す
        If pNowModel.SyohinTanpin00 <> pPrimModel.SyohinTanpin00 Then
            ' Returns 1 at the first difference among the twenty SyohinTanpin fields and the three
            ' name fields, and 0 when all twenty-three match.
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin01 <> pPrimModel.SyohinTanpin01 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin02 <> pPrimModel.SyohinTanpin02 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin03 <> pPrimModel.SyohinTanpin03 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin04 <> pPrimModel.SyohinTanpin04 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin05 <> pPrimModel.SyohinTanpin05 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin06 <> pPrimModel.SyohinTanpin06 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin07 <> pPrimModel.SyohinTanpin07 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin08 <> pPrimModel.SyohinTanpin08 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin09 <> pPrimModel.SyohinTanpin09 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin10 <> pPrimModel.SyohinTanpin10 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin11 <> pPrimModel.SyohinTanpin11 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin12 <> pPrimModel.SyohinTanpin12 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin13 <> pPrimModel.SyohinTanpin13 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin14 <> pPrimModel.SyohinTanpin14 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin15 <> pPrimModel.SyohinTanpin15 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin16 <> pPrimModel.SyohinTanpin16 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin17 <> pPrimModel.SyohinTanpin17 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin18 <> pPrimModel.SyohinTanpin18 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpin19 <> pPrimModel.SyohinTanpin19 Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpinN <> pPrimModel.SyohinTanpinN Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.SyohinTanpinNHalf <> pPrimModel.SyohinTanpinNHalf Then
            PfIsUpdateJan = 1
        ElseIf pNowModel.RSyohinNHalf <> pPrimModel.RSyohinNHalf Then
            PfIsUpdateJan = 1
        Else
            PfIsUpdateJan = 0
        End If

    End Function

    ''' <summary>
    ''' グループコードフォーカスアウト時処理.
    ''' 入力されたグループコードが6桁でない場合、0埋めして6桁にする。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_GroupCd_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Group.Leave


        ' Left-pads a short group code with zeros to six characters.
        Dim intLength As Integer = 0
        Dim strAddZero As String = String.Empty
        Dim intCount As Integer = 0

        ' Only codes of one to five characters after trimming are padded. For example, "123"
        ' becomes "000123", while an empty code or a code of six or more characters is left as
        ' typed.
        If Not String.IsNullOrEmpty(Me.Txt_Group.Text.Trim) AndAlso Me.Txt_Group.Text.Trim.Length < 6 Then
            intLength = 6 - Me.Txt_Group.Text.Trim.Length
            While intCount < intLength
                strAddZero = strAddZero & "0"
                intCount = intCount + 1
            End While
            ' The padded value is built from the trimmed text, so surrounding spaces are dropped
            ' along with the padding.
            Me.Txt_Group.Text = strAddZero & Me.Txt_Group.Text.Trim
        End If

    End Sub

    Private Sub Tbl_JanDetailInfo_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellValidatingEventArgs)
    End Sub

    ''' <summary>
    ''' Tbl_JanDetailInfoセルコンテンツクリック時処理.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>データグリッドヘッダんチェックボックスクリック時の処理</remarks>
    Private Sub Tbl_JanDetailInfo_DellContentClick(ByVal sender As Object, _
                                                   ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_JanDetailInfo.CellContentClick
        ' Handles the check-all box in the column header. It is attached to the same
        ' CellContentClick event as the button-cell handler, so both run on every content click.
        Dim bolCheck As Boolean = False
        Dim delCheckBox As GrapeCity.Win.MultiRow.CheckBoxCell
        Try
            If Tbl_JanDetailInfo.DataSource Is Nothing Then Return
            Dim oRow As GrapeCity.Win.MultiRow.Row
            If e.CellName = "CellDelete" Then
                ' Any pending cell edit is committed before the selection cells are rewritten.
                Tbl_JanDetailInfo.EndEdit()
                delCheckBox = CType(Tbl_JanDetailInfo.ColumnHeaders("Header").Cells.Item(e.CellName), GrapeCity.Win.MultiRow.CheckBoxCell)
                ' The new state is the opposite of the header box's current value. An unset value
                ' converts to False, so the first click checks every enabled row.
                bolCheck = Not CType(delCheckBox.Value, Boolean)
                '20120409
                For Each oRow In Me.Tbl_JanDetailInfo.Rows
                    If Not oRow.IsNewRow Then
                        ' Rows whose selection cell is still disabled, meaning rows not yet
                        ' validated, keep their current value.
                        If oRow.Cells.Item(C_選択).Enabled Then
                            oRow.Cells.Item(C_選択).Value = bolCheck
                        End If
                    End If
                Next
                ' The header box is flipped last so it matches the value just written to the rows.
                delCheckBox.Value = Not CType(delCheckBox.Value, Boolean)

            End If
        Catch ex As Exception
            '例外処理
            Me.CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Tbl_JanDetailInfoセルダブルクリック時処理.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>データグリッドヘッダんチェックボックスクリック時の処理</remarks>
    Private Sub Tbl_JanDetailInfo_DellContentDoubleClick(ByVal sender As Object, _
                                                         ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_JanDetailInfo.CellContentDoubleClick
        Try
            ' A double-click on the header box goes through the same toggle code as a single
            ' click.
            Tbl_JanDetailInfo_DellContentClick(sender, e)
        Catch ex As Exception
            '例外処理
            Me.CsShowExceptionMessage(ex)
        End Try


    End Sub
#End Region


End Class
