' Validates the code-change entry held in clsChangeCodeModel. CsSeveralAction resets the model
' messages and runs PsCheck, which tests the fields in a fixed order. PsCheck stops at the first
' failure and records one error against the matching screen control by name. Along the way it
' stores the parsed new effective date in AfYukobiDt. Because only one error is recorded per run,
' a later field's problem shows only after the earlier ones are corrected.
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc
''' ------------------------------------------------------------------------
''' <summary>
''' 変換前変換後コード入力画面ビジネスクラス
''' </summary>
''' <remarks>
''' <para>作成日:2012/08/20</para>
''' </remarks>
''' ------------------------------------------------------------------------
Public Class clsCheckChangeCdBus
    Inherits clsBaseBus(Of clsChangeCodeModel)

#Region "コントロール定数"
    ''' <summary>
    ''' These strings are the control names that SetErrObj receives, so renaming a screen control
    ''' needs the matching constant changed.
    ''' </summary>
    Private Const CTRL_前品別番号 As String = "Cmb_BHinbetsu"
    Private Const CTRL_前百貨店商品コード As String = "Cmb_BHSyohin"
    Private Const CTRL_前取引条件 As String = "Cmb_BTrjk"
    Private Const CTRL_新有効日 As String = "Txt_AYukobi"
    Private Const CTRL_新品別番号 As String = "Cmb_AHinbetsu"
    Private Const CTRL_新百貨店商品コード As String = "Cmb_AHSyohin"
    Private Const CTRL_新取引先条件 As String = "Cmb_ATrjk"
#End Region
    ''' ------------------------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">変換前変換後コード入力画面クラスを保持</param>
    ''' <remarks>
    ''' <para>作成日:2012/08/20</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Public Sub New(ByVal poModel As clsChangeCodeModel)
        MyBase.New(poModel)
    End Sub

    ''' ------------------------------------------------------------------------
    ''' <summary>
    ''' 入力チェック処理
    ''' </summary>
    ''' <remarks>
    ''' <para>作成日:2012/08/20</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()
        PsCheck()
    End Sub

    ''' ------------------------------------------------------------------------
    ''' <summary>
    ''' データをチェック処理
    ''' </summary>
    ''' <remarks>
    ''' <para>作成日:2012/08/20</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Protected Sub PsCheck()
        'エラーチェック

        Dim outdatetime As DateTime = Nothing
        Dim outstring As String = String.Empty
        '変換前のチェック　必須チェック
        '前品別番号
        If String.IsNullOrEmpty(moModel.BefHinbetsu) Then
            ' The required checks run on the before-codes first, then on the date, then on the
            ' after-codes. Each Exit Sub leaves every later field unchecked.
            moModel.SetErrObj(CTRL_前品別番号, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        '前百貨店商品コード
        If String.IsNullOrEmpty(moModel.BefHSyohin) Then
            moModel.SetErrObj(CTRL_前百貨店商品コード, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        '変換前取引条件コード
        If String.IsNullOrEmpty(moModel.BefTrjk) Then
            moModel.SetErrObj(CTRL_前取引条件, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If

        '変換後有効日のチェック　必須チェック
        If String.IsNullOrEmpty(moModel.AfYukobi) Then
            moModel.SetErrObj(CTRL_新有効日, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        ElseIf Not clsCommonUtil.C_ChangeDateTimeChar(moModel.AfYukobi, outstring, outdatetime) Then
            moModel.SetErrObj(CTRL_新有効日, "rE1006：日付として適当でありません。")
            Exit Sub
        Else
            moModel.AfYukobiDt = outdatetime
        End If

        '変換後品別番号のチェック　必須チェック
        If String.IsNullOrEmpty(moModel.AfHinbetsu) Then
            moModel.SetErrObj(CTRL_新品別番号, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        '変換後百貨店商品コードのチェック　必須チェック
        If String.IsNullOrEmpty(moModel.AfHSyohin) Then
            moModel.SetErrObj(CTRL_新百貨店商品コード, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        '変換後取引先条件コードのチェック　必須チェック
        If String.IsNullOrEmpty(moModel.AfTrjk) Then
            moModel.SetErrObj(CTRL_新取引先条件, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If

        '変換前と変換後のコードがすべて同じ場合はエラー「rE1541」
        If moModel.BefHinbetsu = moModel.AfHinbetsu AndAlso moModel.BefHSyohin = moModel.AfHSyohin AndAlso moModel.BefTrjk = moModel.AfTrjk Then
            moModel.SetErrObj(CTRL_新品別番号, "rE1541：変換前と同じコードでの変換はできません。")
            Exit Sub
        End If

    End Sub

End Class
