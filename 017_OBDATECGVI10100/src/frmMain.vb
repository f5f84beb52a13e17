Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.GV.C10130


'******************************************************************************
'クラス名      ：frmMain
'クラス概要    ：仕入計上照会メイン画面
'作成日/作成者 ：2012/08/20
'更新履歴      ：
'
'******************************************************************************
''' <summary>
''' Purchase slip lookup screen. The 品別 column header text depends on the selected 部課, so it is
''' reloaded each time the grid is set up.
''' </summary>
Public Class frmMain

#Region "メンバ変数"

    ''' <summary>
    ''' 品別 name shown in the grid header. It is set only in PsSetupMrs_DenpyouList and copied into
    ''' every model, so search and CSV use the name from the last grid setup, not the current combo.
    ''' </summary>
    Private mHinbanName As String = String.Empty

#End Region

#Region "関数"
    '******************************************************************************
    'Function Name  : PfGetMainModel()
    'Module ID      : PfGetMainModel
    'Create Data    : 2012/08/20
    'Author         : 
    'Content        : 画面の入力情報をコントロールからGET
    'Arguments      : 
    'Return Value   :  clsMainModel : メインモデルクラス
    'Histry         : 2012/08/20 新規作成
    '                   
    '******************************************************************************
    Private Function PfGetMainModel(ByVal pInitList As Boolean) As clsMainModel
        Dim lobjMainModel As New clsMainModel
        '-------------------------------------------------
        '各コントロールの状態をMainModelにセットする
        '-------------------------------------------------
        '各セレクトボックスの状態をMainModelにセットする
        lobjMainModel.DeptGLN = Cmb_Dept.SelectedDeptGLN
        lobjMainModel.TenpoGLN = Cmb_Tenpo.SelectedTenpoGLN
        '各テキストボックスの状態をMainModelにセットする
        lobjMainModel.Keijobi1 = Txt_Keijobi1.Text
        lobjMainModel.Keijobi2 = Txt_Keijobi2.Text
        lobjMainModel.DenpyoNo = Txt_DenpyoNo.Text
        lobjMainModel.HattyuNo = Txt_HaccyuNo.Text
        ' Sends the internal code held in ValueMember "コード", not the display text.
        lobjMainModel.SirToriKbn = Cmb_SirToriKbn.SelectedValue.ToString
        lobjMainModel.HinbanName = mHinbanName
        ' Search passes True, so DenpyoList starts as Nothing and the search bus fills it. CSV
        ' passes False, so the table already bound to the grid goes into the model. If nothing is
        ' bound, the list is Nothing in both cases.
        If pInitList Or Mrs_KeijyouList.DataSource Is Nothing Then
            lobjMainModel.DenpyoList = Nothing
        Else
            ' The grid must be bound to a 仕入計上照会_伝票一覧DataTable here. Any other source makes this
            ' cast throw.
            lobjMainModel.DenpyoList = CType(Mrs_KeijyouList.DataSource, dsDao.仕入計上照会_伝票一覧DataTable)
        End If

        '返却
        Return lobjMainModel
    End Function
#End Region

#Region "プロシージャ"
    '******************************************************************************
    'Procedure Name : PsSetupMrs_DenpyouList()
    'Module ID      : PsSetupMrs_DenpyouList
    'Create Date    : 2012/08/20
    'Author         : 
    'Content        : マルチロウに伝票一覧の検索結果を設定する
    'Arguments      : pData : マルチロウに設定する情報
    'Return Value   : なし
    'Histry         : 2012/08/20 新規作成
    '******************************************************************************
    Private Sub PsSetupMrs_DenpyouList(ByVal pData As DataTable)
        '部課により品別名称が異なるので、マスタを参照し取出す。
        Dim lobjDeptInfo As New UserControll.clsDeptInfo '画面の部課を元に部課取得インスタンスを生成
        lobjDeptInfo.LoadDeptInfo() '部課リストを取得
        ' The name is read from the 部課 in the combo at this moment, so it must run before the
        ' header is written below.
        mHinbanName = lobjDeptInfo.GetHinbetsu(Cmb_Dept.SelectedDeptGLN) '部課GLNを元に品別名称を設定

        'マルチロウのヘッダーから品別列を取得し、品別名称のVALUEを設定する
        Dim lobjTempTemplate As GrapeCity.Win.MultiRow.Template = Mrs_KeijyouList.Template ' テンプレート取得
        Dim lobjTemplateHeader As GrapeCity.Win.MultiRow.Section = lobjTempTemplate.ColumnHeaders(0) ' ヘッダーセクション取得
        ' "Hcl_Hinban" must match the cell name in the first column header section of the
        ' template.
        lobjTemplateHeader.Cells("Hcl_Hinban").Value = mHinbanName
        Mrs_KeijyouList.Template = lobjTempTemplate ' テンプレート反映

        ' Passing Nothing only refreshes the header and clears the rows. The 部課 change handler
        ' relies on this.
        Mrs_KeijyouList.DataSource = pData

    End Sub

#End Region

#Region "イベント"
#Region "初期表示"
    '******************************************************************************
    'Event Name     : frmShiireInfo_Load()
    'Module ID      : frmShiireInfo_Load
    'Create Data    : 2012/08/20
    'Author         : 
    'Content        : 仕入計上照会メイン画面LOAD時のイベント
    'Arguments      : (sender)イベント発生元オブジェクト
    '                 (e)イベントデータ
    'Return Value   : なし
    'Histry         : 2012/08/20 新規作成
    '******************************************************************************
    Private Sub frmShiireInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            '画面タイトルセット
            setTitle("仕入計上照会（伝票一覧）")

            'オブザーバーの追加
            Cmb_Dept.AddObserver(Cmb_Tenpo)

        Catch ex As Exception
            ' A load failure is reported, and the form still opens with its title and combo link
            ' only partly set.
            CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region

#Region "検索ボタン押下"
    '******************************************************************************
    'Event Name     : Btn_Search_Click()
    'Module ID      : Btn_Search_Click
    'Create Data    : 2012/08/20
    'Author         : 
    'Content        : 検索ボタンのClickイベント
    'Arguments      : (sender)イベント発生元オブジェクト
    '                 (e)イベントデータ
    'Return Value   : なし
    'Histry         : 2012/08/20 新規作成
    '******************************************************************************
    Private Sub Btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Search.Click

        Try
            'ボタンのログ出力
            WriteBtnPushLog(sender, False) 'ボタンのログ出力

            '画面のコントロール状態をMainModelに格納
            Dim lobjMainModel As clsMainModel = PfGetMainModel(True)

            '検索前チェック
            Dim lobjCheckBus As New clsCheckBus(lobjMainModel, 1)
            'チェック実行（前チェックのため、以降リストは空を想定）
            lobjCheckBus.CsActionBus()

            'チェックメッセージ表示
            If Me.CsShowModelMsg(lobjCheckBus.Model) <> System.Windows.Forms.DialogResult.OK Then
                'エラーモードの場合処理はせず復帰
                Exit Sub
            End If

            'ロジックバス生成
            Dim lobjSearchBus As New clsSearchBus(lobjMainModel, 1)
            '検索の実行（引数にはデフォルトの１を設定）
            lobjSearchBus.CsActionBus()

            ' The search bus must leave a table in DenpyoList, even an empty one. The row count
            ' check below reads it without a null test.
            PsSetupMrs_DenpyouList(lobjMainModel.DenpyoList)

            ' An empty result is still bound, so the grid clears and the header updates before the
            ' message appears.
            If lobjMainModel.DenpyoList.Rows.Count = 0 Then
                Me.CsShowErrMessage("rE2016：該当データがありません。", String.Empty)
            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region

#Region "CSV出力ボタン押下"
    '******************************************************************************
    'Event Name     : Btn_CsvOutput_Click()
    'Module ID      : Btn_CsvOutput_Click
    'Create Data    : 2012/08/20
    'Author         : 
    'Content        : CSV出力ボタンのClickイベント
    'Arguments      : (sender)イベント発生元オブジェクト
    '                 (e)イベントデータ
    'Return Value   : なし
    'Histry         : 2012/08/20 新規作成
    '******************************************************************************
    Private Sub Btn_CsvOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_CsvOutput.Click

        '変数宣言
        Dim lobjCheckBus As clsCheckBus = Nothing

        ' Unlike search, the table currently bound to the grid goes to the check and to the bus
        ' with mode 2. The bus is passed to the CSV controller without being run here.
        Try
            '---------------------------------------
            ' ログ出力
            '---------------------------------------
            WriteBtnPushLog(sender, False) 'ボタンのログ出力

            '---------------------------------------
            ' 画面状態取得
            '---------------------------------------
            Dim lobjMainModel As clsMainModel = PfGetMainModel(False) '画面のコントロール状態をMainModelに格納

            '---------------------------------------
            ' 事前チェック実施
            '---------------------------------------
            lobjCheckBus = New clsCheckBus(lobjMainModel, 2)
            'チェック実行（前チェックのため、以降リストは空を想定）
            lobjCheckBus.CsActionBus()

            'チェックメッセージ表示
            If Me.CsShowModelMsg(lobjCheckBus.Model) <> System.Windows.Forms.DialogResult.OK Then
                'エラーモードの場合処理はせず復帰
                Exit Sub
            End If


            '---------------------------------------
            'データアクセスバス生成
            '---------------------------------------
            Dim lobjLogicBus As clsSearchBus = New clsSearchBus(lobjMainModel, 2)

            'CSV出力実装クラス生成
            Dim lobjCSVController As New clsCSVController

            ' CSV出力プロシージャコール
            lobjCSVController.CsSaveProc(lobjLogicBus)

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region

#Region "明細ボタン押下時"
    '******************************************************************************
    'Event Name     : Mrs_KeijyouList_CellContentClick()
    'Module ID      : Mrs_KeijyouList_CellContentClick
    'Create Data    : 2012/08/20
    'Author         : 
    'Content        : 明細ボタン押下時のイベント
    'Arguments      : (sender)イベント発生元オブジェクト
    '                 (e)イベントデータ
    'Return Value   : なし
    'Histry         : 2012/08/20 新規作成
    '******************************************************************************
    Private Sub Mrs_KeijyouList_CellContentClick(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles Mrs_KeijyouList.CellContentClick

        Dim lMultirow As GrapeCity.Win.MultiRow.GcMultiRow
        Dim lDenpyouRow As dsDao.仕入計上照会_伝票一覧Row
        Dim lMeisaiMain As OBDATEC.GV.I10110.clsMainModel
        Dim lfrmMeisai As OBDATEC.GV.I10110.frmMain

        Try

            ' Only the detail button reacts. e.RowIndex is used as a position in the bound table,
            ' so grid row order must match table row order. The row's own GLNs and internal
            ' 仕入取引区分C are sent to the detail screen, not the search conditions.
            If e.CellName = "Btn_DMeisai" Then
                ' マルチロウを取得
                lMultirow = CType(sender, GrapeCity.Win.MultiRow.GcMultiRow)
                'ボタンのログ出力
                WriteBtnPushLog(Mrs_KeijyouList.Rows(e.RowIndex).Cells(e.CellIndex).Value.ToString, e.CellIndex)
                'クリックされた行（行番号からbindedsourceを取型変換したもの）のデータを取得
                lDenpyouRow = CType(lMultirow.DataSource, dsDao.仕入計上照会_伝票一覧DataTable)(e.RowIndex)

                'メインモデルの設定
                lMeisaiMain = New OBDATEC.GV.I10110.clsMainModel
                '部課GLN
                lMeisaiMain.DeptGLN = lDenpyouRow.百貨店企業ＧＬＮ
                '仕入先GLN
                lMeisaiMain.ShiireGLN = lDenpyouRow.仕入企業ＧＬＮ
                '店舗GLN
                lMeisaiMain.TenpoGLN = lDenpyouRow.計上店舗ＧＬＮ
                '伝票番号
                lMeisaiMain.DenpyoNo = lDenpyouRow.伝票番号_仕入_返品
                '品番
                lMeisaiMain.Hinban = lDenpyouRow.品別番号
                '計上日付
                lMeisaiMain.Keijobi = lDenpyouRow.買掛計上日
                '仕入取引区分（内部値で）
                lMeisaiMain.SirToriKbn = lDenpyouRow.仕入取引区分C

                'フォームの生成
                lfrmMeisai = New OBDATEC.GV.I10110.frmMain
                'メインモデルの紐づけ
                lfrmMeisai.MainModel = lMeisaiMain
                'メニュー開く
                CsOpenWindow(lfrmMeisai)

            End If

        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try


    End Sub
#End Region

#Region "部課選択変更時イベント"
    '******************************************************************************
    'Event Name     : Cmb_Dept_SelectedIndexChanged()
    'Module ID      : Cmb_Dept_SelectedIndexChanged
    'Create Data    : 2012/08/24
    'Author         : 
    'Content        : 部課コンボボックスの選択変更時のイベント
    'Arguments      : (sender)イベント発生元オブジェクト
    '                 (e)イベントデータ
    'Return Value   : なし
    'Histry         : 2012/08/24 新規作成
    '******************************************************************************
    Private Sub Cmb_Dept_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Dept.SelectedIndexChanged

        Try
            ' 明細が存在する場合は何もしない
            If Not Mrs_KeijyouList.DataSource Is Nothing AndAlso CType(Mrs_KeijyouList.DataSource, DataTable).Rows.Count > 0 Then
                ' While rows are shown, the header keeps the name that matches them. A new 部課
                ' takes effect at the next search.
                Exit Sub
            End If
            ' 品別名称が異なると思われるため、ヘッダーを再設定する
            PsSetupMrs_DenpyouList(Nothing)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub
#End Region

#End Region

End Class
