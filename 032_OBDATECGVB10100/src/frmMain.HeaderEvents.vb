' Event handlers for the header fields and the detail grid of frmMain. Each time a grid row is
' added, the header combo selections decide whether the user may add further rows. After a cell is
' validated, totals and row numbers are recalculated. Most header changes go through
' NouhinTeianControl. A change of Txt_NounyuDate may also reload the tax-rate list, using
' sNounyuDate as the last accepted date to compare against.
Imports GrapeCity.Win.MultiRow
Imports OBDATEC.FW.DBUtil
Imports OBDATEC.FW.CustomException
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.GV.C10100
Imports OBDATEC.FW
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.FW.Observers
Imports OBDATEC.FW.Logger
Imports OBDATEC.FW.SystemInfo
Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase



    ''' <summary>
    ''' AllowUserToAddRows is changed only when DTKbn is not "J" and company, tenpo and Hinbetsu all
    ''' have values. It is switched off if Hinbetsu, Zeikbun or Siirebun is blank or PfChRecords is
    ''' True. It is switched on only when all of these pass. If Zeikbun or Siirebun has no value at
    ''' all, the flag keeps whatever value it had before.
    ''' </summary>
    Private Sub MlcR_Denpyou_RowsAdded(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.RowsAddedEventArgs) Handles MlcR_Denpyou.RowsAdded
        '---------------------------------------------------------------------------------------
        'Method      : MlcR_Denpyou_RowsAdded
        'Content     : マルチRecordの行が追加されるたびに発生するイベント行追加のコントロール
        'Argument    : ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.RowsAddedEventArgs
        'Return      : 

        '「状態」＜＞「新規」の場合
        If mMainModel.DTKbn <> "J" Then
            '単独入力の場合
            If Me.Cmb_Company.SelectedValue IsNot Nothing AndAlso Me.Cmb_Company.SelectedValue.ToString <> "" _
            AndAlso Me.Cmb_Tenpo.SelectedValue IsNot Nothing AndAlso Me.Cmb_Tenpo.SelectedValue.ToString <> "" _
            AndAlso Me.Cmb_Hinbetsu.SelectedValue IsNot Nothing Then
                '品別コードが選択されていない場合は、行追加禁止（仕入先分類が選択されていたら、下行に追加）
                If Me.Cmb_Hinbetsu.SelectedValue.ToString = "" Then
                    ' The flag stays False until a later RowsAdded gets through every check.
                    Me.MlcR_Denpyou.AllowUserToAddRows = False
                    Return
                End If
                '増減区別が選択されていない場合は、行追加禁止（仕入先分類が選択されていたら、下行に追加）
                If Me.Cmb_Zeikbun.SelectedValue IsNot Nothing Then
                    If Me.Cmb_Zeikbun.SelectedValue.ToString = "" Then
                        Me.MlcR_Denpyou.AllowUserToAddRows = False
                        Return
                    End If
                    '仕入先分類コードが選択されていない場合は、行追加禁止
                    If Me.Cmb_Siirebun.SelectedValue IsNot Nothing Then
                        If Me.Cmb_Siirebun.SelectedValue.ToString = "" Then
                            Me.MlcR_Denpyou.AllowUserToAddRows = False
                            Return
                        End If

                        '明細件数が0件の場合
                        If Me.PfChRecords Then
                            '伝票最終行にカーソルを移し、次行を追加禁止とする
                            Me.MlcR_Denpyou.AllowUserToAddRows = False
                            Return
                        End If
                        ' Reached only when Hinbetsu, Zeikbun and Siirebun are all non-blank and
                        ' PfChRecords is False.
                        Me.MlcR_Denpyou.AllowUserToAddRows = True
                    End If
                End If
            End If
        End If


    End Sub

    '2010/07/13 合計項目のメソッドの変更
    Private Sub MlcR_Denpyou_CellValidated(ByVal sender As Object, ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) Handles MlcR_Denpyou.CellValidated
        ' PsSetTotal receives sMessage, but nothing here reads it afterwards.
        Dim sMessage As String = String.Empty
        '合計項目 
        Call PsSetTotal(sMessage)
        ' Row numbers are reassigned after the totals, on every validated cell.
        Call setRowNumber()

    End Sub

    ''' <summary>
    ''' 約物に入力後の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_Yakujou_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txt_Yakujou.Validating
        Dim decyakujou As Decimal = 0
        ' If either box is empty, the handler leaves without validating, so a cleared Txt_Yakujou
        ' is accepted as it is.
        If Txt_Yakujou.Text = "" OrElse Txt_TeianTotal.Text = "" Then Exit Sub


        ''約物＆予定数がすでに入力されている場合トリガイベント
        If Not clsCommonUtil.CfCH_CheckNarrowNumeric(Txt_Yakujou.Text) Then
            CsShowErrMessage("rE1018：この項目には半角数字以外は入力できません。", String.Empty)
            ' Cancelling the Validating event keeps focus in Txt_Yakujou until the input passes.
            e.Cancel = True
        Else
            ' A decimal point is rejected here, so only whole numbers reach the formatting step.
            If Txt_Yakujou.Text.IndexOf(".") >= 0 Then
                CsShowErrMessage("rE1054：小数の入力は出来ません。", String.Empty)
                e.Cancel = True
            Else
                ' The TryParse result is ignored; if parsing fails, decyakujou stays 0 and the box
                ' shows "0". For example, "12345" becomes "12,345".
                Decimal.TryParse(Txt_Yakujou.Text, decyakujou)
                Txt_Yakujou.Text = decyakujou.ToString("##,#0")
                ' TaiYakujo_Keisan runs only after the text has been accepted and reformatted.
                TaiYakujo_Keisan()
            End If

        End If

    End Sub

    ''' <summary>
    ''' 第１納期、第２納期が入力されている場合に、必須入力チェックを行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Cmb_hachukeitai_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_hachukeitai.SelectedValueChanged
        ' Every header change handler below passes String.Empty to NouhinTeianControl.
        Call NouhinTeianControl(String.Empty)
    End Sub
    Private Sub Txt_SyuyakuNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_SyuyakuNo.TextChanged
        Call NouhinTeianControl(String.Empty)
    End Sub
    Private Sub Cmb_Hanbaibasyo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Hanbaibasyo.SelectedValueChanged
        Call NouhinTeianControl(String.Empty)
    End Sub
    Private Sub Cmb_Nouhinbasyo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Nouhinbasyo.SelectedValueChanged
        Call NouhinTeianControl(String.Empty)
    End Sub
    Private Sub Cmb_Misedashi_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Misedashi.SelectedValueChanged
        Call NouhinTeianControl(String.Empty)
    End Sub
    Private Sub Cmb_HanbaibasyoKbn_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_HanbaibasyoKbn.SelectedValueChanged
        Call NouhinTeianControl(String.Empty)
    End Sub

    Private Sub Txt_HattyuDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_HattyuDate.TextChanged
        Call NouhinTeianControl(String.Empty)
    End Sub
    ''' <summary>
    ''' 消費税率の変更対応
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Txt_NounyuDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_NounyuDate.TextChanged

        ' NouhinTeianControl runs before the empty-date exit, so it still fires when the date is
        ' cleared.
        Call NouhinTeianControl(String.Empty)
        ' With an empty date, the tax-rate logic is skipped and sNounyuDate keeps its earlier
        ' value.
        If (String.IsNullOrEmpty(Me.Txt_NounyuDate.NoMaskTxt)) Then Exit Sub

        ' The new date is compared with sNounyuDate, the last date that parsed as valid.
        If clsAppConfig.DecisionTaxRateListChange(Me.Txt_NounyuDate.Text.ToString, sNounyuDate) Then
            ' The handler is detached so that refilling the list with SearchList does not fire
            ' Cmb_Zeiritu_SelectedIndexChanged; it is reattached straight afterwards.
            RemoveHandler Me.Cmb_Zeiritu.SelectedValueChanged, AddressOf Me.Cmb_Zeiritu_SelectedIndexChanged
            Me.Cmb_Zeiritu.SearchList(Me.Txt_NounyuDate.Text.ToString)
            AddHandler Me.Cmb_Zeiritu.SelectedValueChanged, AddressOf Me.Cmb_Zeiritu_SelectedIndexChanged
            ' The combo-change processing runs once here, explicitly, instead of through the
            ' detached event.
            Call Me.PsChCmbChange("税率", C_税率)
            ' sZeiritu caches the rate text now shown after the reload.
            sZeiritu = Cmb_Zeiritu.Text.ToString

        End If

        ' Only a date that parses is stored, so a half-typed entry never becomes the comparison
        ' baseline.
        If IsDate(Txt_NounyuDate.Text.ToString) = True Then
            sNounyuDate = Me.Txt_NounyuDate.Text.ToString
        End If

    End Sub

    Private Sub Txt_Tekiyou_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Tekiyou.TextChanged
        Call NouhinTeianControl(String.Empty)
    End Sub

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose runs even if disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
