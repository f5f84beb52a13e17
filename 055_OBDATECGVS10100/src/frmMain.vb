Imports OBDATEC.FW.frmBase

'******************************************************************************
'*  処理名        : 環境設定
'*
'*  ソース名      : frmMain.vb
'*　説明          : View。企業情報・システム設定・ＪＡＮメーカーコード・納品提案番号を表示し、確定で登録する
'******************************************************************************
Public Class frmMain

#Region "変数"

    ''' <summary>納品提案番号グリッドの列：百貨店企業ＧＬＮ</summary>
    Private Const C_列_百貨店企業ＧＬＮ As String = "百貨店企業ＧＬＮ"
    ''' <summary>納品提案番号グリッドの列：百貨店企業名</summary>
    Private Const C_列_百貨店企業名 As String = "百貨店企業名"
    ''' <summary>納品提案番号グリッドの列：開始番号</summary>
    Private Const C_列_開始番号 As String = "納品提案開始番号"
    ''' <summary>納品提案番号グリッドの列：終了番号</summary>
    Private Const C_列_終了番号 As String = "納品提案終了番号"

    ''' <summary>表示中の仕入企業ＧＬＮ（登録済のキー）</summary>
    Private msShiirekigyoGLN_Before As String = String.Empty
    ''' <summary>表示中の事業所ＧＬＮ（登録済のキー）</summary>
    Private msShiirekigyo_J_GLN_Before As String = String.Empty

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>企業情報マスタを登録する画面なので、ロード時の企業情報マスタの確認はしない</remarks>
    Public Sub New()
        mIsCheckKigyoMst = False
        InitializeComponent()
        setTitle("環境設定")
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' フォームロード：プリンタの一覧を設定し、登録済の内容を表示する
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The printers and grid columns must exist before PsSearch runs. The combos then already
        ' list the installed printers when their Text is set, and Rows.Add can place its four
        ' values by column position.
        Try
            ' The same installed-printer names are added to both the 出荷明細 combo and the 複写式伝票
            ' combo.
            For Each lsPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                Cmb_Printer_Shukka.Items.Add(lsPrinter)
                Cmb_Printer_Fukusha.Items.Add(lsPrinter)
            Next
            ' The column name, which is the constant, is the key that PfGetFormInputModel reads
            ' cells by. The header text is separate; for the number columns it is shorter than the
            ' name.
            Dgv_NouhinTeianNo.Columns.Add(C_列_百貨店企業ＧＬＮ, "百貨店企業ＧＬＮ")
            Dgv_NouhinTeianNo.Columns.Add(C_列_百貨店企業名, "百貨店企業名")
            Dgv_NouhinTeianNo.Columns.Add(C_列_開始番号, "開始番号")
            Dgv_NouhinTeianNo.Columns.Add(C_列_終了番号, "終了番号")
            ' The GLN and name come from the master and are the grid's key. Only the start and end
            ' numbers can be edited.
            Dgv_NouhinTeianNo.Columns(C_列_百貨店企業ＧＬＮ).ReadOnly = True
            Dgv_NouhinTeianNo.Columns(C_列_百貨店企業名).ReadOnly = True

            PsSearch()
        Catch ex As Exception
            ' A failure during load is shown as a message, but the form still opens.
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 確定ボタン：画面の内容を登録する
    ''' </summary>
    Private Sub Btn_Deside_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Deside.Click
        Try
            WriteBtnPushLog(sender, False)

            ' Only Cancel stops the save; any other answer goes on to register.
            If Me.CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", String.Empty) = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            ' The model is built from the screen at the moment of the click, including the keys
            ' saved by the last search.
            Dim loUpBus As New clsUpdateBus(PfGetFormInputModel())
            loUpBus.CsActionBus()

            Me.CsShowInfomationMessage("rI1005：確定処理が終了しました。", String.Empty)

            ' Searching again redisplays what was saved and resets the saved keys. A second 確定
            ' therefore works from the newly registered GLNs.
            PsSearch()
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' ＪＡＮメーカーコード追加ボタン
    ''' </summary>
    Private Sub Btn_JanAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_JanAdd.Click
        ' The code is trimmed. An empty code or one already in the list is not added, but the text
        ' box is cleared either way. Contains compares strings exactly, so "4901" and "04901"
        ' count as different codes.
        Dim lsCd As String = Txt_JANMakerCd.Text.Trim
        If lsCd <> String.Empty AndAlso Not Lst_JANMakerCd.Items.Contains(lsCd) Then
            Lst_JANMakerCd.Items.Add(lsCd)
        End If
        Txt_JANMakerCd.Clear()
    End Sub

    ''' <summary>
    ''' ＪＡＮメーカーコード削除ボタン：選択中のコードを一覧から外す
    ''' </summary>
    Private Sub Btn_JanDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_JanDelete.Click
        ' SelectedIndex is -1 when nothing is selected, so the button then does nothing.
        If Lst_JANMakerCd.SelectedIndex >= 0 Then
            Lst_JANMakerCd.Items.RemoveAt(Lst_JANMakerCd.SelectedIndex)
        End If
    End Sub

#End Region

#Region "ロジック"

    ''' <summary>
    ''' 検索の条件（環境設定の区分とコード、百貨店企業）を持つモデルを作る
    ''' </summary>
    Private Function PfNewModel() As clsMainModel
        ' Seven (category, code) pairs. Both search and save use this one list, so they always
        ' address the same settings, in the same order.
        Dim loModel As New clsMainModel
        For Each lsPair As String() In New String()() { _
                New String() {C_システム設定.プリンタ名, C_システム設定.出荷明細所用}, _
                New String() {C_システム設定.プリンタ名, C_システム設定.複写式伝票用}, _
                New String() {C_システム設定.保存期間, C_システム設定.伝票データ保存期間}, _
                New String() {C_システム設定.保存期間, C_システム設定.情報系データ保存期間}, _
                New String() {C_システム設定.税率, C_システム設定.現行税率}, _
                New String() {C_システム設定.税率, C_システム設定.新税率}, _
                New String() {C_システム設定.税率, C_システム設定.新税率適用開始日}}
            loModel.SystemSetteiList.Add(New clsSystemSettei With {.CategoryName = lsPair(0), .Code = lsPair(1)})
        Next
        Return loModel
    End Function

    ''' <summary>
    ''' 登録済の内容を検索して画面に表示する
    ''' </summary>
    Private Sub PsSearch()
        ' A fresh model is built for each search, so results from earlier searches do not carry
        ' over.
        Dim loModel As clsMainModel = PfNewModel()
        Dim loDtHyakka As New DaoDataSet.百貨店企業マスタDataTable
        Dim loTaHyakka As New dsDaoTableAdapters.百貨店企業マスタTableAdapter

        '百貨店企業ごとの納品提案番号
        loTaHyakka.Fill(loDtHyakka)
        For Each loRow As DaoDataSet.百貨店企業マスタRow In loDtHyakka
            ' Each entry carries only the store company's GLN. The search result for each one is
            ' found again by that GLN when the grid is filled below.
            loModel.NouhinTeianNo.Add(New clsNouhinTeianNo With {.HyakkaGLN = loRow.DepartmentStoreGln})
        Next

        Dim loSearchBus As New clsSearchBus(loModel)
        loSearchBus.CsActionBus()

        With loSearchBus.Model
            Txt_ShiireKigyoGLN.Text = .ShiirekigyoGLN
            Txt_ShiireKigyoCd.Text = .ShiirekigyoCd
            Txt_ShiireKigyoNm.Text = .ShiirekigyoNm
            Txt_ShiireKigyo_J_GLN.Text = .Shiirekigyo_J_GLN
            Txt_ShiireKigyo_J_Cd.Text = .Shiirekigyo_J_Cd
            Txt_ShiireKigyo_J_Nm.Text = .Shiirekigyo_J_Nm
            Txt_ShukkaMotoGLN.Text = .ShukkaMotoGLN
            Cmb_ItemCategory.Text = .Category
            Txt_TantoushaNm.Text = .TantoushaNm
            Txt_TelNo.Text = .TelNo
            ' The loaded GLNs are kept apart from the text boxes. Editing a GLN on screen
            ' therefore does not lose the key under which the row is registered.
            msShiirekigyoGLN_Before = .ShiirekigyoGLN
            msShiirekigyo_J_GLN_Before = .Shiirekigyo_J_GLN

            For Each loItem As clsSystemSettei In .SystemSetteiList
                PfSetteiControl(loItem).Text = loItem.Content
            Next

            ' The list is cleared first, so a repeated search after 確定 does not add the codes
            ' twice.
            Lst_JANMakerCd.Items.Clear()
            For Each lsCd As String In .JANMakerCdList
                Lst_JANMakerCd.Items.Add(lsCd)
            Next

            ' Rows follow the order of the 百貨店企業マスタ table. Find must return an entry for each GLN,
            ' because its start and end numbers are read straight from it. A null company name
            ' shows as empty.
            Dgv_NouhinTeianNo.Rows.Clear()
            For Each loRow As DaoDataSet.百貨店企業マスタRow In loDtHyakka
                Dim loNo As clsNouhinTeianNo = .NouhinTeianNo.Find(Function(n) n.HyakkaGLN = loRow.DepartmentStoreGln)
                Dgv_NouhinTeianNo.Rows.Add(loRow.DepartmentStoreGln, If(loRow.Is百貨店企業名Null, String.Empty, loRow.百貨店企業名), loNo.NTStartNo, loNo.NTEndNo)
            Next
        End With
    End Sub

    ''' <summary>
    ''' 環境設定の項目を表示するコントロール
    ''' </summary>
    Private Function PfSetteiControl(ByVal poItem As clsSystemSettei) As Control
        ' The control is chosen by Code alone. Case Else covers 新税率適用開始日, and also any code not
        ' listed above.
        Select Case poItem.Code
            Case C_システム設定.出荷明細所用 : Return Cmb_Printer_Shukka
            Case C_システム設定.複写式伝票用 : Return Cmb_Printer_Fukusha
            Case C_システム設定.伝票データ保存期間 : Return Txt_DenpyoDataKeep
            Case C_システム設定.情報系データ保存期間 : Return Txt_JouhouDataKeep
            Case C_システム設定.現行税率 : Return Txt_TaxNow
            Case C_システム設定.新税率 : Return Txt_TaxNew
            Case Else : Return Txt_TaxTekiyoubi
        End Select
    End Function

    ''' <summary>
    ''' 画面の入力項目からモデルを作る
    ''' </summary>
    Private Function PfGetFormInputModel() As clsMainModel
        Dim loModel As clsMainModel = PfNewModel()
        With loModel
            ' Every text value is trimmed before it goes into the model, so a GLN with trailing
            ' spaces is saved without them.
            .ShiirekigyoGLN = Txt_ShiireKigyoGLN.Text.Trim
            .ShiirekigyoCd = Txt_ShiireKigyoCd.Text.Trim
            .ShiirekigyoNm = Txt_ShiireKigyoNm.Text.Trim
            .Shiirekigyo_J_GLN = Txt_ShiireKigyo_J_GLN.Text.Trim
            .Shiirekigyo_J_Cd = Txt_ShiireKigyo_J_Cd.Text.Trim
            .Shiirekigyo_J_Nm = Txt_ShiireKigyo_J_Nm.Text.Trim
            .ShukkaMotoGLN = Txt_ShukkaMotoGLN.Text.Trim
            .Category = Cmb_ItemCategory.Text.Trim
            .TantoushaNm = Txt_TantoushaNm.Text.Trim
            .TelNo = Txt_TelNo.Text.Trim
            .ShiirekigyoGLN_Before = msShiirekigyoGLN_Before
            .Shiirekigyo_J_GLN_Before = msShiirekigyo_J_GLN_Before

            For Each loItem As clsSystemSettei In .SystemSetteiList
                ' The values are read back from the same controls PsSearch filled, through the
                ' same mapping.
                loItem.Content = PfSetteiControl(loItem).Text.Trim
            Next

            ' ListBox items are Objects, so each one is converted with ToString.
            For Each loCd As Object In Lst_JANMakerCd.Items
                .JANMakerCdList.Add(loCd.ToString)
            Next

            For Each loRow As DataGridViewRow In Dgv_NouhinTeianNo.Rows
                .NouhinTeianNo.Add(New clsNouhinTeianNo With { _
                    .HyakkaGLN = CStr(loRow.Cells(C_列_百貨店企業ＧＬＮ).Value), _
                    .NTStartNo = If(loRow.Cells(C_列_開始番号).Value, String.Empty).ToString, _
                    .NTEndNo = If(loRow.Cells(C_列_終了番号).Value, String.Empty).ToString})
            Next
        End With
        Return loModel
    End Function

#End Region

End Class
