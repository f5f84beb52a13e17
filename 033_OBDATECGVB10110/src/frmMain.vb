' Runs a delivery-proposal entry screen on two linked MultiRow grids: Tbl_Head has a single bound
' row with one column of cells per selected store, and Tbl_Row has one row per product, with one
' quantity cell per store and a row total. Btn_TenpoAdd_Click must run first; it builds the header
' template and table from the stores chosen in Uco_Tenpo and keeps its model in moSearchModel.
' Btn_AddItem_Click then reads that header, opens the C10100 product dialog, runs the AddItem
' search for the detail table and builds the detail template. Btn_Update_Click checks everything
' and registers it. mdtHeadSource, mdtRowSource, mdtSelectedItems, the change buffers and the
' scroll offset are shared by all handlers; the buffers are filled at each product add and let the
' combo, item-number and date handlers offer to clear the list when a value it depends on changes.
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.frmBase
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.UserControll
Imports OBDATEC.GV.C10100
Imports GrapeCity.Win.MultiRow
Imports OBDATEC.FW.CustomException
Imports OBDATEC.FW.DBUtil
''' <summary>
''' 納品提案入力（単品店横並び）　画面コードB10110
''' </summary>
''' <remarks></remarks>
Public Class frmMain
    Inherits frmBase

#Region "定数値・列挙体"

#Region "セル名"
    ''' <summary>
    ''' 一括入力モード列
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_一括入力 As String = "Mrc_Select"
    ''' <summary>
    ''' No.列 
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_No As String = "Mrl_Num"
    ''' <summary>
    ''' 型番列 
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_型番 As String = "Mrl_Kataban"
    ''' <summary>
    ''' カラーサイズ列 
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_カラー_サイズ As String = "Mrl_Color"
    ''' <summary>
    ''' 入数列 
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_入数 As String = "Mrl_Irisu"
    ''' <summary>
    ''' 品別番号タイトルセル名 
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_品別番号タイトル As String = "Mrl_HinTitle"
    ''' <summary>
    ''' 納品場所タイトルセル名
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_納品場所タイトル As String = "Mrl_NouhinTitle"
    ''' <summary>
    ''' 店出場所タイトルセル名
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_店出場所タイトル As String = "Mrl_MisedashiTitle"
    ''' <summary>
    ''' 店舗列ヘッダヘッダ
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_店舗 As String = "Mrl_Tenpo"
    ''' <summary>
    ''' 品番コード列
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_品別番号 As String = "Mrc_Hinbetsu"
    ''' <summary>
    ''' 納品場所列
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_納品場所 As String = "Mrc_Nouhinbasyo"
    ''' <summary>
    ''' 店出場所列
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CH_店出場所 As String = "Mrc_Misedashi"
    ''' <summary>
    ''' 納品数量列
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CR_納品数量 As String = "Mrc_NouhinSuryo"

    ''' <summary>
    ''' 納品数量合計列
    ''' </summary>
    ''' <remarks></remarks>
    Public Const CR_納品数量合計 As String = "Mrc_NouhinSuryoToTal"

#End Region

    ''' <summary>
    ''' 画面タイトル
    ''' </summary>
    ''' <remarks></remarks>
    Public Const C_画面タイトル As String = "納品提案入力（単品店横並び）"

#End Region

#Region "ローカル変数"


    ''' <summary>
    ''' 追加セルのサイズ
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly moAddCellSize As New Size(100, 21)
    ''' <summary>
    ''' 追加納品数量セルのサイズ
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly moAddNouhinCellSize As New Size(100, 42)


    ''' <summary>
    ''' 検索処理で使用したModel
    ''' </summary>
    ''' <remarks></remarks>
    Private moSearchModel As clsMainModel = Nothing

    ''' <summary>
    ''' ComboBoxの幅
    ''' </summary>
    ''' <remarks></remarks>
    Private miDDLWidthOfMiseCmb As Integer = 150
    ''' <summary>
    ''' Drop-down width applied to both the delivery-place and the store-out combo cells built for
    ''' each store.
    ''' </summary>
    Private miDDLWidthOfNouhinCmb As Integer = 150


    ''' <summary>
    ''' ヘッダのデータテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private mdtHeadSource As dsDao.dtヘッダDataTable = Nothing

    ''' <summary>
    ''' 明細行のデータテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private mdtRowSource As dsDao.dt明細DataTable = Nothing
    ''' <summary>
    ''' 選択受注ヘッダのデータテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private mdtSelectedItems As OBDATEC.GV.C10100.dsDao.商品選択DataTable = Nothing
    ''' <summary>
    ''' CellのValueChangedイベントを一時的に無効にするフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private bIsExecuteCellValueChanged As Boolean = True
    ''' <summary>
    ''' スクロールイベントを一時的に無効にするフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private bIsExecuteScroll As Boolean = True
    ''' <summary>
    ''' 現在の水平スクロール値
    ''' </summary>
    ''' <remarks></remarks>
    Private iCurScrollValue As Integer = 0

    ''' <summary>
    ''' 税区分の変更をチェックするためのバッファ
    ''' </summary>
    ''' <remarks></remarks>
    Private mstrZeikbnBuffer As String = String.Empty

    ''' <summary>
    ''' 仕入区分の変更をチェックするためのバッファ
    ''' </summary>
    ''' <remarks></remarks>
    Private mstrSirKbnBuffer As String = String.Empty

    ''' <summary>
    ''' 品番の変更をチェックするためのバッファ
    ''' </summary>
    ''' <remarks></remarks>
    Private mdtHeadSourceBuffer As dsDao.dtヘッダDataTable = Nothing

    ''' <summary>
    ''' 税率の変更をチェックするためのバッファ
    ''' </summary>
    ''' <remarks></remarks>
    Private mstrZeirituBuffer As String = String.Empty

    ''' <summary>
    ''' 納入希望日変更時の控え
    ''' </summary>
    ''' <remarks></remarks>
    Private sNounyuDate As String = String.Empty

#End Region

#Region "イベント"

#Region "検索"


#Region "追加ボタン"

    ''' <summary>
    ''' 追加ボタン押下
    ''' 構築処理：Modelを作成して、バスにて検索処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_TenpoAdd_Click(sender As System.Object, _
                                   e As System.EventArgs) Handles Btn_TenpoAdd.Click
        ' Rebuilds the header grid from scratch for the stores now chosen: checks the input, runs
        ' the Add search, creates a one-row header table, adds a column of cells for each store,
        ' then drops any detail rows, which were laid out for the earlier store set.
        Dim oSearchBus As clsSearchBus = Nothing
        Dim oCheckBus As clsCheckBus = Nothing
        Dim oMainModel As clsMainModel = Nothing
        Dim hinTbl As clsDeptInfo = Nothing
        Dim iRanCell As Integer = 0

        '納品提案ヘッダテーブル明細１行
        Dim nrow As dsDao.dtヘッダRow = Nothing

        ' Holds the stores chosen in Uco_Tenpo; its row order fixes the left-to-right order and
        ' the index of each store column.
        Dim oEndAddTable As OBDATEC.UserControll.dsDao.百貨店情報マスタDataTable
        Dim oNestTemp As GrapeCity.Win.MultiRow.Template = Nothing

        Try
            'ボタン名称のシートへの書き込み
            Me.WriteBtnPushLog(sender, False)

            ' The check compares the current screen model with moSearchModel, the model kept from
            ' the last completed store add, which is Nothing before the first one.
            oMainModel = Me.GetFormModel
            oCheckBus = New clsCheckBus(oMainModel, CheckPrgID.Add)         ' 追加ボタン押下時のチェック
            oCheckBus.CheckTargetModel = moSearchModel
            oCheckBus.CsActionBus()
            ' Any result other than OK stops here, before anything on screen has changed.
            If MyBase.CsShowModelMsg(oCheckBus.Model) <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If

            'バックデータ削除
            If Not mdtHeadSourceBuffer Is Nothing Then mdtHeadSourceBuffer = Nothing

            ' This search's model supplies HinTbl, NouTbl and MiseTbl, which AddTenpoCells hands
            ' to each store's combo cells.
            oSearchBus = New clsSearchBus(oMainModel, SearchPrgID.Add)

            oSearchBus.CsActionBus()

            ' The value-changed handler is detached while the header is rebuilt and bound, and
            ' attached again at the end of the Try.
            RemoveHandler Tbl_Head.CellValueChanged, AddressOf Tbl_Head_CellValueChanged

            ' Kept as the baseline that later add and update checks compare against, and whose
            ' Dept and Tenpo the update registers.
            moSearchModel = oMainModel
            'ヘッダー行に表示する列の定義

            mdtHeadSource = New dsDao.dtヘッダDataTable
            ' The header table holds one row; every per-store value goes into indexed columns of
            ' row 0.
            nrow = mdtHeadSource.NewdtヘッダRow
            mdtHeadSource.AdddtヘッダRow(nrow)

            '選択されている百貨店情報を取得する
            oEndAddTable = Me.Uco_Tenpo.CfGetSelectedTenpoTbl

            ' A fresh template each time, so cells from an earlier store set are not carried over.
            oNestTemp = New tmpNouhinTeian_T_Header()
            hinTbl = New clsDeptInfo
            ' The title cell above the item-number combos shows the label GetHinbetsu returns for
            ' the model's department.
            hinTbl.LoadDeptInfo()
            '品別番号の取得
            oNestTemp.Row.Cells(CH_品別番号タイトル).Value = hinTbl.GetHinbetsu(oMainModel.Dept)

            ' iRanCell counts stores from 0; the same index suffixes the data columns from
            ' AddTenpoColumns and the cell names and DataFields from AddTenpoCells, which is how
            ' each cell finds its column.
            For Each ent In oEndAddTable

                '店舗列追加ループ開始
                Me.mdtHeadSource.AddTenpoColumns(iRanCell)

                ' The company GLN is a single field of the row, so each store overwrites it and
                ' the last store's value stays.
                Me.mdtHeadSource(0).百貨店企業ＧＬＮ = ent.百貨店企業ＧＬＮ
                '店舗GLN
                mdtHeadSource.Rows(0)(mdtHeadSource.TenpoColumn(iRanCell)) = ent.百貨店店舗ＧＬＮ
                '店舗名
                mdtHeadSource.Rows(0)(mdtHeadSource.TenpoNmColumn(iRanCell)) = ent.百貨店店舗名

                '納品場所が存在する場合
                If Not String.IsNullOrEmpty(ent.納品場所ＧＬＮ) Then
                    '納品場所
                    mdtHeadSource.Rows(0)(mdtHeadSource.NouColumn(iRanCell)) = ent.納品場所ＧＬＮ
                    '納品場所が存在しない場合
                Else
                    ' "0" is written when the store has no delivery place, so the column holds a
                    ' value in both cases.
                    mdtHeadSource.Rows(0)(mdtHeadSource.NouColumn(iRanCell)) = "0"

                End If

                ' 百貨店毎に行う内容を記載
                Me.AddTenpoCells(oNestTemp, ent, iRanCell, oSearchBus.Model)


                '店舗列追加ループ終了
                iRanCell += 1
            Next
            ' By now the template has widened by 100 per store and the total title sits at that
            ' right edge; for a base width W and 3 stores it goes at W+300 and the width ends at
            ' W+400.
            oNestTemp.Row.Cells.Add(GetTotalTitleCell(oNestTemp.Width))
            oNestTemp.Width += moAddCellSize.Width
            ' Scrollbar room is added only when the content is wider than the grid, so the last
            ' column can still be scrolled into view beside the vertical scrollbar.
            If oNestTemp.Width + SystemInformation.VerticalScrollBarWidth > Tbl_Head.Width Then
                oNestTemp.Width += SystemInformation.VerticalScrollBarWidth
            End If
            Tbl_Head.Template = oNestTemp
            ' Multirow再描画の為
            Tbl_Head.DataSource = Nothing
            ' Bound after the template is assigned, so the new cells' DataField names are matched
            ' to mdtHeadSource's columns.
            Tbl_Head.DataSource = mdtHeadSource

            '品番を初期設定
            SetHinBetsuDefault()

            '追加をしたらDataSourceをNothingにする
            Tbl_Row.DataSource = Nothing
            ' Detail rows and their table are dropped together; products must be added again for
            ' the new store columns.
            mdtRowSource = Nothing


            ' Attached again only after SetHinBetsuDefault has set the initial item numbers, so
            ' that defaulting never reaches the change prompt.
            AddHandler Tbl_Head.CellValueChanged, AddressOf Tbl_Head_CellValueChanged

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        End Try

    End Sub


#End Region

#Region "商品追加ボタン"

    ''' <summary>
    ''' 商品追加ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_AddItem_Click(sender As System.Object, _
                                  e As System.EventArgs) Handles Btn_AddItem.Click

        ' Adds products: gathers each store's GLN and item number, opens the product dialog with
        ' them, merges the chosen items into mdtSelectedItems, runs the AddItem search for the
        ' detail table, and builds a detail template with one quantity cell per store and a total.
        ' Afterwards it copies tax class, purchase class, tax rate and the header into the buffers
        ' that the change handlers compare against.
        Dim oMainModel As clsMainModel = Nothing
        Dim oCheckBus As clsCheckBus = Nothing
        Dim oSearchBus As clsSearchBus = Nothing
        Dim sStr As String = String.Empty
        Dim oTenHinTbl As OBDATEC.GV.C10100.dsDao.SQLArgumentDataTable = Nothing
        Dim frmSelectForm As OBDATEC.GV.C10100.frmMain = Nothing

        Dim oTemp As GrapeCity.Win.MultiRow.Template = Nothing
        Dim oNouCell As Tcl_Txt_Numeric = Nothing
        Dim iCellCount As Integer = 0
        Dim oHinTbl As clsDeptInfo

        Try

            'ボタン名称のシートへの書き込み
            Me.WriteBtnPushLog(sender, False)

            oHinTbl = New clsDeptInfo
            oHinTbl.LoadDeptInfo()

            '品番コード列の品番を取り出す
            oTenHinTbl = GetTenHinTbl()

            '店ごと品番コードを配列で取得
            Dim al As List(Of String) = New List(Of String)
            ' Store GLNs are passed to the dialog in header column order.
            For Each row In oTenHinTbl
                al.Add(row.百貨店店舗ＧＬＮ)
            Next

            ' The dialog is built before any check because its constructor fills DenpyoGyoMaxMsg,
            ' and a non-empty message ends the add; it also gets the current detail as a selection
            ' table, which is Nothing when no detail is bound.
            frmSelectForm = New OBDATEC.GV.C10100.frmMain(Get商品選択DataTable, al)

            If Not String.IsNullOrEmpty(frmSelectForm.DenpyoGyoMaxMsg) Then
                Me.CsShowErrMessage(frmSelectForm.DenpyoGyoMaxMsg, String.Empty)
                Exit Sub
            End If
            ' A new model is read from the screen here, separate from the one the search below
            ' uses after SelectedItems and HeadSource are set on it.
            oMainModel = Me.GetFormModel

            oCheckBus = New clsCheckBus(oMainModel, CheckPrgID.AddItem)
            oCheckBus.CsActionBus()

            ' The generic required-field message is swapped for one naming the four fields a
            ' product add needs, keeping the same target control.
            If oCheckBus.Model.ModelMsg = "rE1016：必須入力項目に入力されていません。" Then
                oCheckBus.Model.SetErrObj(oCheckBus.Model.ModelMsgTarget, "rE1522：商品追加を行うには、税区分・税率・仕入区分・品別番号が指定されている必要が有ります。")
            End If

            If (MyBase.CsShowModelMsg(oCheckBus.Model)) <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If

            '品別番号列でnull以外の列が有るか判定
            CType(Tbl_Head.DataSource, dsDao.dtヘッダDataTable).IsNouhinbasyoCheck = False
            ' IsNouhinbasyoCheck is False for this header check and True for the one in
            ' Btn_Update, so the two checks of the same header can differ.
            sStr = clsMultirowUtil.CheckNullBindingSource(Tbl_Head)
            If Not String.IsNullOrEmpty(sStr) Then
                ' Same message swap as above, for the header's own null check.
                If sStr = "rE1016：必須入力項目に入力されていません。" Then
                    sStr = "rE1522：商品追加を行うには、税区分・税率・仕入区分・品別番号が指定されている必要が有ります。"
                End If

                MessageBox.Show(sStr)
                Exit Sub
            End If

            ' Department comes from moSearchModel, the last store add, while purchase class, tax
            ' class and tax rate come from the current screen.
            frmSelectForm.SetSelectJoken(moSearchModel.Dept, oTenHinTbl, oMainModel.SirKbn, _
                                         oMainModel.ZeiKbn, oMainModel.Zeiritu)
            ' Modal; a Nothing SelectedItems after it closes ends the add with nothing changed.
            frmSelectForm.ShowDialog()

            '★選択した商品リストの入手
            If frmSelectForm.SelectedItems Is Nothing Then
                Exit Sub
            End If

            ' mdtSelectedItems collects items across adds, while the search model gets only this
            ' dialog's selection.
            ImportSelectedItems(frmSelectForm.SelectedItems)
            oMainModel.SelectedItems = frmSelectForm.SelectedItems

            ' The search reads the current header table; the detail it returns gives
            ' NousuColCount, the number of quantity columns used to size the template.
            oMainModel.HeadSource = mdtHeadSource
            oSearchBus = New clsSearchBus(oMainModel, SearchPrgID.AddItem)
            oSearchBus.CsActionBus()

            ' Multirowに登録
            Tbl_Row.DataSource = oSearchBus.Model.RowSource
            ' The grid and mdtRowSource refer to the same table, so grid edits are seen through
            ' mdtRowSource.
            mdtRowSource = oSearchBus.Model.RowSource


            ' A fresh detail template on each add; the quantity cells start at its base width.
            oTemp = New tmpNouhinTeian_T_meisai()

            Dim iColCount As Integer = oTemp.Width
            'セルの追加
            For i As Integer = 0 To oSearchBus.Model.RowSource.NousuColCount - 1
                ' Quantity cell i goes at the running width, which then grows by 100; with 3
                ' columns on base width W the cells sit at W, W+100 and W+200 and the total at
                ' W+300, and the names Mrc_NouhinSuryo0..2 are the ones the total and update code
                ' build.
                oNouCell = GetNouhinSuryoCell(oTemp.Width, i)
                oTemp.Row.Cells.Add(oNouCell)
                oTemp.Width += moAddCellSize.Width
            Next
            oTemp.Row.Cells.Add(GetTotalCell(oTemp.Width))
            oTemp.Width += moAddCellSize.Width

            ' Same scrollbar allowance as the header template.
            If oTemp.Width + SystemInformation.VerticalScrollBarWidth > Tbl_Row.Width Then
                oTemp.Width += SystemInformation.VerticalScrollBarWidth
            End If

            ' Assigned after all cells are added so the grid picks up the full layout at once.
            Tbl_Row.Template = oTemp

            '追加したらスクロールイベントを一時停止
            bIsExecuteScroll = False
            ' Re-applies the tracked offset iCurScrollValue to the detail grid so its columns line
            ' up with the header; bIsExecuteScroll is off meanwhile, so Tbl_Row_Scroll does not
            ' push the scroll back onto the header.
            If iCurScrollValue > 0 Then
                Tbl_Row.HorizontalScrollCount = iCurScrollValue
                ScrollActions.ScrollRight.Execute(Tbl_Row)
            End If


            '税区分をバッファに退避
            mstrZeikbnBuffer = Cmb_ZeiKbn.SelectedValue.ToString
            '追加行に存在する仕入区分をバッファに退避
            mstrSirKbnBuffer = Cmb_SiireKbn.SelectedValue.ToString

            '追加行に存在する品番コードをバッファに退避
            mdtHeadSourceBuffer = mdtHeadSource.CopyTable()

            'コンボボックスの状態をバッファに退避
            mstrZeirituBuffer = Cmb_Zeiritu.Text.ToString
            ' Clears the header's select-all check cell after each add.
            Tbl_Head.Rows(0).Cells(CH_一括入力).Value = False

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        Finally
            ' The scroll guard is restored and the dialog disposed on every path, including early
            ' exits and exceptions.
            bIsExecuteScroll = True
            If Not frmSelectForm Is Nothing Then frmSelectForm.Dispose()
        End Try
    End Sub

#End Region


#End Region

#Region "MultiRow周りのイベント"

#Region "一括入力"

    ''' <summary>
    ''' 一括入力ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_NousuInputAll_Click(sender As System.Object, _
                                        e As System.EventArgs) Handles Btn_NousuInputAll.Click
        ' Fills every empty quantity cell of each checked detail row with the number in
        ' Txt_NouhinSuryo, leaves filled cells alone, and rewrites the row's total; input 5 on a
        ' row holding empty, 3, empty gives 5, 3, 5 and a total of 13.
        Dim i As Integer = 0
        Dim iIndex As Integer = 0
        Dim dSum As Decimal = 0
        Dim dRowSum As Decimal = 0
        Dim dTmp As Decimal = 0


        Dim oModel As New clsMainModel
        Dim oCheckBus As clsCheckBus = Nothing

        Try

            'ボタン名称のシートへの書き込み
            Me.WriteBtnPushLog(sender, False)
            oModel.NouhinSuryo = Me.Txt_NouhinSuryo.Text
            ' The check gets a fresh model with only the input quantity and the detail table, not
            ' the full screen model.
            oModel.RowSource = Me.mdtRowSource

            '必須チェック、半角数字チェック
            oCheckBus = New clsCheckBus(oModel, CheckPrgID.AllChange)
            ' The check runs before the unbound-grid test below, so bad input is reported even
            ' with no detail.
            oCheckBus.CsActionBus()
            If MyBase.CsShowModelMsg(oCheckBus.Model) <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' Nothing to fill when the detail grid is unbound.
            If Me.Tbl_Row.DataSource Is Nothing Then Exit Sub

            ' Off so the writes below do not each trigger Tbl_Row_CellValueChanged; totals are
            ' computed here instead, and the Finally turns the flag back on.
            Me.bIsExecuteCellValueChanged = False
            ' Integer.Parse relies on the check having accepted the text as digits; the value is
            ' held as a Decimal for the sums.
            dSum = Integer.Parse(oModel.NouhinSuryo)

            For Each row In mdtRowSource
                '行が選択されていないとき
                If row.Is選択Null Then
                    ' iIndex is the grid row written below, so it advances on skipped rows too;
                    ' grid rows and table rows are matched by position.
                    iIndex += 1
                    Continue For
                End If
                '行が選択されていないとき
                If row.選択 = False Then
                    iIndex += 1
                    Continue For
                End If
                Dim iNousuColCount As Integer = Me.mdtRowSource.NousuColCount

                dRowSum = 0
                ' One pass over the store columns; dRowSum is reset per row just above, so each
                ' total covers one row.
                For i = 0 To iNousuColCount - 1
                    '入力されているかチェック
                    If String.IsNullOrEmpty(row.Item(Me.mdtRowSource.NouhinSuryoCol(i)).ToString) Then
                        '入力されていなければ、入力する
                        row.Item(Me.mdtRowSource.NouhinSuryoCol(i)) = dSum
                        '合計を求める
                        dRowSum += dSum
                    Else
                        ' A filled value that does not parse as Decimal adds 0 to the total.
                        dTmp = 0
                        Decimal.TryParse(row.Item(Me.mdtRowSource.NouhinSuryoCol(i)).ToString, dTmp)
                        dRowSum += dTmp
                    End If
                Next
                'MultiRowへ表示
                Me.Tbl_Row.Rows(iIndex).Cells(CR_納品数量合計).Value = dRowSum.ToString("N0")
                iIndex += 1

            Next

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        Finally
            '一括入力処理終了
            Me.bIsExecuteCellValueChanged = True
        End Try

    End Sub

    ''' <summary>
    ''' 登録ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Update_Click(sender As System.Object, _
                                 e As System.EventArgs) Handles Btn_Update.Click
        ' Registers the proposal: header null check, detail null check, detail over-zero check,
        ' then the model check against moSearchModel, a confirmation and the update bus. After
        ' success it clears the detail and the collected product selection and resets department
        ' and dates for the next entry, leaving the header columns in place.
        Dim strMsg As String = String.Empty

        Try

            'ボタン名称のシートへの書き込み
            Me.WriteBtnPushLog(sender, False)
            Dim oMainModel As clsMainModel = Nothing
            Dim oUpdateBus As clsUpdateBus = Nothing
            Dim sCheck As String = String.Empty

            'ヘッダの必須チェック
            CType(Tbl_Head.DataSource, dsDao.dtヘッダDataTable).IsNouhinbasyoCheck = True
            ' IsNouhinbasyoCheck is True here, unlike the header check in Btn_AddItem.
            sCheck = clsMultirowUtil.CheckNullBindingSource(Tbl_Head)
            If Not String.IsNullOrEmpty(sCheck) Then
                MessageBox.Show(sCheck)
                Exit Sub
            End If

            '行の必須チェック
            sCheck = clsMultirowUtil.CheckNullBindingSource(Tbl_Row)
            If Not String.IsNullOrEmpty(sCheck) Then
                System.Windows.Forms.MessageBox.Show(sCheck)
                Exit Sub
            End If

            '行の数値チェック
            sCheck = clsMultirowUtil.CheckOverZeroBindingSource(Tbl_Row)
            ' Checks stop at the first message, in the order header nulls, detail nulls, detail
            ' values over zero.
            If Not String.IsNullOrEmpty(sCheck) Then
                System.Windows.Forms.MessageBox.Show(sCheck)
                Exit Sub
            End If

            oMainModel = Me.GetFormModel
            Dim oCheckBus As New clsCheckBus(oMainModel, CheckPrgID.Update)
            ' The model check compares the screen with moSearchModel, the model of the last store
            ' add.
            oCheckBus.CheckTargetModel = Me.moSearchModel
            oCheckBus.CsActionBus()

            ' Messages are read from oMainModel; when ErrCellIndex is not -1, focus moves to the
            ' detail row ErrRowIndex and the cell with that suffix, e.g. 2 selects
            ' Mrc_NouhinSuryo2.
            If (MyBase.CsShowModelMsg(oMainModel)) <> DialogResult.OK Then
                If (oMainModel.ErrCellIndex <> -1) Then

                    Me.Tbl_Row.Focus()
                    Me.Tbl_Row.CurrentCell = Me.Tbl_Row.Rows(oMainModel.ErrRowIndex).Cells(CR_納品数量 & oMainModel.ErrCellIndex.ToString)
                End If
                Exit Sub
            End If

            '登録ボタン押下時の処理
            If Me.CsShowQuestionMessage("rQ1004：登録します。よろしいですか？", String.Empty) = Windows.Forms.DialogResult.Cancel Then
                ' Cancel at the confirmation leaves everything as it was.
                Exit Sub
            End If

            'ModelとSearchModelに差異があるため、入れる。
            oMainModel.Dept = Me.moSearchModel.Dept
            ' Department and store table come from the last store add, not the current screen, so
            ' the data matches the header columns that were built.
            oMainModel.Tenpo = Me.moSearchModel.Tenpo

            '登録処理
            oUpdateBus = New clsUpdateBus(oMainModel)
            oUpdateBus.CsActionBus()

            ' Only the duplicate proposal-number message ends here with the model's message; any
            ' other outcome goes on to the completion message.
            Select Case oUpdateBus.Model.ModelMsg
                Case "rE2032：既に使用されている納品提案番号が発番されました。販売店にお問い合わせて下さい。"
                    Me.CsShowModelMsg(oUpdateBus.Model)
                    Exit Sub
            End Select

            Me.CsShowInfomationMessage("rI1002：登録処理が終了しました。", String.Empty)

            ' Clearing mdtSelectedItems makes the next product add start a new selection instead
            ' of merging into this one.
            mdtRowSource = Nothing
            Tbl_Row.DataSource = Nothing
            mdtSelectedItems = Nothing
            clsUICommonUtil.CsCmbSelectHissu(CType(Cmb_Dept, ComboBox))

            '発注希望日を返品日は本日の日付を表示する
            Me.Txt_HatyuKiboubi.SetToday()
            ' Order date back to today and delivery date to tomorrow, the same defaults as on
            ' load.
            Me.Txt_NounyuKiboubi.SetTommorow()

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region


#Region "削除ボタン"

    ''' <summary>
    ''' 削除ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Delete_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Delete.Click
        ' Removes every checked detail row; with none checked it shows a message and removes
        ' nothing. When the last row is gone the grid is unbound.
        Dim tbl As dsDao.dt明細DataTable = Nothing
        Dim checkFlag As Boolean = True
        Dim list As List(Of dsDao.dt明細Row) = Nothing

        'ボタン名称のシートへの書き込み
        Me.WriteBtnPushLog(sender, False)

        If Not Me.Tbl_Row.DataSource Is Nothing Then
            tbl = CType(Me.Tbl_Row.DataSource, dsDao.dt明細DataTable)
            list = New List(Of dsDao.dt明細Row)

            ' Rows are collected first and removed after the loop, because removing rows from a
            ' table while enumerating it breaks the enumeration.
            For Each row In tbl
                If Not row.Is選択Null() AndAlso row.選択 = True Then
                    checkFlag = False
                    list.Add(row)
                End If
            Next

            If checkFlag Then
                Me.CsShowErrMessage("rC1502：削除対象のデータをチェックしてください。", String.Empty)
            End If

            For Each row In list
                tbl.Removedt明細Row(row)
            Next

            ' An unbound Tbl_Row is the state the other handlers and Get商品選択DataTable take as no
            ' detail.
            If tbl.Rows.Count = 0 Then Me.Tbl_Row.DataSource = Nothing
        End If

    End Sub

#End Region


#Region "MultiRow-Head"

    ''' <summary>
    ''' アクティブの閉じるボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function CsCheckCloseBtn() As DialogResult
        Dim oDr As DialogResult = DialogResult.OK

        ' Asks only when the detail grid has rows; otherwise closing goes ahead with OK.
        If Not Me.Tbl_Row.Rows.Count = 0 Then
            oDr = CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", "")
        End If
        Return oDr

    End Function


    ''' <summary>
    ''' MultiRow内にコンテンツをシングルクリックしたときに発生するイベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント引数：セルイベント引数</param>
    ''' <remarks>MultiRow内にコンテンツをシングルクリックしたときに発生するイベント</remarks>
    Private Sub Tbl_Head_CellContentClick(ByVal sender As Object, _
                                           ByVal e As CellEventArgs) Handles Tbl_Head.CellContentClick
        ' A click on the header's select-all cell sets each detail row's 選択 to the opposite of the
        ' header's current state, then flips the header state, so successive clicks check and
        ' uncheck all rows in turn.
        Dim backup As Boolean = False

        Try

            ' Does nothing before products have been added.
            If mdtRowSource Is Nothing Then
                Exit Sub
            End If

            If e.CellName = CH_一括入力 Then
                ' Read before the loop because the header flag is flipped only after the rows are
                ' set.
                backup = Not Me.mdtHeadSource.Item(0).選択

                For Each row In mdtRowSource
                    row.選択 = backup
                Next

                Me.mdtHeadSource.Item(0).選択 = Not Me.mdtHeadSource.Item(0).選択

            End If

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' MultiRow内にコンテンツをダブルクリックしたときに発生するイベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント引数：セルイベント引数</param>
    ''' <remarks>MultiRow内にコンテンツをダブルクリックしたときに発生するイベント</remarks>
    Private Sub Tbl_Head_CellContentDoubleClick(ByVal sender As Object, _
                                                        ByVal e As CellEventArgs) Handles Tbl_Head.CellContentDoubleClick

        Try
            ' A double click goes through the same toggle as a single click.
            Me.Tbl_Head_CellContentClick(sender, e)
        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)

        End Try
    End Sub


    ''' <summary>
    ''' ヘッダスクロール処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_Head_Scroll(sender As Object, e As ScrollEventArgs) Handles Tbl_Head.Scroll
        ' Mirrors horizontal scrolling of the header onto the detail grid. The distance is new
        ' minus old position, added to or taken from iCurScrollValue, which Btn_AddItem re-applies
        ' after rebuilding the detail; scrolling 0 to 3 moves the detail right by 3 and leaves
        ' iCurScrollValue at 3.
        Dim iAction As IAction = Nothing
        Dim iNum As Integer = 0

        If e.ScrollOrientation <> ScrollOrientation.HorizontalScroll Then Exit Sub

        ' While the flag is off, the scroll this handler causes in Tbl_Row is not sent back to the
        ' header by Tbl_Row_Scroll.
        If Not bIsExecuteScroll Then Exit Sub

        Try
            bIsExecuteScroll = False
            '上限に達した場合に発生する無駄な処理を抑制
            If e.NewValue > e.OldValue Then
                iAction = ScrollActions.ScrollRight
                iNum = e.NewValue - e.OldValue
                iCurScrollValue += iNum
            Else
                iAction = ScrollActions.ScrollLeft
                iNum = e.OldValue - e.NewValue
                iCurScrollValue -= iNum
            End If

            ' The offset is still tracked with no detail, so a later product add can line up with
            ' the header.
            If mdtRowSource Is Nothing Then Exit Sub

            Me.Tbl_Row.HorizontalScrollCount = iNum
            iAction.Execute(Me.Tbl_Row)

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        Finally
            ' Reset in the Finally so the early exit above and any exception do not leave
            ' scrolling blocked.
            bIsExecuteScroll = True
        End Try
    End Sub

    ''' <summary>
    ''' ヘッダセルの値が変更時に排他チェックを行う
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント引数：セルイベント引数</param>
    ''' <remarks></remarks>
    Private Sub Tbl_Head_CellValueChanged(ByVal sender As Object, _
                                          ByVal e As CellEventArgs)
        ' Guards the item-number columns once products are listed: if a store's item number
        ' differs from the copy taken at the last product add, the user either clears the list or
        ' gets the old value back. It is attached by hand in Btn_TenpoAdd rather than through
        ' Handles, so it can be detached while the header is rebuilt.
        Dim index As Integer = 0
        Dim sTmp As String = String.Empty

        Try

            ' Only cells whose names contain Mrc_Hinbetsu, the per-store item-number combos, are
            ' checked.
            If e.CellName.IndexOf(CH_品別番号) = -1 Then Exit Sub

            ' The buffer is set by a product add and cleared by a store add, so changes made
            ' before products are listed pass without a prompt.
            If mdtHeadSourceBuffer Is Nothing Then Exit Sub
            If Me.Tbl_Row.DataSource Is Nothing Then Exit Sub

            ' The name suffix is the store index, e.g. Mrc_Hinbetsu2 gives 2.
            index = Integer.Parse(e.CellName.Replace(CH_品別番号, ""))

            If Me.mdtHeadSource.HinVal(index) <> mdtHeadSourceBuffer.HinVal(index) Then
                sTmp = "rQ1015：【Koumoku】選択が変更されました。" & vbCrLf & "追加されている商品は無効となるので、一覧をクリアします。" & vbCrLf & "よろしいですか？"
                ' Koumoku is replaced by the title cell's text, the department's item-number
                ' label.
                sTmp = sTmp.Replace("Koumoku", Tbl_Head.Rows(0).Cells(CH_品別番号タイトル).Value.ToString)
                If CsShowQuestionMessage(sTmp, "") = Windows.Forms.DialogResult.OK Then
                    Me.Tbl_Row.DataSource = Nothing
                Else
                    ' Writes the buffered value back into the header table; after that the value
                    ' matches the buffer, so a repeated call for this cell does nothing.
                    Me.mdtHeadSource(0).Item(mdtHeadSource.HinColumn(index)) = mdtHeadSourceBuffer.HinVal(index)

                End If

            End If


        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region


#Region "MultiRow-Row"


    ''' <summary>
    ''' 納品数量セル変更時イベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント引数：セルイベント引数</param>
    ''' <remarks></remarks>
    Private Sub Tbl_Row_CellValueChanged(ByVal sender As Object, _
                                         ByVal e As CellEventArgs) Handles Tbl_Row.CellValueChanged

        ' Recomputes the edited row's total by summing its quantity cells Mrc_NouhinSuryo0 to
        ' NousuColCount-1, counting values that do not parse as 0; cells holding 10, 0 and 25 give
        ' "35". It also runs while Btn_NousuInputAll holds the flag off, and then does nothing.
        Dim dSum As Decimal = 0
        Dim dValue As Decimal = 0
        Dim iColIndex As Integer = 0

        Try
            ' Writing the total cell below raises this event again, so the flag blocks that nested
            ' call. The reset to True sits in the Finally below, so it runs on every path.
            If Me.bIsExecuteCellValueChanged Then
                Me.bIsExecuteCellValueChanged = False
                Try
                If Not mdtRowSource Is Nothing Then
                    For iColIndex = 0 To mdtRowSource.NousuColCount - 1
                        Decimal.TryParse(Me.Tbl_Row.Rows(e.RowIndex).Cells(CR_納品数量 & iColIndex.ToString).Value.ToString, dValue)
                        dSum += dValue
                        dValue = 0
                    Next

                    ' The total goes only into the label cell, formatted with thousands
                    ' separators.
                    Me.Tbl_Row.Rows(e.RowIndex).Cells(CR_納品数量合計).Value = dSum.ToString("N0")
                End If
                Finally
                    Me.bIsExecuteCellValueChanged = True
                End Try

            End If

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' MULTIROWの行検証イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_Row_RowValidating(ByVal sender As Object, ByVal e As CellCancelEventArgs) Handles Tbl_Row.RowValidating
        Dim sErrMsg As String = String.Empty
        Try
            ' The row's own error check; a message cancels validation, so focus stays in that row.
            sErrMsg = clsMultirowUtil.CheckErrBindingSource(Me.Tbl_Row.Rows(e.RowIndex))
            If Not String.IsNullOrEmpty(sErrMsg) Then
                Me.CsShowErrMessage(sErrMsg, String.Empty)
                e.Cancel = True
            End If

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' 明細スクロール処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_Row_Scroll(sender As Object, e As ScrollEventArgs) Handles Tbl_Row.Scroll
        ' Counterpart of Tbl_Head_Scroll: moves the header by the same distance, updates the same
        ' shared offset and uses the same guard flag.
        Dim iAction As IAction = Nothing
        Dim iNum As Integer = 0

        If e.ScrollOrientation <> ScrollOrientation.HorizontalScroll Then Exit Sub

        If Not bIsExecuteScroll Then Exit Sub
        Try
            bIsExecuteScroll = False
            '上限に達した場合に発生する無駄な処理を抑制
            If e.NewValue > e.OldValue Then
                iAction = ScrollActions.ScrollRight
                iNum = e.NewValue - e.OldValue
                iCurScrollValue += iNum
            Else
                iAction = ScrollActions.ScrollLeft
                iNum = e.OldValue - e.NewValue
                iCurScrollValue -= iNum
            End If

            ' The header is moved by the distance of this scroll, not to an absolute position, so
            ' both grids stay in step only while every scroll goes through these handlers.
            Me.Tbl_Head.HorizontalScrollCount = iNum
            iAction.Execute(Me.Tbl_Head)

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        Finally
            bIsExecuteScroll = True
        End Try
    End Sub

#End Region


#End Region

#Region "初期処理"

    ''' <summary>
    ''' 初期表示処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmNouhinTeianInput_T_Load(sender As System.Object, _
                                           e As System.EventArgs) Handles Me.Load
        ' Sets the title, defaults the dates, loads the tax rates for the delivery date, and binds
        ' an empty one-row header so the header grid has a source before any store is added.
        Try
            '納品提案ヘッダテーブル明細１行
            Dim nrow As dsDao.dtヘッダRow = Nothing
            'タイトル表示
            Me.setTitle(C_画面タイトル)
            ' Cmb_Dept notifies Uco_Tenpo and Cmb_HanbaiBasyo as its observers.
            Me.Cmb_Dept.AddObserver(Me.Uco_Tenpo)
            Me.Cmb_Dept.AddObserver(Me.Cmb_HanbaiBasyo)

            '納入希望日初期値（翌日）
            Me.Txt_NounyuKiboubi.SetTommorow()
            '発注希望日の初期値
            Me.Txt_HatyuKiboubi.SetToday()

            '納入希望日初期表示時に税率一覧の再抽出
            Me.Cmb_Zeiritu.SearchList(Me.Txt_NounyuKiboubi.Text)

            '納入希望日変更時における処理取り消しのため保持
            sNounyuDate = Me.Txt_NounyuKiboubi.Text.ToString

            '税率変更イベントのカスタマイズ
            AddHandler Cmb_Zeiritu.SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged

            ' ヘッダー行に表示する列の定義
            mdtHeadSource = New dsDao.dtヘッダDataTable
            ' The tax-rate handler is attached above by hand, not through Handles, so the tax-rate
            ' and delivery-date handlers can detach it while they set the combo themselves.
            nrow = mdtHeadSource.NewdtヘッダRow
            Me.mdtHeadSource.AdddtヘッダRow(nrow)

            Me.Tbl_Head.DataSource = mdtHeadSource

        Catch ex As Exception
            ' 例外処理通知（共通）
            Me.CsShowExceptionMessage(ex)
        End Try

    End Sub

#End Region

#Region "コンボボックス変更イベント"

    ''' <summary>
    ''' 税区分比較チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Cmb_ZeiKbn_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cmb_ZeiKbn.SelectedIndexChanged
        ' When products are listed and the tax class differs from the one buffered at the last
        ' product add, asks whether to clear the list; on OK the new value becomes the buffer and
        ' the grid is unbound, otherwise the old value is put back.
        Dim sMsgTemp As String = String.Empty

        '入力チェックにてDatasourceが有る場合、処理継続
        If Me.Tbl_Row.DataSource Is Nothing Then
            ' With no detail there is nothing to invalidate, so any change is allowed.
            Exit Sub
        End If

        'バックアップ用税区分と異なる場合
        If mstrZeikbnBuffer <> Cmb_ZeiKbn.SelectedValue.ToString Then
            sMsgTemp = "rQ1015：【Koumoku】選択が変更されました。" & vbCrLf & "追加されている商品は無効となるので、一覧をクリアします。" & vbCrLf & "よろしいですか？"

            sMsgTemp = sMsgTemp.Replace("Koumoku", "税区分")

            If CsShowQuestionMessage(sMsgTemp, "") = Windows.Forms.DialogResult.OK Then
                mstrZeikbnBuffer = Cmb_ZeiKbn.SelectedValue.ToString
                Tbl_Row.DataSource = Nothing
            Else
                ' Putting the old value back raises this handler again, but it then equals the
                ' buffer, so no prompt follows.
                Me.Cmb_ZeiKbn.SelectedValue = mstrZeikbnBuffer

            End If
        End If

    End Sub

    ''' <summary>
    ''' 税率比較チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Cmb_Zeiritu_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        ' Same confirm-or-restore pattern for the tax rate, compared by displayed text. Since the
        ' rate list depends on the delivery date, a cancel also restores the list and the date for
        ' sNounyuDate, with this handler detached while it does so.
        Dim sMsgTemp As String = String.Empty

        If Me.Tbl_Row.DataSource Is Nothing Then
            Exit Sub
        End If

        If mstrZeirituBuffer <> Me.Cmb_Zeiritu.Text.ToString Then
            sMsgTemp = "rQ1015：【Koumoku】選択が変更されました。" & vbCrLf & "追加されている商品は無効となるので、一覧をクリアします。" & vbCrLf & "よろしいですか？"

            sMsgTemp = sMsgTemp.Replace("Koumoku", "税率")

            If CsShowQuestionMessage(sMsgTemp, "") = Windows.Forms.DialogResult.OK Then
                mstrZeirituBuffer = Me.Cmb_Zeiritu.Text.ToString
                Tbl_Row.DataSource = Nothing
            Else
                RemoveHandler Cmb_Zeiritu.SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged
                ' Reloaded only when DecisionTaxRateListChange returns True for the remembered and
                ' current dates, so the buffered rate is in the list again before it is selected.
                If clsAppConfig.DecisionTaxRateListChange(sNounyuDate, Me.Txt_NounyuKiboubi.Text.ToString) Then
                    Me.Cmb_Zeiritu.SearchList(sNounyuDate)
                End If
                Me.Cmb_Zeiritu.Text = mstrZeirituBuffer
                '納入希望日変更時におけるイベントキャンセルも兼ねる
                Me.Txt_NounyuKiboubi.Text = sNounyuDate
                ' Attached again only after the list, rate and date are restored.
                AddHandler Cmb_Zeiritu.SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged
            End If
        End If
    End Sub

    ''' <summary>
    ''' 仕入区分比較チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Cmb_SiireKbn_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cmb_SiireKbn.SelectedIndexChanged
        Dim sMsgTemp As String = String.Empty

        ' Same pattern for the purchase class, with both conditions in one test.
        If Not Me.Tbl_Row.DataSource Is Nothing AndAlso Me.mstrSirKbnBuffer <> Cmb_SiireKbn.SelectedValue.ToString Then
            sMsgTemp = "rQ1015：【Koumoku】選択が変更されました。" & vbCrLf & "追加されている商品は無効となるので、一覧をクリアします。" & vbCrLf & "よろしいですか？"

            sMsgTemp = sMsgTemp.Replace("Koumoku", "仕入区分")

            If CsShowQuestionMessage(sMsgTemp, "") = Windows.Forms.DialogResult.OK Then
                mstrSirKbnBuffer = Cmb_SiireKbn.SelectedValue.ToString

                Tbl_Row.DataSource = Nothing


            Else
                ' Putting the old value back raises this handler again; it then equals the buffer,
                ' so no prompt follows.
                Cmb_SiireKbn.SelectedValue = mstrSirKbnBuffer

            End If

        End If

    End Sub

#End Region


#Region "クラス内公開メソッド"

    ''' <summary>
    ''' Modelの値を取得する関数
    ''' </summary>
    ''' <returns>Modelクラス</returns>
    ''' <remarks>画面項目をModelに転送する</remarks>
    Public Function GetFormModel() As clsMainModel
        ' Modelクラスの宣言
        Dim rsModel As New clsMainModel

        ' 画面上のコントロールの値をmodelに設定します
        rsModel.Dept = Cmb_Dept.SelectedValue.ToString
        ' Builds a new model from the controls on each call. When the header is bound, HeadSource
        ' is that bound table itself, and SetMiseNouMeisyo writes the selected combo names into it
        ' before it is returned.
        rsModel.DeptCd = Cmb_Dept.SelectedDeptCode
        rsModel.DeptNm = Cmb_Dept.SelectedDeptMeisyo
        ' The stores selected in Uco_Tenpo now, which can differ from those the header was built
        ' from; Btn_Update replaces Tenpo with moSearchModel's for that reason.
        rsModel.Tenpo = Uco_Tenpo.CfGetSelectedTenpoTbl

        If Not Me.Tbl_Head.DataSource Is Nothing Then
            rsModel.HeadSource = CType(Me.Tbl_Head.DataSource, dsDao.dtヘッダDataTable)
            '品別番号と納品場所・店出場所の明細を取得する
            Me.SetMiseNouMeisyo(rsModel.HeadSource)
        End If

        ' RowSource stays unset when no detail is bound.
        If Not Me.Tbl_Row.DataSource Is Nothing Then
            rsModel.RowSource = CType(Me.Tbl_Row.DataSource, dsDao.dt明細DataTable)
        End If

        ' The selection collected over all product adds, not only the last dialog's.
        rsModel.SelectedItems = Me.mdtSelectedItems
        rsModel.HatyuKeitai = Me.Cmb_HatyuKeitai.SelectedValue.ToString
        rsModel.HanbaiBasyo = Me.Cmb_HanbaiBasyo.SelectedValue.ToString
        rsModel.HanbaibasyoKbn = Me.Cmb_HanbaibasyoKbn.SelectedValue.ToString
        rsModel.NounyuKiboubi = Txt_NounyuKiboubi.Text
        rsModel.HatyuSyuyakuBangou = Me.Txt_HatyuSyuyakuBangou.Text
        rsModel.SirKbn = Me.Cmb_SiireKbn.SelectedValue.ToString
        rsModel.SirKbnNm = Me.Cmb_SiireKbn.SelectedName
        rsModel.ZeiKbn = Me.Cmb_ZeiKbn.SelectedValue.ToString
        ' Tax rate is taken by SelectedValue here, while the change buffer compares
        ' Cmb_Zeiritu.Text.
        rsModel.Zeiritu = Me.Cmb_Zeiritu.SelectedValue.ToString
        rsModel.HatyuKiboubi = Me.Txt_HatyuKiboubi.Text
        rsModel.Tekiyou = Me.Txt_Tekiyou.Text
        rsModel.NouhinSuryo = Me.Txt_NouhinSuryo.Text

        Return rsModel

    End Function


    ''' <summary>
    ''' Modelの値を設定するプロファティ
    ''' </summary>
    ''' <param name="poModel">Modelクラス</param>
    ''' <remarks>Modelを画面項目に転送する</remarks>
    Public Sub SetFormModel(ByVal poModel As clsMainModel)

        '表示行を設定
        Tbl_Row.DataSource = poModel.RowSource

        '表示列を設定
        Tbl_Head.DataSource = poModel.HeadSource

        ' A fresh one-row header table is made, and moSearchModel cleared, only when mdtHeadSource
        ' is still Nothing; the assignments at the end then set mdtHeadSource to
        ' poModel.HeadSource.
        If mdtHeadSource Is Nothing Then
            moSearchModel = Nothing
            mdtHeadSource = New dsDao.dtヘッダDataTable
            Dim nrow = mdtHeadSource.NewdtヘッダRow
            Me.mdtHeadSource.AdddtヘッダRow(nrow)
        End If

        Me.Cmb_Dept.SelectedValue = poModel.Dept
        Me.Cmb_HatyuKeitai.SelectedValue = poModel.HatyuKeitai
        Me.Cmb_HanbaiBasyo.SelectedValue = poModel.HanbaiBasyo
        Me.Txt_NounyuKiboubi.Text = poModel.NounyuKiboubi
        Me.Txt_HatyuSyuyakuBangou.Text = poModel.HatyuSyuyakuBangou
        Me.Cmb_SiireKbn.SelectedValue = poModel.SirKbn
        Me.Txt_HatyuKiboubi.Text = poModel.HatyuKiboubi
        Me.Txt_Tekiyou.Text = poModel.Tekiyou
        Me.Txt_NouhinSuryo.Text = poModel.NouhinSuryo

        ' The form fields point at the model's tables, the same objects the grids are bound to
        ' above.
        Me.mdtRowSource = poModel.RowSource
        Me.mdtHeadSource = poModel.HeadSource
        Me.mdtSelectedItems = poModel.SelectedItems

    End Sub

#End Region

#Region "内部処理"

    ''' <summary>
    ''' 各百貨店にて追加するセルが存在する場合に使用する。
    ''' </summary>
    ''' <param name="poTemp">テンプレート</param>
    ''' <param name="pdrRow">支払先情報</param>
    ''' <param name="piIndex">操作コントロール連番</param>
    ''' <remarks></remarks>
    Public Sub AddTenpoCells(ByVal poTemp As GrapeCity.Win.MultiRow.Template, ByVal pdrRow As OBDATEC.UserControll.dsDao.百貨店情報マスタRow, ByVal piIndex As Integer, ByVal poModel As clsMainModel)
        ' Adds one store's cells at the template's right edge: a name cell in the column header,
        ' then in the row an item-number combo at y 0, delivery place at y 21 and store-out place
        ' at y 42, each 100 by 21. The template then widens by 100; at width 400 the cells go to x
        ' 400 and the width becomes 500.
        Dim iTempWidth As Integer = 0
        '百貨店名
        Dim oCelHed As GrapeCity.Win.MultiRow.HeaderCell = Nothing
        Dim oHinCell As Tcl_Cmb_Hinbetsu = Nothing
        Dim oNouCell As Tcl_Cmb_NouhinBasyo = Nothing
        Dim omisCell As Tcl_Cmb_Misedashi = Nothing
        Dim sStr As String = String.Empty

        'テンプレートの幅の取得
        iTempWidth = poTemp.Width

        '百貨店名称を追加
        oCelHed = GetTenpoCell(iTempWidth, pdrRow, piIndex)
        ' Store names go into the first column-header section, above the row cells.
        poTemp.ColumnHeaders(0).Cells.Add(oCelHed)

        '品番セルの追加
        oHinCell = GetHinbetuCell(iTempWidth, pdrRow, piIndex, poModel)
        poTemp.Row.Cells.Add(oHinCell)

        '納品場所セルの追加
        oNouCell = GetNouhinBasyoCell(iTempWidth, pdrRow, piIndex, poModel)
        poTemp.Row.Cells.Add(oNouCell)

        '店出場所セルの追加
        omisCell = GetMisedashiBasyoCell(iTempWidth, pdrRow, piIndex, poModel)
        ' Widening after the cells are added makes the next store start where this one ends.
        poTemp.Row.Cells.Add(omisCell)

        'セルの追加に合わせてサイズを広げる
        poTemp.Width += moAddCellSize.Width


    End Sub

    ''' <summary>
    ''' 各百貨店にて追加する名称を取得
    ''' </summary>
    ''' <param name="piAddPt">追加時の追加地点</param>
    ''' <param name="pdrRow">百貨店情報</param>
    ''' <param name="piIndex">百貨店情報の行数</param>
    ''' <returns>名称セル</returns>
    ''' <remarks></remarks>
    Public Function GetTenpoCell(ByVal piAddPt As Integer, ByVal pdrRow As OBDATEC.UserControll.dsDao.百貨店情報マスタRow, ByVal piIndex As Integer) As GrapeCity.Win.MultiRow.HeaderCell
        Dim constKey As String = String.Empty
        Dim oCelHed As New GrapeCity.Win.MultiRow.HeaderCell()
        oCelHed.Size = moAddCellSize
        ' x is the template's width before this store was added, and y 0 is the top of the column
        ' header.
        oCelHed.Location = New Point(piAddPt, 0)
        '百貨店略称名を表示するための記述
        oCelHed.Value = pdrRow.百貨店店舗略称名
        Return oCelHed
    End Function

    ''' <summary>
    ''' 各百貨店にて追加するコントロールを取得
    ''' </summary>
    ''' <param name="piAddPt">追加時の追加地点</param>
    ''' <param name="pdrRow">百貨店情報</param>
    ''' <param name="piIndex">百貨店情報の行数</param>
    ''' <returns>追加コントロール(品別番号)</returns>
    ''' <remarks></remarks>
    Public Function GetHinbetuCell(ByVal piAddPt As Integer, ByVal pdrRow As OBDATEC.UserControll.dsDao.百貨店情報マスタRow, ByVal piIndex As Integer, ByVal poModel As clsMainModel) As Tcl_Cmb_Hinbetsu
        Dim oHinCell As New Tcl_Cmb_Hinbetsu
        Dim constKey As String = String.Empty

        ' Mrc_Hinbetsu{i} is the name SetHinBetsuDefault, SetMiseNouMeisyo and
        ' Tbl_Head_CellValueChanged look up.
        oHinCell.Name = CH_品別番号 & piIndex.ToString
        oHinCell.Size = moAddCellSize
        oHinCell.Location = New Point(piAddPt, 0)

        ' The list is built from the search model's HinTbl for this store's company and store GLN.
        oHinCell.Init(poModel.HinTbl, pdrRow.百貨店企業ＧＬＮ, pdrRow.百貨店店舗ＧＬＮ)
        'Comboのバインド内容設定
        oHinCell.DisplayMember = "品別番号"

        constKey = "品別番号" & piIndex.ToString
        ' Binds the combo to header column 品別番号{i}.
        oHinCell.DataField = constKey

        Return oHinCell

    End Function

    ''' <summary>
    ''' 各百貨店にて追加するコントロールを取得
    ''' </summary>
    ''' <param name="piAddPt">追加時の追加地点</param>
    ''' <param name="pdrRow">百貨店情報</param>
    ''' <param name="piIndex">百貨店情報の行数</param>
    ''' <returns>追加コントロール(納品場所)</returns>
    ''' <remarks></remarks>
    Public Function GetNouhinBasyoCell(ByVal piAddPt As Integer, ByVal pdrRow As OBDATEC.UserControll.dsDao.百貨店情報マスタRow, ByVal piIndex As Integer, ByVal poModel As clsMainModel) As Tcl_Cmb_NouhinBasyo
        Dim oNouCell As New Tcl_Cmb_NouhinBasyo
        Dim constKey As String = String.Empty

        oNouCell.Name = CH_納品場所 & piIndex.ToString()
        oNouCell.Size = moAddCellSize
        ' One cell height (21) below the item-number combo.
        oNouCell.Location = New Point(piAddPt, moAddCellSize.Height)


        ' The list comes from NouTbl with no store filter, and the combo binds to 納品場所ＧＬＮ{i}.
        oNouCell.init(poModel.NouTbl)

        'コンボボックスのリスト表示用を表示するための記述
        oNouCell.DisplayMember = "リスト表示用"
        oNouCell.DropDownWidth = Me.miDDLWidthOfNouhinCmb

        'SetDataSource
        constKey = "納品場所ＧＬＮ" & piIndex.ToString
        oNouCell.DataField = constKey

        Return oNouCell

    End Function

    ''' <summary>
    ''' 各百貨店にて追加するコントロールを取得
    ''' </summary>
    ''' <param name="piAddPt">追加時の追加地点</param>
    ''' <param name="pdrRow">百貨店情報</param>
    ''' <param name="piIndex">百貨店情報の行数</param>
    ''' <returns>追加コントロール</returns>
    ''' <remarks></remarks>
    Public Function GetMisedashiBasyoCell(ByVal piAddPt As Integer, ByVal pdrRow As OBDATEC.UserControll.dsDao.百貨店情報マスタRow, ByVal piIndex As Integer, ByVal poModel As clsMainModel) As Tcl_Cmb_Misedashi
        Dim omisCell As New Tcl_Cmb_Misedashi
        Dim constKey As String = String.Empty

        omisCell.Name = CH_店出場所 & piIndex.ToString()
        omisCell.Size = moAddCellSize
        ' Two cell heights (42) down, under the delivery place.
        omisCell.Location = New Point(piAddPt, moAddCellSize.Height * 2)

        ' The list comes from MiseTbl for this store's company and store GLN; the drop-down reuses
        ' the delivery-place width and the cell binds to 店出場所{i}.
        omisCell.init(poModel.MiseTbl, pdrRow.百貨店企業ＧＬＮ, pdrRow.百貨店店舗ＧＬＮ)

        '表示名を設定
        constKey = "店出場所" & piIndex.ToString
        omisCell.DropDownWidth = Me.miDDLWidthOfNouhinCmb
        omisCell.DataField = constKey

        Return omisCell

    End Function

    ''' <summary>
    ''' 合計タイトル追加用のセル
    ''' </summary>
    ''' <param name="piAddPt">追加場所</param>
    ''' <returns>生成セル</returns>
    ''' <remarks></remarks>
    Public Function GetTotalTitleCell(ByVal piAddPt As Integer) As GrapeCity.Win.MultiRow.HeaderCell

        Dim rsHeader As New GrapeCity.Win.MultiRow.HeaderCell

        ' Spans the three stacked cells of a store column, 21 × 3 = 63 high, so the label covers
        ' the full header height.
        rsHeader.Size = New Size(moAddCellSize.Width, moAddCellSize.Height * 3)
        rsHeader.Location = New Point(piAddPt, 0)
        rsHeader.Value = "合計"
        rsHeader.Style.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter

        Return rsHeader

    End Function

    ''' <summary>
    ''' 各百貨店にて追加する納品数量コントロールを取得
    ''' </summary>
    ''' <param name="piAddPt">追加時の追加地点</param>
    ''' <param name="piIndex">百貨店情報の行数</param>
    ''' <returns>追加コントロール</returns>
    ''' <remarks></remarks>
    Public Function GetNouhinSuryoCell(ByVal piAddPt As Integer, ByVal piIndex As Integer) As Tcl_Txt_Numeric
        ' An integer input cell 100 by 42, named Mrc_NouhinSuryo{i} for lookups and bound to
        ' 納品数量{i}; its Maximum is 99999 and IME is off for numeric entry.
        Dim constKey As String = String.Empty
        Dim oTxtInteger As New Tcl_Txt_Integer

        oTxtInteger.Size = moAddNouhinCellSize
        oTxtInteger.Location = New Point(piAddPt, 0)
        oTxtInteger.Name = CR_納品数量 & piIndex.ToString
        constKey = "納品数量" & piIndex.ToString
        oTxtInteger.DataField = constKey
        'カンマ区切りを表示設定
        oTxtInteger.ThousandsSeparator = True
        'Maxの設定
        oTxtInteger.Maximum = 99999
        oTxtInteger.Style.ImeMode = ImeMode.Off

        Return oTxtInteger

    End Function

    ''' <summary>
    ''' 各百貨店にて追加する納品数量合計表示コントロールを取得
    ''' </summary>
    ''' <param name="piAddPt">追加時の追加地点</param>
    ''' <returns>追加コントロール</returns>
    ''' <remarks></remarks>
    Public Function GetTotalCell(ByVal piAddPt As Integer) As GrapeCity.Win.MultiRow.LabelCell
        ' A label named Mrc_NouhinSuryoToTal with no DataField, starting at "0";
        ' Tbl_Row_CellValueChanged and Btn_NousuInputAll write the row totals into it.
        Dim constKey As String = String.Empty
        Dim oTotalCell As New GrapeCity.Win.MultiRow.LabelCell

        oTotalCell.Size = moAddNouhinCellSize
        oTotalCell.Location = New Point(piAddPt, 0)
        oTotalCell.Style.BackColor = clsSystemConst.C_読み取り専用色
        oTotalCell.Value = "0"
        oTotalCell.Style.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        oTotalCell.Style.Format = "N0"
        oTotalCell.Name = CR_納品数量合計
        ' TabStop off keeps tab movement on the quantity cells.
        oTotalCell.TabStop = False
        Return oTotalCell

    End Function

    ''' <summary>
    ''' 検索対象の品番コードが格納されたデータセットを取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTenHinTbl() As OBDATEC.GV.C10100.dsDao.SQLArgumentDataTable

        ' One argument row per store column in header order, pairing the store GLN with its
        ' selected item-number code; with no stores the table is empty.
        Dim SQLArgumentTbl As OBDATEC.GV.C10100.dsDao.SQLArgumentDataTable = Nothing
        Dim SQLArgument As OBDATEC.GV.C10100.dsDao.SQLArgumentRow = Nothing

        SQLArgumentTbl = New OBDATEC.GV.C10100.dsDao.SQLArgumentDataTable()

        For i As Integer = 0 To mdtHeadSource.TenpoCount - 1
            SQLArgument = SQLArgumentTbl.NewSQLArgumentRow
            SQLArgument.百貨店店舗ＧＬＮ = mdtHeadSource.TenpoVal(i)
            SQLArgument.品番コード = mdtHeadSource.HinVal(i)
            SQLArgumentTbl.AddSQLArgumentRow(SQLArgument)
        Next

        Return SQLArgumentTbl

    End Function

    ''' <summary>
    ''' 品番の初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetHinBetsuDefault()
        ' Applies CsCmbSelectHissu to each store's item-number combo; it has to run after the
        ' template is assigned and bound, because it fetches the cells from row 0 by name.
        Dim iIndex As Integer = 0
        Dim oHeadCmb As GrapeCity.Win.MultiRow.ComboBoxCell = Nothing

        '品番の初期設定
        For iIndex = 0 To mdtHeadSource.TenpoCount - 1

            oHeadCmb = CType(Me.Tbl_Head.Rows(0).Cells(CH_品別番号 & iIndex.ToString), GrapeCity.Win.MultiRow.ComboBoxCell)
            clsMultirowUtil.CsCmbSelectHissu(oHeadCmb)

        Next

    End Sub

    ''' <summary>
    ''' 品別番号・納品場所・店出場所を入れる
    ''' </summary>
    ''' <param name="poHeadSource"></param>
    ''' <remarks></remarks>
    Public Sub SetMiseNouMeisyo(ByVal poHeadSource As dsDao.dtヘッダDataTable)
        ' For each store, copies the display names of the three combos into the header table's
        ' name columns so they go into the model with the codes. It reads the cells of Tbl_Head,
        ' so the table passed in has to match the grid's store columns.
        Dim iIndex As Integer = 0
        Dim sTmp As String = String.Empty

        For iIndex = 0 To poHeadSource.TenpoCount - 1
            'Com値の取得
            sTmp = CType(Tbl_Head.Rows(0)(CH_品別番号 & iIndex.ToString), Tcl_Cmb_Hinbetsu).SelectedHinName
            poHeadSource.Item(0).Item(poHeadSource.HinNmColumn(iIndex)) = sTmp
            sTmp = CType(Tbl_Head.Rows(0)(CH_店出場所 & iIndex.ToString), Tcl_Cmb_Misedashi).SelectedMiseNm
            poHeadSource.Item(0).Item(poHeadSource.MiseNmColumn(iIndex)) = sTmp
            sTmp = CType(Tbl_Head.Rows(0)(CH_納品場所 & iIndex.ToString), Tcl_Cmb_NouhinBasyo).SelectedNouNm
            poHeadSource.Item(0).Item(poHeadSource.NouNmColumn(iIndex)) = sTmp

        Next

    End Sub


#End Region


#Region "商品選択の結果を使用する処理"

    ''' <summary>
    ''' 商品選択ダイアログで選択した商品を受け取る。
    ''' </summary>
    ''' <param name="pTable"></param>
    ''' <remarks></remarks>
    Public Sub ImportSelectedItems(ByVal pTable As OBDATEC.GV.C10100.dsDao.商品選択DataTable)

        ' The first import keeps the dialog's table itself as mdtSelectedItems; later imports copy
        ' each row into it with ImportRow, so selections build up over repeated adds.
        If mdtSelectedItems Is Nothing Then
            mdtSelectedItems = pTable
            Dim oTmpHeadTable = CType(Me.Tbl_Head.DataSource, dsDao.dtヘッダDataTable)
        Else

            For Each row In pTable
                mdtSelectedItems.ImportRow(row)
            Next
        End If

    End Sub

    ''' <summary>
    ''' MultiRowRowのレコードから納品提案デコード行へ値を設定する
    ''' </summary>
    ''' <param name="poGcRow"></param>
    ''' <remarks></remarks>
    Private Function PfGetBindRow(ByVal poGcRow As GrapeCity.Win.MultiRow.Row) As dsDao.dt明細Row
        '行がnull参照か
        If poGcRow Is Nothing Then Return Nothing
        '行にデータがバインドされているか
        If poGcRow.DataBoundItem Is Nothing Then Return Nothing

        ' Returns the typed detail row behind a grid row, or Nothing when the grid row is Nothing
        ' or has no bound item.
        Return CType(CType(poGcRow.DataBoundItem, DataRowView).Row, dsDao.dt明細Row)
    End Function


#End Region

#End Region

    ''' <summary>
    ''' コンボボックスの値が存在しない場合の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tbl_Head_DataError(sender As Object, e As DataErrorEventArgs) Handles Tbl_Head.DataError
        ' Handles only an ArgumentException on a cell that is a delivery-place combo, by clearing
        ' that cell's value.
        Dim oCellName As Tcl_Cmb_NouhinBasyo = Nothing

        If TypeOf e.Exception Is ArgumentException Then

            oCellName = TryCast(Me.Tbl_Head.Rows(0).Cells(e.CellName), Tcl_Cmb_NouhinBasyo)

            If Not oCellName Is Nothing Then
                oCellName.Value = String.Empty
            End If

        End If

    End Sub

    ''' <summary>
    ''' 現在のヘッダー内容から取得対象のテーブルを作る処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get商品選択DataTable() As OBDATEC.GV.C10100.dsDao.商品選択DataTable
        ' 明細行のデータテーブル
        Dim tblMeisai As dsDao.dt明細DataTable = Nothing
        ' Builds the selection table handed to the product dialog: for each store column and each
        ' detail row, a row with company GLN, store GLN and item number from the header, plus
        ' prices and codes found in mdtSelectedItems by part number, JAN code and store GLN. Rows
        ' come out store by store, so 2 stores and 3 detail rows give 6 rows.
        Dim tblRtn As OBDATEC.GV.C10100.dsDao.商品選択DataTable = Nothing
        Dim rowSitentaku As OBDATEC.GV.C10100.dsDao.商品選択Row = Nothing

        Dim iIndex As Integer = 0

        Dim dv As DataView = Nothing

        tblMeisai = TryCast(Me.Tbl_Row.DataSource, dsDao.dt明細DataTable)

        ' Nothing is returned when no detail table is bound, so the dialog gets no earlier
        ' selection.
        If tblMeisai Is Nothing Then Return Nothing

        tblRtn = New OBDATEC.GV.C10100.dsDao.商品選択DataTable

        ' The same view is reused, with its RowFilter replaced for each lookup.
        dv = mdtSelectedItems.DefaultView

        For iIndex = 0 To mdtHeadSource.TenpoCount - 1

            For Each row In tblMeisai

                rowSitentaku = tblRtn.New商品選択Row
                rowSitentaku.百貨店企業ＧＬＮ = mdtHeadSource(0).百貨店企業ＧＬＮ
                rowSitentaku.百貨店店舗ＧＬＮ = mdtHeadSource.TenpoVal(iIndex)
                rowSitentaku.品別番号 = mdtHeadSource.HinVal(iIndex)

                ' 検索キーの指定
                dv.RowFilter = String.Format("{0} = '{1}' AND {2} = '{3}' AND {4} = '{5}' ", _
                                             mdtSelectedItems.取引先型番Column.ColumnName, EscapeFilterValue(row.型番), _
                                             mdtSelectedItems.商品コード_ＧＴＩＮColumn.ColumnName, EscapeFilterValue(row.JANコード), _
                                             mdtSelectedItems.百貨店店舗ＧＬＮColumn.ColumnName, EscapeFilterValue(mdtHeadSource.TenpoVal(iIndex)))

                ' With several matches the last row in the view is used, so a later import of the
                ' same item overrides an earlier one.
                rowSitentaku.原単価 = Decimal.Parse(dv.Item(dv.Count - 1).Item(mdtSelectedItems.原単価Column.ColumnName).ToString)
                rowSitentaku.売単価 = Decimal.Parse(dv.Item(dv.Count - 1).Item(mdtSelectedItems.売単価Column.ColumnName).ToString)
                rowSitentaku.商品コード_ＧＴＩＮ = dv.Item(dv.Count - 1).Item(mdtSelectedItems.商品コード_ＧＴＩＮColumn.ColumnName).ToString
                rowSitentaku.取引先型番 = dv.Item(dv.Count - 1).Item(mdtSelectedItems.取引先型番Column.ColumnName).ToString
                rowSitentaku.百貨店商品コード = dv.Item(dv.Count - 1).Item(mdtSelectedItems.百貨店商品コードColumn.ColumnName).ToString
                rowSitentaku.取引条件コード = dv.Item(dv.Count - 1).Item(mdtSelectedItems.取引条件コードColumn.ColumnName).ToString
                tblRtn.Add商品選択Row(rowSitentaku)

            Next

        Next
        Return tblRtn

    End Function

    ''' <summary>
    ''' RowFilterの文字列リテラル用に値をエスケープする
    ''' </summary>
    ''' <param name="pValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function EscapeFilterValue(ByVal pValue As Object) As String
        ' Doubles single quotes so the value stays inside the quoted RowFilter literal, e.g. O'B
        ' becomes O''B; Nothing becomes an empty string.
        If pValue Is Nothing Then Return String.Empty
        Return pValue.ToString.Replace("'", "''")
    End Function

    ''' <summary>
    ''' 納入希望日変更時における税率一覧の再抽出イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_NounyuKiboubi_MaskInputRejected(sender As Object, e As EventArgs) Handles Txt_NounyuKiboubi.TextChanged
        ' Runs on each change of the delivery-date text. When DecisionTaxRateListChange returns
        ' True for the new and the remembered date, the rate list is reloaded for the new date
        ' with the rate handler detached; if products are listed and the shown rate no longer
        ' matches the buffer, the user either clears the list or gets the old list, rate and date
        ' back.
        Try

            Dim sMsgTemp As String = String.Empty

            ' An empty NoMaskTxt skips all handling.
            If Not String.IsNullOrEmpty(Me.Txt_NounyuKiboubi.NoMaskTxt) Then
                '納入希望日が基準日となった場合のチェック
                If clsAppConfig.DecisionTaxRateListChange(Me.Txt_NounyuKiboubi.Text.ToString, sNounyuDate) Then
                    RemoveHandler Cmb_Zeiritu.SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged
                    Me.Cmb_Zeiritu.SearchList(Me.Txt_NounyuKiboubi.Text.ToString)
                    '一覧情報が削除された際のための処理
                    If Me.Tbl_Row.DataSource Is Nothing Then
                        If IsDate(Me.Txt_NounyuKiboubi.Text.ToString) Then
                            sNounyuDate = Me.Txt_NounyuKiboubi.Text.ToString
                        End If
                        AddHandler Cmb_Zeiritu.SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged
                        Exit Sub
                    End If

                    ' If the reload kept the same shown rate, the listed products stay valid.
                    If mstrZeirituBuffer = Me.Cmb_Zeiritu.Text.ToString Then
                        If IsDate(Me.Txt_NounyuKiboubi.Text.ToString) Then
                            sNounyuDate = Me.Txt_NounyuKiboubi.Text.ToString
                        End If
                        AddHandler Cmb_Zeiritu.SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged
                        Exit Sub
                    End If

                    sMsgTemp = "rQ1015：【Koumoku】選択が変更されました。" & vbCrLf & "追加されている商品は無効となるので、一覧をクリアします。" & vbCrLf & "よろしいですか？"
                    sMsgTemp = sMsgTemp.Replace("Koumoku", "税率")

                    If CsShowQuestionMessage(sMsgTemp, "") = Windows.Forms.DialogResult.OK Then
                        mstrZeirituBuffer = Me.Cmb_Zeiritu.Text.ToString
                        Tbl_Row.DataSource = Nothing
                    Else
                        ' The old list and rate are restored and the old date is written back into
                        ' the field while the rate handler is still detached.
                        Me.Cmb_Zeiritu.SearchList(sNounyuDate)
                        Me.Cmb_Zeiritu.Text = mstrZeirituBuffer
                        '納入希望日変更時におけるイベントキャンセルも兼ねる
                        Me.Txt_NounyuKiboubi.Text = sNounyuDate
                    End If
                    '納入希望日変更イベントに限ってのコンボボックスにてのイベント実行不可時の処理
                    AddHandler Cmb_Zeiritu.SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged
                End If
                '納入希望基準日の再設定
                If IsDate(Me.Txt_NounyuKiboubi.Text.ToString) Then
                    sNounyuDate = Me.Txt_NounyuKiboubi.Text.ToString
                End If
            End If

        Catch ex As Exception
            ' Exceptions are thrown again with a prefixed message instead of being shown; only the
            ' message text of the original is kept.
            Throw New Exception("納入希望日変更イベントにて例外エラー" & vbCrLf & ex.Message)
        End Try
    End Sub
End Class
