' This form lists slip header rows (実績ヘダー) for one company, date range and slip number, and the
' value in mStatus reshapes the screen and steers every action. Each button handler follows the
' same path. PfSetModelData copies the screen into a clsMainModel, and clsCheckBus validates it
' with an action code. CsShowModelMsg then shows the outcome and stops unless it returns OK. After
' that a search, update, send or print step runs, and the grid is rebound where needed. Set
' mStatus through Statsu before Load, because PsInitialize reads it then. Row selection lives in
' each bound row's 選択 field, edited through the ck_Action grid cell.
Imports OBDATEC.FW.CommonProc

Public Class frmMain
  Inherits FW.frmBase.frmBase
#Region "変数宣言"

  '会社
  Private mCompany As String
  '日付区分
  Private mDateType As String
  '日付From
  Private mFromDate As String
  '日付To
  Private mEndDate As String
  '伝票番号
  Private mDenpyouNo As String
  '伝票ステータス
  Private mStatus As Int16

  'プロパティ
  Public Property Statsu() As Int16
    Get
      Return mStatus
    End Get
    Set(ByVal value As Int16)
      ' Within this class, this setter is the only place mStatus is assigned. Load, PsInitialize,
      ' the handlers and PfGetDateType all read it later, so it must be set before the form loads.
      mStatus = value
    End Set
  End Property

#End Region

#Region "定数宣言"
  '納品伝票(納品提案)
  Private Const C_TehaiStatus_NouhinTeian As Int16 = 1
  '仮伝票(発注時)
  Private Const C_TehaiStatus_KarituHasou As Int16 = 2

  '選択列
  Private Const C_選択 As String = "ck_Action"

  '出荷確定ボタン
  Private Const C_出荷確定ボタン名 As String = "出荷確定"
  '納品提案確定ボタン
  Private Const C_納品確定ボタン名 As String = "納品提案確定"

#End Region

#Region "画面初期処理"
  '【タイトル】
  Public Sub New(ByVal siStatus As Integer)

    ' この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()
    ' siStatus only chooses the window title, and it does not touch mStatus. Values 1 to 5 map to
    ' the five titles in the same order as the status cases in PsInitialize. Any other value
    ' leaves the title set by the designer.
    Dim intDenpyoKei As Integer = siStatus
    Select Case intDenpyoKei
      Case 1
        Me.setTitle("納品提案修正確定")
      Case 2
        Me.setTitle("納品提案済確認")
      Case 3
        Me.setTitle("受注確認/出荷確定")
      Case 4
        Me.setTitle("出荷済確認")
      Case 5
        Me.setTitle("検品受領済確認")
      Case Else
    End Select
    ' InitializeComponent() の呼び出しの後で初期化を追加します。

  End Sub

  ''' <summary>
  ''' Designer-only construction: no title is set here, so the caller must supply the status through
  ''' Statsu.
  ''' </summary>
  Public Sub New()

    ' この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()
    ' InitializeComponent() の呼び出しの後で初期化を追加します。

  End Sub

#End Region


#Region "集計ロジック引渡し用モデル設定処理"

  ''' <summary>
  ''' モデルクラスの作成。画面でチェックを行った後にモデルクラスを作成する
  ''' </summary>
  ''' <returns>格納した集約元クラス</returns>
  ''' <remarks></remarks>
  Protected Function PfSetModelData() As clsMainModel
    ' A new model is built on every call, so each handler validates against the screen as it is at
    ' the moment of the click.
    Dim mClsmodel As New clsMainModel

    '伝票ステータス
    mClsmodel.Status = Me.mStatus

    '会社GLN
    mClsmodel.CompanyGln = Me.Cmb_Company.SelectedDeptGLN.ToString

    '日付区分   
    mClsmodel.DateType = Me.PfGetDateType()

    '日付From
    mClsmodel.FromDate = Me.Txt_Date1.Text

    ' The Ch date fields receive exactly the same untrimmed text as FromDate and EndDate. Whatever
    ' compares or reformats them happens inside the business classes, not here.
    mClsmodel.ChFromDate = Me.Txt_Date1.Text

    '日付To
    mClsmodel.EndDate = Me.Txt_Date2.Text
    mClsmodel.ChEndDate = Me.Txt_Date2.Text

    '伝票番号
    mClsmodel.DenpyouNo = Me.Txt_DenpyouNo.Text

    '仕入企業情報設定
    Dim tblInfo As DataTable = Nothing
    ' The supplier table comes from application configuration, and only its first row is used.
    tblInfo = FW.SystemInfo.clsAppConfig.Get仕入企業テーブル()

    ' With an empty supplier table Rows(0) throws. Every caller runs this inside a Try, so the
    ' exception surfaces through CsShowExceptionMessage and the action stops.
    mClsmodel.ShiireKigyouGln = tblInfo.Rows(0).Item("仕入企業ＧＬＮ").ToString

    ' The currently bound table, including the user's 選択 ticks and any 入力状態区分 marks set by
    ' Btn_Delete_Click, travels with the model. Before the first search the grid is unbound, and
    ' DenpyouList keeps whatever the model starts with.
    If Me.Tbl_DenpyouPrint.DataSource IsNot Nothing Then
      mClsmodel.DenpyouList = Me.Tbl_DenpyouPrint.DataSource
    End If

    Return mClsmodel

  End Function

#End Region


  ''' <summary>
  ''' Runs once when the form loads. PsInitialize must come first, because it removes grid columns
  ''' and sets sizes and captions from mStatus before the grid is handed to the company combo.
  ''' </summary>
  Private Sub frmDenpyoIchiran_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    Dim clsChgGrid As UserControll.clsChangeGridByDept = Nothing
    Try

      '初期化処理
      Call PsInitialize()

      '部門コントロール追加
      '20140814 GUIの一部を制御変更
      clsChgGrid = New UserControll.clsChangeGridByDept(Tbl_DenpyouPrint)
      ' The grid helper is given the H_Code header cell name and a display mask, then registered
      ' with the company combo box so that company changes can adjust the grid.
      clsChgGrid.HinCellNm = "H_Code"
      clsChgGrid.HinMsk = "　販売場所/$品別番号コード$"
      Cmb_Company.AddGrid(clsChgGrid)

      ' Status 1 never allows slip printing. The same rule is reapplied on every company change,
      ' because that handler would otherwise re-enable the button.
      If Me.Statsu = C_TehaiStatus_NouhinTeian Then
        Btn_PrintDenpyou.Enabled = False
      End If

    Catch ex As Exception
      ' Load errors are reported and the form stays open with whatever setup had completed.
      Call CsShowExceptionMessage(ex)
      Return
    End Try
  End Sub

  '要望No85(選択した会社によって抽出項目の数が違う)
  Private Sub Cmb_Company_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Company.SelectedValueChanged
    ' Recomputes whether slip printing is allowed each time the company changes.
    Dim strKeisikiKbn As String = String.Empty
    Dim strSyukkaNo As String = String.Empty
    Dim strHatyuNo As String = String.Empty
    Dim clsDeptInfo As UserControll.clsDeptInfo = Nothing
    Try
      ' Change events can arrive with no selected value, for example while the combo is being
      ' filled; those are ignored.
      If Me.Cmb_Company.SelectedValue Is Nothing Then
        Return
      End If
      ' Department information is reloaded on every change, so the format code reflects current
      ' data.
      clsDeptInfo = New UserControll.clsDeptInfo
      clsDeptInfo.LoadDeptInfo()
      If mStatus = C_TehaiStatus_NouhinTeian Then
        Btn_PrintDenpyou.Enabled = False
      End If


      ' Decision order: status 1 always disables the button. Otherwise a slip format code of "03"
      ' disables it, and anything else enables it. Example: status 3 with code "01" enables it,
      ' status 3 with "03" disables it, and status 1 with "01" still disables it.
      strKeisikiKbn = clsDeptInfo.GetDenpyoKeisiki(Me.Cmb_Company.SelectedDeptGLN)
      If Me.Statsu = C_TehaiStatus_NouhinTeian Then
        Btn_PrintDenpyou.Enabled = False
      ElseIf strKeisikiKbn = "03" Then
        Me.Btn_PrintDenpyou.Enabled = False
      Else
        Me.Btn_PrintDenpyou.Enabled = True
      End If
    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
    End Try
  End Sub

  ''' <summary>
  ''' Searches with the current conditions, rebinds the grid and then sets the print buttons. Other
  ''' handlers also call it directly with Nothing arguments to refresh the list.
  ''' </summary>
  Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
    Try
      '処理開始ログ
      Call WriteBtnPushLog(sender, False)

      Dim mClsmodel As clsMainModel = Nothing
      '入力チェック処理
      Dim mClbus As clsCheckBus = Nothing

      '集約クラス作成
      '画面でチェックを行った後にモデルクラスを作成する
      mClsmodel = Me.PfSetModelData()

      ' Action code 1 is the search check. The same code selects the list query in clsSearchBus
      ' below.
      mClbus = New clsCheckBus(mClsmodel, 1)
      Call mClbus.CsActionBus()

      ' Any result other than OK from the message dialog ends the search with the grid unchanged.
      Dim rst As DialogResult = Me.CsShowModelMsg(mClbus.Model)
      If rst <> Windows.Forms.DialogResult.OK Then
        Return
      End If

      ' Search mode 1 fills the list used for the on-screen grid. The CSV and label handlers use
      ' modes 2 and 3 of the same class.
      Dim clssearchbuss As clsSearchBus = New clsSearchBus(mClbus.Model, 1)
      Call clssearchbuss.CsActionBus()

      '更新
      Me.Tbl_DenpyouPrint.DataSource = mClsmodel.DenpyouList
      ' An empty or missing result still rebinds the grid, so the old rows disappear before the
      ' not-found message appears.
      If mClsmodel.DenpyouList Is Nothing OrElse mClsmodel.DenpyouList.Rows.Count = 0 Then
        Call CsShowErrMessage("rE1040：該当レコードが存在しません。", "")
      End If
      ' Detail printing is first enabled for every result, and the company-specific rules below
      ' then switch it off. The overrides therefore must stay after this line.
      Me.Btn_PrintMeisai.Enabled = True


      '特定の小売企業の時は、「納品提案済」「納品提案修正確定」で明細印刷を使用不可にする
      If Me.Cmb_Company.SelectedDeptGLN = "4918711330001" AndAlso (mStatus = C_TehaiStatus_KarituHasou _
                    Or mStatus = C_TehaiStatus_NouhinTeian) Then
        Me.Btn_PrintMeisai.Enabled = False
      End If

      '20170701
      Btn_TestPrint.Enabled = True
      ' For this second company GLN, detail printing is disabled in statuses 1 and 2 as above.
      ' Test printing is disabled in every status, after having been enabled just before.
      If Me.Cmb_Company.SelectedDeptGLN = "4580517560007" Then
        Select Case mStatus
          Case 1, 2
            Me.Btn_PrintMeisai.Enabled = False
        End Select
        Me.Btn_TestPrint.Enabled = False
      End If


    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
    Finally
    End Try

  End Sub

  ''' <summary>
  ''' Handles only the Btn_Meisai cell. It opens the detail window that matches the status, then
  ''' refreshes the list and returns the focus to the same slip.
  ''' </summary>
  Private Sub Tbl_DenpyouPrint_CellContentClick(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_DenpyouPrint.CellContentClick
    Try
      '会社単体の画面を複数出せるようにするか、別々に出すか検討必要
      '明細ボタンが押されたとき
      If e.CellName = "Btn_Meisai" Then
        ' Logs the clicked cell's value together with the row index, rather than the sender used
        ' by the button handlers.
        Call WriteBtnPushLog(Me.Tbl_DenpyouPrint.Rows(e.RowIndex)(e.CellIndex).Value.ToString, e.RowIndex)

        ' Status 1 edits a proposal through the B10100 screen, keyed by proposal number. All other
        ' statuses open the B20110 screen, keyed by slip number and delivery GLN.
        If mStatus = C_TehaiStatus_NouhinTeian Then
          '明細ボタンが押された際の行の情報を取得
          Dim rowDr As dsDao.実績ヘダーRow = CType(CType(sender, GrapeCity.Win.MultiRow.GcMultiRow).DataSource, dsDao.実績ヘダーDataTable)(e.RowIndex)
          Dim clsMain As New OBDATEC.GV.B10100.ClsMainModel
          clsMain.CompanyGln = rowDr.百貨店企業ＧＬＮ
          clsMain.NouhinTeianNo = rowDr.伝票番号
          clsMain.Status = Me.mStatus
          clsMain.DTKbn = rowDr.ダラー単品区分
          clsMain.ZeikuKbn = rowDr.税区分
          clsMain.Zeirtisu = rowDr.税率.ToString

          ' The B10100 window receives the row's ダラー単品区分 and 0, while B20110 below receives
          ' mStatus.
          Dim frm As New OBDATEC.GV.B10100.frmMain(rowDr.ダラー単品区分, 0)
          frm.MainModel = clsMain

          ' After the window returns, the list is searched again. Edits made in the detail screen
          ' then show up, and any ticks the user had set are replaced by the fresh rows.
          Call Me.CsOpenWindow(frm)
          Me.btn_Search_Click(Nothing, Nothing)

          ' Restores the position by finding the first row whose proposal number matches. If none
          ' matches, for example because the slip left this status, the current cell is left where
          ' the refresh put it.
          For i As Integer = 0 To Tbl_DenpyouPrint.Rows.Count - 1
            '伝票番号が一致する場合ループを抜ける
            If Me.Tbl_DenpyouPrint.GetValue(i, "Lbl_NouhinTeianNo").ToString = clsMain.NouhinTeianNo.ToString Then
              Me.Tbl_DenpyouPrint.CurrentCell = Me.Tbl_DenpyouPrint.Rows(i)("Btn_Meisai")
              Exit For
            End If
          Next
        Else
          Dim rowDr As dsDao.実績ヘダーRow = CType(CType(sender, GrapeCity.Win.MultiRow.GcMultiRow).DataSource, dsDao.実績ヘダーDataTable)(e.RowIndex)
          Dim clsMain As New OBDATEC.GV.B20110.clsMainModel
          clsMain.CompanyGln = rowDr.百貨店企業ＧＬＮ
          clsMain.Store = rowDr.納入先ＧＬＮ
          clsMain.DenpyouNo = rowDr.伝票番号
          clsMain.Status = Me.mStatus
          clsMain.DTKbn = rowDr.ダラー単品区分
          clsMain.ZeikuKbn = rowDr.税区分
          clsMain.Zeirtisu = rowDr.税率.ToString

          Dim frm As New OBDATEC.GV.B20110.frmMain(mStatus)
          frm.MainModel = clsMain

          Call Me.CsOpenWindow(frm)
          Me.btn_Search_Click(Nothing, Nothing)

          For i As Integer = 0 To Tbl_DenpyouPrint.Rows.Count - 1
            Dim strDenpyouNo As String = String.Empty
            '20161222
            If mStatus = 2 Then
              strDenpyouNo = Me.Tbl_DenpyouPrint.GetValue(i, "Lbl_NouhinTeianNo").ToString
            ElseIf mStatus = 4 Then
              strDenpyouNo = Me.Tbl_DenpyouPrint.GetValue(i, "Lbl_SyukkaDenpyouNo").ToString
            Else
              strDenpyouNo = Me.Tbl_DenpyouPrint.GetValue(i, "Lbl_HachuDenpyouNo").ToString
            End If

            '伝票番号が一致する場合ループを抜ける
            If strDenpyouNo = clsMain.DenpyouNo.ToString Then
              Me.Tbl_DenpyouPrint.CurrentCell = Me.Tbl_DenpyouPrint.Rows(i)("Btn_Meisai")
              Exit For
            End If
          Next
        End If
      End If

    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
    End Try
  End Sub

  ''' <summary>
  ''' 納品提案ステータス時　確定ボタン押下時処理
  ''' 納品提案⇒確定⇒納品伝票(未訂正)⇒訂正⇒納品伝票(訂正済)
  ''' </summary>
  Private Sub btn_Kakutei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Kakutei.Click
    ' Confirms the ticked slips. The button caption set in PsInitialize decides whether a
    ' delivery-proposal confirmation or a shipment confirmation is sent.
    Dim mClsmodel As clsMainModel = Nothing
    Dim mClbus As clsCheckBus = Nothing
    Try

      '処理開始ログ
      Call WriteBtnPushLog(sender, False)

      '集約クラス作成
      '画面でチェックを行った後にモデルクラスを作成する
      mClsmodel = PfSetModelData()

      ' Action code 4 is the confirmation check, shared with detail printing.
      mClbus = New clsCheckBus(mClsmodel, 4)
      Call mClbus.CsActionBus()

      Dim rst As DialogResult = Me.CsShowModelMsg(mClbus.Model)
      If rst <> Windows.Forms.DialogResult.OK Then
        Return
      End If

      ' Only Cancel aborts here; any other answer from the question dialog proceeds.
      rst = Me.CsShowQuestionMessage("rQ1001：確定処理を実行します。よろしいですか？", "")
      If rst = Windows.Forms.DialogResult.Cancel Then
        Return
      End If

      '確定処理実行
      Select Case Btn_Kakutei.Text
        Case C_納品確定ボタン名
          '納品提案確定ボタン押下時処理

          Dim _Denpyou1 As New List(Of String)    '　伝票番号
          Dim _Denpyou2 As New List(Of String)    '　変更前伝票番号
          ' Iterates the table the model took from the grid. A row counts as chosen only when 選択
          ' is non-null and True, so untouched rows with a null flag are skipped.
          For Each _Row In mClsmodel.DenpyouList.Rows
            Dim _Row1 As dsDao.実績ヘダーRow
            _Row1 = _Row
            If (Not _Row1.Is選択Null) Then
              If _Row1.選択 = True Then
                _Denpyou1.Add(_Row1.伝票番号)
              End If
            End If
          Next

          Dim _Denpyou11 As String() = _Denpyou1.ToArray
          Dim _Denpyou12 As String() = _Denpyou2.ToArray

          '納品伝票確定処理
          Call B90100.ReplenishmentSend.Kakutei(New FW.SystemInfo.clsSystemStructure.確定送信 With
                                                  {.伝票番号 = _Denpyou11,
                                                  .仕入企業ＧＬＮ = mClsmodel.ShiireKigyouGln,
                                                  .百貨店企業ＧＬＮ = mClsmodel.CompanyGln})

        Case C_出荷確定ボタン名
          '出荷確定ボタン押下時処理

          Dim _Denpyou1 As New List(Of String)    '　伝票番号
          Dim _Denpyou2 As New List(Of String)    '　変更前伝票番号
          For Each _Row In mClsmodel.DenpyouList.Rows
            Dim _Row1 As dsDao.実績ヘダーRow
            _Row1 = _Row
            If (Not _Row1.Is選択Null) Then
              If _Row1.選択 = True Then
                _Denpyou1.Add(_Row1.伝票番号)
              End If
            End If
          Next

          Dim _Denpyou11 As String() = _Denpyou1.ToArray
          Dim _Denpyou12 As String() = _Denpyou2.ToArray

          '出品訂正送信(実訂正電文(12))
          '出荷確定処理
          Call B90110.ShipmentSend.Kakutei(New FW.SystemInfo.clsSystemStructure.確定送信 With
                                                  {.伝票番号 = _Denpyou11,
                                                  .仕入企業ＧＬＮ = mClsmodel.ShiireKigyouGln,
                                                  .百貨店企業ＧＬＮ = mClsmodel.CompanyGln})
      End Select
      '再表示
      Dim clssearchbuss As clsSearchBus = New clsSearchBus(mClsmodel, 1)
      ' The list is searched again in mode 1 and rebound, so confirmed slips drop out or change
      ' according to the new search result.
      Call clssearchbuss.CsActionBus()
      '更新
      Me.Tbl_DenpyouPrint.DataSource = mClsmodel.DenpyouList

    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
    Finally
    End Try
  End Sub


  ''' <summary>
  ''' Deletes the ticked slips. It first marks each bound row with 入力状態区分, and clsUpdateBus then
  ''' works from those marks.
  ''' </summary>
  Private Sub Btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Delete.Click
    Try
      Dim mClsmodel As clsMainModel = Nothing
      '入力チェック処理
      Dim mClbus As clsCheckBus = Nothing
      Dim tbl As dsDao.実績ヘダーDataTable = Nothing

      '仮チェック
      Dim isNoCheck As Boolean = True

      '処理開始ログ
      Call WriteBtnPushLog(sender, False)

      '画面フィールドチェック
      If Me.Tbl_DenpyouPrint.DataSource Is Nothing Then
        Call Me.CsShowErrMessage("rE1045：対象のデータを選択してください。", "")
        Return
      Else
        tbl = Tbl_DenpyouPrint.DataSource
      End If

      Dim drlst As New List(Of dsDao.実績ヘダーRow)
      ' Each row gets 2 when 選択 is True and -1 when it is False or null. For example, with three
      ' rows where only the second is ticked, the marks become -1, 2, -1 and isNoCheck turns
      ' False. The marks are written before validation and stay in the table even if the user
      ' cancels; they are rewritten on the next press.
      For Each RowTemp As dsDao.実績ヘダーRow In tbl
        If RowTemp.Is選択Null Then
          RowTemp.入力状態区分 = -1
        Else
          If RowTemp.選択 = False Then
            RowTemp.入力状態区分 = -1
          Else
            '一行でも削除対象があればfalse
            isNoCheck = False
            RowTemp.入力状態区分 = 2
          End If
        End If
      Next

      ' No ticked row means no delete, and the table is left marked all -1.
      If isNoCheck = True Then
        CsShowErrMessage("rC1502：削除対象のデータをチェックしてください。", "")
        Return
      End If

      '集約クラス作成
      '画面でチェックを行った後にモデルクラスを作成する
      mClsmodel = Me.PfSetModelData()

      ' Action code 2 is the delete check.
      mClbus = New clsCheckBus(mClsmodel, 2)
      Call mClbus.CsActionBus()

      Dim rst As DialogResult = Me.CsShowModelMsg(mClbus.Model)
      If rst <> Windows.Forms.DialogResult.OK Then
        Return
      End If

      rst = CsShowQuestionMessage("rQ1006：削除します。よろしいですか？", "")
      If rst = Windows.Forms.DialogResult.Cancel Then
        Return
      End If

      Dim _UpdaterBus As clsUpdateBus = Nothing
      ' The update bus receives the model whose DenpyouList is the marked grid table.
      _UpdaterBus = New clsUpdateBus(mClsmodel)
      Call _UpdaterBus.CsActionBus()

      '正しく処理された場合、右記を表示　rI1003：削除処理が終了しました。
      Call Me.CsShowInfomationMessage("rI1003：削除処理が終了しました。", "")

      '再表示
      Dim Searchbus As clsSearchBus = New clsSearchBus(mClbus.Model, 1)
      Call Searchbus.CsActionBus()
      '更新
      Me.Tbl_DenpyouPrint.DataSource = mClsmodel.DenpyouList

    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
      Return
    End Try
  End Sub


  ''' <summary>
  ''' Exports CSV by running search mode 2 on the validated model and handing the search object to
  ''' the CSV saver.
  ''' </summary>
  Private Sub Btn_OutputCsv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OutputCsv.Click
    Try
      Dim mClsmodel As clsMainModel = Nothing
      '入力チェック処理
      Dim mClbus As clsCheckBus = Nothing
      '処理開始ログ
      Call WriteBtnPushLog(sender, False)

      '集約クラス作成
      '画面でチェックを行った後にモデルクラスを作成する
      mClsmodel = Me.PfSetModelData()

      ' Action code 5 is shared with the label button below.
      mClbus = New clsCheckBus(mClsmodel, 5)
      Call mClbus.CsActionBus()

      Dim rst As DialogResult = Me.CsShowModelMsg(mClbus.Model)
      If rst <> Windows.Forms.DialogResult.OK Then
        Return
      End If

      ' The saver receives the whole search bus rather than the grid, so the CSV reflects a fresh
      ' query and not the rows on screen.
      Dim clssearchbuss As clsSearchBus = New clsSearchBus(mClsmodel, 2)
      Call clssearchbuss.CsActionBus()
      Call New GV.C10130.clsCSVController().CsSaveProc(clssearchbuss)
    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
    Finally
    End Try
  End Sub

  ''' <summary>
  ''' Follows the same steps as CSV export but with search mode 3. PsInitialize disables this button
  ''' for status 1.
  ''' </summary>
  Private Sub Btn_PrintPlabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PrintPlabel.Click
    Try
      Dim mClsmodel As clsMainModel = Nothing
      '入力チェック処理
      Dim mClbus As clsCheckBus = Nothing
      '処理開始ログ
      Call WriteBtnPushLog(sender, False)

      '集約クラス作成
      '画面でチェックを行った後にモデルクラスを作成する
      mClsmodel = Me.PfSetModelData()

      mClbus = New clsCheckBus(mClsmodel, 5)
      Call mClbus.CsActionBus()

      Dim rst As DialogResult = Me.CsShowModelMsg(mClbus.Model)
      If rst <> Windows.Forms.DialogResult.OK Then
        Return
      End If

      Dim clssearchbuss As clsSearchBus = New clsSearchBus(mClsmodel, 3)
      Call clssearchbuss.CsActionBus()
      ' The label output goes through the same CSV saver, fed by the mode 3 search.
      Call New GV.C10130.clsCSVController().CsSaveProc(clssearchbuss)

    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
    Finally
    End Try
  End Sub

  ''' <summary>
  ''' Prints slips for the ticked rows through the shared printer class after the code 6 check.
  ''' </summary>
  Private Sub Btn_PrintDenpyou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PrintDenpyou.Click

    Try

      Dim mStrShiireKigyouGln As String = String.Empty

      '処理開始ログ
      Call WriteBtnPushLog(sender, False)

      Dim mClsmodel As clsMainModel = PfSetModelData()

      ' Action code 6 is used only by this slip print.
      Dim mClbus As New clsCheckBus(mClsmodel, 6)
      Call mClbus.CsActionBus()

      Dim rst As DialogResult = Me.CsShowModelMsg(mClbus.Model)
      If rst <> Windows.Forms.DialogResult.OK Then

        Return

      End If

      'grid取得
      Dim Denpyou1 As New List(Of String)
      Dim _tbl As dsDao.実績ヘダーDataTable = Nothing

      ' Selection is read straight from the grid's bound table, and rows with a null or False 選択
      ' flag are left out.
      If Me.Tbl_DenpyouPrint.DataSource IsNot Nothing Then
        _tbl = CType(Me.Tbl_DenpyouPrint.DataSource, dsDao.実績ヘダーDataTable)
      End If
      For Each _Row As dsDao.実績ヘダーRow In _tbl.Rows
        If (_Row.Is選択Null = False) Then
          If _Row.選択 = True Then
            Denpyou1.Add(_Row.伝票番号)
          End If
        End If
      Next

      'GridからSelectされた伝票番号の配列
      Dim _Denpyou1 As String() = Denpyou1.ToArray
      '仕入れ企業情報格納
      Dim tblInfo As DataTable = Nothing
      ' The supplier GLN is read here again, separately from the model, and from the same first
      ' row of the configured table.
      tblInfo = FW.SystemInfo.clsAppConfig.Get仕入企業テーブル()

      mStrShiireKigyouGln = tblInfo.Rows(0).Item("仕入企業ＧＬＮ").ToString

      '20170517　伝票・明細出力機能（共通化） START
      Call New B20130.clsDenpyoPrinter(New FW.SystemInfo.clsSystemStructure.仕入伝票_出荷明細発行 With
                                                  {.伝票番号 = _Denpyou1, .仕入企業ＧＬＮ = mStrShiireKigyouGln, .百貨店企業ＧＬＮ = Me.Cmb_Company.SelectedDeptGLN}).Run()
      '20170517　伝票・明細出力機能（共通化） END

    Catch ex As Exception
      Call CsShowExceptionMessage(ex)

    End Try

  End Sub

  ''' <summary>
  ''' Runs the printer with no parameters, with no input check or selection, and with no Try block
  ''' of its own.
  ''' </summary>
  Private Sub Btn_TestPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_TestPrint.Click

    '処理開始ログ
    Call WriteBtnPushLog(sender, False)

    '20170517 伝票・明細出力機能（共通化）
    Call New B20130.clsDenpyoPrinter().Run()

  End Sub

  ''' <summary>
  ''' 日付区分取得
  ''' </summary>
  ''' <returns>日付区分</returns>
  ''' <remarks></remarks>
  Private Function PfGetDateType() As String
    ' Maps the date radio choice and status to the name of the date field the search filters on.
    ' It returns an empty string when neither choice is checked.
    PfGetDateType = String.Empty

    If Lbl_Date1.Checked = True Then
      ' With the first date chosen, statuses 1 and 2 return 発注希望日 and status 5 returns 納品検品日.
      ' Everything else, including 3, 4 and an unset 0, returns 発注日.
      If mStatus = C_TehaiStatus_NouhinTeian Or mStatus = C_TehaiStatus_KarituHasou Then
        PfGetDateType = "発注希望日"
      ElseIf mStatus = 5 Then
        '納品検品からの変更
        PfGetDateType = "納品検品日" '20150304 検品日から納品検品へ変更
      Else
        PfGetDateType = "発注日"
      End If
    ElseIf Lbl_Date2.Checked = True Then
      ' The second date choice is visible only in status 4, as set in PsInitialize, so 出荷予定日 is
      ' reachable only there.
      PfGetDateType = "出荷予定日"
    End If


  End Function



#Region "行バインドデータ取得"
  ''' <summary>
  ''' 行にバインドされたデータを取得する
  ''' </summary>
  ''' <param name="poGcRow">対象のグリッド行</param>
  ''' <returns>行バインドデータ</returns>
  ''' <remarks></remarks>
  Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As dsDao.実績ヘダーRow
    ' Returns the typed data row behind a grid row. It gives Nothing for a missing row or one with
    ' no bound item, such as the new-row placeholder.
    If poGcRow Is Nothing Then
      Return Nothing
    End If

    If poGcRow.DataBoundItem Is Nothing Then
      Return Nothing
    End If

    ' Assumes the grid is bound to a 実績ヘダー table, whose bound items are DataRowView objects.
    Return DirectCast(DirectCast(poGcRow.DataBoundItem, DataRowView).Row, dsDao.実績ヘダーRow)

  End Function

#End Region


  ''' <summary>
  ''' ステータス別によるボタン・画面項目の設定
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub PsInitialize()
    ' Every status starts from the same defaults: second date hidden, and confirm and label
    ' buttons enabled. The case then overrides these defaults. A status outside 1 to 5 keeps the
    ' defaults and all columns.
    Lbl_Date2.Visible = False
    Me.Btn_Kakutei.Enabled = True
    Me.Btn_PrintPlabel.Enabled = True
    Select Case mStatus
    '納品提案確定
      Case 1 '納品提案修正確定               
        '納品提案確定データが表示
        Lbl_Date1.Text = "発注日"     '発注日　→ //発注希望日へ
        ' The caption chosen here later selects the send in btn_Kakutei_Click, so it must stay
        ' equal to one of the two name constants.
        Btn_Kakutei.Text = C_納品確定ボタン名
        Me.Btn_Delete.Enabled = True
        Me.Btn_PrintPlabel.Enabled = False


        '一覧の設定
        '20140630 ヘッダー追加削除
        Tbl_DenpyouPrint.Size = New Size(682, 454)
        Tbl_DenpyouPrint.Location = New Point(159, 190)

        ' cfDellColumn removes a column by the name of its header cell. These names must match the
        ' grid template, and the number labels later read in the cell click handler must still
        ' exist.
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NounyuShiteiBi")        '入荷指定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuBi")              '発注日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_SyukkaYoteibi")        '出荷予定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinYoteibi")        '納品予定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinKenpinbi")       '納品検品日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuDenpyouNo")  '発注伝票No　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_SyukkaDenpyouNo")      '出荷伝票No　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_Hachu")   '発注数量　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_Syukka")        '出荷数量　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_Jyuryo")        '受領数量　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_ShiireDenpyou")   '仕入伝票

        '納品提案済
      Case 2    '納品提案済確認         
        '納品提案済みステータスのデータが表示
        Lbl_Date1.Text = "発注日"    '発注日　→　//発注希望日へ
        Btn_Kakutei.Text = C_納品確定ボタン名
        ' Status 2 shows the proposal caption but keeps the confirm button disabled, so proposals
        ' already sent cannot be confirmed again here.
        Me.Btn_Kakutei.Enabled = False
        Me.Btn_Delete.Enabled = True

        '一覧の設定
        '20140630 ヘッダー追加削除
        Tbl_DenpyouPrint.Size = New Size(762, 454)
        Tbl_DenpyouPrint.Location = New Point(159, 190)
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NounyuShiteiBi")    '納入指定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuBi")          '発注日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_SyukkaYoteibi")    '出荷予定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinYoteibi")    '納品予定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinKenpinbi")   '納品検品日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuDenpyouNo")   '発注伝票番号　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_SyukkaDenpyouNo")  '出荷伝票番号　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_Hachu")  '発注数量　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_Syukka")        '出荷数量　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_Jyuryo")        '受領数量　→　//不要

        '受注確認/出荷確認
      Case 3  '受注確認/出荷確定
        '納品提案データが表示
        Lbl_Date1.Text = "発注日"     '発注日　→　//発注希望日へ
        ' Status 3 is the only status where shipment confirmation can actually be pressed.
        Btn_Kakutei.Text = C_出荷確定ボタン名
        Me.Btn_Delete.Enabled = True
        '一覧の設定
        '20140630 ヘッダー追加削除
        Tbl_DenpyouPrint.Size = New Size(970, 454)
        Tbl_DenpyouPrint.Location = New Point(35, 192)
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NounyuTeianbi")           '納入提案日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuKiboubi")      '発注希望日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_SyukkaYoteibi")      '出荷予定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinYoteibi")           '納品予定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinKenpinbi")      '納品検品日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinTeianNo")          '納品提案番号　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_SyukkaDenpyouNo")   '//出荷伝票番号　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_Jyuryo")        '受領数量　→　//不要

        '出荷済確認
      Case 4 '出荷済み確認
        'チェックされたデータが表示
        Lbl_Date2.Visible = True
        Lbl_Date1.Text = "発注日"              '発行日　→　発注日
        Lbl_Date2.Text = "出荷日"              '発行日　→　出荷日
        Btn_Kakutei.Enabled = False
        Me.Btn_Delete.Enabled = False
        '一覧の設定
        '20140630 ヘッダー追加削除
        Tbl_DenpyouPrint.Size = New Size(980, 454)
        Tbl_DenpyouPrint.Location = New Point(22, 190)

        ' The caption is set even though the button is disabled, which keeps the caption check in
        ' btn_Kakutei_Click consistent.
        Btn_Kakutei.Text = C_出荷確定ボタン名

        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NounyuTeianbi")          '納入提案日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuKiboubi")           '発注希望日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NounyuShiteiBi")         '納入指定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuBi")                '発注日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinKenpinbi")         '納品検品日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinTeianNo")          '納品提案番号　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuDenpyouNo")    '発注伝票No　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_Jyuryo")        '受領数量　→　//不要

        '検品受領済確認
      Case 5 '出品受領済
        'チェックされたデータが表示
        Lbl_Date1.Text = "納品検品日"
        ' Status 5 disables both confirmation and deletion, so this view is read-only apart from
        ' printing and export.
        Btn_Kakutei.Enabled = False
        Me.Btn_Delete.Enabled = False
        '一覧の設定
        '20140630 ヘッダー追加削除
        Tbl_DenpyouPrint.Size = New Size(980, 454)
        Tbl_DenpyouPrint.Location = New Point(22, 190)

        Btn_Kakutei.Text = C_出荷確定ボタン名

        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NounyuTeianbi")          '納入提案日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuKiboubi")           '発注希望日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NounyuShiteiBi")         '納入指定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_HachuBi")                '発注日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_SyukkaYoteibi")          '出荷予定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinYoteibi")          '納品予定日　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_NouhinTeianNo")          '納品提案番号　→　//不要
        Call clsMultirowUtil.cfDellColumn(Tbl_DenpyouPrint, "H_SyukkaDenpyouNo")   '出荷伝票No　→　//不要


    End Select

  End Sub

#Region "明細印刷ボタン"

  ''' <summary>
  ''' 明細印刷ボタンのクリックイベント
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub Btn_PrintMeisai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PrintMeisai.Click
    ' Prints detail sheets for the ticked slips in one of three company-specific dialogs, after
    ' the same code 4 check that confirmation uses.
    Dim mClsmodel As clsMainModel = Nothing
    '入力チェック処理
    Dim mClbus As clsCheckBus = Nothing

    Dim strShiireKigyouGln As String = String.Empty

    Try

      '処理開始ログ
      Call WriteBtnPushLog(sender, False)

      '集約クラス作成
      '画面でチェックを行った後にモデルクラスを作成する
      mClsmodel = Me.PfSetModelData()

      mClbus = New clsCheckBus(mClsmodel, 4)
      Call mClbus.CsActionBus()

      Dim rst As DialogResult = Me.CsShowModelMsg(mClbus.Model)
      If rst <> Windows.Forms.DialogResult.OK Then
        Return
      End If

      'grid取得
      Dim Denpyou1 As New List(Of String)
      Dim _tbl As dsDao.実績ヘダーDataTable = Nothing

      ' Selection is collected exactly as in slip printing: only rows whose 選択 is non-null and
      ' True.
      If Me.Tbl_DenpyouPrint.DataSource IsNot Nothing Then
        _tbl = CType(Me.Tbl_DenpyouPrint.DataSource, dsDao.実績ヘダーDataTable)
      End If
      For Each _Row As dsDao.実績ヘダーRow In _tbl.Rows
        If (_Row.Is選択Null = False) Then
          If _Row.選択 = True Then
            Denpyou1.Add(_Row.伝票番号)
          End If
        End If
      Next

      'GridからSelectされた伝票番号の配列
      Dim _Denpyou1 As String() = Denpyou1.ToArray

      Dim tblInfo As DataTable = Nothing
      '仕入れ企業情報格納
      tblInfo = FW.SystemInfo.clsAppConfig.Get仕入企業テーブル()

      strShiireKigyouGln = tblInfo.Rows(0).Item("仕入企業ＧＬＮ").ToString

      '伝票印刷データ設定

      Dim data As New FW.SystemInfo.clsSystemStructure.仕入伝票_出荷明細発行
      data.仕入企業ＧＬＮ = strShiireKigyouGln
      data.百貨店企業ＧＬＮ = Me.Cmb_Company.SelectedDeptGLN
      ' The dialog receives the selected numbers together with the two GLNs and the current status
      ' as 送信ステータス.
      data.伝票番号 = _Denpyou1
      'mstatusはメニュー画面でchilid作った時の値
      data.送信ステータス = mStatus
      '【検品納入明細書機能】最大で２万件の明細を印字対象とした場合
      '20140107
      If Me.Cmb_Company.SelectedDeptGLN = "4918711330001" Then
        Dim frmGV20140 As New GV.B20140.frmMain(data)
        frmGV20140.ShowDialog()

        '要望No128へ
      ElseIf Me.Cmb_Company.SelectedDeptGLN = "4580517560007" Then
        Dim frmGV20130 As New GV.B20150.frmMain(data)
        frmGV20130.ShowDialog()

      Else

        Dim frmGV20120 As New GV.B20120.frmMain(data)
        frmGV20120.ShowDialog()

      End If

    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
    Finally
    End Try

  End Sub

#End Region

#Region "選択行・選択ヘッダーの制御処理"
  ''' <summary>
  ''' Caps how many rows can be ticked at once.
  ''' </summary>
  Private Sub Tbl_DenpyouPrint_CellValidating(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellValidatingEventArgs) Handles Tbl_DenpyouPrint.CellValidating
    If e.CellName = C_選択 Then
      Dim rowCount As Integer = 0
      ' EditedFormattedValue includes the edit still pending in the current cell, so the count
      ' already contains the tick being validated.
      For Each grow In Tbl_DenpyouPrint.Rows
        If CType(grow.Cells(C_選択).EditedFormattedValue, Boolean) Then
          rowCount += 1
        End If
      Next
      ' When the count exceeds clsCheckBus.C_最大選択数, validation is cancelled and the current row is
      ' unticked. For example, with the limit already reached, one more tick gives limit plus one
      ' and is undone. The message text states a fixed number, so keep it in step with the
      ' constant.
      If rowCount > clsCheckBus.C_最大選択数 Then
        CsShowErrMessage("rE1543：一度に選択可能な伝票数は300伝票までです。" & vbCrLf & "最後に選択した伝票のチェックをオフにしてください。", "")
        e.Cancel = True
        Tbl_DenpyouPrint.Rows(e.RowIndex).Cells(C_選択).Value = False
      End If
    End If
  End Sub

  ''' <summary>
  ''' gv発注数行選択
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub Tbl_DenpyouPrint_DellContentClick(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_DenpyouPrint.CellContentClick
    ' Toggles every row's selection from the H_Sentaku header check box. It runs alongside the
    ' Btn_Meisai handler on the same CellContentClick event, and each acts only on its own cell
    ' name.
    Dim isSelect As Boolean = False
    Try
      If Tbl_DenpyouPrint.DataSource Is Nothing Then
        Return
      End If
      If e.CellName = "H_Sentaku" Then
        ' Commits any pending cell edit first, so the bulk assignment below is not overwritten by
        ' an unfinished edit.
        Tbl_DenpyouPrint.EndEdit()
        Dim chheadcell As GrapeCity.Win.MultiRow.CheckBoxCell = CType(Tbl_DenpyouPrint.ColumnHeaders("Header").Cells(e.CellName), GrapeCity.Win.MultiRow.CheckBoxCell)
        ' The new row value is the opposite of the header's current state. Every non-new row
        ' receives it, and then the header itself flips to match.
        isSelect = Not DirectCast(chheadcell.Value, Boolean)
        For Each irow In Tbl_DenpyouPrint.Rows
          If Not irow.IsNewRow Then
            irow.Cells(C_選択).Value = isSelect
          End If
        Next
        chheadcell.Value = Not DirectCast(chheadcell.Value, Boolean)
      End If
    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
    End Try
  End Sub

  ''' <summary>
  ''' 選択列ヘッダダブルクリック
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  Private Sub Tbl_DenpyouPrint_DellContentDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Tbl_DenpyouPrint.CellContentDoubleClick
    ' Sends double-clicks through the same toggle logic as single clicks on the header.
    Try
      Tbl_DenpyouPrint_DellContentClick(sender, e)
    Catch ex As Exception
      Call CsShowExceptionMessage(ex)
    End Try
  End Sub

#End Region

End Class
