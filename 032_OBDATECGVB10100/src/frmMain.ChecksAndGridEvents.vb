' Handles validation and grid events for the slip-entry grid MlcR_Denpyou on the main form.
' Editing a cell reruns cost-rate, line-total and slip-total calculations through helpers
' elsewhere in the class, and stops at the first non-empty error message. Leaving a row re-reads
' quantity and unit prices, checks line and slip totals for digit overflow, and cancels the row
' change on error. The check functions return an empty string on success and a message otherwise.
' Behaviour branches on mMainModel.DTKbn ("D" or "J") and on the cost-input kind of the row's
' trade condition: "01" allows direct cost-price entry and "02" requires a selling price.
Imports GrapeCity.Win.MultiRow
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.FW.DBUtil.clsLimitterdDataAdapter

Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase
#Region "メンバー定義" '----------------------------------------------------------------

#End Region


#Region "プロパティ" '-----------------------------------------------------------

#End Region

#Region "Privateメソッド"

    ''' <summary>
    ''' 変更を確認
    ''' </summary>
    ''' <param name="pmOrgModel"></param>
    ''' <param name="pmNewModel"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfChUpdate(ByVal pmOrgModel As ClsMainModel, _
                                ByVal pmNewModel As ClsMainModel) As Boolean
        ' Compares the fifteen listed header fields one at a time and returns True at the first
        ' difference. It returns False only when every listed field matches, so any field not
        ' listed here is never treated as a change.
        If pmNewModel.CompanyGln <> pmOrgModel.CompanyGln Then Return True
        If pmNewModel.NounyuusakiGln <> pmOrgModel.NounyuusakiGln Then Return True
        If pmNewModel.Hinbetsu <> pmOrgModel.Hinbetsu Then Return True
        If pmNewModel.HachuKeitai <> pmOrgModel.HachuKeitai Then Return True
        If pmNewModel.HachuSyuuyakuNo <> pmOrgModel.HachuSyuuyakuNo Then Return True
        If pmNewModel.ZeikuKbn <> pmOrgModel.ZeikuKbn Then Return True
        If pmNewModel.Zeirtisu <> pmOrgModel.Zeirtisu Then Return True
        If pmNewModel.ShiireKbn <> pmOrgModel.ShiireKbn Then Return True
        If pmNewModel.HanbaiBasyoCode <> pmOrgModel.HanbaiBasyoCode Then Return True
        If pmNewModel.DNouhinBasyoGln <> pmOrgModel.DNouhinBasyoGln Then Return True
        If pmNewModel.MisedashiBasyoCode <> pmOrgModel.MisedashiBasyoCode Then Return True
        If pmNewModel.HanbaiBasyoKbn <> pmOrgModel.HanbaiBasyoKbn Then Return True
        If pmNewModel.HachuKibouDateTxt <> pmOrgModel.HachuKibouDateTxt Then Return True
        If pmNewModel.NounyuTeianDateTxt <> pmOrgModel.NounyuTeianDateTxt Then Return True
        If pmNewModel.HachuMemo <> pmOrgModel.HachuMemo Then Return True
        Return False

    End Function
    ''' <summary>
    '''  原価入力区分が2：原価率入力でかつ売単価が 0円の場合には、エラーとする。
    '''  売単価が０円以上を入力してください
    ''' </summary>
    ''' <param name="pintRow"></param>
    ''' <param name="psInputKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfChBaitanka(ByVal pintRow As Integer, _
                                  ByVal psInputKbn As String) As String
        ' Only cost-input kind "02" is checked. Any other kind, including the empty string that
        ' PfGetGenkaInputKbn returns when no trade condition is chosen, passes with an empty
        ' message.
        Dim sMsg As String = String.Empty
        Dim dBaitanka As Decimal
        Dim sInputKbn As String = String.Empty
        dBaitanka = 0

        '原価入力区分が2：原価率入力の場合
        If psInputKbn = "02" Then
            ' TryParse sets dBaitanka to 0 when the cell text is not numeric, so a blank or
            ' invalid selling price counts as zero and fails. Any value below 1 also fails: 0.5 is
            ' rejected, while 1 passes.
            Decimal.TryParse(MlcR_Denpyou.Rows(pintRow).Cells("Txt_MlcR_Baitanka").Value.ToString(), dBaitanka)

            '売単価が1円以上の場合はエラーなし
            If dBaitanka >= 1 Then
                Return sMsg
            End If

            ' Callers treat any non-empty return as an error and cancel the row, so this text is
            ' the only failure result.
            Dim sCNM_E1524 As String = "rE1525：取引条件の原価入力区分が原価率入力の場合は、売単価にゼロは指定できません。"
            sMsg = sCNM_E1524

            Return sMsg
        End If

        Return sMsg
    End Function

    ''' <summary>
    '''金額（数量×単価）が10桁以上になる場合
    '''Ｅ１５１８：金額（数量×単価）が桁あふれします。数量または単価の桁数を確認してください。
    ''' </summary>
    ''' <param name="pdGenka"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfChAmountMeisaiGenka(ByVal pdGenka As Decimal) As String
        Dim sMsg As String = String.Empty
        Dim sTmp As String = String.Empty
        Dim intWk As Decimal

        intWk = 0
        ' Int rounds down before the length test, so fraction digits never count. 123456789.9
        ' becomes 123456789 (9 characters) and passes, while 1234567890 has 10 characters and
        ' fails. A minus sign counts as a character, so -123456789 also fails.
        intWk = Int(pdGenka)

        sTmp = Replace(intWk.ToString, ",", "")
        If sTmp.Length > 9 Then
            sMsg = "rE1526：金額（数量×単価）が桁あふれします。数量または単価の桁数を確認してください。"
            Return sMsg
        End If

        Return sMsg
    End Function

    ''' <summary>
    '''金額（数量×単価）が10桁以上になる場合
    '''Ｅ１５１８：金額（数量×単価）が桁あふれします。数量または単価の桁数を確認してください。
    ''' </summary>
    ''' <param name="pdBaika"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfChAmountMeisaiBaika(ByVal pdBaika As Decimal) As String
        Dim sMsg As String = String.Empty
        Dim sTmp As String = String.Empty
        Dim intWk As Decimal

        intWk = 0
        ' Applies the same rule as the cost-amount check, here to quantity times selling price.
        ' Because Int floors before counting, only the integer part and any sign count toward the
        ' 9-character limit.
        intWk = Int(pdBaika)

        sTmp = Replace(intWk.ToString, ",", "")
        If sTmp.Length > 9 Then
            sMsg = "rE1526：金額（数量×単価）が桁あふれします。数量または単価の桁数を確認してください。"
            Return sMsg
        End If

        Return sMsg
    End Function
    ''' <summary>
    '''画面上の伝票内合計において11桁以上が設定される場合
    '''Ｅ１５１９：金額の伝票内合計が桁あふれします。この明細行の追加は出来ません。
    ''' </summary>
    ''' <param name="pdGenkaTotal"></param>
    ''' <param name="pdBaikaTotal"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfChAmountTotal(ByVal pdBaikaTotal As String, _
                                     ByVal pdGenkaTotal As String, _
                                     ByVal pdSuryoTotal As String) As String
        Dim sMsg As String = String.Empty
        Dim sTmpBaika As String = String.Empty
        Dim sTmpGenka As String = String.Empty
        Dim sTmpSuryo As String = String.Empty

        ' Parameters arrive as already-formatted strings; RowValidating passes Int-truncated
        ' values. Amount totals may have at most 10 characters and the quantity total at most 6.
        ' The checks run in order and each one overwrites sMsg, so when an amount and the quantity
        ' both overflow, the quantity message rE1529 is returned. Example: a selling total of
        ' 12345678901 (11 characters) gives rE1527, but adding a quantity total of 1234567
        ' replaces it with rE1529.
        sTmpBaika = Replace(pdBaikaTotal, ",", "")
        sTmpGenka = Replace(pdGenkaTotal, ",", "")
        sTmpSuryo = Replace(pdSuryoTotal, ",", "")

        If sTmpBaika.Length > 10 Then
            sMsg = "rE1527：金額の伝票内合計が桁あふれします。この明細行の追加は出来ません。"
        End If
        If sTmpGenka.Length > 10 Then
            sMsg = "rE1527：金額の伝票内合計が桁あふれします。この明細行の追加は出来ません。"
        End If
        If sTmpSuryo.Length > 6 Then
            sMsg = "rE1529：数量の伝票内合計が桁あふれします。明細の数量を確認してください。" & vbCrLf & _
                   "誤りが無い場合は、桁あふれしないように明細行を削除してください。"
        End If

        Return sMsg
    End Function

    ''' <summary>
    ''' 原単価が桁あふれする場合
    ''' Ｅ１５３０：原単価が桁あふれします。売単価を確認してください。
    ''' </summary>
    ''' <param name="pdGentanka"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfChGentanka(ByVal pdGentanka As Decimal) As String
        Dim sMsg As String = String.Empty
        Dim sTmp As String = String.Empty

        ' There is no truncation here, so the decimal point and fraction digits count toward the
        ' 8-character limit. 1234.567 (8 characters) passes, but 12345.678 (9) fails.
        ' Decimal.ToString keeps trailing zeros of the value's scale, so 100.00 counts as 6
        ' characters.
        sTmp = Replace(pdGentanka.ToString, ",", "")

        If sTmp.Length > 8 Then
            sMsg = "rE1530：原単価が桁あふれします。売単価を確認してください。"
            Return sMsg
        End If

        Return sMsg
    End Function

    ''' <summary>
    ''' 原価入力区分取得
    ''' </summary>
    ''' <param name="pintRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfGetGenkaInputKbn(ByVal pintRow As Integer) As String
        Dim strKbn As String = String.Empty
        Dim cmbTrjk As OBDATEC.UserControll.Tcl_Cmb_Trjk = Nothing

        ' The trade-condition cell is cast directly to Tcl_Cmb_Trjk, so a different cell type
        ' throws. A DBNull value (nothing chosen) gives an empty kind; otherwise the combo's
        ' SelectedGenkaInputKbn is returned, such as "01" or "02".
        cmbTrjk = DirectCast(MlcR_Denpyou.Rows(pintRow).Cells(C_取引条件コード), UserControll.Tcl_Cmb_Trjk)

        If IsDBNull(cmbTrjk.Value) Then
            strKbn = String.Empty
        Else
            strKbn = cmbTrjk.SelectedGenkaInputKbn
        End If

        Return strKbn

    End Function

    ''' <summary>
    ''' 原単価セルを読取専用にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetRowReadOnly()
        ' Only rows with a bound data row are changed. The new-row placeholder has no
        ' DataBoundItem and keeps its current read-only state.
        For Each oRow As Row In MlcR_Denpyou.Rows
            If (PfGetBindRow(oRow) Is Nothing) = False Then

                'ReadOnly にする
                clsMultirowUtil.CsSetReadOnly(oRow.Cells("Txt_MlcR_Gentanka"), True)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 選択チェックボックスを有効にする　その他はロスト時に行われる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PsDefCheck()
        ' intDefChRow counts the bound rows seen so far, and that count is used as the row index.
        ' The result is that the first n grid rows get their selection cell enabled, where n is
        ' the number of bound rows.
        Dim intDefChRow As Integer = 0
        For Each oRow As Row In MlcR_Denpyou.Rows
            If (PfGetBindRow(oRow) Is Nothing) = False Then
                MlcR_Denpyou.Rows(intDefChRow).Item(C_選択).Enabled = True
                intDefChRow = intDefChRow + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' 編集行のDataRowを返します。
    ''' </summary>
    ''' <param name="poGcRow">対象のGCRow</param>
    ''' <returns>行のDataRow</returns>
    ''' <remarks></remarks>
    Private Function PfGetBindRow(poGcRow As Row) As dsDao.提案入力Row
        ' Returns Nothing for a missing row or an unbound row such as the new-row placeholder, and
        ' callers use this to skip such rows. Otherwise the DataRowView is unwrapped to the typed
        ' 提案入力 row, which assumes the grid is bound to that table.
        If poGcRow Is Nothing Then
            Return Nothing
        End If
        If poGcRow.DataBoundItem Is Nothing Then
            Return Nothing
        End If
        Return DirectCast(DirectCast(poGcRow.DataBoundItem, System.Data.DataRowView).Row, dsDao.提案入力Row)
    End Function

    ''' <summary>
    ''' セルを入力可にいろいろ設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setCellEnabled(ByRef poCell As GrapeCity.Win.MultiRow.Cell, pbEnabled As Boolean)
        ' Differs from setModeCellEnabled only in the enabled background colour (the update colour
        ' here). The disabled state paints the cell grey (224,224,224) and makes it both read-only
        ' and non-selectable, so keyboard focus skips it.
        If pbEnabled Then
            poCell.Style.BackColor = OBDATEC.FW.SystemInfo.clsSystemConst.C_更新色
            poCell.ReadOnly = False
            poCell.Selectable = True
        Else
            poCell.Style.BackColor = Color.FromArgb(224, 224, 224)
            poCell.ReadOnly = True
            poCell.Selectable = False
        End If
    End Sub

    ''' <summary>
    ''' セルを入力可にいろいろ設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setModeCellEnabled(ByRef poCell As GrapeCity.Win.MultiRow.Cell, pbEnabled As Boolean)
        ' Same as setCellEnabled, except that an enabled cell gets the default colour instead of
        ' the update colour.
        If pbEnabled Then
            poCell.Style.BackColor = OBDATEC.FW.SystemInfo.clsSystemConst.C_デフォルト色
            poCell.ReadOnly = False
            poCell.Selectable = True
        Else
            poCell.Style.BackColor = Color.FromArgb(224, 224, 224)
            poCell.ReadOnly = True
            poCell.Selectable = False
        End If
    End Sub
    ''' <summary>
    ''' Builds a product-selection table from the grid's data, one output row per data row whose
    ''' 入力状態区分 is not 2; pfChangeColor hides rows with status 2. Company GLN, store GLN and
    ''' item-category code come from the header combos and are repeated on every output row. The
    ''' function returns Nothing when there is no bound table or it has no rows, and returns an
    ''' empty table when every row has status 2.
    ''' </summary>
    Private Function Get商品選択DataTable() As OBDATEC.GV.C10100.dsDao.商品選択DataTable
        Dim tblOut As OBDATEC.GV.C10100.dsDao.商品選択DataTable = Nothing
        Dim pmWkDataTable As dsDao.提案入力DataTable = Nothing    '画面テーブルデータ
        Dim pmWk商品選択Row As OBDATEC.GV.C10100.dsDao.商品選択Row = Nothing
        Dim dWkGentanka As Decimal = 0
        Dim dWkBaitanka As Decimal = 0
        Dim dr As dsDao.提案入力Row

        ' 画面内容を取得する
        pmWkDataTable = TryCast(MlcR_Denpyou.DataSource, dsDao.提案入力DataTable)

        If pmWkDataTable Is Nothing OrElse pmWkDataTable.Count = 0 Then
            Return Nothing
        End If

        tblOut = New OBDATEC.GV.C10100.dsDao.商品選択DataTable()

        For Each dr In pmWkDataTable
            If dr.入力状態区分 <> 2 Then
                pmWk商品選択Row = tblOut.New商品選択Row()
                pmWk商品選択Row.百貨店企業ＧＬＮ = Cmb_Company.SelectedDeptGLN
                pmWk商品選択Row.百貨店店舗ＧＬＮ = Cmb_Tenpo.SelectedTenpoGLN
                pmWk商品選択Row.品別番号 = Cmb_Hinbetsu.SelectedHinCd

                ' TryParse resets dWkGentanka and dWkBaitanka to 0 whenever parsing fails. A value
                ' from the previous row therefore never carries over, and an unparseable price
                ' becomes 0.
                Decimal.TryParse(dr.原単価.ToString(), dWkGentanka)
                pmWk商品選択Row.原単価 = dWkGentanka
                Decimal.TryParse(dr.売単価.ToString(), dWkBaitanka)
                pmWk商品選択Row.売単価 = dWkBaitanka

                pmWk商品選択Row.商品コード_ＧＴＩＮ = dr.ＪＡＮ.ToString()
                ''2013/02/28 ヘルプデスク73015対応 Start
                pmWk商品選択Row.取引先型番 = dr.表示用_型番.ToString()
                ''2013/02/28 ヘルプデスク73015対応 End
                pmWk商品選択Row.百貨店商品コード = dr.百貨店商品コード.ToString()
                ' The trade-condition code is copied as-is, with no string conversion, unlike the
                ' other columns. Each finished row is added to tblOut immediately.
                pmWk商品選択Row.取引条件コード = dr.取引条件コード
                tblOut.Add商品選択Row(pmWk商品選択Row)
            End If
        Next

        Return tblOut
    End Function

    ''' <summary>
    ''' 色変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub pfChangeColor()
        ' Walks every bound row and styles it by 入力状態区分: -1 gets the default colour, 2 is hidden,
        ' and 0 or 1 get the new-input colour. In "D" mode, status 0 and 1 rows also have their
        ' cost-unit-price cell enabled only when the trade condition's cost-input kind is "01".
        ' Rows with a DBNull status, or any other status value, are left unchanged.
        Dim objStatuscd As Object = Nothing
        Dim CellKbn As Integer = 0
        Dim dataTorClJObj As OBDATEC.UserControll.Tcl_Cmb_Trjk = Nothing
        Dim GKbni As String = String.Empty
        For Each objRow As Row In MlcR_Denpyou.Rows
            If objRow.DataBoundItem IsNot Nothing Then
                objStatuscd = DirectCast(objRow.DataBoundItem, System.Data.DataRowView)("入力状態区分")
                If objStatuscd IsNot Nothing Then
                    If Not IsDBNull(objStatuscd) Then
                        If mMainModel.DTKbn = "D" Then
                            ' GKbni is refreshed only in "D" mode, which is also the only mode in
                            ' which the cases below read it. A DBNull combo value yields an empty
                            ' kind, so the cost cell gets disabled.
                            dataTorClJObj = DirectCast(MlcR_Denpyou.Rows(objRow.Index).Cells(C_取引条件コード), UserControll.Tcl_Cmb_Trjk)
                            If IsDBNull(dataTorClJObj.Value) Then
                                GKbni = String.Empty
                            Else
                                GKbni = dataTorClJObj.SelectedGenkaInputKbn
                            End If
                        End If
                        '入力状態区分から選択するカラーを取得し、設定
                        Integer.TryParse(objStatuscd.ToString(), CellKbn)
                        ' Integer.TryParse leaves CellKbn at 0 when the status text is not an
                        ' integer, so such a row is styled as status 0.
                        Select Case CellKbn
                            Case -1
                                objRow.BackColor = OBDATEC.FW.SystemInfo.clsSystemConst.C_デフォルト色
                            Case 2
                                objRow.Visible = False
                            Case 1
                                objRow.BackColor = OBDATEC.FW.SystemInfo.clsSystemConst.C_新規入力色
                                If mMainModel.DTKbn = "D" Then
                                    If GKbni IsNot String.Empty Then
                                        If GKbni = "01" Then
                                            setCellEnabled(MlcR_Denpyou.Rows(objRow.Index).Cells("Txt_MlcR_Gentanka"), True)
                                        Else
                                            setCellEnabled(MlcR_Denpyou.Rows(objRow.Index).Cells("Txt_MlcR_Gentanka"), False)
                                        End If
                                    Else
                                        setCellEnabled(MlcR_Denpyou.Rows(objRow.Index).Cells("Txt_MlcR_Gentanka"), False)

                                    End If
                                End If
                            Case 0
                                objRow.BackColor = OBDATEC.FW.SystemInfo.clsSystemConst.C_新規入力色
                                If mMainModel.DTKbn = "D" Then
                                    If GKbni IsNot String.Empty Then
                                        If GKbni = "01" Then
                                            setCellEnabled(MlcR_Denpyou.Rows(objRow.Index).Cells("Txt_MlcR_Gentanka"), True)
                                        Else
                                            setCellEnabled(MlcR_Denpyou.Rows(objRow.Index).Cells("Txt_MlcR_Gentanka"), False)

                                        End If
                                    Else
                                        setCellEnabled(MlcR_Denpyou.Rows(objRow.Index).Cells("Txt_MlcR_Gentanka"), False)
                                    End If
                                End If
                        End Select
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' 納品提案番号の枝番を取得し、ラベルに設定
    ''' </summary>
    ''' <param name="Denpyou"></param>
    ''' <remarks></remarks>
    Private Sub NouhinTeianControl(Denpyou As String)
        ' Skipped entirely on the input-completion screen, where the labels keep whatever state
        ' they already have. When sCompany equals a particular GLN constant from clsCommonUtil,
        ' the labels are shown and filled with the branch number that Cf_納品提案番号枝番取得 derives from
        ' the selected company GLN and the given slip number. For any other company the labels are
        ' hidden and cleared.
        If mMainModel.InputMode <> OBDATEC.FW.SystemInfo.Functions.NyuuryoKanryouGamen Then
            If sCompany = clsCommonUtil.そごう西武ＧＬＮ Then
                Lbl_DenpyouNTitle.Visible = True
                Lbl_DenpyouNumber.Visible = True
                Lbl_DenpyouNumber.Text = clsCommonUtil.Cf_納品提案番号枝番取得(Cmb_Company.SelectedDeptGLN.ToString(), Denpyou)
            Else
                Lbl_DenpyouNTitle.Visible = False
                Lbl_DenpyouNumber.Visible = False
                Lbl_DenpyouNumber.Text = String.Empty
            End If
        End If
    End Sub
#End Region

#Region "イベント制御"
    ''' <summary>
    ''' セルに値を設定されたとき発生します。
    ''' 数量・原単価のドロップされた値に応じて再計算します。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub MlcR_DenpyouCellValueChanged(sender As Object, e As CellEventArgs) Handles MlcR_Denpyou.CellValueChanged
        ' Runs in two stages. First, edits to quantity, selling price or trade condition
        ' recalculate the cost rate (in "D" mode only), the selling total, the cost total and the
        ' slip totals, in that order. Each helper reports through the shared ByRef msg, and the
        ' first non-empty message is shown and ends the handler. That exit also skips the status
        ' and style updates further down. Second, for the bound row, the handler renumbers branch
        ' numbers and advances 入力状態区分.
        Dim dRowData As dsDao.提案入力Row = Nothing     ' 行のデータ
        Dim sGKbn As String = String.Empty
        dRowData = Nothing
        Dim msg As String = String.Empty
        Try
            If e.CellName = "Txt_MlcR_Suryo" Or
               e.CellName = "Txt_MlcR_Baitanka" Or
               e.CellName = C_取引条件コード Then
                '納品メニューの場合
                If MainModel.DTKbn = "D" Then
                    Call PfUpdateGenkaRitsu(e.RowIndex, msg)
                    If String.IsNullOrEmpty(msg) = False Then
                        Call CsShowErrMessage(msg, String.Empty)
                        Exit Sub
                    End If
                End If

                Call PfUpdateBaikaTotal(e.RowIndex, msg)
                If String.IsNullOrEmpty(msg) = False Then
                    Call CsShowErrMessage(msg, String.Empty)
                    Exit Sub
                End If

                If mMainModel.DTKbn = "J" Then

                    Call PfUpdateGenkaTotal(e.RowIndex, msg)
                    If String.IsNullOrEmpty(msg) = False Then
                        Call CsShowErrMessage(msg, String.Empty)
                        Exit Sub
                    End If
                Else

                    Call PfUpdateGenkaTotal(e.RowIndex, msg)
                    If String.IsNullOrEmpty(msg) = False Then
                        Call CsShowErrMessage(msg, String.Empty)
                        Exit Sub
                    End If
                End If

                Call PsSetTotal(msg)
                If String.IsNullOrEmpty(msg) = False Then
                    Call CsShowErrMessage(msg, String.Empty)
                    Exit Sub
                End If
            End If
            ' A cost-unit-price edit triggers recalculation only for cost-input kind "01", the
            ' only kind for which pfChangeColor makes that cell editable. A cost-price edit does
            ' not recompute the selling total.
            If e.CellName = "Txt_MlcR_Gentanka" Then
                sGKbn = PfGetGenkaInputKbn(e.RowIndex)

                If sGKbn = "01" Then
                    '納品メニューの場合
                    If MainModel.DTKbn = "D" Then
                        Call PfUpdateGenkaRitsu(e.RowIndex, msg)
                        If String.IsNullOrEmpty(msg) = False Then
                            Call CsShowErrMessage(msg, String.Empty)
                            Exit Sub
                        End If
                    End If

                    Call PfUpdateGenkaTotal(e.RowIndex, msg)
                    If String.IsNullOrEmpty(msg) = False Then
                        Call CsShowErrMessage(msg, String.Empty)
                        Exit Sub
                    End If

                    Call PsSetTotal(msg)
                    If String.IsNullOrEmpty(msg) = False Then
                        Call CsShowErrMessage(msg, String.Empty)
                        Exit Sub
                    End If
                End If
            End If

            ' Clears mCellNm once the recalculation stage has finished without an error.
            mCellNm = String.Empty

            ' Unbound rows and rows with a null status stop here, so the placeholder row never has
            ' its status or style changed.
            dRowData = PfGetBindRow(MlcR_Denpyou.Rows(e.RowIndex))
            If dRowData Is Nothing Then
                Exit Sub
            End If
            If dRowData.Is入力状態区分Null Then
                Exit Sub
            End If

            ' Toggling the selection checkbox does not count as editing the row, so its status
            ' stays unchanged.
            If e.CellName = C_選択 Then
                Exit Sub
            End If

            ' A row-number cell edit ends the handler in "D" mode or on the completion screen. In
            ' any other case it continues to the status update below.
            If e.CellName = "txt_Row" Then
                If mMainModel.DTKbn = "D" Then
                    Exit Sub
                Else

                    If mMainModel.InputMode = FW.SystemInfo.Functions.NyuuryoKanryouGamen Then
                        Exit Sub
                    End If
                End If
            End If

            '納品提案番号枝番設定
            If e.CellName = C_取引条件コード Then
                ' Branch numbers depend on the trade condition, the store product code and the
                ' quantity, so a change to any of these three cells calls setRowNumber.
                Call setRowNumber()
            End If

            '納品提案番号枝番設定
            If e.CellName = C_百貨店商品コード Then
                Call setRowNumber()
            End If

            '納品提案番号枝番設定
            If e.CellName = "Txt_MlcR_Suryo" Then
                Call setRowNumber()
            End If

            '新規行の編集の場合(このメソッドは、行変更時にも処理されるため)
            If dRowData.入力状態区分 = -1 Then
                dRowData.入力状態区分 = 0
                clsMultirowUtil.CsChangeStyle(MlcR_Denpyou)
                m入力状態区分 = 0
            End If
            '色変更：行のスタイルを変更
            If dRowData.入力状態区分 <> -1 Then
                clsMultirowUtil.CsChangeStyle(MlcR_Denpyou)
            End If
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub


    ''' <summary>
    ''' ロストフォーカス時に発生する
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub MlcR_Denpyou_RowValidating(sender As Object, e As CellCancelEventArgs) Handles MlcR_Denpyou.RowValidating
        ' Checks run in this order: binding errors, the selling price for kind "02" ("D" mode
        ' only), line amount overflow for selling then cost, and slip total overflow. Any failure
        ' shows its message and sets e.Cancel, so focus stays on the row. The selection checkbox
        ' is disabled partway through; RowValidated enables it again.
        Try
            Dim messege As String = String.Empty
            Dim dtHinKbn As String = String.Empty
            Dim dSuryo As Decimal = 0   '数量
            Dim dGentanka As Decimal = 0   '原単価
            Dim dBaitanka As Decimal = 0   '売単価
            Dim dKingaku As Decimal = 0   '金額
            Dim dSuryoTotal As Decimal = 0   '総数量
            Dim dBaikaTotal As Decimal = 0   '総売単価
            Dim dGentankaTotal As Decimal = 0   '総原単価
            Dim dtWork As dsDao.提案入力DataTable = Nothing
            Dim dzkInputKbn As String = String.Empty

            '検証前の状態を保持しておく。
            dtWork = DirectCast(MlcR_Denpyou.DataSource, dsDao.提案入力DataTable).Copy()

            ' 無効な行情報を取得する
            messege = clsMultirowUtil.CheckErrBindingSource(MlcR_Denpyou.Rows(e.RowIndex))
            ' A binding-level error found for the row cancels validation before any amounts are
            ' read.
            If String.IsNullOrEmpty(messege) = False Then
                Call CsShowErrMessage(messege, String.Empty)
                e.Cancel = True
                Exit Sub
            End If

            ' The selling-price-required rule applies only in "D" mode, using the row's cost-input
            ' kind.
            If mMainModel.DTKbn = "D" Then
                dzkInputKbn = PfGetGenkaInputKbn(e.RowIndex)
                messege = PfChBaitanka(e.RowIndex, dzkInputKbn)

                If String.IsNullOrEmpty(messege) = False Then
                    Call CsShowErrMessage(messege, String.Empty)
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            '選択チェックボックスの入力不可化
            MlcR_Denpyou.Rows(e.RowIndex).Cells(C_選択).Enabled = False

            '数量取得
            Decimal.TryParse(Convert.ToString(MlcR_Denpyou.Rows(e.RowIndex).Cells("Txt_MlcR_Suryo").Value), dSuryo)

            '原単価取得
            Decimal.TryParse(Convert.ToString(MlcR_Denpyou.Rows(e.RowIndex).Cells("Txt_MlcR_Gentanka").Value), dGentanka)

            '売単価取得
            Decimal.TryParse(Convert.ToString(MlcR_Denpyou.Rows(e.RowIndex).Cells("Txt_MlcR_Baitanka").Value), dBaitanka)

            '金額(原単価)計算
            dKingaku = dSuryo * dGentanka
            '11/24追加
            dKingaku = Int(dKingaku)

            '小計計算
            Dim dBaikaMeisai As Decimal = dSuryo * dBaitanka

            '金額(売単価)計算 
            messege = PfChAmountMeisaiBaika(dBaikaMeisai)
            ' The selling amount is passed untruncated; the check function floors it itself.
            ' Example: quantity 1000 × selling price 1234567.8 = 1234567800, which has 10 digits
            ' and is rejected. The cost amount was already floored: quantity 3 × cost 333.335 =
            ' 1000.005 becomes 1000.
            If String.IsNullOrEmpty(messege) = False Then
                Call CsShowErrMessage(messege, String.Empty)
                e.Cancel = True
                Exit Sub
            End If

            '金額(原単価)計算 
            messege = PfChAmountMeisaiGenka(dKingaku)
            ' The cost amount is checked only after the selling amount passes, so a row
            ' overflowing on both sides shows the selling-side error first.
            If String.IsNullOrEmpty(messege) = False Then
                Call CsShowErrMessage(messege, String.Empty)
                e.Cancel = True
                Exit Sub
            End If
            ' PsCalcTotal is given the three total variables; the lines that follow floor and
            ' check them.
            PsCalcTotal(dBaikaTotal, dGentankaTotal, dSuryoTotal)

            Dim OutSuryoTotal As Decimal = 0
            Dim OutBaikaTotal As Decimal = 0
            Dim OutGentankaTotal As Decimal = 0

            ' Int floors each total before ToString, so fraction digits never count toward the
            ' length limits. A selling total of 9999999999.5 becomes 9999999999 (10 characters)
            ' and passes, while 10000000000 fails. A quantity total of 123456.7 becomes 123456 (6
            ' characters) and passes.
            OutBaikaTotal = Int(dBaikaTotal)
            OutGentankaTotal = Int(dGentankaTotal)
            OutSuryoTotal = Int(dSuryoTotal)


            '総原価総売価計算
            messege = PfChAmountTotal(OutBaikaTotal.ToString(), _
                                      OutGentankaTotal.ToString(), _
                                      OutSuryoTotal.ToString())
            ' Any total overflow cancels leaving the row.
            If String.IsNullOrEmpty(messege) = False Then
                Call CsShowErrMessage(messege, String.Empty)
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            ' An exception is reported but does not set e.Cancel, so the row change goes ahead.
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' ロストフォーカス完了時に発生する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MlcR_Denpyou_RowValidated(sender As Object, e As CellEventArgs) Handles MlcR_Denpyou.RowValidated
        Try
            ' The new-row placeholder is skipped. Every other row gets back the selection checkbox
            ' that RowValidating disabled.
            If (MlcR_Denpyou.Rows(e.RowIndex).IsNewRow) Then
                Exit Sub
            End If
            '選択チェックボックスの入力可化
            MlcR_Denpyou.Rows(e.RowIndex).Item(C_選択).Enabled = True
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' マルチロウからデータが削除されたときイベント
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub MlcR_Denpyou_RowsRemoved(sender As Object, e As RowsRemovedEventArgs) Handles MlcR_Denpyou.RowsRemoved
        ' After a deletion, the header totals are recomputed and branch numbers renumbered. Then,
        ' outside "J" mode and with a data source plus a non-empty company and store, adding rows
        ' is blocked if the item category, tax kind or purchase kind is an empty string, or if
        ' PfChRecords returns True; otherwise it is allowed. If any of those combos has a
        ' SelectedValue of Nothing, AllowUserToAddRows keeps its current value.
        Dim sMessage As String = String.Empty

        ' 発注伝票タイトル部の合計を再計算
        Call PsSetTotal(sMessage)

        '納品提案番号枝番設定
        Call setRowNumber()

        If Not MlcR_Denpyou.DataSource Is Nothing Then
            If mMainModel.DTKbn <> "J" Then
                If Not Cmb_Company.SelectedValue Is Nothing AndAlso Cmb_Company.SelectedValue.ToString <> "" Then
                    If Not Cmb_Tenpo.SelectedValue Is Nothing AndAlso Cmb_Tenpo.SelectedValue.ToString <> "" Then
                        If Not Cmb_Hinbetsu.SelectedValue Is Nothing Then
                            If Cmb_Hinbetsu.SelectedValue.ToString = "" Then
                                MlcR_Denpyou.AllowUserToAddRows = False
                                Exit Sub
                            End If

                            If Not Cmb_Zeikbun.SelectedValue Is Nothing Then
                                If Cmb_Zeikbun.SelectedValue.ToString = "" Then
                                    MlcR_Denpyou.AllowUserToAddRows = False
                                    Exit Sub
                                End If

                                If Not Cmb_Siirebun.SelectedValue Is Nothing Then
                                    If Cmb_Siirebun.SelectedValue.ToString = "" Then
                                        MlcR_Denpyou.AllowUserToAddRows = False
                                        Exit Sub
                                    End If

                                    If PfChRecords() = True Then
                                        MlcR_Denpyou.AllowUserToAddRows = False
                                        Exit Sub
                                    Else
                                        MlcR_Denpyou.AllowUserToAddRows = True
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
    ''' 新しい行が追加されたとき発生します。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub MlcR_Denpyou_RowsAdding(sender As Object, e As RowsAddingEventArgs) Handles MlcR_Denpyou.RowsAdding
        ' Only "J" mode limits rows here. IsOverDenpyoNum receives the table, the key and price
        ' columns, and the company's slip format, maximum line count and grouping method. If it
        ' reports an overflow, the message shows the maximum line count in place of GYO and the
        ' new row is cancelled.
        Try
            Dim ds As dsDao.提案入力DataTable = Nothing
            Dim strMsg As String = String.Empty
            Dim Denpyou As String = String.Empty

            'データテーブルの取得
            ds = DirectCast(MlcR_Denpyou.DataSource, dsDao.提案入力DataTable)

            ' DirectCast yields Nothing when the grid has no data source, and in that case adding
            ' is not checked at all.
            If ds Is Nothing Then
                Exit Sub
            End If
            If mMainModel.DTKbn = "J" Then
                Dim MyOverFlag As Boolean
                If clsCommonUtil.IsOverDenpyoNum(ds, MlcR_Denpyou.DataSource, ds.百貨店商品コードColumn, ds.取引条件コードColumn, ds.原単価Column, ds.売単価Column, oDeptInfo.GetDenpyoKeisiki(Cmb_Company.SelectedDeptGLN), oDeptInfo.GetDenpyoMaxCnt(Cmb_Company.SelectedDeptGLN), oDeptInfo.GetDenpyoSyuyakuHouhou(Cmb_Company.SelectedDeptGLN), "D") Then
                    MyOverFlag = True
                End If
                '仕入伝票行数の最大行数を超える場合エラー
                If MyOverFlag = True Then
                    Dim sCNM_E1512 As String = "rE1505：仕入伝票行数が(GYO)行を超えてしまいます。明細の追加は出来ません。"

                    Denpyou = sCNM_E1512.Replace("GYO", Cmb_Company.SelectedDenpyoMaxCnt.ToString())
                    Call CsShowErrMessage(Denpyou, String.Empty)
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

#End Region

End Class
