' Moves a loaded proposal model onto the slip screen and keeps the header selections and the
' MultiRow grid in step. PsInputModeModify runs a search through clsSearchBus and hands the result
' to PsViewModel. PsViewModel fills the header controls, binds TeianList to MlcR_Denpyou and, for
' the "D" division, prepares the row template from the header keys. The saved header values
' sCompany, sTenpo, sHinbetsu, sZei, sZeiritu and sShiire are compared with the live selections by
' PfCompare. PsReloadMCmb and PsChCmbChange use that comparison to rebuild the template or to ask
' whether to clear the list, and restore the saved values when the user declines. Grid rows carry
' 入力状態区分, where 1 marks a row added on screen and 2 a deleted row, and PsListClear, setRowNumber
' and PfChRecords read it.
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.frmBase
Imports OBDATEC.FW.Logger
Imports OBDATEC.FW.DBUtil
Imports OBDATEC.FW.CustomException
Imports OBDATEC.FW.SystemInfo

Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

    'ADD START ③.3G増築対応・百貨店商品コードの入力制限掛ける対応 2015/06/26
    '***************************************************************
    ''' <summary>百貨店商品コード名</summary>
    Private Const C_百貨店商品コード As String = "Tcl_Cmb_HSyohin"
    ' 伝票最大行数
    ' ユーザーメインモデル
    '***************************************************************
    'ADD   END ③.3G増築対応・百貨店商品コードの入力制限掛ける対応 2015/06/26

    'ADD START ④.納品提案で税率が必須になっていないと登録後検索が掛かり全ての商品が選択できてしまうため 2015/06/30
    '***************************************************************
    '***************************************************************
    'ADD   END ④.納品提案で税率が必須になっていないと登録後検索が掛かり全ての商品が選択できてしまうため 2015/06/30

    ''' <summary>
    ''' 画面にModelの値を設定する。
    ''' </summary>
    ''' <param name="poModel">画面に表示する値</param>
    ''' <remarks></remarks>
    Private Sub PsViewModel(ByVal poModel As ClsMainModel)
        'GLNで直接画面にデータセット

        '会社コンボ
        If String.IsNullOrEmpty(poModel.CompanyGln) = False Then _
            Cmb_Company.SelectedValue = poModel.CompanyGln

        '納品先コンボ
        If String.IsNullOrEmpty(poModel.NounyuusakiGln) = False Then _
            Cmb_Tenpo.SelectedValue = poModel.NounyuusakiGln

        '品別コンボ
        If String.IsNullOrEmpty(poModel.Hinbetsu) = False Then _
            Cmb_Hinbetsu.SelectedValue = poModel.Hinbetsu

        '発注形態コンボ
        If String.IsNullOrEmpty(poModel.HachuKeitai) = False Then _
            Cmb_hachukeitai.SelectedValue = poModel.HachuKeitai

        '発注集約No
        If String.IsNullOrEmpty(poModel.HachuSyuuyakuNo) = False Then _
            Txt_SyuyakuNo.Text = poModel.HachuSyuuyakuNo

        '税区分コンボ
        If String.IsNullOrEmpty(poModel.ZeikuKbn) = False Then _
            Cmb_Zeikbun.SelectedValue = poModel.ZeikuKbn

        '仕入区分コンボ
        If String.IsNullOrEmpty(poModel.ShiireKbn) = False Then _
            Cmb_Siirebun.SelectedValue = poModel.ShiireKbn

        '販売場所コンボ
        If String.IsNullOrEmpty(poModel.HanbaiBasyoCode) = False Then _
            Cmb_Hanbaibasyo.SelectedValue = poModel.HanbaiBasyoCode

        '納品場所コンボ
        If String.IsNullOrEmpty(poModel.DNouhinBasyoGln) = False Then _
            Cmb_Nouhinbasyo.SelectedValue = poModel.DNouhinBasyoGln

        '店出場所コンボ
        If String.IsNullOrEmpty(poModel.MisedashiBasyoCode) = False Then _
            Cmb_Misedashi.SelectedValue = poModel.MisedashiBasyoCode

        '販売場所区分
        If String.IsNullOrEmpty(poModel.HanbaiBasyoKbn) = False Then _
            Cmb_HanbaibasyoKbn.SelectedValue = poModel.HanbaiBasyoKbn

        ' Like the header fields above, each value is applied only when the model holds a
        ' non-empty string, so empty fields leave the control as it was. The two dates are copied
        ' only in Update mode, so in other modes the date boxes keep their current text.
        If mMainModel.InputMode = emSysInputMode.Update Then
            '発注希望日
            If String.IsNullOrEmpty(poModel.HachuKibouDateTxt) = False Then _
                Txt_HattyuDate.Text = poModel.HachuKibouDateTxt
            '納品提案日
            If String.IsNullOrEmpty(poModel.NounyuTeianDateTxt) = False Then _
                Txt_NounyuDate.Text = poModel.NounyuTeianDateTxt
        End If

        '摘要
        If String.IsNullOrEmpty(poModel.HachuMemo) = False Then _
            Txt_Tekiyou.Text = poModel.HachuMemo

        '税率を検索する
        Cmb_Zeiritu.SearchList(Txt_NounyuDate.Text)

        ' The tax rate list was just searched with the delivery date text, so the date must be set
        ' before this step. A model rate is shown only when that list contains it. Otherwise both
        ' the box and sZeiritu are cleared.
        If String.IsNullOrEmpty(poModel.Zeirtisu) = False Then
            '税率存在チェック
            If Me.Cmb_Zeiritu.Items.Contains(poModel.Zeirtisu) Then
                ' sZeiritu holds the saved rate that PfCompare later checks against
                ' Cmb_Zeiritu.Text, so both are set to the same value here.
                Cmb_Zeiritu.Text = poModel.Zeirtisu
                '税率の値を保存する
                sZeiritu = poModel.Zeirtisu
            Else
                'テキストをクリアする。
                Cmb_Zeiritu.Text = String.Empty
                '税率の値を保存する
                sZeiritu = String.Empty
            End If
        Else
            'テキストをクリアする。
            Cmb_Zeiritu.Text = String.Empty
            '税率の値を保存する
            sZeiritu = String.Empty
        End If

        '提案原価金額
        Txt_genkaTotal.Text = poModel.TeianGenkaTotal.ToString("#,##0")

        '提案数量
        Txt_SuryoTotal.Text = poModel.teianSuryouTotal.ToString("#,##0")

        '提案売価金額
        Txt_TeianTotal.Text = poModel.TeianBaikaTotal.ToString("#,##0")


        'マルチヘッダ
        Dim Mtemplate As GrapeCity.Win.MultiRow.Template = Nothing

        'マルチ
        Me.MlcR_Denpyou.DataSource = poModel.TeianList
        ' Adding rows is switched off first and switched back on below only once a template is
        ' ready. A grid without a prepared template therefore offers no new-row line.
        Me.MlcR_Denpyou.AllowUserToAddRows = False

        ' Only the "D" division gets the product-code and trade-condition cells set up and the
        ' per-row unit cost control below.
        If mMainModel.DTKbn = "D" Then
            If Not poModel.TeianList Is Nothing Then
                ' The template is prepared only when a tax division is chosen, because that value
                ' is passed to the product-code cell. Without it, adding rows stays off.
                If Me.Cmb_Zeikbun.SelectedValue IsNot Nothing AndAlso Me.Cmb_Zeikbun.SelectedValue.ToString <> "" Then

                    'マルチのテンプレートを取得
                    Mtemplate = Me.MlcR_Denpyou.Template

                    '***************************************************************
                    '百貨店商品コードLinkにパラメタをセットする
                    CType(Mtemplate.Row.Cells.Item(C_百貨店商品コード), OBDATEC.UserControll.Tcl_Cmb_HSyohin).InitForGyoumu(poModel.CompanyGln, _
                                                                                      poModel.NounyuusakiGln, _
                                                                                      poModel.Hinbetsu, _
                                                                                      poModel.ZeikuKbn)

                    '取引条件コードLinkにパラメタをセットする
                    CType(Mtemplate.Row.Cells.Item(C_取引条件コード), OBDATEC.UserControll.Tcl_Cmb_Trjk).InitBySirKbn(poModel.CompanyGln, _
                                                                          poModel.NounyuusakiGln, _
                                                                          poModel.Hinbetsu, _
                                                                          poModel.ShiireKbn)
                    '***************************************************************

                    '背景色
                    Mtemplate.Row.BackColor = clsSystemConst.C_新規入力色

                    'テンプレートを反映
                    Me.MlcR_Denpyou.Template = Mtemplate

                    ' The template is read, changed and assigned back so the new cell parameters
                    ' and the new-row colour take effect. Adding rows is enabled only after that
                    ' assignment.
                    Me.MlcR_Denpyou.AllowUserToAddRows = True
                End If

                '追加 ⑩.原価手入力対応 2015/08/19 START ----------------------------------------------------------------------------------------------
                Dim ldtGen As dsDao.提案入力DataTable = Nothing
                ' DataSource was set to poModel.TeianList above, so this is the same table that
                ' was just bound.
                ldtGen = CType(Me.MlcR_Denpyou.DataSource, dsDao.提案入力DataTable)

                ' col indexes MlcR_Denpyou.Rows in step with the table rows, so row n of the table
                ' is paired with grid row n.
                Dim col As Integer = 0

                For Each dr As dsDao.提案入力Row In ldtGen

                    '原単価の入力制御
                    If CType(MlcR_Denpyou.Rows(col).Cells.Item(C_取引条件コード), OBDATEC.UserControll.Tcl_Cmb_Trjk).SelectedGenkaInputKbn = "02" Then
                        ' When the trade-condition cell of that grid row reports a
                        ' SelectedGenkaInputKbn of "02", the unit cost cell is locked. Any other
                        ' value leaves it editable.
                        setModeCellEnabled(MlcR_Denpyou.Rows(col).Cells.Item("Txt_MlcR_Gentanka"), False)
                    Else
                        setModeCellEnabled(MlcR_Denpyou.Rows(col).Cells.Item("Txt_MlcR_Gentanka"), True)
                    End If
                    ' The counter advances once per table row, so the grid must hold at least as
                    ' many rows as the table.
                    col = col + 1
                Next
                '追加 ⑩.原価手入力対応 2015/08/19 END   ----------------------------------------------------------------------------------------------
            End If
        ElseIf mMainModel.DTKbn = "D" Then
            Me.MlcR_Denpyou.AllowUserToAddRows = True
        End If
        ' In Update mode the label shows the proposal number of the loaded slip.
        If mMainModel.InputMode = emSysInputMode.Update Then
            Me.Lbl_DenpyouNumber.Text = poModel.NouhinTeianNo
        End If
        ' Colouring is applied last, after every header value and the grid binding are in place.
        Call pfChangeColor()
    End Sub

    ''' <summary>
    ''' テーブルプロパティ設定
    ''' </summary>
    ''' <param name="pDataTable">[IN/OUT]ビューデータモデル</param>
    ''' <remarks></remarks>
    Private Sub PsSetDataTableProperty(ByRef pDataTable As dsDao.提案入力DataTable)
        If mMainModel.DTKbn = "D" Then
        ElseIf mMainModel.DTKbn = "J" Then
        End If
    End Sub
    ''' <summary>
    ''' 初期化[訂正](btn_seiseiクリック時)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsInputModeModify()
        Dim lobjModel As ClsMainModel = Nothing
        Dim lobjSearchSV As clsSearchBus = Nothing
        Try
            '前情報を設定
            lobjModel = MainModel
            ' The current MainModel goes through psSetWSInfo before the search, and the same
            ' object is handed to clsSearchBus.
            psSetWSInfo(lobjModel)

            '*************************************************************************************
            '取得処理
            lobjSearchSV = New clsSearchBus(lobjModel, 1)
            ' CsActionBus runs the search. Its result is then read from lobjSearchSV.Model and
            ' shown by PsViewModel, and only after that does PsDefCheck run, so the checks see the
            ' loaded values.
            lobjSearchSV.CsActionBus()

            '画面にセット
            PsViewModel(lobjSearchSV.Model)

            ' 初期チェック
            PsDefCheck()
        Catch ex As Exception
            ' An exception from the search, the display or the checks is shown as a message, and
            ' the remaining steps are skipped.
            CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the display number into txt_Row for each grid row that PfGetBindRow links to a data
    ''' row. Newly added rows continue the numbering from the row before them.
    ''' </summary>
    Private Sub setRowNumber()
        Dim rowNumber As Integer = 1
        ' irow indexes MlcR_Denpyou.Rows apart from the For Each. It advances only for bound rows
        ' whose state matches one of the four branches below.
        Dim irow As Integer = 0
        For Each gridRow As GrapeCity.Win.MultiRow.Row In MlcR_Denpyou.Rows
            '行の状態
            If Me.PfGetBindRow(gridRow) IsNot Nothing Then

                '行追加の場合
                If MlcR_Denpyou.Rows(irow).Cells("入力状態区分").Value.ToString = (1).ToString Then
                    ' A new row (state 1) takes the running counter, so it gets the number after
                    ' the last row before it.
                    MlcR_Denpyou.Rows(irow).Cells("txt_Row").Value = rowNumber.ToString
                    rowNumber = rowNumber + 1
                    irow = irow + 1
                    '既存行の場合
                ElseIf MlcR_Denpyou.Rows(irow).Cells("入力状態区分").Value.ToString = (0).ToString Then
                    ' Existing rows in states 0, -1 and 2 keep their stored number, and the
                    ' counter continues from it. With stored numbers 1 and 3 followed by a new
                    ' row, the new row gets 4. If the stored text is not a number, TryParse sets
                    ' the counter to 0, so that row shows 0 and the next one gets 1.
                    Int32.TryParse(MlcR_Denpyou.Rows(irow).Cells("txt_Row").Value.ToString, rowNumber)
                    MlcR_Denpyou.Rows(irow).Cells("txt_Row").Value = rowNumber.ToString
                    rowNumber = rowNumber + 1
                    irow = irow + 1

                ElseIf MlcR_Denpyou.Rows(irow).Cells("入力状態区分").Value.ToString = (-1).ToString Then
                    Int32.TryParse(MlcR_Denpyou.Rows(irow).Cells("txt_Row").Value.ToString, rowNumber)
                    MlcR_Denpyou.Rows(irow).Cells("txt_Row").Value = rowNumber.ToString
                    rowNumber = rowNumber + 1
                    irow = irow + 1

                    '行削除の場合
                ElseIf MlcR_Denpyou.Rows(irow).Cells("入力状態区分").Value.ToString = (2).ToString Then
                    ' Deleted rows also keep their stored number and push the counter past it, so
                    ' a following new row never reuses that number.
                    Int32.TryParse(MlcR_Denpyou.Rows(irow).Cells("txt_Row").Value.ToString, rowNumber)
                    MlcR_Denpyou.Rows(irow).Cells("txt_Row").Value = rowNumber.ToString
                    rowNumber = rowNumber + 1
                    irow = irow + 1
                End If
            End If

        Next
    End Sub


    ''' <summary>
    ''' Empties the proposal list in a way an update can still use. Rows entered on screen
    ''' disappear, and rows that came from storage stay in the table marked as deletions.
    ''' </summary>
    Private Sub PsListClear()
        Dim tempDT As dsDao.提案入力DataTable = Nothing
        Dim CurrenRow As List(Of dsDao.提案入力Row) = Nothing
        Try
            ' With nothing bound there is nothing to clear.
            If Me.MlcR_Denpyou.DataSource Is Nothing Then
                Exit Sub
            End If
            tempDT = CType(Me.MlcR_Denpyou.DataSource, dsDao.提案入力DataTable)
            ' Rows to drop are gathered first and removed after the loop, because removing rows
            ' from the table while enumerating it would break the For Each.
            CurrenRow = New List(Of dsDao.提案入力Row)
            For Each Drv As dsDao.提案入力Row In tempDT
                ' Only rows added on screen (state 1) are removed outright. Every other row is set
                ' to state 2 and kept.
                If Drv.入力状態区分 = 1 Then
                    CurrenRow.Add(Drv)
                Else
                    Drv.入力状態区分 = 2
                End If
            Next
            For Each Trv As dsDao.提案入力Row In CurrenRow
                tempDT.Remove提案入力Row(Trv)
            Next
            ' The grid style is refreshed after the state changes so the marked rows are redrawn.
            Call clsMultirowUtil.CsChangeStyle(Me.MlcR_Denpyou)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try

    End Sub
    ''' <summary>マルチ行を更新</summary>
    Private Sub PsReloadMCmb()

        '会社が選択されていない場合
        If Me.Cmb_Company.SelectedValue IsNot Nothing Then

            '会社が選択されていない場合
            If Me.Cmb_Company.SelectedValue.ToString = "" Then
                ' Each header choice is checked in turn, and an empty selection turns off adding
                ' rows and stops. A selection that is Nothing skips every later check and leaves
                ' the grid as it is.
                MlcR_Denpyou.AllowUserToAddRows = False
                Exit Sub
            End If

            '納品先が選択されていない場合
            If Me.Cmb_Tenpo.SelectedValue IsNot Nothing Then

                '納品先が選択されていない場合
                If Me.Cmb_Tenpo.SelectedValue.ToString = "" Then
                    MlcR_Denpyou.AllowUserToAddRows = False
                    Exit Sub
                End If

                '品別が選択されていない場合
                If Me.Cmb_Hinbetsu.SelectedValue IsNot Nothing Then

                    '品別が選択されていない場合
                    If Me.Cmb_Hinbetsu.SelectedValue.ToString = "" Then
                        MlcR_Denpyou.AllowUserToAddRows = False
                        Exit Sub
                    End If

                    '税区分が選択されていない場合
                    If Me.Cmb_Zeikbun.SelectedValue IsNot Nothing Then

                        '税区分が選択されていない場合
                        If Me.Cmb_Zeikbun.SelectedValue.ToString = "" Then
                            MlcR_Denpyou.AllowUserToAddRows = False
                            Exit Sub
                        End If

                        '***************************************************************
                        '税率コードが選択されていない場合

                        If Me.Cmb_Zeiritu.SelectedValue IsNot Nothing Then

                            ' The tax rate is judged by its Text rather than by SelectedValue,
                            ' which matches how PsViewModel sets it and how PfCompare reads it.
                            If Me.Cmb_Zeiritu.Text.ToString = "" Then
                                MlcR_Denpyou.AllowUserToAddRows = False
                                Exit Sub
                            End If

                            '仕入区分が選択されていない場合
                            If Me.Cmb_Siirebun.SelectedValue IsNot Nothing Then

                                '仕入区分が選択されていない場合
                                If Me.Cmb_Siirebun.SelectedValue.ToString = "" Then
                                    MlcR_Denpyou.AllowUserToAddRows = False
                                    Exit Sub
                                End If


                                ' The template is rebuilt only when PfCompare finds a header value
                                ' that differs from the saved one. PfCompare calls ToString on
                                ' several SelectedValue properties, which the non-Nothing checks
                                ' above make safe to call.
                                If PfCompare() Then


                                    Dim Mtemplate As GrapeCity.Win.MultiRow.Template = Nothing
                                    Dim tempDt As dsDao.提案入力DataTable = Nothing
                                    'マルチ
                                    MlcR_Denpyou.AllowUserToAddRows = False

                                    ' Adding rows was just turned off. Only the "D" division turns
                                    ' it back on and gives the template cells the live combo
                                    ' values, while other divisions leave adding rows off.
                                    If mMainModel.DTKbn = "D" Then

                                        MlcR_Denpyou.AllowUserToAddRows = True

                                        'マルチのテンプレートを取得
                                        Mtemplate = Me.MlcR_Denpyou.Template

                                        '***************************************************************
                                        '百貨店商品コードLinkにパラメタをセットする
                                        CType(Mtemplate.Row.Cells.Item(C_百貨店商品コード), OBDATEC.UserControll.Tcl_Cmb_HSyohin).InitForGyoumu(Me.Cmb_Company.SelectedValue.ToString, _
                                                                                                                                           Me.Cmb_Tenpo.SelectedValue.ToString, _
                                                                                                                                           Me.Cmb_Hinbetsu.SelectedValue.ToString, _
                                                                                                                                           Me.Cmb_Zeikbun.SelectedValue.ToString)


                                        ' TabIndex 1 on the product-code cell makes it the first
                                        ' stop in a new row.
                                        CType(Mtemplate.Row.Cells.Item(C_百貨店商品コード), OBDATEC.UserControll.Tcl_Cmb_HSyohin).TabIndex = 1
                                        '取引条件コードLinkにパラメタをセットする
                                        CType(Mtemplate.Row.Cells.Item(C_取引条件コード), OBDATEC.UserControll.Tcl_Cmb_Trjk).InitBySirKbn(Me.Cmb_Company.SelectedValue.ToString, _
                                                                              Me.Cmb_Tenpo.SelectedValue.ToString, _
                                                                              Me.Cmb_Hinbetsu.SelectedValue.ToString, _
                                                                              Me.Cmb_Siirebun.SelectedValue.ToString)
                                        '***************************************************************

                                        'テンプレートを反映
                                        Me.MlcR_Denpyou.Template = Mtemplate

                                    End If
                                    ' In Regist mode a new empty table replaces the bound one,
                                    ' which discards rows entered under the old selection. In
                                    ' other modes the existing rows stay bound.
                                    If mMainModel.InputMode = emSysInputMode.Regist Then

                                        tempDt = New dsDao.提案入力DataTable
                                        MlcR_Denpyou.DataSource = tempDt
                                    End If

                                    Call clsMultirowUtil.CsChangeStyle(Me.MlcR_Denpyou)
                                    If mMainModel.DTKbn = "D" Then
                                    End If
                                End If

                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True as soon as one of six header values differs from its saved copy, checking in
    ''' the order company, delivery point, 品別, tax division, tax rate and 仕入区分. For example, a saved
    ''' sHinbetsu of "10" with the combo now on "20" gives True, and later values are not read.
    ''' </summary>
    Private Function PfCompare() As Boolean

        ' Company and delivery point are compared with SelectedDeptGLN and SelectedTenpoGLN rather
        ' than with SelectedValue.
        If Not sCompany = Me.Cmb_Company.SelectedDeptGLN Then
            PfCompare = True
        ElseIf Not sTenpo = Me.Cmb_Tenpo.SelectedTenpoGLN Then
            PfCompare = True
        ElseIf Not sHinbetsu = Me.Cmb_Hinbetsu.SelectedValue.ToString Then
            PfCompare = True
        ElseIf Not sZei = Me.Cmb_Zeikbun.SelectedValue.ToString Then
            PfCompare = True
            '***************************************************************
        ElseIf Not sZeiritu = Me.Cmb_Zeiritu.Text.ToString Then
            PfCompare = True
            '***************************************************************
        ElseIf Not sShiire = Me.Cmb_Siirebun.SelectedValue.ToString Then
            PfCompare = True
        Else
            PfCompare = False
        End If

        Return PfCompare
    End Function

    ''' <summary>
    ''' Collects the chosen products into mdtSelectedItems. The first call keeps the passed table
    ''' itself, and later calls append copies of their rows to that same table.
    ''' </summary>
    Public Sub ImportSelectedItems(pTable As OBDATEC.GV.C10100.dsDao.商品選択DataTable)
        Dim objCurrentDT As dsDao.提案入力DataTable
        If mdtSelectedItems Is Nothing Then
            '選択された商品情報の先頭行の場合
            mdtSelectedItems = pTable
            objCurrentDT = CType(MlcR_Denpyou.DataSource, dsDao.提案入力DataTable)
        Else
            '2行目以降の商品選択結果の場合

            '選択された商品情報を設定する
            For Each v As OBDATEC.GV.C10100.dsDao.商品選択Row In pTable
                ' DataTable.ImportRow copies each row, keeping its values and row state, into
                ' mdtSelectedItems.
                mdtSelectedItems.ImportRow(v)
            Next
        End If
    End Sub


    ''' <summary>コンボの選択が変更されました。</summary>
    ''' <remarks></remarks>
    Private Sub PsChCmbChange(ByVal psObjName As String, ByVal pstrTargetObj As String)

        '追加⑦*行追加件数制限*2015/07/02 START ----------------------------------------------------------------------------------------------
        Dim ltblTemp As dsDao.提案入力DataTable
        ' i counts the rows that are not deleted. The method reacts to a header change only when
        ' the grid and every combo have a value and PfCompare reports a difference from the saved
        ' selection.
        Dim i As Integer
        Dim sTemp As String
        '追加⑦*行追加件数制限*2015/07/02 END   ----------------------------------------------------------------------------------------------
        Dim strShouhinCode As String

        'マルチとコンボが揃っている場合
        If Me.MlcR_Denpyou.DataSource IsNot Nothing AndAlso Not Cmb_Company.SelectedValue Is Nothing AndAlso Not Cmb_Tenpo.SelectedValue Is Nothing AndAlso _
           Not Cmb_Hinbetsu.SelectedValue Is Nothing AndAlso Not Cmb_Zeikbun.SelectedValue Is Nothing AndAlso Not Cmb_Zeiritu.SelectedValue Is Nothing AndAlso _
            Not Cmb_Siirebun.SelectedValue Is Nothing Then

            ' A change of the tax rate in the "D" division is let through without a prompt. Every
            ' other change is handled below.
            If PfCompare() Then

                '***************************************************************
                If mMainModel.DTKbn = "D" AndAlso pstrTargetObj = C_税率 Then

                Else

                    'マルチに行があり、追加可能チェック
                    If MlcR_Denpyou.Rows.Count = 0 Then
                        ' An empty grid means there is nothing to clear, so no prompt is shown.
                        Exit Sub
                    End If

                    '追加⑦*行追加件数制限*2015/07/02 START ----------------------------------------------------------------------------------------------
                    ltblTemp = CType(MlcR_Denpyou.DataSource, dsDao.提案入力DataTable)
                    i = 0
                    For Each rTemp As dsDao.提案入力Row In ltblTemp
                        '削除行以外を数える
                        If rTemp.入力状態区分 <> 2 Then
                            i += 1
                        End If
                    Next
                    ' When every row is deleted (state 2), nothing remains to lose, so adding rows
                    ' is turned off and no prompt is shown.
                    If i < 1 Then
                        MlcR_Denpyou.AllowUserToAddRows = False
                        Exit Sub
                    End If
                    '追加⑦*行追加件数制限*2015/07/02 END   ----------------------------------------------------------------------------------------------

                    sTemp = String.Empty
                    strShouhinCode = String.Empty

                    ltblTemp = CType(MlcR_Denpyou.DataSource, dsDao.提案入力DataTable)

                    If mMainModel.DTKbn = "D" AndAlso ltblTemp IsNot Nothing AndAlso ltblTemp.Count = 0 AndAlso MlcR_Denpyou.Rows.Count < iMaxCount Then
                        MlcR_Denpyou.AllowUserToAddRows = False
                        Exit Sub
                    End If

                    If ltblTemp IsNot Nothing AndAlso ltblTemp.Count > 0 Then
                        ' The placeholder Koumoku is replaced with the name of the changed item,
                        ' so the prompt names the field the user touched.
                        sTemp = ("rQ1015：【Koumoku】選択が変更されました。" & vbCrLf & "追加されている商品は無効となるので、一覧をクリアします。" & vbCrLf & "よろしいですか？").Replace("Koumoku", psObjName)
                    End If

                    '削除メッセージが設定されている場合
                    If Not String.IsNullOrEmpty(sTemp) Then

                        '「はい」「いいえ」の返却値
                        Select Case Me.CsShowQuestionMessage(sTemp, pstrTargetObj)

                            'OKを選択した場合
                            Case DialogResult.OK
                            ' Any answer other than OK undoes the change by putting the saved
                            ' header values back.
                            Case Else

                                'イベントの一旦無効化処理
                                RemoveHandler Cmb_Company.SelectedIndexChanged, AddressOf Cmb_Company_SelectedIndexChanged
                                ' The handlers are detached before the old values are restored, so
                                ' the restore raises none of these change events and does not
                                ' re-enter this method with a second prompt. They are attached
                                ' again afterwards.
                                RemoveHandler Cmb_Tenpo.SelectedValueChanged, AddressOf Cmb_Tenpo_SelectedValueChanged
                                RemoveHandler Cmb_Hinbetsu.SelectedValueChanged, AddressOf Cmb_Hinbetsu_SelectedIndexChanged
                                RemoveHandler cmb_Zeikbun.SelectedValueChanged, AddressOf Cmb_Zeikbun_SelecteddValueChanged
                                RemoveHandler Cmb_Siirebun.SelectedValueChanged, AddressOf Cmb_Siirebun_SelectedValueChanged
                                RemoveHandler Cmb_Zeiritu.SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged
                                RemoveHandler Txt_NounyuDate.TextChanged, AddressOf Txt_NounyuDate_TextChanged


                                Cmb_Company.SelectedValue = sCompany
                                Cmb_Tenpo.SelectedValue = sTenpo
                                Cmb_Hinbetsu.SelectedValue = sHinbetsu.ToString
                                Cmb_Zeikbun.SelectedValue = sZei.ToString
                                Cmb_Siirebun.SelectedValue = sShiire.ToString
                                ' The tax rate list is searched for the saved delivery date before
                                ' its text is set, so the saved rate is present in the list when
                                ' it is restored.
                                Cmb_Zeiritu.SearchList(sNounyuDate)
                                Cmb_Zeiritu.Text = sZeiritu.ToString
                                Txt_NounyuDate.Text = sNounyuDate

                                'イベントの再設定
                                AddHandler Cmb_Company.SelectedIndexChanged, AddressOf Cmb_Company_SelectedIndexChanged
                                AddHandler Cmb_Tenpo.SelectedValueChanged, AddressOf Cmb_Tenpo_SelectedValueChanged
                                AddHandler Cmb_Hinbetsu.SelectedValueChanged, AddressOf Cmb_Hinbetsu_SelectedIndexChanged
                                AddHandler cmb_Zeikbun.SelectedValueChanged, AddressOf Cmb_Zeikbun_SelecteddValueChanged
                                AddHandler Cmb_Siirebun.SelectedValueChanged, AddressOf Cmb_Siirebun_SelectedValueChanged
                                AddHandler Cmb_Zeiritu.SelectedValueChanged, AddressOf Cmb_Zeiritu_SelectedIndexChanged
                                AddHandler Txt_NounyuDate.TextChanged, AddressOf Txt_NounyuDate_TextChanged

                                ' After a restore, the list and the totals stay untouched.
                                Exit Sub
                        End Select

                        'マルチに行があり、追加不能の場合
                        MlcR_Denpyou.AllowUserToAddRows = False
                        'データをクリアする
                        Txt_SuryoTotal.Text = Nothing
                        ' After an OK answer, adding rows is turned off and the three totals are
                        ' blanked before the list is cleared.
                        Txt_genkaTotal.Text = Nothing
                        Txt_TeianTotal.Text = Nothing
                        ' Outside Update mode, the model's table is emptied and bound again. In
                        ' Update mode, PsListClear keeps rows from storage as deletions instead.
                        If mMainModel.InputMode <> emSysInputMode.Update Then
                            '新規入力の場合
                            mMainModel.TeianList.Clear()
                            ' The quantity column is made non-nullable right after Clear, while
                            ' the table has no row that could break the rule.
                            mMainModel.TeianList.納品提案数量Column.AllowDBNull = False
                            MlcR_Denpyou.DataSource = mMainModel.TeianList
                        Else
                            'マルチをクリアする
                            PsListClear()
                            Exit Sub
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the slip already holds its maximum number of rows that are not deleted.
    ''' </summary>
    Private Function PfChRecords() As Boolean
        Dim iColCount As Integer = 0
        Dim strKari1 As String = String.Empty
        Dim MaxCount As Integer = 0
        Dim strKari2 As Integer = 0
        strKari1 = Cmb_Company.SelectedDenpyoKeisiki
        ' Slip formats "02" and "03" take the company's own maximum row count. Any other format
        ' falls back to C_伝票最大行数.
        If strKari1 = "02" Then
            MaxCount = Cmb_Company.SelectedDenpyoMaxCnt
        ElseIf strKari1 = "03" Then
            MaxCount = Cmb_Company.SelectedDenpyoMaxCnt
        Else
            MaxCount = C_伝票最大行数
        End If


        Dim tempDt As dsDao.提案入力DataTable = CType(MlcR_Denpyou.DataSource, dsDao.提案入力DataTable)

        Dim strTemp As String

        '現在のグリッドの情報を取得する
        For Each gridRow As GrapeCity.Win.MultiRow.Row In MlcR_Denpyou.Rows

            '行の状態
            If Me.PfGetBindRow(gridRow) IsNot Nothing Then

                '値の取得
                strTemp = MlcR_Denpyou.Rows(iColCount).Cells("Txt_ItemName").Value.ToString

                '行削除の場合
                If MlcR_Denpyou.Rows(iColCount).Cells("入力状態区分").Value.ToString = (2).ToString Then
                    iColCount = iColCount + 1
                Else
                    iColCount = iColCount + 1
                    strKari2 = strKari2 + 1
                End If

            End If
        Next
        ' Only bound rows that are not in state 2 count toward the limit. For example, with a
        ' maximum of 6 and six rows of which one is deleted, five are counted and the result is
        ' False.
        If strKari2 >= MaxCount Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
