'******************************************************************************
'*  処理名        : 伝票明細（受注確認/出荷確定・出荷済確認・検品受領済確認）
'*
'*  ソース名      : frmMain.vb
'*　説明          : View。伝票一覧（B20100）から開かれ、1伝票のヘダーと明細を表示し、訂正した出荷数量を登録する
'******************************************************************************
Public Class frmMain

#Region "変数"
    ''' <summary>ダラー単品区分：ダラー</summary>
    Private Const C_ダラー As String = "D"
    ''' <summary>出荷数量の列</summary>
    Private Const C_出荷数量 As String = "出荷数量"

    ''' <summary>伝票ステータス</summary>
    Private mStatus As Int16
    ''' <summary>表示する伝票（伝票一覧が設定する）</summary>
    Private mMainModel As clsMainModel
#End Region

#Region "プロパティ"
    ''' <summary>表示する伝票のモデル（CompanyGln, Store, DenpyouNo, Status, DTKbn, ZeikuKbn, Zeirtisu）</summary>
    Public Property MainModel() As clsMainModel
        Get
            Return mMainModel
        End Get
        Set(ByVal value As clsMainModel)
            mMainModel = value
        End Set
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>コンストラクタ</summary>
    ''' <param name="siStatus">伝票ステータス（伝票一覧のステータス）</param>
    Public Sub New(ByVal siStatus As Integer)
        InitializeComponent()
        ' The status is kept here and copied into the model on Load, because the model may not be
        ' set yet.
        mStatus = CShort(siStatus)
        setTitle("伝票明細")
        ' 出荷数量の訂正は受注確認/出荷確定（3）のときだけ
        Btn_Update.Enabled = (mStatus = 3)
    End Sub
#End Region

#Region "イベント"
    ''' <summary>フォームロード：伝票を読み込んで表示する</summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The caller must set MainModel before the form is shown, otherwise Load leaves the
            ' grids empty.
            If mMainModel Is Nothing Then Exit Sub
            ' The status is copied before the search because clsSearchBus picks its quantity and
            ' slip number columns from it.
            mMainModel.Status = mStatus
            ' The template is chosen from the DTKbn the caller set. The search runs afterwards, so
            ' a DTKbn it fills in from the header does not change this choice.
            If mMainModel.DTKbn = C_ダラー Then
                Tbl_Meisai.Template = New tmpDollar
            Else
                Tbl_Meisai.Template = New tmpTanpin
            End If
            PsSearch()
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>出荷数量を変えたら欠品数量と合計を計算し直す</summary>
    Private Sub Tbl_Meisai_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_Meisai.CellValueChanged
        Try
            ' The event can fire before any data is bound, and this guard covers that case.
            If mMainModel Is Nothing OrElse mMainModel.MeisaiList Is Nothing Then Exit Sub
            ' Any cell change recalculates the totals, not only a change to 出荷数量.
            PsCalcTotal()
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>登録ボタン：訂正した出荷数量と合計を登録する</summary>
    Private Sub Btn_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Update.Click
        Try
            Call WriteBtnPushLog(sender, False)
            ' EndEdit pushes pending cell edits into the bound tables before they are read and
            ' checked.
            Tbl_Meisai.EndEdit()
            Tbl_Header2.EndEdit()
            If mMainModel Is Nothing OrElse mMainModel.MeisaiList Is Nothing Then Exit Sub
            ' 摘要（発注メモ）はヘダーの入力値を登録する
            mMainModel.Memo = Convert.ToString(Tbl_Header2(0, "Txt_Teikiyou2").Value)

            ' 出荷数量の必須・1以上・受注数量以下チェック
            Dim sCheck As String = OBDATEC.FW.CommonProc.clsMultirowUtil.CheckNullBindingSource(Tbl_Meisai)
            ' The checks run in order and stop at the first message, so a later check runs only
            ' after the earlier ones pass.
            If String.IsNullOrEmpty(sCheck) Then sCheck = OBDATEC.FW.CommonProc.clsMultirowUtil.CheckOverZeroBindingSource(Tbl_Meisai)
            If String.IsNullOrEmpty(sCheck) Then sCheck = OBDATEC.FW.CommonProc.clsMultirowUtil.CheckBigSmallBindingSource(Tbl_Meisai)
            If Not String.IsNullOrEmpty(sCheck) Then
                MessageBox.Show(sCheck)
                Exit Sub
            End If

            ' Only Cancel stops here, and any other answer goes on to registration.
            If CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            ' The totals are recalculated just before the update, so the bus receives the current
            ' shortages and Changed totals.
            PsCalcTotal()
            Dim loUpBus As New clsUpdateBus(mMainModel)
            loUpBus.CsActionBus()

            Call CsShowInfomationMessage("rI1001：登録処理が終了しました。", String.Empty)
            ' After registration the slip is read again, which replaces the edited tables with
            ' fresh ones from the database.
            PsSearch()
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region

#Region "処理"
    ''' <summary>伝票を読み込んでグリッドに表示する</summary>
    Private Sub PsSearch()
        Dim loBus As New clsSearchBus(mMainModel)
        loBus.CsActionBus()
        ' When the search leaves a message and the dialog does not return OK, the grids keep their
        ' previous data sources.
        If CsShowModelMsg(loBus.Model) <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' Header1 and Header2 are bound through two model properties that clsSearchBus sets to the
        ' same table.
        Tbl_Header1.DataSource = mMainModel.UperHeaderList
        Tbl_Header2.DataSource = mMainModel.HeaderList
        Tbl_Meisai.DataSource = mMainModel.MeisaiList
        PsShowTotal()
    End Sub

    ''' <summary>明細の欠品数量と、モデルの訂正後合計を計算する</summary>
    Private Sub PsCalcTotal()
        Dim decSuryo As Decimal = 0
        Dim decGenka As Decimal = 0
        Dim decBaika As Decimal = 0
        For Each udrMeisai As dsDao.実績明細Row In mMainModel.MeisaiList
            ' Deleted rows are skipped because reading their values throws
            ' DeletedRowInaccessibleException.
            If udrMeisai.RowState = DataRowState.Deleted Then Continue For
            ' A null shipped quantity counts as 0, so the whole 数量 becomes the shortage.
            Dim decShukka As Decimal = If(udrMeisai.Is出荷数量Null, 0D, udrMeisai.出荷数量)
            Dim decKekkin As Decimal = udrMeisai.数量 - decShukka
            ' The shortage is assigned only when it is null or differs, so a row whose value is
            ' already right is not written again.
            If udrMeisai.Is欠品数量Null OrElse udrMeisai.欠品数量 <> decKekkin Then udrMeisai.欠品数量 = decKekkin
            decSuryo += decShukka
            ' For example, unit cost 300 × shipped 5 adds 1,500.
            decGenka += udrMeisai.表示用_原単価 * decShukka
            decBaika += udrMeisai.表示用_売単価 * decShukka
        Next
        mMainModel.ChangedTotalSuryo = decSuryo
        mMainModel.ChangedTotalGenka = decGenka
        mMainModel.ChangedTotalBaika = decBaika
        PsShowTotal()
    End Sub

    ''' <summary>訂正後合計を表示する</summary>
    Private Sub PsShowTotal()
        ' "#,0" adds thousands separators and shows no decimal places.
        Lbl_TotalSuryo.Text = "数量 " & mMainModel.ChangedTotalSuryo.ToString("#,0")
        Lbl_TotalGenka.Text = "原価 " & mMainModel.ChangedTotalGenka.ToString("#,0")
        Lbl_TotalBaika.Text = "売価 " & mMainModel.ChangedTotalBaika.ToString("#,0")
    End Sub
#End Region

End Class
