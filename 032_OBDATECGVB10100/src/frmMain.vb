' Enters delivery proposal slips either per item (DTKbn "J") or by dollar amount (DTKbn "D"), and
' registers, copies or updates them. The constructor fixes the slip kind and input mode in the
' model before the designer builds the controls. Load then sets default dates, wires combo
' observers so that retailer and store choices cascade into dependent combos, and picks the
' MultiRow template for the slip kind. Most combo handlers cache the chosen value in a field and
' then call NouhinTeianControl. The register button builds a model from the form, validates it
' with clsCheckBus, asks for confirmation, assigns a proposal number and passes the model to
' clsUpdateBus.
Imports OBDATEC.FW.Logger
Imports OBDATEC.FW
Imports OBDATEC.FW.DBUtil
Imports GrapeCity.Win.MultiRow
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV.C10100
Imports OBDATEC.UserControll
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.FW.Observers


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

#Region "定数"

    ''' <summary>
    ''' Digit limits for unit cost, sale price, their totals and the quantity total.
    ''' </summary>
    Private Const C_原価最大桁数 As Integer = 9                      '原価最大桁数
    Private Const C_売価最大桁数 As Integer = 9                      '売価最大桁数
    Private Const C_原価合計最大桁数 As Integer = 10                      '原価合計最大桁数
    Private Const C_売価合計最大桁数 As Integer = 10                      '売価合計最大桁数
    Private Const C_数量合計最大桁数 As Integer = 6                     '数量合計最大桁数
    Private Const C_原単価最大桁数 As Integer = 8                      '原単価最大桁数

    ''' <summary>
    ''' Names passed to PsChCmbChange to identify which selection changed.
    ''' </summary>
    Private Const C_選択 As String = "Chb_Check"             '選択
    Private Const C_品別番号 As String = "Cmb_Hinbetsu" 'Cmb_Hinbetsu
    Private Const C_店舗 As String = "Cmb_Tenpo" 'Cmb_Tenpo
    Private Const C_税区分 As String = "Cmb_Zeikbun" 'Cmb_Zeikbun
    Private Const C_仕入区分 As String = "Cmb_Siirebun" 'Cmb_Siirebun
    Private Const C_小売 As String = "Cmb_Company" 'Cmb_Company
    Private Const C_約定 As String = "Txt_Yakujou"
    ''' <summary>
    ''' Maximum number of detail rows on one slip.
    ''' </summary>
    Private Const C_伝票最大行数 As Integer = 999       '伝票最大行数
    Private Const C_税率 As String = "Cmb_Zeiritu" 'Cmb_Zeiritu

#End Region

#Region "画面項目定義"

    ''' <summary>
    ''' Replacing the model keeps the current InputMode, so a caller cannot switch the screen
    ''' between register, copy and update by assigning a new model.
    ''' </summary>
    Public Property MainModel() As ClsMainModel
        Get
            Return mMainModel
        End Get
        Set(ByVal value As ClsMainModel)
            ' The input mode given to the constructor stays with the screen.
            value.InputMode = mMainModel.InputMode
            mMainModel = value
        End Set
    End Property

#End Region

#Region "変数"
    Private mMainModel As New ClsMainModel
    ''' <summary>
    ''' The fields below keep the last non-null value chosen in each combo; a handler leaves its
    ''' field unchanged when the selection becomes Nothing.
    ''' </summary>
    Private mCellNm As String = String.Empty
    Private m入力状態区分 As Int16

    Private sDenpyouType As String = String.Empty
    Private iDenpyouSize As Integer = 0
    Private iMaxCount As Integer = 0
    Private sCompany As String = String.Empty
    Private sTenpo As String = String.Empty
    Private sHinbetsu As String = String.Empty
    Private sShiire As String = String.Empty
    Private sZei As String = String.Empty

    Private mdtSelectedItems As OBDATEC.GV.C10100.dsDao.商品選択DataTable = Nothing '商品選択検索
    Private oDeptInfo As clsDeptInfo = Nothing
    Private iOverDefFlg As Integer = 0
    Private sZeiritu As String = String.Empty '税率
    ''' <summary>
    ''' Delivery date text captured at load, alongside the tax-rate text in sZeiritu.
    ''' </summary>
    Private sNounyuDate As String = String.Empty '納品提案日

#End Region

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' InputMode and DTKbn are written before InitializeComponent. Only "J" and "D" set a title and
    ''' iMaxCount (1 and 2). Any other code leaves iMaxCount at 0 and sets no title.
    ''' </summary>
    Public Sub New(ByVal sDTKbn As String, ByVal sInputMode As Int32)

        mMainModel.InputMode = sInputMode
        mMainModel.DTKbn = sDTKbn

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        'タイトル表示
        If sDTKbn = "J" Then
            setTitle("納品提案入力（単品）")
            iMaxCount = 1
        End If

        If sDTKbn = "D" Then
            setTitle("納品提案入力（ダラー）")
            iMaxCount = 2
        End If


    End Sub

#End Region

#Region "フォームロード"

    ''' <summary>
    ''' Fills defaults and wiring that depend on the mode and slip kind the constructor stored.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        '新規登録の場合、発注日・納品日を当日、翌日で初期表示

        If mMainModel.InputMode <> emSysInputMode.Update Then
            ' Only new or copied slips get today as the order date and tomorrow as the delivery
            ' date; update mode keeps the loaded dates.
            Txt_HattyuDate.SetToday()
            Txt_NounyuDate.SetTommorow()
        End If

        'モードごとのラベル/ボタンの表示切替
        If mMainModel.InputMode = emSysInputMode.Update Then
            Lbl_DenpyouNTitle.Visible = True
            Lbl_DenpyouNumber.Visible = True
            ' In update mode the retailer cannot be changed, because the slip number and grid
            ' layout depend on it.
            Cmb_Company.Enabled = False
            Btn_Touroku.Text = "更新"
        ElseIf mMainModel.InputMode = emSysInputMode.Regist Then
            Lbl_DenpyouNTitle.Visible = False
            Lbl_DenpyouNumber.Visible = False
            Cmb_Company.Enabled = True
            Btn_Touroku.Text = "登録"
        ElseIf mMainModel.InputMode = emSysInputMode.Coppy Then
            Lbl_DenpyouNTitle.Visible = False
            Lbl_DenpyouNumber.Visible = False
            Cmb_Company.Enabled = True
            Btn_Touroku.Text = "登録"
        End If

        If mMainModel.DTKbn = "J" Then
            Btn_AddItems.Visible = True
        Else
            Btn_AddItems.Visible = False

        End If

        Dim oDept As New clsDeptInfo
        oDept.LoadDeptInfo()
        oDeptInfo = oDept
        ' Department info is loaded once here and kept in oDeptInfo; the label shows the
        ' item-category caption for the selected retailer GLN.
        Lbl_Hinbetsu.Text = oDept.GetHinbetsu(Cmb_Company.SelectedDeptGLN)

        '初期選択処理
        CType(Cmb_Company, clsCmbSubject).AddObserver(Cmb_Tenpo)
        CType(Cmb_Company, clsCmbSubject).AddObserver(Cmb_Hanbaibasyo)
        CType(Cmb_Tenpo, clsCmbSubject).AddObserver(Cmb_Hinbetsu)
        CType(Cmb_Tenpo, clsCmbSubject).AddObserver(Cmb_Misedashi)
        CType(Cmb_Tenpo, clsCmbSubject).AddObserver(Cmb_Nouhinbasyo)

        '初期表示
        Cmb_Zeiritu.SearchList(Txt_NounyuDate.Text)
        sNounyuDate = Txt_NounyuDate.Text.ToString()

        sZeiritu = Cmb_Zeiritu.Text.ToString()

        ' The handler is attached only after the first SearchList, so that initial fill does not
        ' run Cmb_Zeiritu_SelectedIndexChanged.
        AddHandler CType(Cmb_Zeiritu, ComboBox).SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged

        If mMainModel.DTKbn = "D" Then

            Dim dollar As tplDollar = New tplDollar()
            dollar.Row.BackColor = clsSystemConst.C_新規入力色
            Me.MlcR_Denpyou.Template = CType(dollar, Template)

            ' For dollar slips the grid's header and sub-row cells are adjusted per department.
            ' Registering the changer with Cmb_Company lets a retailer change reshape the grid.
            Dim changegrid As clsChangeGridByDept = New clsChangeGridByDept(Me.MlcR_Denpyou)
            With changegrid
                .HsyoCellNm = "Head_Syouhincode"
                .HsyoSubHeadCellNm = "Head_SyouhinSub"
                .HsyoSubRowCellNm = "Mrt_HSyohinSub"
                .TrjkCellNm = "Head_Trjk"
            End With
            Cmb_Company.AddGrid(changegrid)

            '商品別番号は必須項目となります。
            Dim oChangelbl As New clsChangeLblsByDept
            oChangelbl.setLblHin(Lbl_Hinbetsu)
        End If

        If mMainModel.DTKbn = "J" Then

            Dim oTemplate As tplTanpin = New tplTanpin()
            oTemplate.Row.BackColor = clsSystemConst.C_新規入力色
            Me.MlcR_Denpyou.Template = CType(oTemplate, Template)

            ' Per-item slips get rows only through Btn_AddItems (visible only for "J"), not by
            ' typing into a blank row.
            MlcR_Denpyou.AllowUserToAddRows = False

        End If

        ' Copy and update modes both go through PsInputModeModify to show the existing slip.
        If mMainModel.InputMode <> emSysInputMode.Regist Then
            PsInputModeModify()
        End If

    End Sub

#End Region

#Region "小売選択変更時イベント"

    Private Sub Cmb_Company_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Company.SelectedIndexChanged
        ' Reloads department info on every change instead of reusing oDeptInfo, so the caption
        ' follows the newly selected retailer.
        Dim oDept As New clsDeptInfo
        oDept.LoadDeptInfo()
        Lbl_Hinbetsu.Text = oDept.GetHinbetsu(Cmb_Company.SelectedDeptGLN)
        PsChCmbChange("小売", C_小売)

        If Cmb_Company.SelectedValue IsNot Nothing Then
            sCompany = Cmb_Company.SelectedDeptGLN
        End If

        ' Each selection handler ends by passing an empty number to NouhinTeianControl.
        NouhinTeianControl(String.Empty)
    End Sub

#End Region

#Region "店舗選択変更時イベント"

    Private Sub Cmb_Tenpo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Tenpo.SelectedValueChanged

        PsChCmbChange("店舗", C_店舗)
        If Cmb_Tenpo.SelectedValue IsNot Nothing Then
            sTenpo = Cmb_Tenpo.SelectedTenpoGLN
        End If

        NouhinTeianControl(String.Empty)
    End Sub

#End Region

#Region "品別番号"

    Private Sub Cmb_Hinbetsu_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Hinbetsu.SelectedValueChanged
        '品別番号選択
        PsChCmbChange(Lbl_Hinbetsu.Text, C_品別番号)
        '商品コード検索
        PsReloadMCmb()

        If Cmb_Hinbetsu.SelectedValue IsNot Nothing Then
            sHinbetsu = Cmb_Hinbetsu.SelectedValue.ToString
        End If

        NouhinTeianControl(String.Empty)
    End Sub

#End Region

#Region "税区分"

    Private Sub Cmb_Zeikbun_SelecteddValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Zeikbun.SelectedValueChanged

        PsChCmbChange("税区分", C_税区分)
        PsReloadMCmb()
        If Cmb_Zeikbun.SelectedValue IsNot Nothing Then
            sZei = Cmb_Zeikbun.SelectedValue.ToString
        End If
        NouhinTeianControl(String.Empty)

    End Sub

#End Region

#Region "税率"

    Private Sub Cmb_Zeiritu_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PsChCmbChange("税率", C_税率)
        ' Unlike the other handlers, this one does not call NouhinTeianControl; it only updates
        ' the cached rate text.
        If Cmb_Zeiritu.SelectedValue IsNot Nothing OrElse String.IsNullOrEmpty(Cmb_Zeiritu.Text.ToString) Then
            sZeiritu = Cmb_Zeiritu.Text.ToString
        End If
    End Sub

#End Region

#Region "仕入区分"

    Private Sub Cmb_Siirebun_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Siirebun.SelectedValueChanged

        PsChCmbChange("仕入区分", C_仕入区分)
        PsReloadMCmb()
        If Cmb_Siirebun.SelectedValue IsNot Nothing Then
            sShiire = Cmb_Siirebun.SelectedValue.ToString
        End If
        NouhinTeianControl(String.Empty)
    End Sub

#End Region

#Region "登録ボタン押下時"

    ''' <summary>
    ''' Runs validation, confirmation, numbering and saving in that order; any step that fails or is
    ''' cancelled leaves the grid as it is.
    ''' </summary>
    Private Sub Btn_Touroku_Click(sender As Object, e As EventArgs) Handles Btn_Touroku.Click

        Dim oCnfrModel As ClsMainModel = Nothing
        Dim oMainModel As ClsMainModel = Nothing
        Dim oCheckBus As clsCheckBus = Nothing

        Dim oUpdateBus As clsUpdateBus = Nothing
        Dim sMessage As String = String.Empty
        Dim sMessage2 As String = String.Empty

        Try

            WriteBtnPushLog(sender, False)

            If Not mMainModel Is Nothing Then
                ' oMainModel holds the slip as loaded, for PfChUpdate to compare with the current
                ' form contents.
                oMainModel = mMainModel
            End If

            '納品提案情報をFormから取得
            oCnfrModel = PfGetFormInputModel()

            '更新の場合の追加レコードかの判定
            If Me.mMainModel.InputMode = emSysInputMode.Update Then
                ' Only in update mode are original and edited models compared to set UpdateFlg.
                oCnfrModel.UpdateFlg = PfChUpdate(oMainModel, oCnfrModel)
            End If


            '入力状態区分設定

            If Me.mMainModel.InputMode = emSysInputMode.Update Then
                ' In register mode m入力状態区分 is not touched and keeps its previous value, which is 0
                ' on a new form.
                m入力状態区分 = emNyuryokuKbn.New_Omosyou
            ElseIf Me.mMainModel.InputMode = emSysInputMode.Coppy Then
                m入力状態区分 = emNyuryokuKbn.Add_Omosyou
            End If

            oCheckBus = New clsCheckBus(oCnfrModel, OBDATEC.FW.SystemInfo.clsSystemConst.emSearchDefType.Touroku)
            '検証処理実行
            oCheckBus.CsActionBus()

            ' Per-item slips also need every product code filled in and every value above zero;
            ' the first failing check shows its message and stops.
            If mMainModel.DTKbn = "J" Then
                '商品コードチェック
                sMessage = clsMultirowUtil.CheckNullBindingSource(MlcR_Denpyou)

                If Not String.IsNullOrEmpty(sMessage) Then
                    MessageBox.Show(sMessage)
                    Exit Sub
                End If

                sMessage = clsMultirowUtil.CheckOverZeroBindingSource(MlcR_Denpyou)
                If Not String.IsNullOrEmpty(sMessage) Then
                    MessageBox.Show(sMessage)
                    Exit Sub
                End If
            End If

            If Cmb_Company.SelectedDeptGLN = clsCommonUtil.そごう西武ＧＬＮ Then
                ' For the retailer matching the GLN constant in clsCommonUtil, all rows on one
                ' slip must share the same purchase code.
                If oCheckBus.IsSameTorihikiRows(MlcR_Denpyou) = True Then   '特定小売の場合
                    MessageBox.Show("rE2208：同一伝票において、【仕入コード】が異なる商品は指定できません。")
                    Exit Sub
                End If
            End If

            ' CsShowModelMsg shows whatever clsCheckBus put in the model; any result other than OK
            ' aborts the save.
            If CsShowModelMsg(oCheckBus.Model) <> DialogResult.OK Then
                Exit Sub
            Else
                If String.IsNullOrEmpty(Lbl_TaiyakuSagaku_Print.Text) = False Then
                    ' A nonzero contract difference replaces the normal confirmation with a
                    ' mismatch warning, so the user confirms the mismatch instead of a plain
                    ' register or update prompt.
                    If Lbl_TaiyakuSagaku_Print.Text <> "0" Then
                        sMessage2 = "rQ1026：金額の合計が入力されている約定金額と異なります。" + vbCrLf +
                       "このまま登録・修正してもよろしいですか？"
                    End If
                End If

                '問合せメッセージを表示し、問合せ結果を確認
                If String.IsNullOrEmpty(sMessage2) = True Then
                    If Me.mMainModel.InputMode = emSysInputMode.Update Then
                        sMessage2 = "rQ1005：更新します。よろしいですか？"
                    Else
                        sMessage2 = "rQ1004：登録します。よろしいですか？"
                    End If
                End If
                If CsShowQuestionMessage(sMessage2, String.Empty) = DialogResult.Cancel Then
                    Exit Sub
                End If

                oCheckBus.Model.入力状態区分 = m入力状態区分

                If Cmb_Company.SelectedDeptGLN = clsCommonUtil.そごう西武ＧＬＮ Then

                    ' Takes the last two characters of the displayed slip number. A label shorter
                    ' than two characters makes Substring throw, and the Catch below reports it.
                    Dim num As String = Lbl_DenpyouNumber.Text

                    Dim i As Integer = num.Length - 2

                    num = num.Substring(i)


                    ' For this retailer a new number is fetched only outside update mode when the
                    ' number ends in "01". For example, "…01" in register mode gets a new number,
                    ' while "…02" reuses the label text.
                    If Me.mMainModel.InputMode <> emSysInputMode.Update And num = "01" Then
                        oCheckBus.Model.NouhinTeianNo = clsCommonUtil.Cf_納品提案番号取得(Cmb_Company.SelectedDeptGLN.ToString)
                    Else
                        oCheckBus.Model.NouhinTeianNo = Lbl_DenpyouNumber.Text
                    End If

                Else

                    ' Other retailers get a fresh number for register and copy; update keeps the
                    ' number already in the screen model.
                    If Me.mMainModel.InputMode <> emSysInputMode.Update Then
                        oCheckBus.Model.NouhinTeianNo = clsCommonUtil.Cf_納品提案番号取得(Cmb_Company.SelectedDeptGLN.ToString())
                    Else
                        oCheckBus.Model.NouhinTeianNo = Me.mMainModel.NouhinTeianNo
                    End If

                End If

                '登録・更新処理を実行
                oUpdateBus = New clsUpdateBus(oCheckBus.Model)
                oUpdateBus.CsActionBus()

                ' A message from the update bus means the save failed; the message is shown and
                ' the grid is kept for correction.
                If String.IsNullOrEmpty(oUpdateBus.Model.ModelMsg) = False Then
                    CsShowModelMsg(oUpdateBus.Model)
                    Exit Sub
                Else
                    '正常の場合

                    If Me.mMainModel.InputMode = emSysInputMode.Update Then
                        CsShowInfomationMessage("rI1004：更新処理が終了しました。", String.Empty)
                    Else
                        CsShowInfomationMessage("rI1002：登録処理が終了しました。", String.Empty)
                    End If

                    ' Update mode closes the form after success; register and copy stay open for
                    ' the next slip.
                    If Me.MainModel.InputMode = emSysInputMode.Update Then
                        Me.Close()
                    End If

                End If

                'モデルクリア処理追加
                oCheckBus.Model.TeianList.Clear()
                Me.MlcR_Denpyou.DataSource = oCheckBus.Model.TeianList
                Me.Txt_SuryoTotal.Text = String.Empty
                Me.Txt_genkaTotal.Text = String.Empty
                Me.Txt_TeianTotal.Text = String.Empty
                Me.Txt_Yakujou.Text = String.Empty
                Me.Lbl_TaiyakuSagaku_Print.Text = String.Empty


                Call NouhinTeianControl(Lbl_DenpyouNumber.Text)

                ' Dollar slips allow typing into a new row again; per-item slips keep adding rows
                ' through the button.
                If mMainModel.DTKbn = "D" Then
                    Me.MlcR_Denpyou.AllowUserToAddRows = True
                Else
                    Me.MlcR_Denpyou.AllowUserToAddRows = False
                End If

            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region

#Region "明細クリア"

    ''' <summary>
    ''' Checked rows that were newly added (入力状態区分 = 1) are dropped from the table. Other checked
    ''' rows get 入力状態区分 = 2, so they stay in the table and carry that state to the save.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        Dim dt As dsDao.提案入力DataTable = Nothing
        Dim list As List(Of dsDao.提案入力Row) = Nothing
        Dim bflg As Boolean = True

        Try
            WriteBtnPushLog(sender, False)

            '伝票明細Gridのチェックボックスを完了チェックする
            If MlcR_Denpyou.DataSource Is Nothing Then
                ' With no bound table nothing is cleared and totals are not recalculated.
                Exit Try
            End If

            dt = MlcR_Denpyou.DataSource

            list = New List(Of dsDao.提案入力Row)()

            ' Rows to drop are collected first and removed after the loop, because removing rows
            ' while enumerating the table would break the enumeration.
            For Each row As dsDao.提案入力Row In dt
                '選択が一つ以上ある時
                If row.Is選択Null = False AndAlso row.選択 = True Then
                    bflg = False
                    '新規追加行は完全削除
                    If row.入力状態区分 = 1 Then
                        list.Add(row)
                    Else
                        row.入力状態区分 = 2
                    End If
                End If
            Next


            'メッセージ表示
            If bflg = True Then
                ' With no row checked the error is shown, but styling, totals and row numbers are
                ' still refreshed below.
                CsShowErrMessage("rC1502：削除対象のデータをチェックしてください。", String.Empty)
            End If


            For Each row As dsDao.提案入力Row In list
                dt.Remove提案入力Row(row)
            Next

            If mMainModel.DTKbn = "D" Then
                ' For dollar slips PfChRecords decides whether the blank new row is offered again
                ' after deletion.
                If PfChRecords() = True Then
                    MlcR_Denpyou.AllowUserToAddRows = False
                Else
                    MlcR_Denpyou.AllowUserToAddRows = True
                End If
            End If

            ' Restyles rows by their new state, then recomputes the totals and renumbers the
            ' remaining rows.
            clsMultirowUtil.CsChangeStyle(MlcR_Denpyou)

            Dim str As String = String.Empty

            PsSetTotal(str)

            setRowNumber()

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

#Region "フォームデザイナ項目"
    Private components As System.ComponentModel.IContainer

#End Region


End Class
