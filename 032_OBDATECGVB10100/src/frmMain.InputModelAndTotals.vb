' Covers part of the main entry screen: it adds items picked in a selection dialog, copies the
' screen into a ClsMainModel, works out each row's cost and sale amounts, and sums the rows into
' the total text boxes. Btn_AddItems_Click checks the header selections with clsCheckBus and opens
' the C10100 selection dialog. It then runs clsSearchBus and binds the resulting TeianList to
' MlcR_Denpyou. PfUpdateGenkaRitsu, PfUpdateGenkaTotal and PfUpdateBaikaTotal work on one grid row
' at a time. PsSetTotal and PsCalcTotal sum the whole grid into text boxes, and a change to
' Txt_TeianTotal recomputes the difference label through TaiYakujo_Keisan. mMainModel and the
' grid's data source are the state shared across these methods.
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.Logger
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.FW.DataAccess.clsWBSystemDataAcc
Imports OBDATEC.FW.Observers
Imports OBDATEC.FW.MVCCommon

Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

    '------------------------------------------------------------------------------------------
    '定数定義
    '------------------------------------------------------------------------------------------
    Private Const C_取引条件コード As String = "Tcl_Cmb_Trjk"

    '-----------------------------------------------------------------------------------------------------
    'メンバ変数定義
    '-----------------------------------------------------------------------------------------------------

    Private Sub Btn_AddItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AddItems.Click
        ' objModel holds the same object as mMainModel, so each write in the With block changes
        ' the form's model directly, and the later reassignment to mMainModel keeps that same
        ' object.
        Dim objModel As ClsMainModel = mMainModel
        With objModel

            Dim objcheckbus As clsCheckBus = Nothing
            Dim ojbSearchBus As clsSearchBus = Nothing
            Dim sErrMassage As String = String.Empty
            Dim sShiiresaki As String = String.Empty
            Dim form As OBDATEC.GV.C10100.frmMain = Nothing
            Dim objTemplate As GrapeCity.Win.MultiRow.Template = Nothing

            Try
                Me.WriteBtnPushLog(sender, False)

                ' The dialog is built from the current product-selection table and the company GLN
                ' before any check runs. If its constructor has already set DenpyoGyoMaxMsg, that
                ' message is shown and the handler returns without touching the model.
                form = New OBDATEC.GV.C10100.frmMain(Get商品選択DataTable, Cmb_Company.SelectedDeptGLN)

                If Not String.IsNullOrEmpty(form.DenpyoGyoMaxMsg) Then

                    'エラーメッセージ表示
                    Me.CsShowErrMessage(form.DenpyoGyoMaxMsg, String.Empty)
                    Exit Sub
                End If
                ' SelectedValue.ToString on the three combos below throws if a combo has no
                ' selection; the exception is caught by the Catch and shown, and the dialog is
                ' never opened.
                .CompanyGln = Cmb_Company.SelectedDeptGLN
                .NounyuusakiGln = Cmb_Tenpo.SelectedTenpoGLN
                .Hinbetsu = Cmb_Hinbetsu.SelectedHinCd
                .ShiireKbn = Cmb_Siirebun.SelectedValue.ToString
                .ZeikuKbn = Cmb_Zeikbun.SelectedValue.ToString
                .Zeirtisu = Cmb_Zeiritu.SelectedValue.ToString

                'チェックバス
                objcheckbus = New clsCheckBus(objModel, 4)
                ' The check bus runs in mode 4 on the values just copied in. Any result other than
                ' OK from CsShowModelMsg stops here, before the dialog is shown.
                objcheckbus.CsActionBus()
                If Me.CsShowModelMsg(objcheckbus.Model) <> Windows.Forms.DialogResult.OK Then
                    Exit Sub
                End If

                ' The dialog gets the same six conditions that were just checked, so its selection
                ' works on the validated values.
                form.SetSelectJoken(.CompanyGln, .NounyuusakiGln, .Hinbetsu, .ShiireKbn, .ZeikuKbn, .Zeirtisu)
                form.ShowDialog()

                ' Nothing means the dialog was closed without choosing anything, so the grid and
                ' its totals are left as they were.
                If form.SelectedItems Is Nothing Then
                    Exit Sub
                End If

                ' ImportSelectedItems runs before the selection is stored on the model, so the
                ' search bus below sees both its effects and SelectedItems.
                Call ImportSelectedItems(form.SelectedItems)

                'バスに渡す用の処理
                mMainModel = objModel

                mMainModel.SelectedItems = form.SelectedItems


                ' Lets the 納品提案数量 column of the model's TeianList hold DBNull before the search
                ' bus fills or replaces the list.
                .TeianList.納品提案数量Column.AllowDBNull = True
                'サーチバス
                ojbSearchBus = New clsSearchBus(mMainModel, 2)
                ' The search bus runs in mode 2 on the model, including SelectedItems, and its
                ' TeianList becomes the grid's data source.
                ojbSearchBus.CsActionBus()
                MlcR_Denpyou.DataSource = ojbSearchBus.Model.TeianList
                '行
                objTemplate = New tplTanpin
                Dim ij As Integer = (objTemplate.Width)
                ' The template is replaced after binding. Row numbers, cell style and
                ' required-field colours are then applied again, so each must run after this
                ' assignment.
                MlcR_Denpyou.Template = objTemplate

                '行番号設定
                setRowNumber()
                'スタイル変更
                Call OBDATEC.FW.CommonProc.clsMultirowUtil.CsChangeStyle(MlcR_Denpyou)
                '必須チェック色変え
                PsDefCheck()
            Catch ex As Exception
                ' Every exception in the handler ends here. The Finally block still disposes the
                ' dialog on each path, including the early Exit Sub returns inside the Try.
                Me.CsShowExceptionMessage(ex)
            Finally
                If form IsNot Nothing Then
                    form.Dispose()
                End If
            End Try
        End With
    End Sub

    '登録が完了されていない行を取得する
    Protected Overrides Function CsCheckCloseBtn() As Windows.Forms.DialogResult
        ' Starts as OK, so the form closes without asking unless one of the cases below applies.
        CsCheckCloseBtn = Windows.Forms.DialogResult.OK
        Dim name As dsDao.提案入力DataTable = Nothing
        ' Reads the grid's data source as 提案入力DataTable, the same table object that was bound to
        ' the grid.
        name = MlcR_Denpyou.DataSource

        ' In Regist or Coppy mode, any row at all in the grid counts as unconfirmed. A null or
        ' empty source closes without a prompt.
        If mMainModel.InputMode = emSysInputMode.Regist Or mMainModel.InputMode = emSysInputMode.Coppy Then
            If MlcR_Denpyou.DataSource IsNot Nothing AndAlso name.Count <> 0 Then
                CsCheckCloseBtn = Me.CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", String.Empty)
            End If
        End If
        ' In Update mode, the first row whose 入力状態区分 is 0, 1 or 2 triggers the prompt, and the
        ' user's answer is returned. Rows with any other value are passed over; for example,
        ' states 3, 3, 1 prompt at the third row, while all-3 rows return OK.
        If mMainModel.InputMode = emSysInputMode.Update Then
            Dim lsChkAdd As New List(Of dsDao.提案入力Row)
            For Each lREx In name
                Dim lREx1 As dsDao.提案入力Row
                lREx1 = lREx
                If lREx1.入力状態区分 = 0 Then
                    CsCheckCloseBtn = Me.CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", String.Empty)
                    Exit Function
                End If
                If lREx1.入力状態区分 = 2 Then
                    CsCheckCloseBtn = Me.CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", String.Empty)
                    Exit Function
                End If
                If lREx1.入力状態区分 = 1 Then
                    CsCheckCloseBtn = Me.CsShowQuestionMessage("rQ1013：変更内容が確定されていません。終了してもよろしいですか？", String.Empty)
                    Exit Function
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' 現在コントロールの値を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfGetFormInputModel() As ClsMainModel
        ' A new model is built on every call. A field whose control has no selection keeps the
        ' model's default value.
        Dim objModel As New ClsMainModel

        Try
            '企業・相手先の項目
            If Cmb_Company.SelectedValue IsNot Nothing And Not IsDBNull(Cmb_Company.SelectedIndex) Then
                ' Each combo block below copies values only when its SelectedValue is set.
                objModel.CompanyGln = Cmb_Company.SelectedDeptGLN
                objModel.CompanyCode = Cmb_Company.SelectedDeptCode
                objModel.CompanyName = Cmb_Company.SelectedDeptMeisyo
            End If
            If Not Cmb_Tenpo.SelectedValue Is Nothing And Not IsDBNull(Cmb_Tenpo.SelectedIndex) Then
                objModel.NounyuusakiGln = Cmb_Tenpo.SelectedTenpoGLN
                objModel.NounyuusakiName = Cmb_Tenpo.SelectedTenpoMeisyo

            End If
            'メインの項目
            If Not Cmb_Hinbetsu.SelectedValue Is Nothing And Not IsDBNull(Cmb_Hinbetsu.SelectedIndex) Then
                ' Hinbetsu is taken from SelectedValue here, while Btn_AddItems_Click uses
                ' SelectedHinCd.
                objModel.Hinbetsu = Cmb_Hinbetsu.SelectedValue.ToString
            End If
            If Not Cmb_Hinbetsu.SelectedValue Is Nothing And Not IsDBNull(Cmb_Hinbetsu.SelectedIndex) Then
                objModel.UribaMei = Cmb_Hinbetsu.SelectedHinName
            End If
            If Not Cmb_hachukeitai.SelectedValue Is Nothing And Not IsDBNull(Cmb_hachukeitai.SelectedIndex) Then
                objModel.HachuKeitai = Cmb_hachukeitai.SelectedValue.ToString
            End If
            If Txt_SyuyakuNo IsNot Nothing Then
                objModel.HachuSyuuyakuNo = Txt_SyuyakuNo.Text
            End If
            If Not Cmb_Zeikbun.SelectedValue Is Nothing And Not IsDBNull(Cmb_Zeikbun.SelectedIndex) Then
                objModel.ZeikuKbn = Cmb_Zeikbun.SelectedValue.ToString
            End If
            If Not Cmb_Zeiritu.SelectedValue Is Nothing And Not IsDBNull(Cmb_Zeiritu.SelectedIndex) Then
                objModel.Zeirtisu = Cmb_Zeiritu.SelectedValue.ToString
            End If
            If Not Cmb_Siirebun.SelectedValue Is Nothing And Not IsDBNull(Cmb_Siirebun.SelectedIndex) Then
                objModel.ShiireKbn = Cmb_Siirebun.SelectedValue.ToString
                objModel.ShiireKbnName = Cmb_Siirebun.SelectedName.ToString
            End If
            ' For this combo the DBNull test is made on SelectedValue itself, so a DBNull
            ' selection is skipped.
            If Not Cmb_Hanbaibasyo.SelectedValue Is Nothing And Not IsDBNull(Cmb_Hanbaibasyo.SelectedValue) Then
                objModel.HanbaiBasyoCode = Cmb_Hanbaibasyo.SelectedValue.ToString
            End If
            If Not Cmb_Nouhinbasyo.SelectedValue Is Nothing And Not IsDBNull(Cmb_Nouhinbasyo.SelectedIndex) Then
                objModel.DNouhinBasyoGln = Cmb_Nouhinbasyo.SelectedValue.ToString
                objModel.DNouhinBasyoName = Cmb_Nouhinbasyo.SelectedMiseNm.ToString
            End If
            If Not Cmb_HanbaibasyoKbn.SelectedValue Is Nothing And Not IsDBNull(Cmb_HanbaibasyoKbn.SelectedIndex) Then
                objModel.HanbaiBasyoKbn = Cmb_HanbaibasyoKbn.SelectedValue.ToString
            End If
            If Not Cmb_Misedashi.SelectedValue Is Nothing And Not IsDBNull(Cmb_Misedashi.SelectedIndex) Then
                objModel.MisedashiBasyoCode = Cmb_Misedashi.SelectedValue.ToString
                objModel.MisedashiBasyoName = Cmb_Misedashi.SelectedMiseNm.ToString
            End If
            If Txt_HattyuDate.Text IsNot Nothing Then
                ' The dates and the memo are stored as the raw text typed in; nothing is parsed
                ' here.
                objModel.HachuKibouDateTxt = Txt_HattyuDate.Text
            End If
            If Txt_NounyuDate.Text IsNot Nothing Then
                objModel.NounyuTeianDateTxt = Txt_NounyuDate.Text
            End If
            If Txt_Tekiyou.Text IsNot Nothing Then
                objModel.HachuMemo = Txt_Tekiyou.Text
            End If
            If Txt_Yakujou IsNot Nothing Then
                objModel.YakujyouKingaku = Txt_Yakujou.Text.ToString
            End If
            'Ｔｘｔ抽出した業数量の合計バス
            If Me.Txt_SuryoTotal IsNot Nothing Then
                ' The totals are read back from the text that PsSetTotal formats, for example
                ' "1,234". Decimal.TryParse accepts group separators of the current culture and
                ' gives 0 when parsing fails, for example on empty text.
                Decimal.TryParse(Me.Txt_SuryoTotal.Text, objModel.teianSuryouTotal)
            End If
            'Ｔｘｔ抽出した業大額合計バス
            If Me.Txt_genkaTotal IsNot Nothing Then
                Decimal.TryParse(Me.Txt_genkaTotal.Text, objModel.TeianGenkaTotal)
            End If

            'Ｔｘｔ抽出した売額合計バス
            If Me.Txt_TeianTotal IsNot Nothing Then
                Decimal.TryParse(Me.Txt_TeianTotal.Text, objModel.TeianBaikaTotal)
            End If
            '明細
            If Not MlcR_Denpyou.DataSource Is Nothing Then
                ' A line typed into the new row and left by pressing the button gets its number here.
                setRowNumber()
                ' The model receives the grid's table itself, with row numbers already set by the
                ' call above.
                objModel.TeianList = MlcR_Denpyou.DataSource
            End If

            objModel.Status = 1

            '単品選択（小数点を含むかどうか）
            If mMainModel.DTKbn = "D" Then
                ' For DTKbn "D", the order unit and units per order are fixed at "1". For "J" only
                ' the code is copied, and any other code leaves the model's default.
                objModel.DTKbn = "D"

                '発注単位・発注単位入数を追加
                '単品発注の時はセットする
                objModel.hachuTani = "1"
                objModel.hachuTaniIrisu = "1"
            End If

            '各単品（小数点を含まないかどうか）
            If mMainModel.DTKbn = "J" Then
                objModel.DTKbn = "J"
            End If

            '画面の内部制御用変数を設定
            objModel.InputMode = mMainModel.InputMode
            'バスモデルの値
            Call psSetWSInfo(objModel)

            ' The maximum row count is copied from the form field iMaxCount into the model.
            objModel.MaxCount = iMaxCount

        Catch ex As Exception
            ' The exception is shown, and the partly filled model is still returned to the caller.
            Me.CsShowExceptionMessage(ex)
        End Try

        Return objModel
    End Function


    ''' <summary>
    ''' バスモデルの値を取得・設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub psSetWSInfo(ByRef moModel As ClsMainModel)
        Dim mDtShiireKigyouInfo As DataTable = Nothing

        ' Only the first row of the purchasing-company table is read. An empty table throws here,
        ' and the exception reaches the Catch in PfGetFormInputModel.
        mDtShiireKigyouInfo = clsAppConfig.Get仕入企業テーブル()
        moModel.ShiireKigyouGln = mDtShiireKigyouInfo.Rows(0)("仕入企業ＧＬＮ").ToString
        moModel.ShiireKigyouCode = mDtShiireKigyouInfo.Rows(0)("仕入企業コード").ToString
        moModel.ShiireKigyouName = mDtShiireKigyouInfo.Rows(0)("仕入企業名称").ToString
        moModel.ShiireKigyouOfficeGln = mDtShiireKigyouInfo.Rows(0)("仕入企業事業所ＧＬＮ").ToString
        moModel.ShiireKigyouOfficeCode = mDtShiireKigyouInfo.Rows(0)("仕入企業事業所コード").ToString
        moModel.SyukkamotoGln = mDtShiireKigyouInfo.Rows(0)("商品出荷元ＧＬＮ").ToString
    End Sub

    ''' <summary>
    ''' 画面お役条項
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_TeianTotal1_textChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_TeianTotal.TextChanged
        ' Fires on every change to Txt_TeianTotal, including the change PsSetTotal makes when it
        ' writes a new total.
        Call TaiYakujo_Keisan()
    End Sub

    ''' <summary>
    ''' お役条項計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TaiYakujo_Keisan()
        Dim decNettoTeianTotal As Decimal = 0
        Dim decSyuyakuTotal As Decimal = 0
        Dim decTaiyakujoTotal As Decimal = 0
        decTaiyakujoTotal = 0
        '値引き前売値合計とお役条項金額を取得
        If Txt_TeianTotal.Text = "" Then
            decNettoTeianTotal = 0
        Else
            ' Text that does not parse, such as "abc", leaves the total at 0.
            Decimal.TryParse(Txt_TeianTotal.Text, decNettoTeianTotal)
        End If

        If Txt_Yakujou.Text = "" Then
            decSyuyakuTotal = 0
        Else
            Decimal.TryParse(Txt_Yakujou.Text, decSyuyakuTotal)
        End If

        '差額計算
        decTaiyakujoTotal = decNettoTeianTotal - decSyuyakuTotal

        'ラベルにお役条項金額を表示
        If String.IsNullOrEmpty(Txt_Yakujou.Text) Then
            Lbl_TaiyakuSagaku_Print.Text = String.Empty
        Else
            ' Example: total "120,000" and Yakujou "100000" give a difference of 20000, shown as
            ' "20,000" in red.
            Lbl_TaiyakuSagaku_Print.Text = decTaiyakujoTotal.ToString("##,#0")
        End If

        'お役条項金額の色変え
        If decTaiyakujoTotal = 0 Then
            ' The label is black only when the difference is exactly 0. When Yakujou is empty the
            ' label is blank, but its colour still follows the sale total alone, since the Yakujou
            ' value is then 0.
            Lbl_TaiyakuSagaku_Print.ForeColor = Color.Black
        Else
            Lbl_TaiyakuSagaku_Print.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' 原価合計更新処理
    ''' </summary>
    ''' <param name="pintRowIndex"></param>
    ''' <param name="psErrMsg"></param>
    ''' <remarks></remarks>
    Private Sub PfUpdateGenkaTotal(ByVal pintRowIndex As Integer, ByRef psErrMsg As String)
        Dim decGentanka As Decimal = 0
        Dim decSuryo As Decimal = 0
        Dim decBaitanka As Decimal = 0
        Dim decGenkaGaku As Decimal = 0
        Dim decBaikaGaku As Decimal = 0
        Dim strErrMsg As String = String.Empty
        Dim strSuryo As String
        Dim strGentanka As String
        Dim strBaitanka As String

        '数量
        If MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Suryo").Value IsNot Nothing Then
            ' A quantity that is empty or does not parse counts as 0.
            strSuryo = MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Suryo").Value.ToString
            Decimal.TryParse(strSuryo, decSuryo)
        End If
        '原単価
        If MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Value IsNot Nothing _
            AndAlso Not String.IsNullOrEmpty(MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Value.ToString) Then
            ' If the cost unit price is empty, the whole method does nothing, and both amount
            ' cells keep their previous values.
            strGentanka = MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Value.ToString
            Decimal.TryParse(strGentanka, decGentanka)

            '売単価
            If MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Baitanka").Value IsNot Nothing Then
                strBaitanka = MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Baitanka").Value.ToString
                Decimal.TryParse(strBaitanka, decBaitanka)
            End If

            '現在の行の数量・原単価計算を行う
            decGenkaGaku = decSuryo * decGentanka
            ' Int rounds down toward negative infinity: quantity 3 × 123.45 = 370.35 gives 370,
            ' and -2.5 gives -3. The sale amount is not truncated.
            decGenkaGaku = Int(decGenkaGaku) 'access落ちした値の小数点早見用にロジックに追加
            decBaikaGaku = decSuryo * decBaitanka

            ' A non-empty message means the cost amount failed the detail check. The message goes
            ' back to the caller through psErrMsg.
            psErrMsg = PfChAmountMeisaiGenka(decGenkaGaku)

            If Not String.IsNullOrEmpty(psErrMsg) Then
                ' When the cost check fails, the sale amount is still written if its text is 9
                ' characters or fewer (for example "123456.78") and the row is DTKbn "J" or input
                ' kind "02". Otherwise it is nulled when too long, or left unchanged.
                MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_GenkaK").Value = DBNull.Value

                '売上額にエラー
                If decBaikaGaku.ToString.Length > 9 Then

                    MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_BaikaK").Value = DBNull.Value

                Else
                    If mMainModel.DTKbn = "J" Then
                        MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_BaikaK").Value = decBaikaGaku
                        Exit Sub
                    End If

                    If PfGetGenkaInputKbn(pintRowIndex) = "02" Then
                        MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_BaikaK").Value = decBaikaGaku
                        Exit Sub
                    End If
                End If
            Else
                '原単価はNothingでない場合、Txt_MlcR_GenkaKに計算結果を格納する
                If MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Value IsNot Nothing Then
                    ' On success only the cost amount cell is written; the sale amount cell is not
                    ' updated in this branch.
                    MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_GenkaK").Value = decGenkaGaku
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 売額合計更新処理
    ''' </summary>
    ''' <param name="pintRowIndex"></param>
    ''' <param name="psErrMsg"></param>
    ''' <remarks></remarks>
    Private Sub PfUpdateBaikaTotal(ByVal pintRowIndex As Integer, ByRef psErrMsg As String)
        Dim decGentanka As Decimal = 0
        Dim decSuryo As Decimal = 0
        Dim decBaitanka As Decimal = 0
        Dim decGenkaGaku As Decimal = 0
        Dim decBaikaGaku As Decimal = 0
        Dim strErrMsg As String = String.Empty
        Dim strSuryo As String
        Dim strGentanka As String
        Dim strBaitanka As String

        '数量
        If MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Suryo").Value IsNot Nothing Then
            strSuryo = MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Suryo").Value.ToString
            Decimal.TryParse(strSuryo, decSuryo)
        End If
        '売単価
        If MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Baitanka").Value IsNot Nothing _
            AndAlso Not String.IsNullOrEmpty(MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Baitanka").Value.ToString) Then
            strBaitanka = MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Baitanka").Value.ToString
            Decimal.TryParse(strBaitanka, decBaitanka)

            '原単価
            If MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Value IsNot Nothing Then
                strGentanka = MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Value.ToString
                Decimal.TryParse(strGentanka, decGentanka)
            End If


            '現在の行の数量・売単価・原単価計算を行う
            decBaikaGaku = decSuryo * decBaitanka
            ' Mirrors PfUpdateGenkaTotal with cost and sale swapped. Here neither amount is
            ' truncated with Int, so the cost amount written below can keep its decimals.
            decGenkaGaku = decSuryo * decGentanka

            ' A non-empty message means the sale amount failed its check. The sale cell is then
            ' nulled, and the cost cell is handled by the same length and kind rules as in
            ' PfUpdateGenkaTotal.
            psErrMsg = PfChAmountMeisaiBaika(decBaikaGaku)

            If Not String.IsNullOrEmpty(psErrMsg) Then
                MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_BaikaK").Value = DBNull.Value

                '原価額にエラー
                If decGenkaGaku.ToString.Length > 9 Then
                    ' Example: 12345.6789 has 10 characters, so the cost cell becomes DBNull
                    ' instead of holding the value.
                    MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_GenkaK").Value = DBNull.Value
                Else
                    If mMainModel.DTKbn = "J" Then
                        MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_GenkaK").Value = decGenkaGaku
                        Exit Sub
                    End If

                    If PfGetGenkaInputKbn(pintRowIndex) = "02" Then
                        MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_GenkaK").Value = decGenkaGaku
                        Exit Sub
                    End If
                End If

            Else
                '売単価はNothingでない場合、Txt_MlcR_BaikaKに計算結果を格納する
                If MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Baitanka").Value IsNot Nothing Then
                    ' On success only the sale amount cell is written; the cost amount cell keeps
                    ' its previous value.
                    MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_BaikaK").Value = decBaikaGaku
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' マスタ 原価率取得して原単価計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PfUpdateGenkaRitsu(ByVal pintRowIndex As Integer, ByRef psErrMsg As String)
        Dim strGenkaInputKbn As String = String.Empty
        Dim decGenkaRitsu As Decimal = 0
        Dim decBaitanka As Decimal = 0
        Dim decGentanka As Decimal = 0
        Dim GenkaSansyutsuKbn As String = String.Empty
        Dim cmb As OBDATEC.UserControll.Tcl_Cmb_Trjk = Nothing
        ' The transaction-condition cell is cast to its own combo type, so the input kind,
        ' calculation kind and cost rate of the chosen condition can be read from it.
        cmb = CType(MlcR_Denpyou.Rows(pintRowIndex).Cells(C_取引条件コード), OBDATEC.UserControll.Tcl_Cmb_Trjk)


        '原価率を取得。取得値がNULLの場合 - 原価率=0
        If IsDBNull(cmb.Value) Then
            ' With no condition chosen, the input kind is empty. That matches Case String.Empty,
            ' which changes nothing in the row.
            strGenkaInputKbn = String.Empty
            GenkaSansyutsuKbn = String.Empty
            decGenkaRitsu = 0
        Else
            strGenkaInputKbn = cmb.SelectedGenkaInputKbn
            GenkaSansyutsuKbn = cmb.SelectedGenkaSansyutsuKbn
            decGenkaRitsu = cmb.SelectedGenkaRitsu
        End If

        Select Case strGenkaInputKbn

            Case String.Empty

                '入力区分 - '01'　原単価入力
            Case "01"
                ' Kind "01" makes the cost unit price editable and selectable; nothing is
                ' calculated.
                setCellEnabled(MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka"), True)
                MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Selectable = True

                '入力区分 - '02'　売単価入力
            Case "02"

                ' Kind "02" locks the cost unit price and derives it from the sale unit price. Any
                ' input kind other than empty, "01" or "02" leaves the row untouched.
                setCellEnabled(MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka"), False)
                MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Selectable = False

                If MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Baitanka").Value IsNot Nothing Then
                    '売単価を取得する。取得できない場合 - '0'で計算
                    If Decimal.TryParse(MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Baitanka").Value.ToString, decBaitanka) Then

                        ' C_CostPriceCalc returns the cost unit price through its last ByRef
                        ' argument, using the calculation kind, sale unit price and rate. A sale
                        ' price that does not parse skips this step and leaves the cost cell as it
                        ' was.
                        Call clsCommonUtil.C_CostPriceCalc(GenkaSansyutsuKbn, decBaitanka, decGenkaRitsu, decGentanka)

                        psErrMsg = PfChGentanka(decGentanka)
                        'エラーが発生した場合
                        If Not String.IsNullOrEmpty(psErrMsg) Then
                            ' A derived price that fails PfChGentanka clears the cell, and the
                            ' message is passed back to the caller.
                            MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Value = DBNull.Value
                        Else
                            MlcR_Denpyou.Rows(pintRowIndex).Cells("Txt_MlcR_Gentanka").Value = decGentanka
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 合計値を計算メソッド
    ''' </summary>
    ''' <param name="psErrMsg">エラーメッセージ</param>
    ''' <remarks></remarks>
    Private Sub PsSetTotal(ByRef psErrMsg As String)
        'GenkaListTotal
        Dim dGenkaListTotal As Decimal = 0
        'BaikaListTotal
        Dim dBaikaListTotal As Decimal = 0
        'SuuryoListTotal
        Dim dSuuryoListTotal As Decimal = 0

        Dim strErrMSG As String = String.Empty

        ' Totals start at 0 and are summed over the grid. Each total is then rounded down with
        ' Int, so quantities 2.5 and 1.2 give a total of 3.
        Call PsCalcTotal(dGenkaListTotal, dBaikaListTotal, dSuuryoListTotal)
        dGenkaListTotal = Int(dGenkaListTotal)
        dBaikaListTotal = Int(dBaikaListTotal)
        dSuuryoListTotal = Int(dSuuryoListTotal)
        'エラー背景色をつける
        psErrMsg = PfChAmountTotal(dBaikaListTotal.ToString, dGenkaListTotal.ToString, dSuuryoListTotal.ToString)
        If String.IsNullOrEmpty(psErrMsg) Then
            'txt合計数量に集計した数量をセットする。
            Txt_SuryoTotal.Text = dSuuryoListTotal.ToString("#,##0")
            'txt合計原額に集計した原額をセットする。
            Txt_genkaTotal.Text = dGenkaListTotal.ToString("#,##0")
            'txt合計売額に集計した売額をセットする。
            Txt_TeianTotal.Text = dBaikaListTotal.ToString("#,##0")
        End If
    End Sub

    ''' <summary>
    ''' 現在現示されたテーブルの項目を集計する
    ''' </summary>
    ''' <param name="dGenkaListTotal">集計後の原価額を合計した値</param>
    ''' <param name="dBaikaListTotal">集計後の売価額を合計した値</param>
    ''' <param name="dSuuryoListTotal">集計後の数量を合計した値</param>
    ''' <remarks></remarks>
    Private Sub PsCalcTotal(ByRef dGenkaListTotal As Decimal, ByRef dBaikaListTotal As Decimal, ByRef dSuuryoListTotal As Decimal)
        'foreachにて行毎の処理を行う
        For Each Rirw As GrapeCity.Win.MultiRow.Row In MlcR_Denpyou.Rows
            Dim dGenka As Decimal = 0
            Dim dBaika As Decimal = 0
            Dim dSuryo As Decimal = 0

            ' Rows whose 入力状態区分 reads "2" are left out of all three totals.
            If Not ((Rirw.Cells("入力状態区分").Value.ToString = (2).ToString)) Then

                ' Empty cells add 0. A cell set to DBNull by the per-row updates gives an empty
                ' string, which fails TryParse, so it also adds 0.
                If (Rirw.Cells("Txt_MlcR_GenkaK").Value Is Nothing) Then
                    dGenka = 0
                Else
                    Decimal.TryParse(Rirw.Cells("Txt_MlcR_GenkaK").Value.ToString, dGenka)
                End If
                ' Example: cost amounts 370, DBNull and 1000 sum to 1370.
                dGenkaListTotal = dGenkaListTotal + dGenka

                If (Rirw.Cells("Txt_MlcR_BaikaK").Value Is Nothing) Then
                    dBaika = 0
                Else
                    Decimal.TryParse(Rirw.Cells("Txt_MlcR_BaikaK").Value.ToString, dBaika)
                End If
                dBaikaListTotal = dBaikaListTotal + dBaika

                If (Rirw.Cells("Txt_MlcR_Suryo").Value Is Nothing) Then
                    dSuryo = 0
                Else
                    Decimal.TryParse(Rirw.Cells("Txt_MlcR_Suryo").Value.ToString, dSuryo)
                End If
                dSuuryoListTotal = dSuuryoListTotal + dSuryo
            End If
        Next
    End Sub

End Class
