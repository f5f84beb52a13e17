Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' ギフト出荷照会 チェック
''' </summary>
''' <remarks>検索時（小売・出荷予定日の範囲）</remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>チェック種別（1:検索 2:CSV出力）</summary>
    Private miMode As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="piMode">1:検索 2:CSV出力</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal piMode As Integer)
        MyBase.New(poModel)
        ' miMode picks the set of checks. Only 1 has checks, so any other value leaves the model
        ' with no error set.
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        Select Case miMode
            Case 1
                ' The first failure ends the chain, in this order: retailer, start date (missing,
                ' then invalid), end date (missing, then invalid), date order, then range length.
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
                ElseIf CDate(moModel.TermDate1).AddYears(1) <= CDate(moModel.TermDate2) Then
                    '同じ月日の列が２度並ぶため、１年を超える範囲は受けない
                    moModel.SetErrObj("Txt_Date2", clsErrorMessage.rE1013)
                End If
        End Select
    End Sub

End Class
