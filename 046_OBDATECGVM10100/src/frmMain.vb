Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 商品登録
''' 説明      ：新しい型番と、その JAN（JAN メーカーコード＋アイテムコード、レシート商品名、カラー、サイズ、ＪＡＮ売価）を
'''             入力して登録する。JAN コードのチェックデジットは登録時に付ける。型番・JAN のオプションは商品修正の画面で入力する
''' </summary>
Public Class frmMain

#Region "定数"
    ''' <summary>
    ''' Cell names in the MultiRow template. Load, option-button clicks and PfGetFormInputModel use
    ''' them to find the color and size combo cells and the option button.
    ''' </summary>
    Private Const C_カラー As String = "Mrc_MColor"                 'カラー列
    Private Const C_サイズ As String = "Mrc_MSize"                  'サイズ列
    Private Const C_JANメーカーコード As String = "Mrt_JANMakerCd"  'JANメーカーコード列
    Private Const C_JANオプション As String = "Btn_JANOp"          'JANオプションボタン列
#End Region

    '型番オプション（商品修正の型番オプション画面が入力する）
    Private moKataOpModel As New OBDATEC.GV.M10120.clsMainModel

#Region "イベント"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.setTitle("商品登録")
    End Sub

    ''' <summary>
    ''' ロード：カラー・サイズの一覧と JAN メーカーコードを読み、入力欄を空にする
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The template is changed and then assigned back. The grid then uses the initialized
            ' color and size combos, and new rows get the new-input background color.
            Dim oTemplate As GrapeCity.Win.MultiRow.Template = Me.Tbl_JanInput.Template
            CType(oTemplate.Row.Cells.Item(C_カラー), OBDATEC.UserControll.Tcl_Cmb_MColor).Initialize()
            CType(oTemplate.Row.Cells.Item(C_サイズ), OBDATEC.UserControll.Tcl_Cmb_MSize).Initialize()
            oTemplate.Row.BackColor = clsSystemConst.C_新規入力色
            Me.Tbl_JanInput.Template = oTemplate

            ' A throwaway empty model is enough, because the search only fills the bus's own JAN
            ' maker code list.
            Dim oBus As New clsSearchBus(New clsMainModel)
            oBus.CsActionBus()
            ' Setting DataSource can raise SelectedIndexChanged before the grid has a table. That
            ' handler returns early when the DataSource is not a JAN情報 table.
            Me.Cmb_JanMakerCd.DataSource = oBus.JanMakerCdList

            ' PsClear runs after the combo is filled, because it uses the combo text as the
            ' default maker code of the new grid table.
            Call Me.PsClear()
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' JAN メーカーコードの選択：JAN 行の表示を揃える
    ''' </summary>
    Private Sub Cmb_JanMakerCd_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_JanMakerCd.SelectedIndexChanged
        Try
            ' TryCast yields Nothing until PsClear has bound a JAN情報 table, for example while the
            ' combo is still being bound during Load.
            Dim oTbl As dsSyohinMstDao.JAN情報DataTable = TryCast(Me.Tbl_JanInput.DataSource, dsSyohinMstDao.JAN情報DataTable)
            If oTbl Is Nothing Then Return
            ' DefaultValue covers rows added later. The loop below rewrites the rows already in
            ' the grid, so every line shows the selected maker code.
            oTbl.JANメーカーコードColumn.DefaultValue = Me.Cmb_JanMakerCd.Text
            For Each oRow As dsSyohinMstDao.JAN情報Row In oTbl
                oRow.JANメーカーコード = Me.Cmb_JanMakerCd.Text
            Next
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' グループ選択
    ''' </summary>
    Private Sub Btn_GroupSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_GroupSelect.Click
        Try
            Me.WriteBtnPushLog(sender, False)
            Dim frmGroupSearch As New OBDATEC.GV.C10140.frmMain
            ' The current group text is passed in so the search dialog can start from it.
            frmGroupSearch.InputGroupCd = Me.Txt_Group.Text
            frmGroupSearch.ShowDialog()
            ' The text is replaced only when a group was selected. Closing the dialog without a
            ' choice keeps what was typed.
            If Not String.IsNullOrEmpty(frmGroupSearch.SelectedGroupCd) Then
                Me.Txt_Group.Text = frmGroupSearch.SelectedGroupCd
            End If
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' グループ：6 桁に満たないコードは前を 0 で埋める（商品修正と同じ）
    ''' </summary>
    Private Sub Txt_Group_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Group.Leave
        ' A trimmed code such as "123" becomes "000123". Blank input is left as is, and codes of 6
        ' or more characters are not shortened.
        If Me.Txt_Group.Text.Trim <> String.Empty Then Me.Txt_Group.Text = Me.Txt_Group.Text.Trim.PadLeft(6, "0"c)
    End Sub

    ''' <summary>
    ''' 型番オプション（商品修正の型番オプション画面）
    ''' </summary>
    Private Sub Btn_KatabanOp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_KatabanOp.Click
        Try
            Me.WriteBtnPushLog(sender, False)
            Using ofrmKataOp As New OBDATEC.GV.M10120.frmKataOp
                ' The form-level model itself is handed to the dialog. Values entered there are
                ' copied into the registration model by PfGetFormInputModel, until PsClear
                ' replaces the instance.
                ofrmKataOp.Model = moKataOpModel
                ofrmKataOp.ShowDialog()
            End Using
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' JAN 行の JANオプション（商品修正の JANオプション画面で、行のオプション項目を入力する）
    ''' </summary>
    Private Sub Tbl_JanInput_CellContentClick(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_JanInput.CellContentClick
        Try
            ' Only the option button in a data row opens the dialog. Header clicks and clicks on
            ' other cells are ignored.
            If e.Scope <> GrapeCity.Win.MultiRow.CellScope.Row OrElse e.CellName <> C_JANオプション Then Return
            ' Commits the cell being edited, so the option values and item code read below are
            ' current.
            Me.Tbl_JanInput.EndEdit()
            '入力中の新しい行も（DataBoundItem は確定した行だけ）
            Dim oViews As DataView = CType(Me.Tbl_JanInput.DataSource, DataTable).DefaultView
            ' A click on a row index beyond the view, such as the grid's blank add-row, has no
            ' data row and is ignored.
            If e.RowIndex >= oViews.Count Then Return
            Dim oView As DataRowView = oViews(e.RowIndex)
            Me.WriteBtnPushLog(C_JANオプション, e.RowIndex)

            Dim oModel As New OBDATEC.GV.M10120.clsMainModel
            oModel.JANList = New OBDATEC.GV.M10120.dsSyohinMstDao.商品マスタ_カタログ_単品DataTable
            Dim oOpRow As DataRow = oModel.JANList.New商品マスタ_カタログ_単品Row
            ' The JAN code shown in the dialog is built from the selected maker code and the row's
            ' item code. It is empty when the two do not make 12 digits.
            oOpRow("商品コード_ＧＴＩＮ") = clsComProc.pfCreateJAN(Me.Cmb_JanMakerCd.Text, oView("JANアイテムコード").ToString)
            ' The current option values of the grid row are copied into a detached row of the
            ' M10120 table, matched by column name.
            For Each strCol As String In dsSyohinMstDao.JAN情報DataTable.JANオプション列
                oOpRow(strCol) = oView(strCol)
            Next
            Using ofrmJANOp As New OBDATEC.GV.M10120.frmJANOp
                ' The dialog is given the detached row and a model whose JANList is a fresh, empty
                ' table.
                ofrmJANOp.PsAcceptRow(oOpRow)
                ofrmJANOp.PsViewModelData(oModel)
                ofrmJANOp.ShowDialog()
            End Using
            ' After the dialog closes, whatever the detached row now holds is written back to the
            ' grid row, without checking the dialog result.
            For Each strCol As String In dsSyohinMstDao.JAN情報DataTable.JANオプション列
                oView(strCol) = oOpRow(strCol)
            Next
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 登録
    ''' </summary>
    Private Sub Btn_Decision_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Decision.Click
        Try
            Me.WriteBtnPushLog(sender, False)
            ' Commits any pending cell edit, so the last typed JAN value reaches the bound table
            ' before it is read.
            Me.Tbl_JanInput.EndEdit()

            Dim oModel As clsMainModel = PfGetFormInputModel()
            Dim oCheck As New clsCheckBus(oModel)
            oCheck.CsActionBus()
            ' Registration stops unless the message display for the check result returns OK.
            If Me.CsShowModelMsg(oCheck.Model) <> Windows.Forms.DialogResult.OK Then Return

            If Me.CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) <> Windows.Forms.DialogResult.OK Then Return

            ' The model held by the check bus is the one passed to the update.
            Dim oUpdate As New clsUpdateBus(oCheck.Model)
            oUpdate.CsActionBus()
            Me.CsShowInfomationMessage("rI1005：確定処理が終了しました。", String.Empty)

            ' Inputs are cleared only after a successful update. If an exception is raised, the
            ' message is shown and the entries stay for another try.
            Call Me.PsClear()
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region

#Region "Function"
    ''' <summary>
    ''' 画面の入力をモデルにする（カラー・サイズの属性は選択中の値から JAN 行に写す）
    ''' </summary>
    Private Function PfGetFormInputModel() As clsMainModel
        Dim oModel As New clsMainModel
        ' The grid's bound table itself is used, so rows and their states are exactly what the
        ' user edited.
        Dim oTbl As dsSyohinMstDao.JAN情報DataTable = CType(Me.Tbl_JanInput.DataSource, dsSyohinMstDao.JAN情報DataTable)

        ' Each call writes one attribute of the color or size chosen in the named combo cell into
        ' the given JAN情報 column. This fills the color and size columns that clsUpdateBus copies.
        OBDATEC.UserControll.Tcl_Cmb_MColor.CsSetHyojunCd(Me.Tbl_JanInput, oTbl.標準カラーコードColumn, C_カラー)
        OBDATEC.UserControll.Tcl_Cmb_MColor.CsSetName(Me.Tbl_JanInput, oTbl.カラー名称Column, C_カラー)
        OBDATEC.UserControll.Tcl_Cmb_MColor.CsSetHalfKana(Me.Tbl_JanInput, oTbl.カラー名称半角カナColumn, C_カラー)
        OBDATEC.UserControll.Tcl_Cmb_MSize.CsSetMkCode(Me.Tbl_JanInput, oTbl.メーカーサイズコードColumn, C_サイズ)
        OBDATEC.UserControll.Tcl_Cmb_MSize.CsSetComCd(Me.Tbl_JanInput, oTbl.共通サイズコードColumn, C_サイズ)
        OBDATEC.UserControll.Tcl_Cmb_MSize.CsSetName(Me.Tbl_JanInput, oTbl.サイズ名称Column, C_サイズ)
        OBDATEC.UserControll.Tcl_Cmb_MSize.CsSetHalfName(Me.Tbl_JanInput, oTbl.サイズ名称半角カナColumn, C_サイズ)

        '型番オプション（商品修正のモデルと同じ名前の項目。画面の項目は下で設定する）
        For Each oProp As Reflection.PropertyInfo In GetType(OBDATEC.GV.M10120.clsMainModel).GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
            Dim oTo As Reflection.PropertyInfo = GetType(clsMainModel).GetProperty(oProp.Name)
            ' This runs before the screen items below are assigned, so any screen item with the
            ' same property name overwrites the copied value.
            If oTo IsNot Nothing AndAlso oTo.PropertyType Is oProp.PropertyType Then oTo.SetValue(oModel, oProp.GetValue(moKataOpModel, Nothing), Nothing)
        Next

        oModel.GroupCd = Me.Txt_Group.Text.Trim
        oModel.KatabanCd = Me.Txt_KatabanCd.Text.Trim
        oModel.SyohinN = Me.Txt_SyohinN.Text.Trim
        ' With no tax code selected, an empty string is stored so a later required-field check can
        ' catch it.
        If Me.Cmb_ZeiKbn.SelectedIndex >= 0 Then
            oModel.ZeiKbn = Me.Cmb_ZeiKbn.SelectedValue.ToString
        Else
            oModel.ZeiKbn = String.Empty
        End If
        oModel.Baika = Me.Txt_Baika.Text.Trim
        oModel.Irisu = Me.Txt_Irisu.Text.Trim
        oModel.MBrand = Me.Txt_MBrand.Text.Trim
        ' The maker code is taken from the combo text, not from the grid rows.
        oModel.JanMBrand = Me.Cmb_JanMakerCd.Text
        oModel.Yukobi = PfGetDate(Me.Txt_Yukobi)
        oModel.DelYoteibi = PfGetDate(Me.Txt_DelYoteibi)
        oModel.TYKaisibi = PfGetDate(Me.Txt_TYKaisibi)
        oModel.TYSyuryobi = PfGetDate(Me.Txt_TYSyuryobi)
        ' The season code is empty when nothing is selected in the combo.
        oModel.SeasonCd = If(Me.Cmb_SeasonCd.SelectedIndex >= 0, Me.Cmb_SeasonCd.SelectedValue.ToString, String.Empty)
        oModel.KatabanHojoCd = Me.Txt_KatabanHojoCd.Text.Trim
        oModel.SyohinBunruiCd = Me.Txt_SyohinBunruiCd.Text.Trim
        ' The model holds the bound table itself, not a copy.
        oModel.SyohinList = oTbl
        Return oModel
    End Function

    ''' <summary>
    ''' 日付の入力（空のマスクは空）
    ''' </summary>
    Private Function PfGetDate(ByVal poTxt As OBDATEC.UserControll.Txt_Date) As String
        ' An empty masked date box still shows its "/" separators. Removing them and trimming
        ' leaves an empty string, which is returned as String.Empty. Otherwise the trimmed text is
        ' returned unparsed.
        If String.IsNullOrEmpty(poTxt.Text.Replace("/", "").Trim) Then Return String.Empty
        Return poTxt.Text.Trim
    End Function

    ''' <summary>
    ''' 入力欄を空にする
    ''' </summary>
    Private Sub PsClear()
        Me.Txt_Group.Text = String.Empty
        Me.Txt_KatabanCd.Text = String.Empty
        Me.Txt_SyohinN.Text = String.Empty
        Me.Txt_Baika.Text = String.Empty
        Me.Txt_Irisu.Text = String.Empty
        Me.Txt_MBrand.Text = String.Empty
        ' The first tax code is selected only when the combo has items.
        If Me.Cmb_ZeiKbn.Items.Count > 0 Then Me.Cmb_ZeiKbn.SelectedIndex = 0
        For Each oTxt As Control In {Me.Txt_Yukobi, Me.Txt_DelYoteibi, Me.Txt_TYKaisibi, Me.Txt_TYSyuryobi, Me.Txt_KatabanHojoCd, Me.Txt_SyohinBunruiCd}
            oTxt.Text = String.Empty
        Next
        If Me.Cmb_SeasonCd.Items.Count > 0 Then Me.Cmb_SeasonCd.SelectedIndex = 0
        ' A new option model discards options entered for the previous registration.
        moKataOpModel = New OBDATEC.GV.M10120.clsMainModel

        ' A fresh table drops all previous JAN lines. Its maker code default is taken from the
        ' current combo text.
        Dim oTbl As New dsSyohinMstDao.JAN情報DataTable
        oTbl.JANメーカーコードColumn.DefaultValue = Me.Cmb_JanMakerCd.Text
        Me.Tbl_JanInput.DataSource = oTbl
        ' Lets the user add JAN lines through the grid's add-row.
        Me.Tbl_JanInput.AllowUserToAddRows = True
    End Sub
#End Region

End Class
