' Implements the size master inquiry and registration screen. The user enters a two-digit
' half-width sub-class code, Btn_Search checks it, and SetLoadDisply fills the MultiRow grid with
' the サイズマスタ rows that clsSerchBus returns. Btn_SizeInput then passes the bound DataTable to
' clsCheckBus and clsInputBus. Each bound row carries an 入力状態区分 value, which the handlers move
' between -1, 0, 1 and 2. That value decides which cells are read-only, whether deleting a row
' removes it or only marks it 2, and whether unconfirmed changes exist. SSaibunruiCd holds the
' code used at search time, and mdrLastProc lets DataError put back a row that RowValidating
' recorded.
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo
Imports GrapeCity.Win.MultiRow

Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

    ''' <summary>
    ''' The last row that RowValidating paired with a deleted row having the same maker size code.
    ''' It is Nothing until that happens, and this form never sets it back to Nothing.
    ''' </summary>
    Private mdrLastProc As dsDao.サイズマスタRow = Nothing
    ''' <summary>
    ''' The sub-class code for the loaded grid. A successful search sets it, the confirm step
    ''' compares it with the text box, RowValidating uses it as the required two-character prefix of
    ''' standard size codes, and it is cleared after confirming.
    ''' </summary>
    Private SSaibunruiCd As String = Nothing

    Private Const C_細分類コード As String = "Txt_SaiBunruiCd"
    ''' <summary>
    ''' Cell names in the MultiRow row template, used to look up cells by name.
    ''' </summary>
    Private Const C_選択 As String = "Mrc_Sentaku"
    Private Const C_メーカーサイズコード As String = "Mrt_MSizeCd"
    Private Const C_サイズ名称 As String = "Mrt_SizeName"
    Private Const C_サイズ名称半角カナ As String = "Mrt_SizeNHK"
    Private Const C_標準サイズコード As String = "Mrt_HSizeCd"

    Sub New()
        InitializeComponent()
        setTitle("サイズマスタ照会/登録")
    End Sub

#Region "画面ロード処理"
    ''' <summary>
    ''' load
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmSize_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '削除ボタン非活性
        Btn_SizeDelete.Enabled = False
        '確定ボタン非活性
        Btn_SizeInput.Enabled = False
    End Sub
#End Region

#Region "ローディング処理"
    'ローディング処理
    Private Sub SetLoadDisply()
        ' Row adding is off while the data source is replaced and is switched back on once the
        ' rows are bound.
        Tbl_SizeList.AllowUserToAddRows = False
        Dim oModel As New clsMainModel
        Dim oSerchBus As New clsSerchBus(oModel)

        ''パラメータ
        If Txt_SaiBunruiCd.Text IsNot Nothing And IsDBNull(Txt_SaiBunruiCd.Text) = False Then
            oModel.SaiBunrui = Txt_SaiBunruiCd.Text.ToString
        End If
        ' The search bus fills oSerchBus.Model.SizeList, which becomes the grid's DataSource; the
        ' other handlers cast it back to サイズマスタDataTable.
        oSerchBus.CsActionBus()

        Tbl_SizeList.DataSource = oSerchBus.Model.SizeList

        Tbl_SizeList.AllowUserToAddRows = True
        Call clsMultirowUtil.CsChangeStyle(Tbl_SizeList)

        ' Applied after binding so that it runs against the rows just loaded.
        Call SetRowReadOnly()
    End Sub

#End Region

#Region "状態区分によるMultirow操作"

    ''' <summary>
    ''' 読み取り許可設定変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetRowReadOnly()

        Dim ldrList As dsDao.サイズマスタRow = Nothing
        Dim lnStatusKbn As Integer = 0

        ' Locks the maker size code cell of each bound row whose state is -1 or 0. Rows in other
        ' states and unbound rows are skipped, so this method never clears an existing lock.
        For Each loGcRow As GrapeCity.Win.MultiRow.Row In Tbl_SizeList.Rows

            ldrList = PfGetBindRow(loGcRow)
            If ldrList Is Nothing Then Continue For

            lnStatusKbn = ldrList.入力状態区分

            If lnStatusKbn = -1 _
            Or lnStatusKbn = 0 Then
                Call clsMultirowUtil.CsSetReadOnly(loGcRow.Cells(C_メーカーサイズコード), True)
            End If
        Next

    End Sub

#End Region

#Region "MultiRowEvent"
    ''' <summary>
    ''' MultiRowバインド行取得
    ''' </summary>
    ''' <param name="poGcRow"></param>
    ''' <remarks></remarks>
    Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As dsDao.サイズマスタRow
        ' Returns Nothing for a missing row or a row with no bound item, so callers can skip it.
        If poGcRow Is Nothing Then Return Nothing
        If poGcRow.DataBoundItem Is Nothing Then Return Nothing

        ' Bound items are DataRowView objects over the サイズマスタ table, so the underlying typed row
        ' is unwrapped.
        Return CType(CType(poGcRow.DataBoundItem, DataRowView).Row, dsDao.サイズマスタRow)
    End Function

    ''' <summary>
    ''' セルに値入力直後に発生(状態区分'１'設定)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_SizeList_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_SizeList.CellValueChanged

        Dim dr As dsDao.サイズマスタRow = Nothing
        Try
            dr = PfGetBindRow(Tbl_SizeList.Rows(e.RowIndex))
            ' Changes to the selection checkbox never change the row state.
            If e.CellName = C_選択 Then Exit Sub
            If dr Is Nothing Then Exit Sub
            '新規行のみ状態区分変更
            If dr.入力状態区分 = -1 Then
                ' Only the first edit moves -1 to 0; rows in any other state keep theirs, and
                ' SetRowReadOnly later locks the maker code of a row in state 0.
                dr.入力状態区分 = 0
                '行状態変更
                Call clsMultirowUtil.CsChangeStyle(Tbl_SizeList)
            End If
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 行追加イベントで選択操作チェックボックス使用不可(新規行対応)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_SizeList_RowsAdded(ByVal sender As System.Object, ByVal e As GrapeCity.Win.MultiRow.RowsAddedEventArgs) Handles Tbl_SizeList.RowsAdded
        Try
            ' The checkbox stays disabled until RowValidated enables it, so a row still being
            ' entered cannot be selected for deletion.
            Tbl_SizeList.Rows(e.RowIndex).Cells(C_選択).Enabled = False
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 行の入力が終わるとき発生(選択操作チェックボックス使用可)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_SizeList_RowValidated(ByVal sender As System.Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_SizeList.RowValidated
        Try
            ' A row that is still the new row keeps its checkbox disabled.
            If Tbl_SizeList.Rows(e.RowIndex).IsNewRow Then Exit Sub
            Tbl_SizeList.Rows(e.RowIndex).Cells(C_選択).Enabled = True
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' multirowのデータエラーが発生した時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_SizeList_DataError(ByVal sender As System.Object, ByVal e As GrapeCity.Win.MultiRow.DataErrorEventArgs) Handles Tbl_SizeList.DataError

        Try
            ' 行追加時に発生するエラーを吸収(ドロップダウンリストはエラー)
            If TypeOf e.Exception Is System.ArgumentOutOfRangeException AndAlso mdrLastProc IsNot Nothing Then
                Dim odtWork As dsDao.サイズマスタDataTable = CType(Tbl_SizeList.DataSource, dsDao.サイズマスタDataTable)
                ' RowValidating is detached while the recorded row is added back, so that adding
                ' it does not run validation again, and it is attached again right after.
                RemoveHandler Tbl_SizeList.RowValidating, AddressOf Tbl_SizeList_RowValidating
                ' The row added back gets state 0, which SetRowReadOnly then uses to lock its
                ' maker size code.
                mdrLastProc.入力状態区分 = 0
                odtWork.AddサイズマスタRow(mdrLastProc)
                AddHandler Tbl_SizeList.RowValidating, AddressOf Tbl_SizeList_RowValidating
                ' Enables the checkbox on the row before the one that raised the error, as
                ' RowValidated does for committed rows.
                Tbl_SizeList.Rows(e.RowIndex - 1).Cells(C_選択).Enabled = True
                ' 削除押下時にreadonly実施
                SetRowReadOnly()
                Call clsMultirowUtil.CsChangeStyle(Tbl_SizeList)
            End If
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 入力された行の検証が必要なときに発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_SizeList_RowValidating(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellCancelEventArgs) Handles Tbl_SizeList.RowValidating

        Dim odtWork As dsDao.サイズマスタDataTable = Nothing
        Dim ldrList As GrapeCity.Win.MultiRow.Row = Nothing
        Dim lsMaker As String = String.Empty
        Dim lsHyojyun As String = String.Empty
        Dim lsSizeNm As String = String.Empty
        Dim lsSizeNmHk As String = String.Empty
        Dim MultiRow1 As GrapeCity.Win.MultiRow.Row = Tbl_SizeList.Rows(e.RowIndex)
        Dim strCheckRes As String = String.Empty

        Dim lrRow As dsDao.サイズマスタRow = Nothing

        Try
            odtWork = CType(Tbl_SizeList.DataSource, dsDao.サイズマスタDataTable)
            ldrList = Tbl_SizeList.Rows(e.RowIndex)

            '業務ドメイン行取得
            lrRow = PfGetBindRow(ldrList)
            ' Unbound rows and rows marked deleted (state 2) pass without any check.
            If lrRow Is Nothing Then Exit Sub
            '削除行は未実施扱い
            If lrRow.入力状態区分 = 2 Then Exit Sub

            '①主キー設定解除
            Dim currentPK() As DataColumn = odtWork.PrimaryKey
            ' The key is cleared before CheckErrBindingSource and restored afterwards, so the
            ' check runs without the table's primary key constraint in force.
            odtWork.PrimaryKey = Nothing

            '②dataerror,dataValidationerror検査
            strCheckRes = clsMultirowUtil.CheckErrBindingSource(MultiRow1)

            ' 主キー設定を元に戻す
            odtWork.PrimaryKey = currentPK

            ' Any error text from the binding check cancels validation, which keeps the user on
            ' this row.
            If String.IsNullOrEmpty(strCheckRes) = False Then
                CsShowErrMessage(strCheckRes, String.Empty)
                e.Cancel = True
                Exit Sub
            End If

            ' Cell values are read once as strings and reused by the matching loop and the manual
            ' input checks below.
            lsMaker = clsMultirowUtil.GetCellValToString(MultiRow1.Cells(C_メーカーサイズコード))
            lsHyojyun = clsMultirowUtil.GetCellValToString(MultiRow1.Cells(C_標準サイズコード))
            lsSizeNm = clsMultirowUtil.GetCellValToString(MultiRow1.Cells(C_サイズ名称))
            lsSizeNmHk = clsMultirowUtil.GetCellValToString(MultiRow1.Cells(C_サイズ名称半角カナ))

            Dim oRow As dsDao.サイズマスタRow
            ' Looks for a row marked deleted whose maker size code and sub-class code match this
            ' row and whose 主キー補助 is still 1. Only the first such row is renumbered, and then the
            ' loop ends.
            For Each oRow In odtWork.Rows
                If oRow.入力状態区分 = 2 And _
                   oRow.メーカーサイズコード = lsMaker And _
                   oRow.細分類コード = lrRow.細分類コード And _
                   oRow.主キー補助 = 1 Then

                    Dim drKeyHojo As DataRow()
                    ' Rows with this maker size code are sorted by 主キー補助 in descending order, with
                    ' single quotes doubled for the filter, so element 0 holds the highest value;
                    ' the matched deleted row is always among them.
                    drKeyHojo = odtWork.Select(String.Format("メーカーサイズコード = '{0}'", lsMaker.Replace("'", "''")), "主キー補助 DESC")

                    Dim lsKeyHojo As String = drKeyHojo(0).Item("主キー補助").ToString()
                    ' Example: if the rows with this maker code have 主キー補助 values 1 and 3, the
                    ' deleted row's 1 becomes 4.
                    oRow.主キー補助 = Integer.Parse(lsKeyHojo) + 1

                    '追加後の状態区分を編集
                    lrRow.入力状態区分 = 0
                    ' Kept so that DataError can put this row back if the grid drops it while adding it.
                    mdrLastProc = lrRow
                    ldrList.Cells(C_選択).Enabled = True
                    Exit For
                End If
            Next

            ' After any renumbering, the read-only locks are applied again and the binding check
            ' runs once more on the row.
            SetRowReadOnly()
            strCheckRes = clsMultirowUtil.CheckErrBindingSource(ldrList)
            If String.IsNullOrEmpty(strCheckRes) = False Then
                CsShowErrMessage(strCheckRes, String.Empty)
                e.Cancel = True
                Exit Sub
            End If

            ' 手入力チェック
            '-全て入力がない場合、チェック省略
            '-全てのチェック条件をクリア後、メーカーサイズコードにて入力有り、標準サイズコードにて入力無し
            '削除の為、メーカーサイズコードの次桁チェック省略
            If (lsMaker = String.Empty And lsHyojyun = String.Empty _
                               And lsSizeNm = String.Empty And lsSizeNmHk = String.Empty) = False Then


                ' A blank or whitespace-only maker size code is rejected first, with only that
                ' cell left selected; the standard size code is then required in the same way.
                If Trim(lsMaker) = "" Then
                    ldrList.Cells(C_メーカーサイズコード).Selected = True
                    ldrList.Cells(C_サイズ名称).Selected = False
                    ldrList.Cells(C_サイズ名称半角カナ).Selected = False
                    ldrList.Cells(C_標準サイズコード).Selected = False
                    CsShowErrMessage("rE1017：誤った値が指定されています。", String.Empty)
                    e.Cancel = True
                    Exit Sub
                ElseIf Trim(lsHyojyun) = "" Then
                    ldrList.Cells(C_メーカーサイズコード).Selected = False
                    ldrList.Cells(C_サイズ名称).Selected = False
                    ldrList.Cells(C_サイズ名称半角カナ).Selected = False
                    ldrList.Cells(C_標準サイズコード).Selected = True
                    CsShowErrMessage("rE1017：誤った値が指定されています。", String.Empty)
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' The length and prefix checks run only when the standard size code cell holds a value
            ' that is neither DBNull nor Nothing.
            If IsDBNull(ldrList.Cells(C_標準サイズコード).Value) <> True Then

                If ldrList.Cells(C_標準サイズコード).Value IsNot Nothing Then

                    ' Example: with SSaibunruiCd "12", a value of "12" fails the length check with
                    ' rE1012, "13A" fails the prefix check with rE1539, and "12A" passes.
                    If ldrList.Cells(C_標準サイズコード).Value.ToString.Length < 3 Then
                        ldrList.Cells(C_メーカーサイズコード).Selected = False
                        ldrList.Cells(C_サイズ名称).Selected = False
                        ldrList.Cells(C_サイズ名称半角カナ).Selected = False
                        ldrList.Cells(C_標準サイズコード).Selected = True
                        CsShowErrMessage("rE1012：桁数が不正です。", String.Empty)
                        e.Cancel = True
                        Exit Sub
                        '標準サイズコードと細分類コードが一致しているか
                    ElseIf lsHyojyun.Substring(0, 2) <> SSaibunruiCd Then
                        ldrList.Cells(C_メーカーサイズコード).Selected = False
                        ldrList.Cells(C_サイズ名称).Selected = False
                        ldrList.Cells(C_サイズ名称半角カナ).Selected = False
                        ldrList.Cells(C_標準サイズコード).Selected = True
                        CsShowErrMessage("rE1539：共通サイズコードの上２桁は、細分類コードと等しくなければなりません。", String.Empty)
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If

        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region

#Region "バインド用データ返却処理"
    ''' <summary>
    ''' バインド用データの返却
    ''' </summary>
    ''' <remarks></remarks>
    Private Function PfGetFormInputModel() As clsMainModel
        Dim oModel As New clsMainModel
        ' When nothing is bound, SizeList stays unset. Otherwise the model refers to the grid's
        ' own table, so the buses see the edits made in the grid.
        If Tbl_SizeList.DataSource Is Nothing = False Then
            oModel.SizeList = CType(Tbl_SizeList.DataSource, dsDao.サイズマスタDataTable)
        End If

        Return oModel
    End Function

#End Region

#Region "OverWrite"
    'オーバーライド　戻値に指定したボタンによってダウアログを返す
    Protected Overrides Function CsCheckCloseBtn() As System.Windows.Forms.DialogResult
        '戻値デフォルト　OK
        Dim olRes As System.Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.OK

        Dim oModel As clsMainModel = PfGetFormInputModel()
        ' Check mode 2 runs over the grid data. If it returns a message, the user's answer becomes
        ' the result; otherwise the result is OK.
        Dim oBus As clsCheckBus = New clsCheckBus(oModel, 2)

        oBus.CsActionBus()

        If oBus.Model.ModelMsg <> String.Empty Then
            olRes = Me.CsShowQuestionMessage(oBus.Model.ModelMsg, String.Empty)
        End If
        Return olRes
    End Function
#End Region

#Region "ボタンイベント"

    Private Sub Btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Search.Click

        Dim oModel As clsMainModel = Nothing
        Try
            '釦イベントログ出力
            WriteBtnPushLog(sender, False)
            ' Three input checks run in order: non-empty, half-width digits only, and exactly two
            ' characters. Each one shows its message and stops the search.
            If Txt_SaiBunruiCd.Text <> String.Empty Then
                '未確定の変更がある場合は確認
                If CheckSaibunrui() = True Then
                    If Me.CsShowQuestionMessage("rQ1012：変更内容が確定されていません。" & vbCrLf & _
                        "検索を行なうと変更内容が破棄されますが、検索を実行しますか？", String.Empty) = System.Windows.Forms.DialogResult.Cancel Then

                        Btn_Search.Enabled = False
                        Btn_Search.Enabled = True
                        Exit Sub
                    End If
                End If
            Else
                Call CsShowErrMessage("rE1016：必須入力項目に入力されていません。", String.Empty)
                Btn_Search.Enabled = False
                Btn_Search.Enabled = True
                Exit Sub
            End If

            If clsCommonUtil.CfCH_CheckNarrowNum(Txt_SaiBunruiCd.Text) = False Then
                Call Me.CsShowErrMessage("rE1018：この項目には半角数字以外は入力できません。", String.Empty)
                Btn_Search.Enabled = False
                Btn_Search.Enabled = True
                Exit Sub
            End If


            If Txt_SaiBunruiCd.Text.Length <> 2 Then
                Call Me.CsShowErrMessage("rE1012：桁数が不正です。", String.Empty)
                Btn_Search.Enabled = False
                Btn_Search.Enabled = True
                Exit Sub
            End If

            ' In VB, comparing a string with Nothing is also true for an empty string. A code is
            ' therefore set here before loading and replaced with the current text after a
            ' successful load.
            If SSaibunruiCd = Nothing Then
                SSaibunruiCd = Txt_SaiBunruiCd.Text.ToString
            End If

            Tbl_SizeList.AllowUserToAddRows = False

            ' The template row's back color is set to the new-input color, and the template is
            ' assigned back to the grid so the change takes effect.
            Dim loTmpRow As GrapeCity.Win.MultiRow.Template = Tbl_SizeList.Template
            loTmpRow.Row.BackColor = clsSystemConst.C_新規入力色
            Tbl_SizeList.Template = loTmpRow

            'データ取得
            Call SetLoadDisply()

            'Model型設定
            oModel = PfGetFormInputModel()

            ' Check mode 3 runs over the data just loaded; this handler does not read its result.
            Dim oCheckBus As New clsCheckBus(oModel, 3)
            oCheckBus.CsActionBus()

            ' 削除ボタン活性化
            Btn_SizeDelete.Enabled = True
            ' 確定ボタン活性化
            Btn_SizeInput.Enabled = True
            SSaibunruiCd = Txt_SaiBunruiCd.Text.ToString

        Catch et As Exception
            Call CsShowExceptionMessage(et)
        End Try
    End Sub

    ''' <summary>
    ''' 削除ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_SizeDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SizeDelete.Click


        Dim odtSrc As dsDao.サイズマスタDataTable = Nothing
        Dim lnChkCnt As Integer = 0
        Dim lolsit As List(Of dsDao.サイズマスタRow) = Nothing

        Try
            '釦イベントログ出力
            WriteBtnPushLog(sender, False)

            ' 入力なければ抜ける
            If Tbl_SizeList.DataSource Is Nothing Then Exit Sub

            ' ビューの元になる最終DataTableを取得
            odtSrc = CType(Tbl_SizeList.DataSource, dsDao.サイズマスタDataTable)

            lolsit = New List(Of dsDao.サイズマスタRow)
            '選択行削除
            Dim ldrSrc As dsDao.サイズマスタRow
            ' Selected rows that are not already marked deleted are handled by state. Rows in
            ' state 1 are collected for removal from the table, and all others are marked 2 and
            ' kept, so RowValidating and the buses still see them.
            For Each ldrSrc In odtSrc
                If ldrSrc.Is選択Null() = False AndAlso ldrSrc.選択 = True _
                AndAlso ldrSrc.入力状態区分 <> 2 Then

                    If ldrSrc.入力状態区分 = 1 Then
                        lolsit.Add(ldrSrc)
                    Else
                        ldrSrc.入力状態区分 = 2
                    End If
                    ' Works as a flag: any row that qualifies sets it to 1.
                    lnChkCnt = 1
                End If
            Next

            ' Rows are removed after the loop because a collection cannot be changed while For
            ' Each is enumerating it.
            For Each dr As dsDao.サイズマスタRow In lolsit
                odtSrc.RemoveサイズマスタRow(dr)
            Next

            ' 選択がなかった場合は警告メッセージをだす。
            If lnChkCnt = 0 Then
                Call CsShowWarningMessage("rC1502：削除対象のデータをチェックしてください。", String.Empty)
                Exit Sub
            End If

            ' Styles are refreshed so that the changed states show in the grid.
            Call clsMultirowUtil.CsChangeStyle(Tbl_SizeList)
        Catch et As Exception
            Call CsShowExceptionMessage(et)
        End Try
    End Sub
    ''' <summary>
    ''' 確定ボタンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_SizeInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SizeInput.Click

        Dim oModel As clsMainModel = Nothing

        Try
            '釦イベントログ出力
            WriteBtnPushLog(sender, False)

            oModel = PfGetFormInputModel()

            ' Check mode 1 runs first, and nothing is saved unless CsShowModelMsg returns OK.
            Dim oCheckBus As New clsCheckBus(oModel, 1)
            oCheckBus.CsActionBus()

            '確定チェック                                           
            If Me.CsShowModelMsg(oCheckBus.Model) <> System.Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If

            '確定前に検索条件と比較
            If SSaibunruiCd <> Txt_SaiBunruiCd.Text.ToString Then
                If Me.CsShowQuestionMessage(
                    "rQ1011：検索条件の指定が検索実行時に指定したものから変更されています。" & vbCrLf &
                    "変更前の検索条件で確定します。よろしいですか？", String.Empty) = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
            Else
                If Me.CsShowQuestionMessage(
                "rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
            End If


            Txt_SaiBunruiCd.Text = SSaibunruiCd
            ' clsInputBus receives the same model that was checked above, which holds the grid's
            ' table.
            Dim oBus As clsBase = New clsInputBus(oModel)

            oBus.CsActionBus()

            Call Me.CsShowInfomationMessage("rI1005：確定処理が終了しました。", String.Empty)

            ' After saving, the grid, the text box and SSaibunruiCd are cleared, so a new search
            ' is needed; this handler leaves the delete and confirm buttons enabled.
            Tbl_SizeList.DataSource = Nothing
            Tbl_SizeList.AllowUserToAddRows = False

            Txt_SaiBunruiCd.Text = Nothing
            SSaibunruiCd = Nothing
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

#Region "Function"

    ''' <summary>
    ''' Returns False when nothing is bound or every row is still -1, and True as soon as any row
    ''' has another state; Btn_Search uses the result to decide whether to warn about unconfirmed
    ''' changes.
    ''' </summary>
    Private Function CheckSaibunrui() As Boolean

        Dim lnStatusKbn As Integer = 0
        Dim liCount As Integer = 0
        Dim odtSizeMaster As dsDao.サイズマスタDataTable = Nothing

        odtSizeMaster = CType(Tbl_SizeList.DataSource, dsDao.サイズマスタDataTable)

        If odtSizeMaster Is Nothing Then
            Return False
        End If

        For Each oProductDetail As dsDao.サイズマスタRow In odtSizeMaster

            liCount = 1
            If oProductDetail IsNot Nothing Then

                lnStatusKbn = oProductDetail.入力状態区分

                ' liCount is set to 1 on every pass, so only the state decides the result.
                If liCount = 1 And lnStatusKbn <> -1 Then
                    Return True
                End If
            End If
        Next
        Return False
    End Function
#End Region

End Class
