Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 売上商品別集計照会 チェック（検索時：小売・売上日の範囲）
''' </summary>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Earlier messages are cleared, so only this run's error reaches the form.
        moModel.InitModelMsg()

        ' The checks follow screen order, and only the first failure is reported. Unlike the daily
        ' screen, this one has no one-year range limit.
        If String.IsNullOrEmpty(moModel.DeptGLN) Then
            moModel.SetErrObj("Cmb_Dept", clsErrorMessage.rE1016)
        ElseIf moModel.TermDate1.Replace("/", "").Trim() = String.Empty Then
            moModel.SetErrObj("Txt_Date1", clsErrorMessage.rE1016)
        ElseIf Not IsDate(moModel.TermDate1) Then
            moModel.SetErrObj("Txt_Date1", clsErrorMessage.rE1006)
        ElseIf moModel.TermDate2.Replace("/", "").Trim() = String.Empty Then
            moModel.SetErrObj("Txt_Date2", clsErrorMessage.rE1016)
        ElseIf Not IsDate(moModel.TermDate2) Then
            moModel.SetErrObj("Txt_Date2", clsErrorMessage.rE1006)
        ElseIf CDate(moModel.TermDate1) > CDate(moModel.TermDate2) Then
            moModel.SetErrObj("Txt_Date1", clsErrorMessage.rE1037)
        End If
    End Sub

End Class
