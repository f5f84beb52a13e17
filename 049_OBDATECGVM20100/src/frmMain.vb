Imports GCM = GrapeCity.Win.MultiRow
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.UserControll

''' <summary>
''' 小売別商品登録
''' </summary>
''' <remarks>登録商品を検索して対象の単品を選び、店舗選択（C10110）で選んだ店舗ごと（品番数の行）に品別番号・百貨店商品コード・取引条件・原価・有効日を入れて登録する</remarks>
Public Class frmMain

    ''' <summary>店舗選択で選んだ店舗一覧</summary>
    Private moTenpoLst As OBDATEC.GV.C10110.dsDao.店舗選択テーブルDataTable = Nothing

    ''' <summary>
    ''' イニシャライズ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        setTitle("小売別商品登録")
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            ' Value changes in the store rows and in the bulk-input row go to the shared
            ' clsTclCmbSubject handler. The handlers are attached once here, so grids rebound
            ' later in PsViewProfile keep them.
            AddHandler Tbl_Profile.CellValueChanged, New EventHandler(Of GCM.CellEventArgs)(AddressOf OBDATEC.FW.Observers.clsTclCmbSubject.CsCellValueChanged)
            AddHandler Tbl_InputAll.CellValueChanged, New EventHandler(Of GCM.CellEventArgs)(AddressOf OBDATEC.FW.Observers.clsTclCmbSubject.CsCellValueChanged)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 検索
    ''' </summary>
    Private Sub Btn_Search_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Search.Click
        Dim oBus As clsSearchBus = Nothing
        Try
            WriteBtnPushLog(sender, False)
            ' The model is built from the current screen inputs; the search then replaces its
            ' catalog with a new result.
            oBus = New clsSearchBus(PfSetModelData())
            oBus.CsActionBus()
            ' If the messages are not acknowledged with OK, the previous result stays on screen.
            If CsShowModelMsg(oBus.Model) <> DialogResult.OK Then Exit Sub
            Tbl_Catalog.DataSource = oBus.Model.Catalog
            ' An empty result is still bound, which clears the grid, and the not-found message
            ' follows.
            If oBus.Model.Catalog.Rows.Count = 0 Then
                MessageBox.Show("rE2016：該当データがありません。")
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' グループ選択（C10140）
    ''' </summary>
    Private Sub Btn_GroupSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_GroupSelect.Click
        Dim oSelectGroup As C10140.frmMain = Nothing
        Try
            WriteBtnPushLog(sender, False)
            oSelectGroup = New C10140.frmMain
            oSelectGroup.InputGroupCd = Txt_Group.Text
            oSelectGroup.ShowDialog()
            ' The group text is overwritten only when a code was chosen; closing the dialog
            ' without a choice leaves the typed text.
            If String.IsNullOrEmpty(oSelectGroup.SelectedGroupCd) = False Then
                Txt_Group.Text = oSelectGroup.SelectedGroupCd
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 店舗選択（C10110）：選んだ店舗ごとに品番数の入力行を作る
    ''' </summary>
    Private Sub Btn_TenpoSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_TenpoSelect.Click
        Dim oSelectTenpo As C10110.frmMain = Nothing
        Dim oProfile As New dsSyohinMstDao.プロファイル情報DataTable
        Dim oRow As dsSyohinMstDao.プロファイル情報Row = Nothing
        Try
            WriteBtnPushLog(sender, False)
            oSelectTenpo = New C10110.frmMain
            oSelectTenpo.DeptCd = Cmb_Depart.SelectedDeptGLN
            oSelectTenpo.TenpoSource = moTenpoLst
            '店舗選択は閉じるときに自身を破棄するため、閉じた時点の一覧を受け取る
            AddHandler oSelectTenpo.FormClosed, Sub() moTenpoLst = oSelectTenpo.TenpoSource
            oSelectTenpo.ShowDialog()
            ' If no list comes back, nothing is built and the existing input rows stay as they
            ' are.
            If moTenpoLst Is Nothing Then Exit Sub

            For Each oTenpo As C10110.dsDao.店舗選択テーブルRow In moTenpoLst
                If oTenpo.Is選択Null OrElse oTenpo.選択 = False Then Continue For
                ' Each selected store gets 品番数 rows, or one row when that value is null. For
                ' example, store A with 3 and store B with null give 4 rows, while a 品番数 of 0
                ' gives none for that store.
                For iCnt As Integer = 1 To If(oTenpo.Is品番数Null, 1, oTenpo.品番数)
                    ' Each row starts unselected and carries only the store identity; the other
                    ' columns are filled on screen.
                    oRow = oProfile.Newプロファイル情報Row
                    oRow.選択 = False
                    oRow.店舗GLN = oTenpo.百貨店店舗ＧＬＮ
                    oRow.店舗コード = oTenpo.店舗コード
                    oRow.店舗名称 = oTenpo.店舗名称
                    oProfile.Addプロファイル情報Row(oRow)
                Next
            Next
            ' Binding the new table replaces every store row entered before, together with its
            ' inputs.
            Call PsViewProfile(oProfile)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 入力行を表示し、行ごとに店舗の品別番号コンボと連動先を設定する
    ''' </summary>
    Private Sub PsViewProfile(ByVal poProfile As dsSyohinMstDao.プロファイル情報DataTable)
        Dim oHinCmb As Tcl_Cmb_Hinbetsu = Nothing
        Dim oTrjkCmb As Tcl_Cmb_Trjk = Nothing
        Dim oRow As dsSyohinMstDao.プロファイル情報Row = Nothing

        ' The profile grid is adapted to the selected department before the data is bound.
        With New clsChangeGridByDept(Tbl_Profile)
            .HsyoSubRowCellNm = "Mrc_HsyohinSub"
            .ChangeControl(Cmb_Depart.SelectedDeptGLN, CType(Cmb_Depart, ComboBox).DataSource)
        End With
        Tbl_Profile.DataSource = poProfile
        For Each oGcRow As GCM.Row In Tbl_Profile.Rows
            ' The new-row placeholder has no bound data row, so it is skipped.
            If oGcRow.IsNewRow Then Continue For
            ' The typed row is reached through the bound DataRowView; it supplies the store GLN
            ' used to initialise the row's 品別番号 combo.
            oRow = CType(CType(oGcRow.DataBoundItem, DataRowView).Row, dsSyohinMstDao.プロファイル情報Row)
            oHinCmb = CType(oGcRow.Cells("Mrc_Hinbetsu"), Tcl_Cmb_Hinbetsu)
            oTrjkCmb = CType(oGcRow.Cells("Mrc_Trjk"), Tcl_Cmb_Trjk)
            ' Store rows use the Mrc/Mrt prefixes; the bulk row below uses Mhc/Mht with the same
            ' suffixes.
            PsLinkCells(oGcRow, "Mrc", "Mrt")
            '仕入区分・原価入力区分は取引条件が選ばれるまで空（品別番号の選ばれない行も確定で必須チェックに掛かる）
            CType(oGcRow.Cells("Mrt_SirKbn"), Tcl_Txt_SirKbn).initObserver(oTrjkCmb)
            CType(oGcRow.Cells("Mrt_GenkaInputKbn"), Tcl_Txt_GenkaInputKbn).initObserver(oTrjkCmb)
            '品別番号が一つだけの店舗は初期化で選ばれるので、連動先を登録してから初期化する
            oHinCmb.Init(Cmb_Depart.SelectedDeptGLN, oRow.店舗GLN)
        Next

        '一括入力行：見出しに小売の項目名を出し、選んだ店舗に共通の品別番号から同じように連動させる
        Tbl_InputAll.Template = New Mrt_InputAll
        ' Unlike the profile grid, the bulk grid is also given its header and cell names for 品別番号,
        ' 取引条件 and 百貨店商品コード.
        With New clsChangeGridByDept(Tbl_InputAll)
            .HinCellNm = "Mhl_Hinbetsu"
            .TrjkCellNm = "Mhl_Trjk"
            .HsyoCellNm = "Mhl_Hsyohin"
            .HsyoSubHeadCellNm = "Mhl_HsyohinSub"
            .HsyoSubRowCellNm = "Mhc_HsyohinSub"
            .ChangeControl(Cmb_Depart.SelectedDeptGLN, CType(Cmb_Depart, ComboBox).DataSource)
        End With
        ' The bulk grid has exactly this one row, which is read back as Rows(0) here and in
        ' Tbl_InputAll_CellContentClick.
        Tbl_InputAll.Rows.Add()
        PsLinkCells(Tbl_InputAll.Rows(0), "Mhc", "Mht")
        ' Store GLNs are joined without duplicates; for example, rows for stores X, X and Y pass
        ' "X,Y". As with the store rows, the links are made before Init.
        CType(Tbl_InputAll.Rows(0).Cells("Mhc_Hinbetsu"), Tcl_Cmb_Hinbetsu).Init(Cmb_Depart.SelectedDeptGLN, String.Join(",", poProfile.Select(Function(r) r.店舗GLN).Distinct()))
    End Sub

    ''' <summary>
    ''' 行の品別番号から百貨店商品コード・取引条件へ、取引条件から仕入区分・原価入力区分・原価へ連動させる
    ''' </summary>
    ''' <param name="psCmb">コンボのセル名の頭（入力行 Mrc、一括入力行 Mhc）</param>
    ''' <param name="psTxt">テキストのセル名の頭（入力行 Mrt、一括入力行 Mht）</param>
    Private Sub PsLinkCells(ByVal poGcRow As GCM.Row, ByVal psCmb As String, ByVal psTxt As String)
        ' Cell names are built from the prefixes, for example "Mrc" & "_Hinbetsu". Both the row
        ' template and the bulk template must contain all seven names.
        Dim oHinCmb As Tcl_Cmb_Hinbetsu = CType(poGcRow.Cells(psCmb & "_Hinbetsu"), Tcl_Cmb_Hinbetsu)
        Dim oTrjkCmb As Tcl_Cmb_Trjk = CType(poGcRow.Cells(psCmb & "_Trjk"), Tcl_Cmb_Trjk)
        oHinCmb.AddObserver(poGcRow.Cells(psCmb & "_Hsyohin"))
        oHinCmb.AddObserver(poGcRow.Cells(psCmb & "_Trjk"))
        For Each sCellNm As String In New String() {"_SirKbn", "_GenkaInputKbn", "_Genka"}
            oTrjkCmb.AddObserver(poGcRow.Cells(psTxt & sCellNm))
        Next
    End Sub

    ''' <summary>
    ''' 一括入力行のボタン・見出しの選択
    ''' </summary>
    ''' <remarks>一括入力：一括入力行の値を各入力行の空いているセルへ写す（コンボは行の一覧にある値だけ。連動先も埋まる）。
    ''' 見出しの選択：全行の選択を切り替える</remarks>
    Private Sub Tbl_InputAll_CellContentClick(ByVal sender As Object, ByVal e As GCM.CellEventArgs) Handles Tbl_InputAll.CellContentClick
        Dim oAllCell As GCM.Cell = Nothing
        Dim oCell As Object = Nothing
        Try
            ' On the header click, CBool of an unset header value is False. The first click
            ' therefore checks every store row, and the next click clears them all.
            If e.CellName = "Mhl_Sentaku" Then
                oAllCell = Tbl_InputAll.ColumnHeaders(0).Cells(e.CellName)
                oAllCell.Value = Not CBool(oAllCell.Value)
                ' Every row in Tbl_Profile takes the header's value, whatever it held before.
                For Each oGcRow As GCM.Row In Tbl_Profile.Rows
                    oGcRow.Cells("Mrc_Select").Value = oAllCell.Value
                Next
            End If
            ' Only the bulk-input button goes past this point; a header click ends here.
            If e.CellName <> "Btn_SetAll" Then Exit Sub
            WriteBtnPushLog("一括入力", e.RowIndex)

            For Each oGcRow As GCM.Row In Tbl_Profile.Rows
                ' 品別番号 is copied before 百貨店商品コード and 取引条件, the cells it is linked to in
                ' PsLinkCells.
                For Each sCellNm As String In New String() {"Mht_Yukobi", "Mhc_Hinbetsu", "Mhc_Hsyohin", "Mhc_Trjk", "Mhc_HsyohinSub", "Mht_Genka"}
                    oAllCell = Tbl_InputAll.Rows(0).Cells(sCellNm)
                    ' Row cell names come from the bulk names by swapping Mh for Mr, for example
                    ' Mhc_Hinbetsu to Mrc_Hinbetsu and Mht_Genka to Mrt_Genka.
                    oCell = oGcRow.Cells(sCellNm.Replace("Mh", "Mr"))
                    ' An empty bulk value is not copied, and a row cell that already has a value
                    ' is never overwritten.
                    If Convert.ToString(oAllCell.Value) = String.Empty OrElse Convert.ToString(oCell.Value) <> String.Empty Then Continue For
                    ' A combo value missing from that row's own list is skipped, so a store
                    ' without that 品別番号 keeps an empty cell.
                    If TypeOf oCell Is GCM.ComboBoxCell AndAlso oCell.IsInValueMember(oAllCell.Value.ToString) = False Then Continue For
                    oCell.Value = oAllCell.Value
                Next
            Next
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 確定：選んだ単品 × 入力行を小売別商品マスタに登録する
    ''' </summary>
    Private Sub Btn_Decision_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Decision.Click
        Dim oModel As clsMainModel = Nothing
        Dim oBus As clsUpdateProfileBus = Nothing
        Dim oProfile As dsSyohinMstDao.プロファイル情報DataTable = Nothing
        Dim sErr As String = String.Empty
        Try
            WriteBtnPushLog(sender, False)
            oModel = PfSetModelData()
            ' The catalog must exist and have at least one checked row; DataTable.Select with the
            ' filter 選択 = True counts them.
            If oModel.Catalog Is Nothing OrElse oModel.Catalog.Select("選択 = True").Length = 0 Then
                MessageBox.Show("rC1502：登録対象のデータをチェックしてください。")
                Exit Sub
            End If
            oProfile = oModel.Profile
            ' Nothing is registered unless at least one store row is checked.
            If oProfile Is Nothing OrElse Not oProfile.Any(Function(r) r.選択) Then
                MessageBox.Show("rC1505：店舗を選択してください。")
                Exit Sub
            End If

            '選択状況を取得し、該当のコードをセット
            Tcl_Lbl_CodeList.CsSetCd(Tbl_Profile, oProfile.仕入区分Column, "Mrt_SirKbn")
            Tcl_Lbl_CodeList.CsSetCd(Tbl_Profile, oProfile.原価入力区分Column, "Mrt_GenkaInputKbn")
            Tcl_Cmb_Trjk.CsSetSansyutu(Tbl_Profile, oProfile.原価算出区分Column, "Mrc_Trjk")

            '選択した行だけを調べて登録する
            oModel.Profile = New dsSyohinMstDao.プロファイル情報DataTable
            For Each oRow As dsSyohinMstDao.プロファイル情報Row In oProfile
                If oRow.選択 Then oModel.Profile.Rows.Add(oRow.ItemArray)
            Next
            Dim oCheck As New clsDtCheck
            ' The required-value check runs on the copies, and any non-empty ErrMsg stops before
            ' the confirmation prompt.
            oCheck.CsCheckRowIsNull(oModel.Profile)
            sErr = oCheck.ErrMsg
            If sErr <> String.Empty Then
                MessageBox.Show(sErr)
                Exit Sub
            End If

            If CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = DialogResult.Cancel Then
                Exit Sub
            End If

            oBus = New clsUpdateProfileBus(oModel)
            oBus.CsActionBus()
            ' On an existing-data conflict, the conflicting data is listed and the store grid is
            ' left as it is.
            If String.IsNullOrEmpty(oBus.ErrKizonData) = False Then
                CsShowErrMessage("rE1046：既にデータが存在します。このデータは登録できません。" + vbCrLf + oBus.ErrKizonData, String.Empty)
                Exit Sub
            End If
            CsShowInfomationMessage("rI1005：確定処理が終了しました。", String.Empty)
            ' After success only the store rows are cleared; the catalog result and its checks
            ' stay.
            Tbl_Profile.DataSource = Nothing
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' モデルへの設定処理
    ''' </summary>
    Private Function PfSetModelData() As clsMainModel
        Dim oDeptInfo As New clsDeptInfo
        ' Every call builds a fresh model from the controls and reloads the department info to
        ' look up the department's 品別番号 name.
        PfSetModelData = New clsMainModel
        PfSetModelData.GroupCd = Txt_Group.Text
        PfSetModelData.FKatabanCd = Txt_FKataban.Text
        PfSetModelData.TKatabanCd = Txt_TKataban.Text
        PfSetModelData.Mbrand = Txt_MBrand.Text
        PfSetModelData.ColorCd = Convert.ToString(Cmb_Color.SelectedValue)
        PfSetModelData.SizeCd = Cmb_Size.SelectedMkCode
        PfSetModelData.SaibunruiCd = Cmb_Size.SelectedSaibunruiCd
        PfSetModelData.Baika = Txt_Baika.Text
        PfSetModelData.DepartCd = Cmb_Depart.SelectedDeptGLN
        oDeptInfo.LoadDeptInfo()
        PfSetModelData.HinN = oDeptInfo.GetHinbetsu(PfSetModelData.DepartCd)
        ' Catalog and Profile are the grids' bound tables themselves, not copies, so edits to them
        ' show on screen. They are Nothing before a search or a store selection.
        PfSetModelData.Catalog = CType(Tbl_Catalog.DataSource, dsSyohinMstDao.単品_型番DataTable)
        PfSetModelData.Profile = CType(Tbl_Profile.DataSource, dsSyohinMstDao.プロファイル情報DataTable)
    End Function

End Class
