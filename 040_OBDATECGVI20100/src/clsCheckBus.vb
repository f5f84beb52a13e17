Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 支払案内照会 チェック
''' </summary>
''' <remarks>1:検索時（小売・支払法人・買掛締日） 2:確定時（検索済みで確認を変えた明細があること） 3:CSV出力時（検索条件）</remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>チェック種別（1:検索 2:確定 3:CSV出力）</summary>
    Private miMode As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="piMode">1:検索 2:確定 3:CSV出力</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal piMode As Integer)
        MyBase.New(poModel)
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Earlier messages are cleared first, so the form only sees errors from this run.
        moModel.InitModelMsg()

        ' Modes 1 and 3 share the same condition checks, and any other mode sets no error. Each
        ' ElseIf chain stops at the first failure, so at most one error is set per run.
        Select Case miMode
            Case 1, 3
                ' The checks run in screen order: retailer, then corp, then cutoff date. For
                ' example, an empty DeptGLN reports only Cmb_Dept, even when the corp is also
                ' blank.
                If String.IsNullOrEmpty(moModel.DeptGLN) Then
                    moModel.SetErrObj("Cmb_Dept", clsErrorMessage.rE1016)
                ElseIf String.IsNullOrEmpty(moModel.CorpGLN) Then
                    moModel.SetErrObj("Cmb_Corp", clsErrorMessage.rE1016)
                ElseIf String.IsNullOrEmpty(moModel.CutoffDate) Then
                    moModel.SetErrObj("Cmb_CutoffDate", clsErrorMessage.rE1016)
                ElseIf Not IsDate(moModel.CutoffDate) Then
                    moModel.SetErrObj("Cmb_CutoffDate", clsErrorMessage.rE1006)
                End If
            Case 2
                ' Mode 2 needs an earlier search. A missing or empty table points the user at
                ' Btn_Search; otherwise at least one row whose 確認 differs from 旧確認 is required.
                If moModel.MeisaiData Is Nothing OrElse moModel.MeisaiData.Rows.Count = 0 Then
                    moModel.SetErrObj("Btn_Search", clsErrorMessage.rE1040)
                ElseIf moModel.GetChangedMeisai().Rows.Count = 0 Then
                    moModel.SetErrObj("Mrs_ShiharaiList", clsErrorMessage.rE1045)
                End If
        End Select
    End Sub

End Class
