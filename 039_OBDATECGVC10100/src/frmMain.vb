' Shows a product-selection dialog that searches products by model number, colour, size and JAN
' range, and hands the chosen rows back to the caller. The constructors and SetSelectJoken store
' the search conditions: department GLN, either one store GLN or an SQL argument table of stores,
' purchase category, tax category and tax rate. Two constructors instead take the caller's
' existing detail rows and check in advance whether the slip's row limit is already reached,
' exposing the result through DenpyoGyoMaxMsg. Each button builds a clsMainModel through
' GetFormModel and runs clsCheckBus first, stopping on any model message, before running the
' search or update business object. Decide checks the slip row limit again against those earlier
' rows, publishes SelectedTbl through SelectedItems, and closes the form.
Imports OBDATEC.FW.CommonProc

Public Class frmMain

#Region "メンバ"

    ''' <summary>★社内雛形№003-319対応 2015/08/13 伝票明細入力不可のメッセージ</summary>
    Private msDenpyoGyoMaxMsg As String = String.Empty

    ''' <summary>呼出元にて選択された行</summary>
    Private moSelectedItems As Object = Nothing

#Region "抽出条件"
    ''' <summary>部課ＧＬＮ</summary>
    Private mstrDeptGln As String = String.Empty
    ''' <summary>店舗ＧＬＮ</summary>
    Private mstrTenpoGln As String = String.Empty
    ''' <summary>引当品フラグ</summary>
    Private mstrHinbetsu As String = String.Empty
    ''' <summary>Arg</summary>
    Private mdtSQLArg As dsDao.SQLArgumentDataTable = Nothing
    ''' <summary>仕入区分:14：買取、10：買上は未使用</summary>
    Private mstrSirKbn As String = String.Empty
    ''' <summary>税区分：1：明細単位、2：伝票単位</summary>
    Private mstrZeiKbn As String = String.Empty
    ''' <summary>税率</summary>
    ''' <remarks>税区分が「1：明細単位」の場合、税率は""で渡される</remarks>
    Private mstrZeiritu As String = String.Empty
#End Region

#Region "商品選択データテーブル"
    ''' <summary>
    ''' Set by SetFormModel from the search result model, and set again by Btn_Decide_Click once the
    ''' row-limit check passes; the caller reads it through SelectedItems.
    ''' </summary>
    Private mdtSelectedTbl As dsDao.商品選択DataTable = Nothing '{2018/6/5}：取引条件コード追加
    ''' <summary>★複数選択の際テーブルを集約する</summary>
    Private mdtColcTbl As dsDao.商品選択DataTable = Nothing
#End Region

#Region "Before Tbl 業務で渡される値"
    ''' <summary>
    ''' Detail rows already on the caller's slip, stored only by the two poSource constructors;
    ''' Btn_Decide_Click passes them to the row-limit check as the existing rows, and the field
    ''' stays Nothing when any other constructor is used.
    ''' </summary>
    Private mdtBeforeTbl As DataTable = Nothing
    Private mdtTenpoList As List(Of String) = Nothing
#End Region

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Stays Nothing until a search or a Decide has assigned mdtSelectedTbl.
    ''' </summary>
    Public ReadOnly Property SelectedItems() As dsDao.商品選択DataTable
        Get
            Return mdtSelectedTbl
        End Get
    End Property

#Region "社内雛形№003-319対応 2015/08/13 伝票明細入力不可のメッセージ"
    ''' <summary>
    ''' Empty unless one of the poSource constructors found the row limit already reached, so the
    ''' caller can read it before showing the dialog.
    ''' </summary>
    Public ReadOnly Property DenpyoGyoMaxMsg As String
        Get
            Return msDenpyoGyoMaxMsg
        End Get
    End Property

#End Region
#End Region

#Region "初期化処理"
    ''' <summary>
    ''' Single-store conditions. mdtSQLArg stays Nothing, so Btn_Decide_Click uses the overload
    ''' without a store list, and the tax rate stays empty until SetSelectJoken is called.
    ''' </summary>
    Public Sub New(ByVal psDeptGln As String, ByVal psTenpoGln As String, ByVal psHinbetsu As String, ByVal psSirKbn As String, ByVal psZeiKbn As String)
        ' Must run before anything else so that the controls GetFormModel reads already exist.
        Call Me.InitializeComponent()

        Me.mstrDeptGln = psDeptGln
        Me.mstrTenpoGln = psTenpoGln
        Me.mstrHinbetsu = psHinbetsu
        '（商品選択権限追加対応）{
        Me.mstrSirKbn = psSirKbn
        '}（商品選択権限追加対応）
        Me.mstrZeiKbn = psZeiKbn
    End Sub

    ''' <summary>
    ''' Multi-store conditions. The stores come from the argument table, mstrTenpoGln and
    ''' mstrHinbetsu remain empty, and Btn_Decide_Click builds its store list from this table.
    ''' </summary>
    Public Sub New(ByVal psDeptGln As String, ByVal pdtArgTbl As dsDao.SQLArgumentDataTable, ByVal psSirKbn As String, ByVal psZeiKbn As String)
        Call Me.InitializeComponent()

        Me.mstrDeptGln = psDeptGln
        Me.mdtSQLArg = pdtArgTbl
        '（商品選択権限追加対応）{
        Me.mstrSirKbn = psSirKbn
        '}（商品選択権限追加対応）
        Me.mstrZeiKbn = psZeiKbn

    End Sub

    ''' <summary>
    ''' Stores the same conditions as the first constructor.
    ''' </summary>
    Public Sub New(ByVal poSelectedItems As Object, ByVal psDeptGln As String, ByVal psTenpoGln As String, ByVal psHinbetsu As String, ByVal psSirKbn As String, ByVal psZeiKbn As String)
        Call Me.InitializeComponent()

        Me.mstrDeptGln = psDeptGln
        Me.mstrTenpoGln = psTenpoGln
        Me.mstrHinbetsu = psHinbetsu
        '（商品選択権限追加対応）{
        Me.mstrSirKbn = psSirKbn
        '}（商品選択権限追加対応）
        Me.mstrZeiKbn = psZeiKbn
    End Sub

    ''' <summary>
    ''' Stores the same conditions as the second constructor.
    ''' </summary>
    Public Sub New(ByVal poSelectedItems As Object, ByVal psDeptGln As String, ByVal pdtArgTbl As dsDao.SQLArgumentDataTable, ByVal psSirKbn As String, ByVal psZeiKbn As String)
        Call Me.InitializeComponent()

        Me.mstrDeptGln = psDeptGln
        Me.mdtSQLArg = pdtArgTbl
        '（商品選択権限追加対応）{
        Me.mstrSirKbn = psSirKbn
        '}（商品選択権限追加対応）
        Me.mstrZeiKbn = psZeiKbn

    End Sub

    ''' <summary>品種絞り込み処理修正</summary>
    ''' <param name="poSource">ソース 現在明細</param>
    ''' <param name="psCompanyGln">企業GLN</param>
    Public Sub New(ByVal poSource As Object, ByVal psCompanyGln As String)
        Dim strCompanyGln As String = String.Empty                    '企業ＧＬＮ
        Dim dtDispTbl As dsDao.商品選択DataTable = Nothing            '選択商品DT
        Dim oDeptInfo As OBDATEC.UserControll.clsDeptInfo = Nothing        '部課情報
        Dim iMaxCnt As Integer = 0                                    '最大行数

        Call Me.InitializeComponent()

        ' With no source rows there is nothing to count, so the message stays empty and
        ' mdtBeforeTbl stays Nothing.
        If poSource Is Nothing Then
            Me.msDenpyoGyoMaxMsg = String.Empty
            Exit Sub
        End If

        'Viewよりtableオブジェクトを生成する
        dtDispTbl = New dsDao.商品選択DataTable


        '企業GLN
        strCompanyGln = psCompanyGln

        '部課マスタ情報取得
        oDeptInfo = New OBDATEC.UserControll.clsDeptInfo
        ' Must be loaded before the GetDenpyoKeisiki, GetDenpyoMaxCnt and GetDenpyoSyuyakuHouhou
        ' lookups, which are all keyed by the company GLN.
        oDeptInfo.LoadDeptInfo()

        '仕入れ伝票行数が最大値を超えた除外処理を行う
        If (clsCommonUtil.IsOverDenpyoNum(dtDispTbl, poSource, _
                     dtDispTbl.Columns("百貨店商品コード"), _
                     dtDispTbl.Columns("取引条件コード"), _
                     dtDispTbl.Columns("原単価"), _
                     dtDispTbl.Columns("売単価"), _
                     oDeptInfo.GetDenpyoKeisiki(strCompanyGln), _
                     oDeptInfo.GetDenpyoMaxCnt(strCompanyGln), _
                     oDeptInfo.GetDenpyoSyuyakuHouhou(strCompanyGln), "J") _
             Or clsCommonUtil.IsEQ_MAXDenpyoNum) Then              '仕入れ伝票行数による件数オーバーチェック

            ' Reached when the check reports an overflow or when IsEQ_MAXDenpyoNum is True.
            ' Because Or does not short-circuit, that flag is read after IsOverDenpyoNum has run.
            ' Slip form codes 02 and 03 use the configured maximum and any other code shows 999;
            ' for example, code 02 with a maximum of 20 gives 最大行数20.
            If oDeptInfo.GetDenpyoKeisiki(strCompanyGln) = "02" Then
                iMaxCnt = oDeptInfo.GetDenpyoMaxCnt(strCompanyGln)
            ElseIf oDeptInfo.GetDenpyoKeisiki(strCompanyGln) = "03" Then
                iMaxCnt = oDeptInfo.GetDenpyoMaxCnt(strCompanyGln)
            Else
                iMaxCnt = 999
            End If
            ' The "(GYO)" placeholder is replaced with the count chosen above.
            Me.msDenpyoGyoMaxMsg = "rE1516：既に仕入伝票行数が最大行数(GYO)になっています。明細の追加は出来ません。" _
             .Replace("(GYO)", iMaxCnt.ToString)
        End If

        ' Kept so that Btn_Decide_Click can count these rows alongside the new selection.
        Me.mdtBeforeTbl = poSource

    End Sub

    ''' <summary>
    ''' Variant whose source is already a 商品選択DataTable. DirectCast throws InvalidCastException for
    ''' any other type; the company GLN comes from the first row, and the store list goes to the
    ''' store-aware overload.
    ''' </summary>
    Public Sub New(ByVal poSource As Object, ByVal poTenpo As List(Of String))
        Dim strCompanyGln As String = String.Empty                    '企業ＧＬＮ
        Dim dtDispTbl As dsDao.商品選択DataTable = Nothing            '選択商品DT
        Dim oDeptInfo As OBDATEC.UserControll.clsDeptInfo = Nothing        '部課情報
        Dim iMaxCnt As Integer = 0                                    '最大行数

        Call Me.InitializeComponent()

        If poSource Is Nothing Then
            Me.msDenpyoGyoMaxMsg = String.Empty
            Exit Sub
        End If

        'Viewよりtableオブジェクトを生成する
        dtDispTbl = DirectCast(poSource, dsDao.商品選択DataTable)

        ' An empty table has no first row to read the company GLN from, so the method exits with
        ' no message and mdtBeforeTbl left Nothing.
        If dtDispTbl.Count = 0 Then
            Me.msDenpyoGyoMaxMsg = String.Empty
            Exit Sub
        End If

        '企業GLN
        strCompanyGln = dtDispTbl(0).百貨店企業ＧＬＮ

        '部課マスタ情報取得
        oDeptInfo = New OBDATEC.UserControll.clsDeptInfo
        oDeptInfo.LoadDeptInfo()

        '仕入れ伝票行数が最大値を超えた除外処理を行う
        If (clsCommonUtil.IsOverDenpyoNum(dtDispTbl, Nothing, poTenpo, _
                     dtDispTbl.百貨店商品コードColumn, _
                     dtDispTbl.取引条件コードColumn, _
                     dtDispTbl.原単価Column, _
                     dtDispTbl.売単価Column, _
                     oDeptInfo.GetDenpyoKeisiki(strCompanyGln), _
                     oDeptInfo.GetDenpyoMaxCnt(strCompanyGln), _
                     oDeptInfo.GetDenpyoSyuyakuHouhou(strCompanyGln), "J") _
         Or clsCommonUtil.IsEQ_MAXDenpyoNum) Then              '仕入れ伝票行数による件数オーバーチェック

            ' Same mapping as the other constructor: forms 02 and 03 use the configured maximum,
            ' and everything else shows 999.
            If oDeptInfo.GetDenpyoKeisiki(strCompanyGln) = "02" Then
                iMaxCnt = oDeptInfo.GetDenpyoMaxCnt(strCompanyGln)
            ElseIf oDeptInfo.GetDenpyoKeisiki(strCompanyGln) = "03" Then
                iMaxCnt = oDeptInfo.GetDenpyoMaxCnt(strCompanyGln)
            Else
                iMaxCnt = 999
            End If
            Me.msDenpyoGyoMaxMsg = "rE1516：既に仕入伝票行数が最大行数(GYO)になっています。明細の追加は出来ません。" _
             .Replace("(GYO)", iMaxCnt.ToString)
        End If

        ' Stored for the row-limit check in Btn_Decide_Click.
        Me.mdtBeforeTbl = poSource
    End Sub

#End Region

#Region "検索ボタン押下イベント Btn_Search_Click"
    ''' <summary>
    ''' 検索ボタン押下イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        ' Runs the checks and then the search, and rebinds the grid from the result model.
        Dim oFormModel As clsMainModel = Nothing    'FormModel
        Dim oSearchBus As clsSearchBus = Nothing    '検索Bus
        Try
            Me.WriteBtnPushLog(sender, False)

            'FormModel取得
            oFormModel = Me.GetFormModel()

            'チェック処理
            Dim oCheckBusRslt As clsCheckBus = New clsCheckBus(oFormModel, 1)
            ' The check business object is built with 1 here and with 2 in Btn_Decide_Click.
            oCheckBusRslt.CsActionBus()
            ' A non-empty ModelMsg means a check failed; the message is shown and the search is
            ' not run.
            If Not String.IsNullOrEmpty(oCheckBusRslt.Model.ModelMsg) Then
                'ユーザーメッセージ表示
                Me.CsShowModelMsg(oFormModel)
                Exit Sub
            End If

            '検索処理
            oSearchBus = New clsSearchBus(oFormModel)
            ' The search result arrives in oSearchBus.Model and is used only after SetFormModel
            ' copies it back to the form.
            oSearchBus.CsActionBus()

            'FormModel更新
            Call Me.SetFormModel(oSearchBus.Model)

            '検索結果判定
            If oSearchBus.Model.ViewTbl Is Nothing OrElse oSearchBus.Model.ViewTbl.Rows.Count = 0 Then
                ' The grid has already been rebound at this point, so an empty result also clears
                ' the rows that were shown.
                Me.CsShowErrMessage("rE1040：該当レコードが存在しません。", String.Empty)
            End If

        Catch ex As Exception
            ' Errors are shown to the user rather than passed on, and the form stays open.
            Call CsShowExceptionMessage(ex)

        End Try

    End Sub

#End Region

#Region "選択ボタン押下イベント Btn_Decide_Click"
    ''' <summary>
    ''' 選択ボタン押下イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Btn_Decide_Click(sender As Object, e As EventArgs) Handles Btn_Decide.Click
        Dim oFormModel As clsMainModel = Nothing 'FromModel
        Dim oUpdateBusRslt As clsUpdateBus = Nothing
        Dim oDeptInfo As OBDATEC.UserControll.clsDeptInfo = Nothing
        Dim sErrMsg As String = String.Empty
        Dim isOver As Boolean = False
        Dim listTenpoGln As List(Of String) = Nothing
        Dim iMaxCnt As Integer = 0

        Try
            Me.WriteBtnPushLog(sender, False)

            'FormModel取得
            oFormModel = Me.GetFormModel()

            'チェック処理
            Dim oCheckBusRslt As clsCheckBus = New clsCheckBus(oFormModel, 2)
            oCheckBusRslt.CsActionBus()
            If Not String.IsNullOrEmpty(oCheckBusRslt.Model.ModelMsg) Then
                'ユーザーメッセージ表示
                Me.CsShowModelMsg(oFormModel)
                Exit Sub
            End If

            '選択ボタン押下処理
            oUpdateBusRslt = New clsUpdateBus(oFormModel)
            ' Produces Model.SelectedTbl, the rows that are checked against the row limit below.
            oUpdateBusRslt.CsActionBus()

            '部課マスタ情報取得
            oDeptInfo = New OBDATEC.UserControll.clsDeptInfo
            ' Must be loaded before the slip-format lookups keyed by mstrDeptGln.
            oDeptInfo.LoadDeptInfo()

            '（引当品対応:2018/09/28）{
            '店舗対応案件{
            If mdtSQLArg Is Nothing Then
                '仕入れ伝票行数が最大値を超えた除外処理を行う
                isOver = clsCommonUtil.IsOverDenpyoNum(oUpdateBusRslt.Model.SelectedTbl, Me.mdtBeforeTbl, _
                                          oUpdateBusRslt.Model.SelectedTbl.百貨店商品コードColumn, _
                                          oUpdateBusRslt.Model.SelectedTbl.取引条件コードColumn, _
                                          oUpdateBusRslt.Model.SelectedTbl.原単価Column, _
                                          oUpdateBusRslt.Model.SelectedTbl.売単価Column, _
                                          oDeptInfo.GetDenpyoKeisiki(Me.mstrDeptGln), _
                                          oDeptInfo.GetDenpyoMaxCnt(Me.mstrDeptGln), _
                                          oDeptInfo.GetDenpyoSyuyakuHouhou(Me.mstrDeptGln), "J")
            Else
                ' Builds one store GLN per argument row, in row order and with duplicates kept,
                ' for the store-aware overload.
                listTenpoGln = New List(Of String)
                For Each sqlArgumentRow As dsDao.SQLArgumentRow In mdtSQLArg
                    listTenpoGln.Add(sqlArgumentRow.百貨店店舗ＧＬＮ)
                Next
                '仕入れ伝票行数が最大値を超えた除外処理を行う
                isOver = clsCommonUtil.IsOverDenpyoNum(oUpdateBusRslt.Model.SelectedTbl, Me.mdtBeforeTbl, _
                                         listTenpoGln, _
                                         oUpdateBusRslt.Model.SelectedTbl.百貨店商品コードColumn, _
                                         oUpdateBusRslt.Model.SelectedTbl.取引条件コードColumn, _
                                         oUpdateBusRslt.Model.SelectedTbl.原単価Column, _
                                         oUpdateBusRslt.Model.SelectedTbl.売単価Column, _
                                         oDeptInfo.GetDenpyoKeisiki(Me.mstrDeptGln), _
                                         oDeptInfo.GetDenpyoMaxCnt(Me.mstrDeptGln), _
                                         oDeptInfo.GetDenpyoSyuyakuHouhou(Me.mstrDeptGln), "J")
            End If
            '}店舗対応案件
            If isOver Then
                ' Same substitution as in the constructors, but this message says the addition
                ' would exceed the limit rather than that the limit is already reached.
                sErrMsg = "rE1505：仕入伝票行数が(GYO)行を超えてしまいます。明細の追加は出来ません。"
                If oDeptInfo.GetDenpyoKeisiki(Me.mstrDeptGln) = "02" Then
                    iMaxCnt = oDeptInfo.GetDenpyoMaxCnt(Me.mstrDeptGln)
                ElseIf oDeptInfo.GetDenpyoKeisiki(Me.mstrDeptGln) = "03" Then
                    iMaxCnt = oDeptInfo.GetDenpyoMaxCnt(Me.mstrDeptGln)
                Else
                    iMaxCnt = 999
                End If
                sErrMsg = sErrMsg.Replace("(GYO)", iMaxCnt.ToString)
                Me.CsShowErrMessage(sErrMsg, String.Empty)
                ' Leaves without assigning the update result or closing, so the user can reduce
                ' the selection and press Decide again.
                Exit Sub
            End If
            ' Published only after the limit check passes; the caller then reads it through
            ' SelectedItems.
            Me.mdtSelectedTbl = oUpdateBusRslt.Model.SelectedTbl
            '}（引当品対応:2018/09/28）

            oDeptInfo = New OBDATEC.UserControll.clsDeptInfo
            oDeptInfo.LoadDeptInfo()

            '画面を閉じる
            Me.Close()
            ' Disposed immediately after closing, so the caller can read only the values this form
            ' has already handed out.
            Me.Dispose()

        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try

    End Sub
#End Region

#Region "キャンセルボタン押下イベント BtnCancel_Click"
    ''' <summary>
    ''' キャンセルボタン押下イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        ' Logs the button press; Btn_Close_Click closes the same way without logging.
        Me.WriteBtnPushLog(sender, False)

        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region "取消ボタン押下イベント Btn_Canncel"
    ''' <summary>
    ''' 取消ボタン押下イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_Close.Click
        ' Closes without logging and without setting a selection.
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region "共通処理"

#Region "FormLoad処理"
    ''' <summary>
    ''' FormLoad処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        '画面タイトル設定
        Me.setTitle("商品選択")

        '型番フォーカス設定
        Me.Txt_Kataban.Focus()
    End Sub
#End Region

#Region "FormModel取得"
    ''' <summary>
    ''' FormModel取得
    ''' </summary>
    ''' <returns>clsMainModel</returns>
    Private Function GetFormModel() As clsMainModel

        ' Builds a fresh model on every call, combining the current control values with the
        ' conditions stored by the constructors or SetSelectJoken.
        Dim oFormModel As clsMainModel = Nothing

        oFormModel = New clsMainModel

        '抽出条件
        oFormModel.Kataban = Me.Txt_Kataban.Text
        oFormModel.Color = Me.Cmb_Color.SelectedValue.ToString
        ' Size and fine category both come from the same size combo box.
        oFormModel.Size = Me.Cmb_Size.SelectedMkCode
        oFormModel.Saibunrui = Me.Cmb_Size.SelectedSaibunruiCd
        oFormModel.JanFrom = Me.Txt_JanFrom.Text
        oFormModel.JanTo = Me.Txt_JanTo.Text
        oFormModel.DeptGln = Me.mstrDeptGln
        oFormModel.TenpoGln = Me.mstrTenpoGln
        oFormModel.Hinbetsu = Me.mstrHinbetsu
        oFormModel.ZekKbn = Me.mstrZeiKbn
        oFormModel.SirKbn = Me.mstrSirKbn
        oFormModel.SQLArg = Me.mdtSQLArg
        '（商品選択権限追加対応）{
        oFormModel.ZekKbn = Me.mstrZeiKbn
        oFormModel.Zeiritu = Me.mstrZeiritu
        '}（商品選択権限追加対応）

        If Me.Tbl_SyohinSelect.DataSource IsNot Nothing Then
            ' ViewTbl is assigned only after a search has bound the grid; before that the model
            ' keeps its default.
            oFormModel.ViewTbl = Me.Tbl_SyohinSelect.DataSource
        End If

        ' Carries the selection collected over earlier searches into the next search or Decide.
        oFormModel.ItemSelectTbl = Me.mdtColcTbl

        Return oFormModel

    End Function
#End Region

#Region "SetFormModel"
    ''' <summary>
    ''' FormModel更新
    ''' </summary>
    ''' <param name="poModel"></param>
    Private Sub SetFormModel(ByVal poModel As clsMainModel)
        '1行目追加
        Me.Tbl_SyohinSelect.DataSource = poModel.ViewTbl

        ' Keeps the aggregated selection so that it survives the next search.
        Me.mdtColcTbl = poModel.ItemSelectTbl
        Me.mdtSelectedTbl = poModel.SelectedTbl '{2018/6/5}：取引条件コード追加

    End Sub
#End Region

#Region "初期データ設定"
    ''' <summary>
    ''' 初期データ設定 
    ''' </summary>
    ''' <param name="psDeptGln">部課ＧＬＮ</param>
    ''' <param name="psTenpoGln">店舗ＧＬＮ</param>
    ''' <param name="psHinbetsu">引当品フラグ</param>
    ''' <param name="psSirKbn">仕入区分</param>
    ''' <param name="psZeiKbn">税区分</param>
    ''' <param name="psZeiritu">税率</param>
    Public Sub SetSelectJoken(ByVal psDeptGln As String,
                              ByVal psTenpoGln As String,
                              ByVal psHinbetsu As String,
                              ByVal psSirKbn As String,
                              ByVal psZeiKbn As String,
                              ByVal psZeiritu As String)

        ' The only way to set the tax rate. It overwrites the constructor's conditions but does
        ' not clear mdtSQLArg, so a form built with an argument table still takes the store path
        ' in Btn_Decide_Click.
        Me.mstrDeptGln = psDeptGln
        Me.mstrTenpoGln = psTenpoGln
        Me.mstrHinbetsu = psHinbetsu
        Me.mstrZeiKbn = psZeiKbn
        '（商品選択権限追加対応）{
        Me.mstrSirKbn = psSirKbn
        Me.mstrZeiritu = psZeiritu
        '}（商品選択権限追加対応）
    End Sub

    ''' <summary>
    ''' Replaces the argument table and leaves mstrTenpoGln and mstrHinbetsu as they were.
    ''' </summary>
    Public Sub SetSelectJoken(ByVal psDeptGln As String, ByVal pdtArgTbl As dsDao.SQLArgumentDataTable, ByVal psSirKbn As String, ByVal psZeiKbn As String, ByVal psZeiritu As String)
        Me.mstrDeptGln = psDeptGln
        Me.mdtSQLArg = pdtArgTbl
        Me.mstrZeiKbn = psZeiKbn
        Me.mstrSirKbn = psSirKbn
        Me.mstrZeiritu = psZeiritu
    End Sub

#End Region

#End Region

End Class
