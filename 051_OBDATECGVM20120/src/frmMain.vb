Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 小売別商品確認
''' </summary>
''' <remarks>小売・店舗・状況などで小売別商品を一覧し、CSV に出力する。変換前のコードの小売別商品に、変換後のコードと新有効日の行を追加する</remarks>
Public Class frmMain

    ''' <summary>
    ''' イニシャライズ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        setTitle("小売別商品確認")
        ' Display and value members are set before DataSource, so the bound list uses these
        ' columns as soon as it is attached.
        Cmb_Jokyo.DisplayMember = "リスト表示用"
        Cmb_Jokyo.ValueMember = "コード"
        Cmb_Jokyo.DataSource = clsMainModel.CreateJokyoLst()
    End Sub

    ''' <summary>
    ''' 小売を変えたら店舗一覧を読み直す
    ''' </summary>
    Private Sub Cmb_CompanyCd_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Cmb_CompanyCd.SelectedIndexChanged
        Try
            ' The store list is reloaded for the newly selected company GLN, so stores left over
            ' from the previous company are dropped.
            Tenpo.CsUpdateLst(Cmb_CompanyCd.SelectedDeptGLN)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            ' The store list is filled once on load, so it matches the company that is selected
            ' when the form first opens.
            Tenpo.CsUpdateLst(Cmb_CompanyCd.SelectedDeptGLN)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 検索
    ''' </summary>
    Private Sub Btn_Search_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Search.Click
        Dim oBus As clsGetProfileListBus = Nothing
        Try
            WriteBtnPushLog(sender, False)
            ' The grid is cleared first, so a failed or rejected search leaves no old rows on
            ' screen.
            Tbl_Profile.DataSource = Nothing
            oBus = New clsGetProfileListBus(PfSetModelData())
            oBus.CsActionBus()
            ' When the model carries a message that is not answered with OK, the search stops and
            ' the grid stays empty.
            If CsShowModelMsg(oBus.Model) <> DialogResult.OK Then Exit Sub
            Tbl_Profile.DataSource = oBus.Model.ProfileList
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' CSV出力（検索して、C10130 で保存する）
    ''' </summary>
    Private Sub Btn_CSV_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_CSV.Click
        Dim oModel As clsMainModel = Nothing
        Dim oBus As clsGetProfileListBus = Nothing
        Try
            WriteBtnPushLog(sender, False)
            oModel = PfSetModelData()
            oBus = New clsGetProfileListBus(oModel)
            oBus.CsActionBus()
            ' Unlike the search, a message is shown here only when no list came back, and nothing
            ' is saved.
            If oModel.ProfileList Is Nothing Then
                CsShowModelMsg(oModel)
                Exit Sub
            End If
            ' The C10130 controller saves the CSV, using an output bus built on the model that
            ' already holds the search results.
            Call (New OBDATEC.GV.C10130.clsCSVController).CsSaveProc(New clsCSVOutBus(oModel))
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' コード変換
    ''' </summary>
    Private Sub Btn_ChangeCd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_ChangeCd.Click
        Dim oModel As clsChangeCodeModel = Nothing
        Dim oCheck As clsCheckChangeCdBus = Nothing
        Dim oBus As clsChangeCdBus = Nothing
        Try
            WriteBtnPushLog(sender, False)
            oModel = PfSetChangeCodeModel()
            oCheck = New clsCheckChangeCdBus(oModel)
            ' The check runs first and writes its messages to the model, and the update runs only
            ' after those messages and the confirmation both return OK.
            oCheck.CsActionBus()
            If CsShowModelMsg(oModel) <> DialogResult.OK Then Exit Sub
            If CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = DialogResult.Cancel Then Exit Sub

            oBus = New clsChangeCdBus(oModel)
            oBus.CsActionBus()
            ' The count is the number of rows the conversion added.
            CsShowInfomationMessage("rI1005：確定処理が終了しました。（" & oBus.ChangedCount & "件）", String.Empty)
            ' The search runs again with the current conditions, so the grid shows the newly added
            ' rows.
            Btn_Search.PerformClick()
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' モデルへの設定処理（検索条件）
    ''' </summary>
    Private Function PfSetModelData() As clsMainModel
        PfSetModelData = New clsMainModel
        PfSetModelData.CompanyCd = Cmb_CompanyCd.SelectedDeptGLN
        ' Selected stores are passed as a single comma-separated string.
        PfSetModelData.Tenpos = Tenpo.CfGetSelectedTenpoFormatComma()
        ' When nothing is selected, the status is empty rather than Nothing.
        PfSetModelData.Jokyo = If(Cmb_Jokyo.SelectedValue Is Nothing, String.Empty, Cmb_Jokyo.SelectedValue.ToString)
        PfSetModelData.GroupCd = Txt_GroupCd.Text
        PfSetModelData.FKatabanCd = Txt_FKatabanCd.Text
        PfSetModelData.TKatabanCd = Txt_TKatabanCd.Text
        PfSetModelData.MBrand = Txt_MBrand.Text
        PfSetModelData.FTourokubi = Txt_FTourokubi.Text
        PfSetModelData.TTourokubi = Txt_TTourokubi.Text
        PfSetModelData.FYukobi = Txt_FYukobi.Text
        PfSetModelData.TYukobi = Txt_TYukobi.Text
    End Function

    ''' <summary>
    ''' モデルへの設定処理（コード変換：検索条件と変換前後のコード）
    ''' </summary>
    Private Function PfSetChangeCodeModel() As clsChangeCodeModel
        PfSetChangeCodeModel = New clsChangeCodeModel
        PfSetChangeCodeModel.CompanyCd = Cmb_CompanyCd.SelectedDeptGLN
        PfSetChangeCodeModel.Tenpos = Tenpo.CfGetSelectedTenpoFormatComma()
        PfSetChangeCodeModel.GroupCd = Txt_GroupCd.Text
        PfSetChangeCodeModel.FKatabanCd = Txt_FKatabanCd.Text
        PfSetChangeCodeModel.TKatabanCd = Txt_TKatabanCd.Text
        PfSetChangeCodeModel.MBrand = Txt_MBrand.Text
        PfSetChangeCodeModel.FTourokubi = Txt_FTourokubi.Text
        PfSetChangeCodeModel.TTourokubi = Txt_TTourokubi.Text
        PfSetChangeCodeModel.FYukobi = Txt_FYukobi.Text
        PfSetChangeCodeModel.TYukobi = Txt_TYukobi.Text
        ' Before and after codes are taken from the combo text, so a typed value is used even when
        ' no list item is selected.
        PfSetChangeCodeModel.BefHinbetsu = Cmb_BHinbetsu.Text
        PfSetChangeCodeModel.BefHSyohin = Cmb_BHSyohin.Text
        PfSetChangeCodeModel.BefTrjk = Cmb_BTrjk.Text
        PfSetChangeCodeModel.AfYukobi = Txt_AYukobi.Text
        PfSetChangeCodeModel.AfHinbetsu = Cmb_AHinbetsu.Text
        PfSetChangeCodeModel.AfHSyohin = Cmb_AHSyohin.Text
        PfSetChangeCodeModel.AfTrjk = Cmb_ATrjk.Text
    End Function

End Class
