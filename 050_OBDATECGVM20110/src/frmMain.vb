' Runs a screen for editing retailer-specific product data. A catalog search fills Tbl_Catalog.
' Choosing a catalog row loads that model number's per-store profile rows into Tbl_Profile and its
' company-level option values into the text boxes. The decision button then sends both through
' clsUpdateProfileBus. Each operation builds a fresh clsMainModel from the screen with
' PfSetModelData, runs a bus object and redraws from the model; moKataOpModel keeps the
' company-level option table between calls. Profile rows carry a state in 入力状態区分, and Tbl_InputAll
' is a one-row bulk-input grid kept level with Tbl_Profile in scroll and column width.
Imports GCM = GrapeCity.Win.MultiRow
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV.C10110
Imports OBDATEC.GV.C10110.dsDaoTableAdapters
Imports OBDATEC.UserControll
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.FW.Observers

''' <summary>
''' The handlers share the fields below, so selecting a row, validating the option group and saving
''' all assume a search has already filled Tbl_Catalog and created moKataOpModel.
''' </summary>
Public Class frmMain

#Region "定数"

    'マルチロー列名
    Private Const C_型番 As String = "Mrt_KatabanCd"
    Private Const C_カラー As String = "Mrt_Color"
    Private Const C_サイズ As String = "Mrt_Size"
    Private Const C_JAN As String = "Mrt_JANCd"
    Private Const C_レシート商品名 As String = "Mrt_ReceiptName"
    Private Const C_対象チェック As String = "Mrt_Check"

#End Region

#Region "メンバー変数"


    ''' <summary>
    ''' Store list chosen in the store dialog, Nothing until that dialog first closes. It is handed
    ''' back to the dialog as its starting list, and PfSetModelData copies it into every model as
    ''' TenpoLst.
    ''' </summary>
    Private moTenpoLst As OBDATEC.GV.C10110.dsDao.店舗選択テーブルDataTable = Nothing

    ''' <summary>モデルデータ</summary>
    ''' <remarks></remarks>
    Private moKataOpModel As clsMainModel

    ''' <summary>型番オプション画面</summary>
    ''' <remarks></remarks>
    Private mofrmKataOp As frmKataOp = New frmKataOp

    ''' <summary>JANオプション画面</summary>
    ''' <remarks></remarks>
    Private mofrmTenbetuJANOp As frmTenbetuJANOp = New frmTenbetuJANOp

    ''' <summary>スクロール中フラグ</summary>
    ''' <remarks></remarks>
    Private bIsExecuteScroll As Boolean = True
    ''' <summary>スクロール量</summary>
    ''' <remarks></remarks>
    Private iCurScrollValue As Integer = 0

    ''' <summary>
    ''' 画面入力チェック用list（入力前）
    ''' </summary>
    ''' <remarks></remarks>
    Private lstControlBefore As List(Of String)
    ''' <summary>
    ''' 画面入力チェック用list（入力後）
    ''' </summary>
    ''' <remarks></remarks>
    Private lstControlAfter As List(Of String)

    ''' <summary>型番オプションlist（入力前）</summary>
    ''' <remarks></remarks>
    Private lstKataOptBefore As New List(Of String)
    ''' <summary>型番オプションlist（入力後）</summary>
    ''' <remarks></remarks>
    Private lstKataOptAfter As New List(Of String)

    ''' <summary>カタログ情報（企業別）（入力前）</summary>
    ''' <remarks></remarks>
    Private odtKataOptBefore As dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable = Nothing
    ''' <summary>カタログ情報（企業別）（入力後）</summary>
    ''' <remarks></remarks>
    Private odtKataOptAfter As dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable = Nothing

#End Region

#Region "初期処理"

    ''' <summary>
    ''' イニシャライズ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        'タイトル設定
        setTitle("小売別商品修正")
        lstControlBefore = New List(Of String)  '画面入力チェック用list（入力前）
        lstControlAfter = New List(Of String)   '画面入力チェック用list（入力後）

    End Sub

#End Region


#Region "ボタンイベント"

    ''' <summary>
    ''' 検索処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_SearchCatalog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SearchCatalog.Click
        ' Order matters here: the three grids are unbound first, and the bus runs on a model built
        ' from the screen. If the status dialog is not OK or no catalog row comes back, the
        ' handler stops. The grids are then left empty, but moKataOpModel and the option boxes
        ' keep what they had.
        Dim oMainModel As clsMainModel = Nothing
        Dim oBus As clsSearchCatalogBus = Nothing

        Try
            'ボタンクイック処理対応により追加
            WriteBtnPushLog(sender, False)

            'multirow gridクリア
            Tbl_Profile.DataSource = Nothing
            Tbl_InputAll.DataSource = Nothing
            Tbl_Catalog.DataSource = Nothing

            oMainModel = PfSetModelData()
            oBus = New clsSearchCatalogBus(oMainModel)
            oBus.CsActionBus()

            '処理状況ダイアログ表示
            If CsShowModelMsg(oBus.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            ' Nothing and zero rows are both treated as no hits and get the same message.
            If oMainModel.Catalog Is Nothing Then
                'キャンセル時処理
                MessageBox.Show("rE2016：該当データがありません。")
                Exit Sub
            End If

            If oMainModel.Catalog.Rows.Count = 0 Then
                'キャンセル時処理
                MessageBox.Show("rE2016：該当データがありません。")
                Exit Sub
            End If

            ' A fresh option model replaces the old one, so option edits not yet saved for the
            ' previous result are dropped. It keeps the department and the company-level catalog
            ' table from the search model, which PsViewKataOptModelData reads and PsSetKataOptData
            ' edits.
            moKataOpModel = New clsMainModel

            moKataOpModel.DepartCd = oMainModel.DepartCd
            moKataOpModel.CatalogKigyo = oMainModel.CatalogKigyo
            moKataOpModel.bIsKataOptChanged = False

            ' Option boxes are emptied and disabled until a catalog row is chosen;
            ' PsViewKataOptModelData turns them back on.
            Txt_StyleGentanka.Text = String.Empty
            Txt_StyleMokuhyo.Text = String.Empty
            Txt_ToukatuJoken.Text = String.Empty
            Txt_BuyerCd.Text = String.Empty
            Cmb_NehudaSyubetsu.SelectedIndex = -1

            Txt_StyleGentanka.Enabled = False
            Txt_StyleMokuhyo.Enabled = False
            Txt_ToukatuJoken.Enabled = False
            Txt_BuyerCd.Enabled = False
            Cmb_NehudaSyubetsu.Enabled = False

            '処理結果を画面に表示
            PsViewModelData(oBus.Model)

            '型変換を行っていないため消去
            Tbl_InputAll.DataSource = Nothing
            '1レコード保持されているひな形を削除
            Tbl_InputAll.Template = New Mrt_InputAll
            'コントロールに原単価列の切り替えフラグをセット
            Dim cdp As New clsChangeGridByDept(Tbl_InputAll)
            ' Rebuilds the bulk-input grid for the selected department. It passes the header and
            ' row cell names of the department-dependent columns with the department GLN and the
            ' combo's data source. Cmb_Company_SelectedIndexChanged repeats this setup, so both
            ' places must stay in step.
            With cdp
                .HinCellNm = "Mhl_Hinbetsu"
                .TrjkCellNm = "Mhl_Trjk"
                .HsyoCellNm = "Mhl_Hsyohin"
                .HsyoSubHeadCellNm = "Mhl_HsyohinSub"
                .HsyoSubRowCellNm = "Mht_HsyohinSub"
                .ChangeFlg = False
                Call .ChangeControl(Cmb_Depart.SelectedDeptGLN, CType(Cmb_Depart, ComboBox).DataSource)
            End With

            Tbl_Profile.DataSource = Nothing
            Tbl_Profile.Template = New Mrt_InputProfile

            ' The profile grid gets a fresh template and only its sub-code row cell name before
            ' the same department switch.
            With New clsChangeGridByDept(Tbl_Profile)
                .HsyoSubRowCellNm = "Mrt_HsyohinSub"

                .ChangeFlg = False
                Call .ChangeControl(Cmb_Depart.SelectedDeptGLN, CType(Cmb_Depart, ComboBox).DataSource)
            End With

            '処理結果を画面に表示
            PsViewProfileData(oBus.Model)

            ' Both option lists are reset, and the baseline is taken from the now-empty boxes.
            ' With lstKataOptAfter empty the counts differ, so PfIsExistChangedRow sees no option
            ' change until the option group has been validated.
            lstKataOptBefore.Clear()
            lstKataOptAfter.Clear()
            PsSetValue_LstKataOpt(lstKataOptBefore)

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' 百貨店コンボボックス変更時（百貨店に合わせて、入力項目のカラムの入力可・不可を変える
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Cmb_Company_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Depart.SelectedIndexChanged

        ' Runs on every department change and rebuilds both grid templates as the search does.
        ' Because both grids are unbound here, any loaded profile rows vanish from view when the
        ' department changes.
        Tbl_InputAll.DataSource = Nothing
        '1レコード保持されているひな形を削除
        Tbl_InputAll.Template = New Mrt_InputAll
        'コントロールに原単価列の切り替えフラグをセット
        Dim cdp As New clsChangeGridByDept(Tbl_InputAll)
        With cdp
            .HinCellNm = "Mhl_Hinbetsu"
            .TrjkCellNm = "Mhl_Trjk"
            .HsyoCellNm = "Mhl_Hsyohin"
            .HsyoSubHeadCellNm = "Mhl_HsyohinSub"
            .HsyoSubRowCellNm = "Mht_HsyohinSub"
            .ChangeFlg = False
            .ChangeControl(Cmb_Depart.SelectedDeptGLN, CType(Cmb_Depart, ComboBox).DataSource)
        End With

        Tbl_Profile.DataSource = Nothing
        Tbl_Profile.Template = New Mrt_InputProfile

        With New clsChangeGridByDept(Tbl_Profile)
            .HsyoSubRowCellNm = "Mrt_HsyohinSub"

            .ChangeFlg = False
            .ChangeControl(Cmb_Depart.SelectedDeptGLN, CType(Cmb_Depart, ComboBox).DataSource)
        End With

    End Sub


    ''' <summary>
    ''' SerchBlock内の選択ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Mrb_Sentaku_Clicked(ByVal sender As Object, ByVal e As GCM.CellEventArgs) Handles Tbl_Catalog.CellContentClick

        Dim TargetMultiRow As GCM.GcMultiRow
        Dim poModel As clsMainModel = Nothing

        TargetMultiRow = CType(sender, GCM.GcMultiRow)

        ' Only clicks on a button cell in a data row go on; header clicks and other cells are
        ' ignored.
        If (e.Scope = GCM.CellScope.Row) AndAlso (TypeOf TargetMultiRow(e.RowIndex, e.CellIndex) Is GCM.ButtonCell) Then
            '選択or確定ボタンが押されたとき

            WriteBtnPushLog(TargetMultiRow(e.RowIndex, e.CellIndex).Value.ToString, e.RowIndex)

            poModel = PfSetModelData()

            ' Only profile edits are checked here, not the option boxes. Answering Cancel keeps
            ' the current rows and their edits.
            If PfIsExistChangedRow_Profile(poModel) Then
                If CsShowQuestionMessage("rQ1029：変更内容が確定されていません。他の商品を選択すると変更内容は破棄されますがよろしいですか？", String.Empty) = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
            End If

            ' The option boxes are filled before the profile list loads, and the width pass runs
            ' last, after the new rows are in place.
            Call PsShowKataOpt(e.RowIndex)
            Call PsSetProfileLst(e.RowIndex)
            Call Tbl_InputAll_CellResize()

        End If

    End Sub

    ''' <summary>
    ''' 型番オプションエリアからフォーカス離れた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Gbx_KataOpt_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gbx_KataOpt.Validated
        ' Writes the option boxes into moKataOpModel when focus leaves the option group. Nothing
        ' happens before a search has bound catalog rows or when PfCheck rejects an input, so text
        ' that failed the checks never reaches the Decimal.Parse calls in PsSetKataOptData.
        Dim poModel As clsMainModel = Nothing
        Dim oTaniKatabanTBL As New dsSyohinMstDao.単品_型番DataTable
        Dim poKataban As String = String.Empty
        Dim poTaxKbn As String = String.Empty

        poModel = PfSetModelData()
        If poModel.Catalog Is Nothing Then
            Exit Sub
        End If
        If poModel.Catalog.Rows.Count = 0 Then
            Exit Sub
        End If

        '入力チェック
        If Not PfCheck() Then
            Exit Sub
        End If

        '型番オプション設定
        poKataban = Tbl_Catalog.SelectedRows(0).Cells(C_型番).Value.ToString
        poTaxKbn = Tbl_Catalog.SelectedRows(0).Cells("Mrt_Zeikbn").Value.ToString
        Call PsSetKataOptData(moKataOpModel.DepartCd, poKataban, poTaxKbn)

        ' The after-list is rebuilt from the boxes each time, giving PfIsExistChangedRow five
        ' values to compare pairwise against the baseline.
        lstKataOptAfter.Clear()
        PsSetValue_LstKataOpt(lstKataOptAfter)

    End Sub

    ''' <summary>
    ''' 商品マスタプロファイル情報を取得
    ''' </summary>
    ''' <param name="pRowIndex"></param>
    ''' <remarks></remarks>
    Private Sub PsSetProfileLst(ByVal pRowIndex As Integer)
        ' Loads the per-store profile rows for the catalog row at pRowIndex. The bulk-input grid
        ' gets its single row, and the bus fetches the rows. A JAN price then overrides every
        ' row's price. Finally the bulk-input grid is bound to a new one-row table before
        ' PsViewProfileData fills the profile grid.
        Dim poModel As clsMainModel = Nothing
        Dim oBus As clsGetProfileLstBus = Nothing
        Dim oProfileTbl As dsSyohinMstDao.プロファイル情報DataTable = New dsSyohinMstDao.プロファイル情報DataTable
        Dim oProfileRow As dsSyohinMstDao.プロファイル情報Row = Nothing
        Dim oTaniKatabanTBL As New dsSyohinMstDao.単品_型番DataTable
        Dim oTaniKatabanRow As dsSyohinMstDao.単品_型番Row = Nothing

        Try
            'multirow gridクリア
            Tbl_Profile.DataSource = Nothing

            poModel = PfSetModelData()

            ' The bulk-input grid needs exactly one row. Its template's order-class combo is
            ' initialised, and the template is assigned back to the grid.
            If Tbl_InputAll.Rows.Count = 0 Then
                Tbl_InputAll.Rows.Add()

                Dim rowTemp As GrapeCity.Win.MultiRow.Template = Tbl_InputAll.Template
                CType(CType(rowTemp.Row, GCM.Section).Cells("Mhc_HatyuKbn"), Tcl_Cmb_HatyuKbn).Init()
                Tbl_InputAll.Template = rowTemp
            End If

            '処理実行
            oBus = New clsGetProfileLstBus(poModel, pRowIndex)
            oBus.CsActionBus()

            '処理状況ダイアログ表示
            If CsShowModelMsg(oBus.Model) <> DialogResult.OK Then
                Exit Sub
            End If

            ' An empty result means no retailer record exists yet for this product. The profile
            ' grid stays unbound and the user is sent to the registration screen.
            If poModel.Profile Is Nothing Then
                'キャンセル時処理
                MessageBox.Show("rE1533：小売別商品マスタが未登録です。【小売別商品登録】画面から登録してください。")
                Exit Sub
            End If

            If poModel.Profile.Rows.Count = 0 Then
                'キャンセル時処理
                MessageBox.Show("rE1533：小売別商品マスタが未登録です。【小売別商品登録】画面から登録してください。")
                Exit Sub
            End If

            ' The catalog row at the same index supplies the JAN price. When it is not null it
            ' replaces 売価 on every profile row before display; for example, a JAN price of 1500
            ' sets 売価 to 1500 for each store.
            oTaniKatabanRow = CType(CType(Tbl_Catalog.DataSource, dsSyohinMstDao.単品_型番DataTable).Rows(pRowIndex), dsSyohinMstDao.単品_型番Row)
            If oTaniKatabanRow.IsJAN売価Null = False Then
                For Each oProfileRow In poModel.Profile
                    oProfileRow.売価 = oTaniKatabanRow.JAN売価
                Next
            End If

            '処理結果を画面に表示
            PsViewModelData(oBus.Model)

            ' A new one-row profile table backs the bulk-input grid, with both GLN columns set to
            ' "0" before the row is added. Tbl_InputAll_CellContentClick later reads the bulk
            ' values from this row's cells.
            oProfileRow = oProfileTbl.Newプロファイル情報Row

            oProfileRow.百貨店企業ＧＬＮ = "0"
            oProfileRow.百貨店店舗ＧＬＮ = "0"
            oProfileTbl.Addプロファイル情報Row(oProfileRow)

            Tbl_InputAll.DataSource = oProfileTbl

            Call PsViewProfileData(oBus.Model)

            ' moKataOpModel keeps the department display code and name of the last loaded
            ' selection.
            moKataOpModel.DepartCd_disp = poModel.DepartCd_disp
            moKataOpModel.DepartN = poModel.DepartN

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Delete.Click
        ' Marks checked profile rows as state 2 instead of removing them, except rows at state 1,
        ' which are taken out of the table. Example: checked rows at -1, 0 and 1 end as two rows
        ' at state 2 and one removed row. Unchecked rows are left alone.
        Dim dtProfileTbl As dsSyohinMstDao.プロファイル情報DataTable = Nothing
        Dim IsChecked As Boolean = False
        Dim DeleteRows As New List(Of dsSyohinMstDao.プロファイル情報Row)

        Try
            'ボタンクイック処理対応により追加
            WriteBtnPushLog(sender, False)

            If Tbl_Profile.DataSource Is Nothing = True Then Exit Sub
            dtProfileTbl = CType(Tbl_Profile.DataSource, dsSyohinMstDao.プロファイル情報DataTable)

            ' A row already at 2 skips the selection test but still sets IsChecked. So the warning
            ' below shows only when nothing is checked and no row was marked earlier.
            For Each drProfileRow As dsSyohinMstDao.プロファイル情報Row In dtProfileTbl
                If drProfileRow.入力状態区分 <> 2 Then
                    If drProfileRow.Is選択Null OrElse drProfileRow.選択 = False Then
                        Continue For
                    End If

                    If drProfileRow.入力状態区分 = 1 Then
                        DeleteRows.Add(drProfileRow)
                    End If
                    drProfileRow.入力状態区分 = 2
                End If

                IsChecked = True
            Next

            ' Removal waits until the loop has ended, because removing rows from the table while
            ' enumerating it would break the For Each.
            For Each oRow As dsSyohinMstDao.プロファイル情報Row In DeleteRows
                dtProfileTbl.Removeプロファイル情報Row(oRow)
            Next

            ' The warning is tested after the removals; when it shows, no row has been changed.
            If IsChecked = False Then
                MessageBox.Show("rC1502：削除対象のデータをチェックしてください。")
                Exit Sub
            End If

            '行ごとにスタイル設定
            clsMultirowUtil.CsChangeStyle(Me.Tbl_Profile)

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 確定処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Decision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Decision.Click
        ' Saves profile rows and option values in one bus call. Any failed check ends the handler
        ' without saving: a value the null check rejects, no catalog, nothing changed, a row
        ' checked but not yet marked deleted, or the user declining to confirm.
        Dim poModel As clsMainModel = Nothing
        Dim oBus As clsUpdateProfileBus = Nothing

        Dim poErr As String
        Dim tdt As dsSyohinMstDao.プロファイル情報DataTable = Nothing

        Try
            'ボタンクイック処理対応により追加
            WriteBtnPushLog(sender, False)

            '********************************
            'コンボボックスの削除
            '********************************
            '選択状況を取得し、該当のコードとHidden列にセット(コンボボックスをDBへ)
            If Me.Tbl_Profile.DataSource IsNot Nothing Then
                tdt = CType(Me.Tbl_Profile.DataSource, dsSyohinMstDao.プロファイル情報DataTable)

                Tcl_Lbl_CodeList.CsSetCd(Tbl_Profile, tdt.仕入区分Column, "Mrt_SirKbn")
                Tcl_Lbl_CodeList.CsSetCd(Tbl_Profile, tdt.原価入力区分Column, "Mrt_GenkaInputKbn")
            End If

            ' CheckNullBindingSource returns a message, or an empty string when the profile grid
            ' passes; any message stops the save.
            poErr = clsMultirowUtil.CheckNullBindingSource(Tbl_Profile)
            If poErr <> String.Empty Then

                MessageBox.Show(poErr)

                Exit Sub
            End If

            poModel = PfSetModelData()
            If poModel.Catalog Is Nothing Then Exit Sub
            If poModel.Catalog.Rows.Count = 0 Then Exit Sub

            ' The option table edited through the validation handler rides along on the fresh
            ' model, so the bus receives profile and option changes together.
            poModel.CatalogKigyo = moKataOpModel.CatalogKigyo

            If (poModel Is Nothing) Then Exit Sub

            ' PfIsExistChangedRow also counts option edits, so a save with only option-box changes
            ' still goes ahead.
            If PfIsExistChangedRow(poModel) = False Then
                CsShowQuestionMessage("rE2201：更新対象データが存在しません。", String.Empty)
                Exit Sub
            End If

            If PfIsExistCheckedRow(poModel) = True Then
                CsShowQuestionMessage("rC1503：削除対象のチェックが付いています。【削除】ボタンを押してから確定してください。", String.Empty)
                Exit Sub
            End If

            If CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            '原価算出区分切替
            If Not (poModel.Profile Is Nothing) Then
                ' Each row's 原価算出区分 is set from its Mrc_Trjk combo just before the bus runs.
                Tcl_Cmb_Trjk.CsSetSansyutu(Me.Tbl_Profile, poModel.Profile.原価算出区分Column, "Mrc_Trjk")
            End If

            oBus = New clsUpdateProfileBus(poModel)
            oBus.CsActionBus()

            ' A non-empty ErrKizonData lists rows that collide with existing data. The screen is
            ' left as it is so the user can correct them.
            If (oBus.ErrKizonData Is Nothing) = False AndAlso oBus.ErrKizonData.Length <> 0 Then
                CsShowErrMessage("rE1046：既にデータが存在します。このデータは登録できません。" + vbCrLf + oBus.ErrKizonData, String.Empty)
                Exit Sub
            End If

            CsShowInfomationMessage("rI1005：確定処理が終了しました。", String.Empty)

            ' After a save the catalog is redrawn and the profile model is cleared.
            ' PsViewProfileData then unbinds the profile grid and resets the scroll offset, so a
            ' row must be chosen again.
            PsViewModelData(oBus.Model)
            oBus.Model.Profile = Nothing

            Tbl_InputAll.DataSource = Nothing
            PsViewProfileData(oBus.Model)

            ' The baseline is retaken from the boxes as saved, so the same values no longer count
            ' as an option change.
            lstKataOptBefore.Clear()
            PsSetValue_LstKataOpt(lstKataOptBefore)

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>
    '''  終了する際の変更ヘッチェック
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function CsCheckCloseBtn() As System.Windows.Forms.DialogResult

        ' Returns OK when nothing is pending; otherwise the result is the user's answer to the
        ' unsaved-changes question.
        Dim oRtn As DialogResult = DialogResult.OK

        Dim poModel As clsMainModel = Nothing
        poModel = PfSetModelData()

        '変更されているか
        '変更されていれば、メッセージを表示
        If PfIsExistChangedRow(poModel) = True Then
            oRtn = CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", String.Empty)
        ' Selected rows not yet marked also count as unsaved; the question is asked once.
        ElseIf PfIsExistCheckedRow(poModel) = True Then
            oRtn = CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", String.Empty)
        End If

        Return oRtn

    End Function

    ''' <summary>
    ''' 一括入力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_InputAll_CellContentClick(ByVal sender As Object, _
                                              ByVal e As GCM.CellEventArgs) Handles Tbl_InputAll.CellContentClick

        ' Copies the bulk-input row's GTIN plan, read time, order class and base stock into each
        ' profile row, but only into empty cells, as decided by PfIsOKUpdateIkkatsu. Values the
        ' user has already typed are kept. The bulk row is validated first, and an error stops the
        ' copy.
        Dim oInputAllCell As GCM.Cell = Nothing
        Dim oInputCell As GCM.Cell = Nothing
        Dim oDeptInfo As New clsDeptInfo
        Dim sErr As String = String.Empty

        Try
            ' Tbl_InputAll_DellContentClick also handles this grid's content clicks, for the
            ' header checkbox; this handler acts only on the Btn_SetAll button.
            If e.CellName <> "Btn_SetAll" Then
                Exit Sub
            End If

            WriteBtnPushLog(Tbl_InputAll.Rows(e.RowIndex)(e.CellIndex).Value.ToString, e.RowIndex)

            Call PfSetModelData()

            'DB情報から部門マスタ、品別番号マスタの情報を取得し集計
            oDeptInfo.LoadDeptInfo()

            sErr = clsMultirowUtil.CheckErrBindingSource(Tbl_InputAll.Rows(e.RowIndex))
            If String.IsNullOrEmpty(sErr) = False Then
                CsShowErrMessage(sErr, String.Empty)
                Exit Sub
            End If


            ' Each pair names the bulk cell and its matching profile cell. For order class, the
            ' profile side is the Tcl_Cmb_HatyuKbn cell.
            For Each oRow As GCM.Row In Tbl_Profile.Rows
                oInputAllCell = Me.Tbl_InputAll.Rows(0).Cells("Mht_GTINKeikaku")
                oInputCell = oRow.Cells("Mrt_GTINKeikaku")
                If PfIsOKUpdateIkkatsu(oInputAllCell, oInputCell) Then
                    oInputCell.Value = oInputAllCell.Value
                End If

                oInputAllCell = Me.Tbl_InputAll.Rows(0).Cells("Mht_ReadTime")
                oInputCell = oRow.Cells("Mrt_ReadTime")
                If PfIsOKUpdateIkkatsu(oInputAllCell, oInputCell) Then
                    oInputCell.Value = oInputAllCell.Value
                End If

                oInputAllCell = Me.Tbl_InputAll.Rows(0).Cells("Mhc_HatyuKbn")
                oInputCell = oRow.Cells("Tcl_Cmb_HatyuKbn")
                If PfIsOKUpdateIkkatsu(oInputAllCell, oInputCell) Then
                    oInputCell.Value = oInputAllCell.Value
                End If

                oInputAllCell = Me.Tbl_InputAll.Rows(0).Cells("Mht_KijunZaiko")
                oInputCell = oRow.Cells("Mrt_KijunZaiko")
                If PfIsOKUpdateIkkatsu(oInputAllCell, oInputCell) Then
                    oInputCell.Value = oInputAllCell.Value
                End If
            Next

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' グループ選択ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_GroupSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_GroupSelect.Click

        Dim oSelectGroup As C10140.frmMain = Nothing

        Try
            WriteBtnPushLog(sender, False)

            ' The group dialog starts from the typed code. An empty result leaves Txt_Group
            ' unchanged.
            oSelectGroup = New C10140.frmMain
            oSelectGroup.InputGroupCd = Txt_Group.Text
            oSelectGroup.ShowDialog()

            If String.IsNullOrEmpty(oSelectGroup.SelectedGroupCd) = False Then
                Txt_Group.Text = oSelectGroup.SelectedGroupCd
            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' 店舗選択ボタンクリック（小売の店舗から、小売別商品一覧に出す店舗を選ぶ）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>選んだ店舗は moTenpoLst に残り、次に型番を選んだときの一覧に使う</remarks>
    Private Sub Btn_TenpoSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_TenpoSelect.Click

        Dim oSelectTenpo As C10110.frmMain = Nothing

        Try
            WriteBtnPushLog(sender, False)

            ' The dialog receives the department GLN and the current list. Whatever list it holds
            ' when it closes replaces moTenpoLst, and later models pick it up through
            ' PfSetModelData.
            oSelectTenpo = New C10110.frmMain
            oSelectTenpo.DeptCd = Cmb_Depart.SelectedDeptGLN
            oSelectTenpo.TenpoSource = moTenpoLst
            '店舗選択は閉じるときに自身を破棄するため、閉じた時点の一覧を受け取る
            AddHandler oSelectTenpo.FormClosed, Sub() moTenpoLst = oSelectTenpo.TenpoSource
            oSelectTenpo.ShowDialog()

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' マルチロー入力チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_Profile_RowValidating(ByVal sender As Object, _
                             ByVal e As GCM.CellCancelEventArgs) Handles Tbl_Profile.RowValidating

        Try
            Dim oErrRow As dsSyohinMstDao.プロファイル情報Row = Nothing
            Dim sErr As String = String.Empty

            ' Rows with no bound data row, with no state, or at state 2 are not validated, so a
            ' row marked for deletion never blocks leaving it.
            oErrRow = PfGetBindRow(Me.Tbl_Profile.Rows(e.RowIndex))

            If oErrRow Is Nothing = True Then
                Exit Sub
            End If
            If oErrRow.Is入力状態区分Null Then
                Exit Sub
            End If
            If oErrRow.入力状態区分 = 2 Then
                Exit Sub
            End If

            ' Cancelling keeps focus in the faulty row until its error is cleared.
            sErr = clsMultirowUtil.CheckErrBindingSource(Me.Tbl_Profile.Rows(e.RowIndex))
            If String.IsNullOrEmpty(sErr) = False Then
                CsShowErrMessage(sErr, String.Empty)

                e.Cancel = True

            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' マルチロー入力チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_Profile_DataError(ByVal sender As Object, _
                             ByVal e As GCM.DataErrorEventArgs) Handles Tbl_Profile.DataError

    End Sub

    ''' <summary>
    ''' マルチローデータ変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_Profile_CellValueChanged(ByVal sender As Object, _
                             ByVal e As GCM.CellEventArgs) Handles Tbl_Profile.CellValueChanged

        Dim oUpdateRow As dsSyohinMstDao.プロファイル情報Row = Nothing

        Try
            ' Moves a row from -1 to 0 on its first edit and restyles the grid; later edits leave
            ' the state as it is.
            oUpdateRow = PfGetBindRow(Me.Tbl_Profile.Rows(e.RowIndex))
            If oUpdateRow Is Nothing = True Then
                Exit Sub
            End If
            If oUpdateRow.Is入力状態区分Null Then
                Exit Sub
            End If

            ' The selection checkbox is excluded, so ticking rows for deletion does not mark them
            ' as edited.
            If e.CellName = "Mrc_Select" Then
                Exit Sub
            End If

            If oUpdateRow.入力状態区分 = -1 Then
                oUpdateRow.入力状態区分 = 0

                clsMultirowUtil.CsChangeStyle(Me.Tbl_Profile)
            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region


#Region "Private Function 商品マスタ検索条件"

    ''' <summary>
    ''' モデルへの設定処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function PfSetModelData() As clsMainModel

        ' Builds a new model from the current controls on every call. Catalog and Profile are the
        ' DataTable objects bound to the grids, so row changes made through the model show in the
        ' grids. Colour and size stay unset when their combos have no selection.
        PfSetModelData = New clsMainModel
        PfSetModelData.GroupCd = Txt_Group.Text
        PfSetModelData.FKatabanCd = Txt_FKataban.Text
        PfSetModelData.TKatabanCd = Txt_TKataban.Text
        PfSetModelData.Mbrand = Txt_MBrand.Text
        If CType(Cmb_Color, ComboBox).SelectedIndex >= 0 Then
            PfSetModelData.ColorCd = CType(Cmb_Color, ComboBox).SelectedValue.ToString
        End If
        If CType(Cmb_Size, ComboBox).SelectedIndex >= 0 Then
            PfSetModelData.SaibunruiCd = Cmb_Size.SelectedSaibunruiCd.ToString
            PfSetModelData.SizeCd = Cmb_Size.SelectedMkCode.ToString
        End If
        If (Tbl_Catalog.DataSource Is Nothing) = False Then
            PfSetModelData.Catalog = CType(Tbl_Catalog.DataSource, dsSyohinMstDao.単品_型番DataTable)
        End If
        PfSetModelData.DepartCd = CType(Cmb_Depart, ComboBox).SelectedValue.ToString
        PfSetModelData.DepartCd_disp = Cmb_Depart.SelectedDeptCode
        PfSetModelData.DepartN = Cmb_Depart.SelectedDeptMeisyo
        PfSetModelData.TenpoLst = moTenpoLst

        If (Tbl_Profile.DataSource Is Nothing) = False Then
            PfSetModelData.Profile = CType(Tbl_Profile.DataSource, dsSyohinMstDao.プロファイル情報DataTable)
        End If

    End Function


    ''' <summary>
    ''' モデルからの表示処理
    ''' </summary>
    ''' <param name="poModel"></param>
    ''' <remarks></remarks>
    Protected Sub PsViewModelData(ByVal poModel As clsMainModel)
        ' Writes the search conditions back and binds the catalog grid. An empty colour code, both
        ' size codes empty, or an empty department code selects the first entry of that combo.
        Txt_Group.Text = poModel.GroupCd
        Txt_FKataban.Text = poModel.FKatabanCd
        Txt_TKataban.Text = poModel.TKatabanCd

        Txt_MBrand.Text = poModel.Mbrand
        If (Cmb_Color.Items.Count <> 0 And poModel.ColorCd = String.Empty) Then
            Cmb_Color.SelectedIndex = 0
        End If
        If (Cmb_Size.Items.Count <> 0 And poModel.SizeCd = String.Empty And poModel.SaibunruiCd = String.Empty) Then
            Cmb_Size.SelectedIndex = 0
        End If

        Tbl_Catalog.DataSource = poModel.Catalog

        If poModel.DepartCd = String.Empty Then
            CType(Cmb_Depart, ComboBox).SelectedIndex = 0
        End If
    End Sub


#End Region

#Region "Private Function プロファイル検索"

    ''' <summary>
    ''' モデルからの表示処理
    ''' </summary>
    ''' <param name="poModel"></param>
    ''' <remarks></remarks>
    Private Sub PsViewProfileData(ByVal poModel As clsMainModel)

        ' Binds the model's profile rows and fills each row's dependent combos. The three code
        ' columns are saved in oProflist and set to null before binding. Each row's 品別 combo is
        ' then initialised from the 品別 master, and the saved codes are written back only where the
        ' combos list them. Grid rows are matched to table rows by position, so the sort must wait
        ' until the loop has ended.
        Dim oHinCmb As Tcl_Cmb_Hinbetsu = Nothing
        Dim oHsyohinCmb As Tcl_Cmb_HSyohin = Nothing
        Dim oTrjkCmb As Tcl_Cmb_Trjk = Nothing

        Dim sWhere As String = String.Empty

        Dim dtProfileTbl As dsSyohinMstDao.プロファイル情報DataTable = Nothing
        Dim drProfileRow As dsSyohinMstDao.プロファイル情報Row = Nothing
        Dim iCnt As Integer = 0

        Dim oProf As clsProfileValue = Nothing
        Dim oProflist As New List(Of clsProfileValue)

        Dim rowTemp As GrapeCity.Win.MultiRow.Template = Nothing

        Dim odtHinbetsuMst As OBDATEC.UserControll.dsDao.品別番号マスタDataTable = Nothing

        Dim sDeptCD As String = String.Empty

        ' The search calls this right after replacing the bulk-input template, so the one row and
        ' its order-class combo are set up here as well.
        If Tbl_InputAll.Rows.Count = 0 Then
            Tbl_InputAll.Rows.Add()

            rowTemp = Tbl_InputAll.Template
            CType(CType(rowTemp.Row, GCM.Section).Cells("Mhc_HatyuKbn"), Tcl_Cmb_HatyuKbn).Init()
            Tbl_InputAll.Template = rowTemp

        End If

        Tbl_Profile.DataSource = Nothing

        If (poModel.Profile Is Nothing) = False Then

            For Each drProfileRow In poModel.Profile

                oProf = New clsProfileValue
                oProf.Hinban = drProfileRow.品別番号
                oProf.HsyouhinCd = drProfileRow.百貨店商品コード
                oProf.Torihikijouken = drProfileRow.取引条件コード
                ' The cost shown is the first non-null of 原価率, 店別原単価税込 and 店別原単価税抜. For example, a
                ' row with no rate, a tax-included cost of 880 and a tax-excluded cost of 800
                ' shows 880.
                If drProfileRow.Is原価率Null = False Then
                    oProf.Genka = drProfileRow.原価率
                ElseIf drProfileRow.Is店別原単価税込Null = False Then
                    oProf.Genka = drProfileRow.店別原単価税込
                ElseIf drProfileRow.Is店別原単価税抜Null = False Then
                    oProf.Genka = drProfileRow.店別原単価税抜
                End If

                oProflist.Add(oProf)

                ' Cleared so the combos are bound with no code. The saved codes are restored below
                ' only where each combo offers them.
                drProfileRow.Set品別番号Null()
                drProfileRow.Set百貨店商品コードNull()
                drProfileRow.Set取引条件コードNull()

            Next

            ' The profile template's order-class combo is initialised only when there are rows to
            ' show.
            rowTemp = Tbl_Profile.Template
            CType(CType(rowTemp.Row, GCM.Section).Cells("Tcl_Cmb_HatyuKbn"), Tcl_Cmb_HatyuKbn).Init()
            Tbl_Profile.Template = rowTemp

        End If


        Tbl_Profile.DataSource = poModel.Profile

        ' Detaching the state handler keeps the writes below from moving rows from -1 to 0. The
        ' clsTclCmbSubject handler attached at load stays attached.
        RemoveHandler Tbl_Profile.CellValueChanged, AddressOf Tbl_Profile_CellValueChanged

        dtProfileTbl = CType(Tbl_Profile.DataSource, dsSyohinMstDao.プロファイル情報DataTable)
        odtHinbetsuMst = poModel.HinbetsuMst
        sDeptCD = poModel.DepartCd
        For Each oRow As GCM.Row In Tbl_Profile.Rows

            drProfileRow = dtProfileTbl.Item(iCnt)

            oProf = oProflist.Item(iCnt)

            oHinCmb = CType(oRow.Cells("Mrc_Hinbetsu"), Tcl_Cmb_Hinbetsu)
            oHsyohinCmb = CType(oRow.Cells("Mrc_Hsyohin"), Tcl_Cmb_HSyohin)
            oTrjkCmb = CType(oRow.Cells("Mrc_Trjk"), Tcl_Cmb_Trjk)
            ' The row's store GLN is wrapped in single quotes and passed, with the 品別 master and
            ' the department code, to the combo's Init.
            sWhere = "'" + drProfileRow.百貨店店舗ＧＬＮ + "'"

            ' Observers are registered per row before any saved code is written back. The 品別 combo
            ' notifies this row's 百貨店商品 and 取引条件 cells, and the 取引条件 combo notifies the 仕入区分,
            ' 原価入力区分 and cost cells.
            oHinCmb.Init(odtHinbetsuMst, sDeptCD, sWhere)

            '品別名称使用時は追加する。

            oHinCmb.AddObserver(oRow.Cells("Mrc_Hsyohin"))
            oHinCmb.AddObserver(oRow.Cells("Mrc_Trjk"))

            ' 仕入区分、原価入力区分を原価算出区分の変更で使用する。

            'コンボボックスの設定
            oTrjkCmb.AddObserver(oRow.Cells("Mrt_SirKbn"))
            oTrjkCmb.AddObserver(oRow.Cells("Mrt_GenkaInputKbn"))
            oTrjkCmb.AddObserver(oRow.Cells("Mrt_Genka"))
            'value-memberにセットできる値がある場合は、セットする
            If oHinCmb.IsInValueMember(oProf.Hinban) Then oRow.Cells("Mrc_Hinbetsu").Value = oProf.Hinban
            ' A code missing from a combo's list stays blank rather than being forced in. For
            ' example, a 取引条件 code not offered for this row leaves Mrc_Trjk empty.
            If oHsyohinCmb.IsInValueMember(oProf.HsyouhinCd) Then oRow.Cells("Mrc_Hsyohin").Value = oProf.HsyouhinCd
            If oTrjkCmb.IsInValueMember(oProf.Torihikijouken) Then oRow.Cells("Mrc_Trjk").Value = oProf.Torihikijouken

            ' The cost is written after the combos and without any list check.
            oRow.Cells("Mrt_Genka").Value = oProf.Genka

            iCnt += 1

        Next

        AddHandler Tbl_Profile.CellValueChanged, AddressOf Tbl_Profile_CellValueChanged

        ' Sorting by store code happens only after the positional loop above. Sorting earlier
        ' would pair grid rows with the wrong table rows and saved values.
        Tbl_Profile.Sort("Mrl_TenpoCd")

        '行ごとにスタイル設定
        clsMultirowUtil.CsChangeStyle(Me.Tbl_Profile)

        ' Scroll mirroring is switched off while the saved horizontal offset is reapplied to the
        ' rebuilt grid. That way Tbl_Profile_Scroll neither copies the move to the bulk grid nor
        ' adds it to iCurScrollValue again. An unbound grid resets the offset to 0 instead.
        bIsExecuteScroll = False

        If (Tbl_Profile.DataSource Is Nothing) = False Then
            If (iCurScrollValue > 0) Then
                Tbl_Profile.HorizontalScrollCount = iCurScrollValue
                GCM.ScrollActions.ScrollRight.Execute(Tbl_Profile)
            End If
        Else
            iCurScrollValue = 0
            GCM.ScrollActions.HorizontalScrollToFirstPage.Execute(Tbl_Profile)
        End If

        bIsExecuteScroll = True

    End Sub

    ''' <summary>
    ''' 品別一括入力行の存在チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsHinbetsuInputAllProc()

        ' Copies the bulk-input 品別 value into each profile row whose 品別 cell is empty, and only
        ' when that row's combo lists the value.
        Dim HinbetsuI As Tcl_Cmb_Hinbetsu = Nothing
        Dim Hinbetsu As Tcl_Cmb_Hinbetsu = Nothing

        HinbetsuI = CType(Tbl_InputAll.Rows(0).Cells("Mhc_Hinbetsu"), Tcl_Cmb_Hinbetsu)
        For Each oRow As GCM.Row In Tbl_Profile.Rows
            Hinbetsu = CType(oRow.Cells("Mrc_Hinbetsu"), Tcl_Cmb_Hinbetsu)

            If PfIsOKUpdateIkkatsu(HinbetsuI, Hinbetsu) Then
                If Hinbetsu.IsInValueMember(HinbetsuI.Value.ToString) Then Hinbetsu.Value = HinbetsuI.Value
            End If
        Next


    End Sub

    ''' <summary>
    ''' 品別一括入力行の存在チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsHSyohinInputAllProc()

        ' Same as the 品別 copy, for the 百貨店商品 combo: empty target cells only, and only values the
        ' row's combo lists.
        Dim HsyohinerI As Tcl_Cmb_HSyohin = Nothing
        Dim Hsyohiner As Tcl_Cmb_HSyohin = Nothing

        HsyohinerI = CType(Tbl_InputAll.Rows(0).Cells("Mhc_Hsyohin"), Tcl_Cmb_HSyohin)

        For Each oRow As GCM.Row In Tbl_Profile.Rows
            Hsyohiner = CType(oRow.Cells("Mrc_Hsyohin"), Tcl_Cmb_HSyohin)

            If PfIsOKUpdateIkkatsu(HsyohinerI, Hsyohiner) Then
                If Hsyohiner.IsInValueMember((HsyohinerI.Value.ToString)) Then Hsyohiner.Value = (HsyohinerI.Value)
            End If
        Next

    End Sub

    ''' <summary>
    ''' 取引条件一括入力行の存在チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsTrjkInputAllProc()

        ' Same pattern for the 取引条件 combo: a row gets the bulk value only when its cell is empty
        ' and its list contains the value.
        Dim TrikI As Tcl_Cmb_Trjk = Nothing
        Dim Trik As Tcl_Cmb_Trjk = Nothing

        TrikI = CType(Tbl_InputAll.Rows(0).Cells("Mhc_Trjk"), Tcl_Cmb_Trjk)

        For Each oRow As GCM.Row In Tbl_Profile.Rows
            Trik = CType(oRow.Cells("Mrc_Trjk"), Tcl_Cmb_Trjk)

            If PfIsOKUpdateIkkatsu(TrikI, Trik) Then
                If Trik.IsInValueMember((TrikI.Value.ToString)) Then Trik.Value = (TrikI.Value)
            End If
        Next
    End Sub

    ''' <summary>
    ''' マルチローすべて入力するポジションに入れるかのチェック(input all 用)
    ''' </summary>
    ''' <param name="poICell"></param>
    ''' <param name="poECell"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfIsOKUpdateIkkatsu(ByVal poICell As GCM.Cell, _
                                         ByVal poECell As GCM.Cell) As Boolean

        ' True when the bulk cell has a real value and the target has nothing to lose: the target
        ' cell is missing, its value is Nothing, or its text is empty. Example: bulk "10" with a
        ' DBNull target gives True, since DBNull turns into an empty string. Bulk "10" with target
        ' "3" gives False, so typed values are not overwritten.
        If poICell.Value Is Nothing Then
            Return False
        End If
        If IsDBNull(poICell.Value) Then
            Return False
        End If
        If poECell Is Nothing Then

            Return True
        End If
        If poECell.Value Is Nothing Then
            Return True
        End If

        If String.IsNullOrEmpty(poECell.Value.ToString) = False Then
            Return False
        Else
            Return True

        End If
    End Function

    ''' <summary>
    ''' Stricter than PfIsOKUpdateIkkatsu: the target counts as empty only when its value is
    ''' Nothing, so an empty-string or DBNull target gives False.
    ''' </summary>
    Private Function PfIsUpdateIkkatsu_Nothing(ByVal poICell As GCM.Cell, _
                                               ByVal poECell As GCM.Cell) As Boolean

        If poICell.Value Is Nothing Then
            Return False
        End If
        If IsDBNull(poICell.Value) Then
            Return False
        End If

        If (poECell.Value Is Nothing = False) Then
            Return False
        Else
            Return True

        End If
    End Function

    ''' <summary>
    ''' 単品入力エリアの横スクロールバーと同期をとる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_InputAll_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
        Handles Tbl_InputAll.Scroll

        ' Mirrors horizontal scrolling of the bulk-input grid onto the profile grid and ignores
        ' vertical scrolling. Example: OldValue 3 and NewValue 5 scroll Tbl_Profile right by 2 and
        ' raise iCurScrollValue by 2; the reverse move scrolls left and lowers it by 2.
        Dim oScrollAct As GCM.IAction = Nothing
        Dim ScrollCnt As Integer = 0

        Try
            '横スクロールでない場合は終了
            If e.ScrollOrientation <> ScrollOrientation.HorizontalScroll Then
                Exit Sub
            End If
            ' The flag is cleared before the mirrored scroll, so that scroll's own event returns
            ' here at once instead of echoing back. Finally sets it again even if the scroll
            ' throws.
            If bIsExecuteScroll = False Then
                Exit Sub
            End If

            'スクロール実行中フラグON
            bIsExecuteScroll = False

            ' NewValue equal to OldValue takes the left branch with a count of 0.
            If e.NewValue > e.OldValue Then
                '右方向へのスクロールの場合
                oScrollAct = GCM.ScrollActions.ScrollRight
                ScrollCnt = (e.NewValue - e.OldValue)
                iCurScrollValue += ScrollCnt
            Else
                '左方向へのスクロールの場合
                oScrollAct = GCM.ScrollActions.ScrollLeft
                ScrollCnt = (e.OldValue - e.NewValue)
                iCurScrollValue -= ScrollCnt

            End If

            Tbl_Profile.HorizontalScrollCount = ScrollCnt

            'スクロール実行
            oScrollAct.Execute(Me.Tbl_Profile)

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        Finally

            'スクロール実行中フラグOFF
            bIsExecuteScroll = True
        End Try

    End Sub

    ''' <summary>
    ''' ヘッダエリアの横スクロールバーと同期をとる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_Profile_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
        Handles Tbl_Profile.Scroll

        ' Mirrors scrolling the other way, from the profile grid to the bulk-input grid. It shares
        ' the same guard flag and running offset, and PsViewProfileData reapplies that offset
        ' after a rebind.
        Dim oScrollAct As GCM.IAction = Nothing
        Dim ScrollCnt As Integer = 0

        Try
            '横スクロールでない場合は終了
            If e.ScrollOrientation <> ScrollOrientation.HorizontalScroll Then
                Exit Sub
            End If
            If bIsExecuteScroll = False Then
                Exit Sub
            End If

            'スクロール実行中フラグON
            bIsExecuteScroll = False

            If e.NewValue > e.OldValue Then
                '右方向へのスクロールの場合
                oScrollAct = GCM.ScrollActions.ScrollRight
                ScrollCnt = (e.NewValue - e.OldValue)
                iCurScrollValue += ScrollCnt
            Else
                '左方向へのスクロールの場合
                oScrollAct = GCM.ScrollActions.ScrollLeft
                ScrollCnt = (e.OldValue - e.NewValue)
                iCurScrollValue -= ScrollCnt

            End If

            Tbl_InputAll.HorizontalScrollCount = ScrollCnt

            'スクロール実行
            oScrollAct.Execute(Me.Tbl_InputAll)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        Finally
            'スクロール実行中フラグOFF
            bIsExecuteScroll = True
        End Try

    End Sub

    ''' <summary>
    ''' グループコードが6桁に満たない場合、前ゼロ補完を行います
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Group_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_Group.Leave

        ' Left-pads a non-empty group code with zeros to six characters, so "42" becomes "000042".
        ' Empty text and codes of six or more characters are left unchanged.
        Dim iGroupCDLen As Integer = 0
        Dim strGroupCD As String = String.Empty
        Dim iCnt As Integer = 0

        If String.IsNullOrEmpty(Txt_Group.Text) = False Then

            If Txt_Group.Text.Length < 6 Then
                iGroupCDLen = 6 - Txt_Group.Text.Length

                For iCnt = 0 To iGroupCDLen - 1
                    strGroupCD += "0"
                Next

                Txt_Group.Text = strGroupCD + Txt_Group.Text
            End If

        End If

    End Sub

#End Region


#Region "Mhc_TenpoCodeタブで使用"

    ''' <summary>
    ''' 変更行存在チェック
    ''' </summary>
    ''' <param name="poModel"></param>
    ''' <returns>True:変更行あり/False:変更行なし</returns>
    ''' <remarks>
    ''' 変更行が１行でもあればTrue
    ''' </remarks>
    Function PfIsExistChangedRow(ByVal poModel As clsMainModel) As Boolean

        ' Any profile row not at -1 counts, including rows at 1 and rows marked deleted (2).
        If Not poModel.Profile Is Nothing Then
            For Each Row As dsSyohinMstDao.プロファイル情報Row In poModel.Profile
                If Row.入力状態区分 <> -1 Then
                    Return True
                End If
            Next
        End If

        ' Option lists are compared item by item only when their counts match. Right after a
        ' search the after-list is empty, so the option boxes count as unchanged until the option
        ' group has been validated once.
        If lstKataOptBefore.Count = lstKataOptAfter.Count Then
            For i As Integer = 0 To lstKataOptBefore.Count - 1
                If lstKataOptBefore.Item(i) <> lstKataOptAfter.Item(i) Then
                    Return True
                End If
            Next
        End If

        Return False

    End Function

    ''' <summary>
    ''' 変更行存在チェック
    ''' </summary>
    ''' <param name="poModel"></param>
    ''' <returns>True:変更行あり/False:変更行なし</returns>
    ''' <remarks>
    ''' 変更行が１行でもあればTrue
    ''' </remarks>
    Function PfIsExistChangedRow_Profile(ByVal poModel As clsMainModel) As Boolean

        ' Same profile-row test without the option lists. Row selection uses it, so option edits
        ' alone do not raise the discard question.
        If Not poModel.Profile Is Nothing Then
            For Each Row As dsSyohinMstDao.プロファイル情報Row In poModel.Profile
                If Row.入力状態区分 <> -1 Then
                    Return True
                End If
            Next
        End If

        Return False

    End Function

    ''' <summary>
    ''' 変更行存在チェック
    ''' </summary>
    ''' <param name="poModel"></param>
    ''' <returns>True:変更行あり/False:変更行なし</returns>
    ''' <remarks>
    ''' 変更行が１行でもあればTrue
    ''' </remarks>
    Function PfIsExistCheckedRow(ByVal poModel As clsMainModel) As Boolean

        ' True for a row whose checkbox is ticked but which the delete button has not yet marked
        ' 2. Btn_Decision refuses to save while such a row exists, and the close check treats it
        ' as unsaved.
        If Not poModel.Profile Is Nothing Then
            For Each Row As dsSyohinMstDao.プロファイル情報Row In poModel.Profile
                If Row.Is選択Null = False AndAlso Row.選択 = True Then
                    If Row.入力状態区分 <> 2 Then
                        Return True
                    End If
                End If
            Next
        End If

        Return False

    End Function


#End Region

#Region "BlockInput"

    ''' <summary>
    ''' Adds the text of each TextBox that is a direct child of pCtrl; nested containers are not
    ''' searched.
    ''' </summary>
    Private Sub AddControlTextList(ByVal pCtrl As Control, ByRef pDict As List(Of String))

        Dim ctl As Control
        For Each ctl In pCtrl.Controls
            If TypeOf (ctl) Is TextBox Then
                pDict.Add(ctl.Text)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Appends the five option values in a fixed order. Fill both the before and after lists
    ''' through this method so PfIsExistChangedRow compares matching positions. Callers clear the
    ''' list first; otherwise the counts differ and no change is detected.
    ''' </summary>
    Private Sub PsSetValue_LstKataOpt(ByRef plst As List(Of String))

        plst.Add(Txt_StyleGentanka.Text)
        plst.Add(Txt_StyleMokuhyo.Text)
        plst.Add(Txt_BuyerCd.Text)
        plst.Add(Txt_ToukatuJoken.Text)
        plst.Add(Cmb_NehudaSyubetsu.Text)

    End Sub


#Region "単品型番オプション"

    ''' <summary>
    ''' 画面を初期表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsShowKataOpt(ByVal piRowIndex As Integer)

        ' Fills the option boxes for the catalog row at piRowIndex, using that row's 取引先型番 and 税区分
        ' and the department kept in moKataOpModel. Nothing happens before a search has bound
        ' rows.
        Dim poMainModel As clsMainModel = Nothing
        Dim sKataban As String = String.Empty

        Dim taA As New dsSyohinMstDaoTableAdapters.商品マスタ_カタログ_企業別TableAdapter
        Dim odtCatalogInfo As New dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable
        Dim oTaniKatabanTBL As New dsSyohinMstDao.単品_型番DataTable
        Dim oTaniKatabanRow As dsSyohinMstDao.単品_型番Row = Nothing

        poMainModel = PfSetModelData()

        If poMainModel.Catalog Is Nothing Then
            Exit Sub
        End If

        If poMainModel.Catalog.Rows.Count = 0 Then
            Exit Sub
        End If

        oTaniKatabanRow = CType(CType(Tbl_Catalog.DataSource, dsSyohinMstDao.単品_型番DataTable).Rows(piRowIndex), dsSyohinMstDao.単品_型番Row)

        Call PsViewKataOptModelData(moKataOpModel.DepartCd, oTaniKatabanRow.取引先型番, oTaniKatabanRow.税区分)

    End Sub

    ''' <summary>
    ''' 取得したモデルから画面に表示する情報を設定する
    ''' </summary>
    ''' <param name="psDept"></param>
    ''' <param name="psKataban"></param>
    ''' <param name="psTaxKbn"></param>
    ''' <remarks></remarks>
    Private Sub PsViewKataOptModelData(ByVal psDept As String, ByVal psKataban As String, ByVal psTaxKbn As String)

        ' Clears the boxes, then fills them from the first company-level row whose 取引先型番 matches;
        ' the match uses the model number only. With no match the boxes stay blank. Either way the
        ' boxes are then enabled and the current text box values recorded in lstControlBefore.
        Txt_StyleGentanka.Text = String.Empty
        Txt_StyleMokuhyo.Text = String.Empty
        Txt_ToukatuJoken.Text = String.Empty
        Txt_BuyerCd.Text = String.Empty
        Cmb_NehudaSyubetsu.SelectedIndex = -1

        If moKataOpModel.CatalogKigyo.Rows.Count > 0 Then
            For Each row As dsSyohinMstDao.商品マスタ_カタログ_企業別Row In moKataOpModel.CatalogKigyo.Rows
                If row.取引先型番 = psKataban Then
                    ' Tax classes 1, 3 and 4 read the tax-excluded style cost, and class 2 reads
                    ' the tax-included one. Any other class leaves the cost box blank.
                    Select Case psTaxKbn
                        Case "1", "3", "4"
                            If row.Isスタイル原単価税抜Null = False Then
                                Txt_StyleGentanka.Text = row.スタイル原単価税抜.ToString
                            End If
                        Case "2"
                            If row.Isスタイル原単価税込Null = False Then
                                Txt_StyleGentanka.Text = row.スタイル原単価税込.ToString
                            End If
                    End Select
                    If row.Isスタイル別目標消化率Null = False Then
                        Txt_StyleMokuhyo.Text = row.スタイル別目標消化率.ToString
                    End If
                    If row.Is統括条件コードNull = False Then
                        Txt_ToukatuJoken.Text = row.統括条件コード
                    End If
                    If row.IsバイヤーコードNull = False Then
                        Txt_BuyerCd.Text = row.バイヤーコード
                    End If
                    If row.Is値札種別Null = False Then
                        Cmb_NehudaSyubetsu.SelectedValue = row.値札種別
                    Else
                        Cmb_NehudaSyubetsu.SelectedIndex = -1
                    End If
                    Exit For
                End If
            Next
        End If

        Txt_StyleGentanka.Enabled = True
        Txt_StyleMokuhyo.Enabled = True
        Txt_ToukatuJoken.Enabled = True
        Txt_BuyerCd.Enabled = True
        Cmb_NehudaSyubetsu.Enabled = True

        lstControlBefore.Clear()
        AddControlTextList(Me, lstControlBefore)

    End Sub

    ''' <summary>
    ''' 入力された情報をモデルに設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsSetKataOptData(ByVal psDept As String, ByVal psKataban As String, ByVal psTaxKbn As String)

        ' Looks the row up by model number and company GLN. A found row is removed and re-added at
        ' the end, because DataRowCollection.Add throws for a row already in the table. A new row
        ' is created when none exists.
        Dim row As dsSyohinMstDao.商品マスタ_カタログ_企業別Row = Nothing

        row = moKataOpModel.CatalogKigyo.FindBy取引先型番百貨店企業ＧＬＮ(psKataban, psDept)
        If row Is Nothing Then
            row = moKataOpModel.CatalogKigyo.New商品マスタ_カタログ_企業別Row
        Else
            moKataOpModel.CatalogKigyo.Remove商品マスタ_カタログ_企業別Row(row)
        End If

        row.取引先型番 = psKataban
        row.百貨店企業ＧＬＮ = psDept

        ' The tax class picks the cost column as in PsViewKataOptModelData. A blank box nulls only
        ' that column, so the other cost column keeps its value. Decimal.Parse relies on PfCheck
        ' having accepted the text first.
        If String.IsNullOrEmpty(Txt_StyleGentanka.Text) = False Then
            Select Case psTaxKbn
                Case "1", "3", "4"
                    row.スタイル原単価税抜 = Decimal.Parse(Txt_StyleGentanka.Text)
                Case "2"
                    row.スタイル原単価税込 = Decimal.Parse(Txt_StyleGentanka.Text)
            End Select
        Else
            Select Case psTaxKbn
                Case "1", "3", "4"
                    row.Setスタイル原単価税抜Null()
                Case "2"
                    row.Setスタイル原単価税込Null()
            End Select
        End If
        If String.IsNullOrEmpty(Txt_StyleMokuhyo.Text) = False Then
            row.スタイル別目標消化率 = Decimal.Parse(Txt_StyleMokuhyo.Text)
        Else
            row.Setスタイル別目標消化率Null()
        End If
        row.統括条件コード = Txt_ToukatuJoken.Text
        row.バイヤーコード = Txt_BuyerCd.Text
        ' Only a selected index is written. A blank cost or target is cleared, while blank
        ' code boxes are stored as empty strings.
        If Cmb_NehudaSyubetsu.SelectedIndex >= 0 Then
            row.値札種別 = Cmb_NehudaSyubetsu.SelectedValue.ToString
        End If

        ' The finished row goes back into the company-level table that Btn_Decision hands to the
        ' update bus.
        moKataOpModel.CatalogKigyo.Add商品マスタ_カタログ_企業別Row(row)

    End Sub

#End Region

#End Region

    ''' <summary>
    ''' プロファイル１行からPrivateクラスのbindingRowを取得します
    ''' </summary>
    ''' <param name="poGcRow"></param>
    ''' <returns></returns>
    ''' <remarks>引数のRowがNothingでCurrentRowを取得</remarks>
    Private Function PfGetBindRow(ByVal poGcRow As GCM.Row) As dsSyohinMstDao.プロファイル情報Row

        ' Returns the typed profile row behind a grid row through its DataRowView. It returns
        ' Nothing for a missing row or one with no bound item, such as a row in an unbound grid.
        If poGcRow Is Nothing Then
            Return Nothing
        ElseIf poGcRow.DataBoundItem Is Nothing Then
            Return Nothing
        Else
            '行とデータテーブルを紐づける場合は以下の様に記述してください。
            Return CType(CType(poGcRow.DataBoundItem, DataRowView).Row, dsSyohinMstDao.プロファイル情報Row)
        End If
    End Function


    Private Sub frmInputSyohinProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The clsTclCmbSubject handler is attached in code for both grids, next to the
        ' Handles-based state handler. PsViewProfileData detaches only the state handler, so this
        ' one keeps running during its writes. Option boxes start disabled until a catalog row is
        ' chosen.
        Try
            'コントロールの内容が変わったときのイベントハンドラ
            AddHandler Tbl_InputAll.CellValueChanged, New EventHandler(Of GCM.CellEventArgs)(AddressOf clsTclCmbSubject.CsCellValueChanged)
            AddHandler Tbl_Profile.CellValueChanged, New EventHandler(Of GCM.CellEventArgs)(AddressOf clsTclCmbSubject.CsCellValueChanged)

            Txt_StyleGentanka.Enabled = False
            Txt_StyleMokuhyo.Enabled = False
            Txt_ToukatuJoken.Enabled = False
            Txt_BuyerCd.Enabled = False
            Cmb_NehudaSyubetsu.Enabled = False

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' 外字入出力は１回
    ''' </summary>
    ''' <param name="pControl"></param>
    ''' <param name="pIsAllowKibou"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfCheckNarrowNum(ByVal pControl As System.Windows.Forms.Control, Optional ByVal pIsAllowKibou As Boolean = True) As Boolean
        ' Empty text passes. pIsAllowKibou selects CfCH_CheckNarrowNumeric when True and
        ' CfCH_CheckNarrowNum when False. On failure the method shows the half-width-digit
        ' message, focuses the control and returns False.
        Dim oRtn As Boolean = False

        If String.IsNullOrEmpty(pControl.Text) = True Then
            Return True
        End If

        If pIsAllowKibou Then
            oRtn = clsCommonUtil.CfCH_CheckNarrowNumeric(pControl.Text)
        Else
            oRtn = clsCommonUtil.CfCH_CheckNarrowNum(pControl.Text)
        End If

        If oRtn = False Then
            MessageBox.Show("rE1018：この項目には半角数字以外は入力できません。")
            pControl.Focus()
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' 桁数チェック
    ''' </summary>
    ''' <param name="pControl"></param>
    ''' <param name="piLenOfInt"></param>
    ''' <param name="piLenOfDec"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfCheckNumLength(ByVal pControl As System.Windows.Forms.Control, ByRef piLenOfInt As Integer, Optional ByRef piLenOfDec As Integer = 0) As Boolean

        ' Commas are stripped first, so "1,234.5" is checked as "1234.5" against the integer and
        ' decimal digit limits passed in. On failure it shows a message and focuses the control.
        If clsCommonUtil.CfCH_CheckNumLength(pControl.Text.Replace(",", ""), piLenOfInt, piLenOfDec) = False Then
            MessageBox.Show("rE1012：桁数が不正です。")
            pControl.Focus()
            Return False
        Else
            Return True
        End If

    End Function

#Region "Private Function コモン"


    ''' <summary>
    ''' Checks the option boxes in a fixed order and stops at the first failure; each failing check
    ''' has already shown its own message. The style cost gets the numeric check, a no-minus test
    ''' and limits 8 and 2. The target rate gets limits 3 and 1 and a range test. The buyer and 統括条件
    ''' codes use the stricter digit check.
    ''' </summary>
    Private Function PfCheck() As Boolean

        '半角チェック
        If PfCheckNarrowNum(Txt_StyleGentanka, True) = False Then
            Return False
        End If

        If Txt_StyleGentanka.Text.IndexOf("-") <> -1 Then
            CsShowErrMessage("rE1028：マイナスの値は入力できません。", Txt_StyleGentanka.Name)
            Return False
        End If

        If PfCheckNumLength(Txt_StyleGentanka, 8, 2) = False Then
            Return False
        End If

        '半角チェック
        If PfCheckNarrowNum(Txt_StyleMokuhyo, True) = False Then
            Return False
        End If

        If Txt_StyleMokuhyo.Text.IndexOf("-") <> -1 Then
            CsShowErrMessage("rE1028：マイナスの値は入力できません。", Txt_StyleMokuhyo.Name)
            Return False
        End If

        If PfCheckNumLength(Txt_StyleMokuhyo, 3, 1) = False Then
            Return False
        End If

        If Txt_StyleMokuhyo.Text <> String.Empty Then
            ' The parse runs only after the digit checks above. Minus signs were already refused,
            ' so the accepted range is 0 to 100 inclusive; a value such as 150 or 100.5 is
            ' rejected here even if its digits fit.
            If Decimal.Parse(Txt_StyleMokuhyo.Text) > 100 Then
                CsShowErrMessage("rE1542：スタイル別目標消化率は、0～100までで指定してください。", Txt_StyleMokuhyo.Name)
                Return False
            End If
        End If

        If PfCheckNarrowNum(Txt_BuyerCd, False) = False Then
            Return False
        End If

        If PfCheckNarrowNum(Txt_ToukatuJoken, False) = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' 単品入力エリアの選択チェックボックスをクリックされたときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_InputAll_DellContentClick(ByVal sender As Object, _
                                            ByVal e As GCM.CellEventArgs) Handles Tbl_InputAll.CellContentClick

        ' The header checkbox Mhl_Sentaku acts as select-all for the profile grid. The new state
        ' is the inverse of the header value at click time. It is written to Mrc_Select on every
        ' row except the new-row line, and then the header itself is flipped. A header value of
        ' Nothing reads as False, so the first click ticks every row.
        Dim oHeaderCheckBoxCell As GCM.CheckBoxCell = Nothing

        Dim bChecked As Boolean = False

        Try
            'データが存在しないときは早期リターン
            If Tbl_Profile.DataSource Is Nothing Then
                Exit Sub
            End If

            If e.CellName <> "Mhl_Sentaku" Then
                Exit Sub
            End If

            '単品エリアのチェック状態を取得
            oHeaderCheckBoxCell = CType(Tbl_InputAll.ColumnHeaders("Header").Cells(e.CellName), GCM.CheckBoxCell)
            bChecked = Not (CBool(oHeaderCheckBoxCell.Value))

            For Each oRow As GCM.Row In Tbl_Profile.Rows
                If oRow.IsNewRow = False Then
                    oRow.Cells("Mrc_Select").Value = bChecked
                End If
            Next

            oHeaderCheckBoxCell.Value = Not (CBool(oHeaderCheckBoxCell.Value))

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub


    ''' <summary>
    ''' 単品入力エリアの選択チェックデータグリッドビューのセル上でダブルクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 選択チェックボックスダブルクリックは、シングルクリック処理を２回実行。
    ''' </remarks>
    Private Sub Tbl_InputAll_DellContentDoubleClick(ByVal sender As Object, ByVal e As GCM.CellEventArgs) Handles Tbl_InputAll.CellContentDoubleClick
        '単クリック処理を２回実行
        Try
            Call Tbl_InputAll_DellContentClick(sender, e)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

    Private Sub Tbl_InputAll_CellResize(ByVal sender As Object, ByVal e As GCM.CellEventArgs) Handles Tbl_InputAll.CellResizeCompleted

        ' Copies a resized bulk-input header width onto the matching column in the profile grid's
        ' first row, which must exist.
        Dim oInputAllCell As GCM.Cell = Nothing
        Dim oInputCell As GCM.Cell = Nothing
        Dim iAllColWidth As Integer = 0
        Dim iColWidth As Integer = 0
        Dim iDiff As Integer = 0
        Dim lstInputAll As New List(Of String)
        Dim lstInput As New List(Of String)
        Dim iCol As Integer = 0
        Dim iInputCol As Integer = 0

        oInputAllCell = Tbl_InputAll.ColumnHeaders(0).Cells(e.CellIndex)

        If Tbl_Profile.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The two lists pair up by index. The empty entry at index 1 keeps them aligned, because
        ' the Mhl_Tenpo header spans both the store code and store name columns. A new column must
        ' go into both lists at the same position.
        lstInputAll.AddRange(New String() {"Mhl_Sentaku", "", "Mhl_Tenpo", "Mhl_Yukobi", _
                                           "Mhl_Hinbetsu", "Mhl_Hsyohin", "Mhl_HsyohinSub", _
                                           "Mhl_Trjk", "Mhl_SirKbn", "Mhl_GenkaInputKbn", _
                                           "Mhl_Genka", "Mhl_GTINKeikaku", "Mhl_ReadTime", _
                                           "Mhl_HatyuKbn", "Mhl_KijunZaiko"})

        lstInput.AddRange(New String() {"Mrc_Select", "Mrl_TenpoCd", "Mrl_TenpoN", _
                                        "Mrt_Yukobi", "Mrc_Hinbetsu", "Mrc_Hsyohin", _
                                        "Mrt_HsyohinSub", "Mrc_Trjk", "Mrt_SirKbn", _
                                        "Mrt_GenkaInputKbn", "Mrt_Genka", "Mrt_GTINKeikaku", _
                                        "Mrt_ReadTime", "Tcl_Cmb_HatyuKbn", "Mrt_KijunZaiko"})

        iCol = lstInputAll.IndexOf(e.CellName)
        oInputCell = Tbl_Profile.Rows(0).Cells(lstInput.Item(iCol))

        iAllColWidth = oInputAllCell.Width
        iColWidth = oInputCell.Width

        '店名は特別（幅の移し替えはしない
        If e.CellName <> "Mhl_Tenpo" Then
            ' Example: a header 120 wide over a profile column 100 wide gives iDiff 20, so the
            ' column grows by 20.
            iDiff = iAllColWidth - iColWidth

            oInputCell.HorizontalResize(iDiff)
        Else
            '前の列の幅を資金する
            iInputCol = Tbl_Profile.Rows(0).Cells(lstInput.Item(iCol - 1)).Width
            iDiff = iAllColWidth - (iColWidth + iInputCol)

            If (iColWidth + iDiff) >= 0 Then
                oInputCell.HorizontalResize(iDiff)
            Else
                '差分がマイナスの場合（入力部の幅が狭くなる場合はもとの幅に戻す。
                oInputCell.HorizontalResize(iColWidth * -1)

                oInputAllCell.HorizontalResize(iInputCol)
            End If
        End If

    End Sub

    Private Sub Tbl_InputAll_CellResize()

        ' Widens each bulk-input header cell by 1 and narrows it by 1 again, so widths end where
        ' they started. Row selection calls it after the new rows are loaded.
        For Each oCell As GCM.Cell In Tbl_InputAll.ColumnHeaders(0).Cells
            oCell.HorizontalResize(1)
            oCell.HorizontalResize(-1)
        Next

    End Sub

#End Region

End Class
