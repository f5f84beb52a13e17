Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 仕入計上照会（伝票一覧） チェック
''' </summary>
''' <remarks>1:検索時（部課・計上日） 2:CSV出力時（検索済みで、一覧に選択された伝票があること）</remarks>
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
        ' A mode other than 1 or 2 matches no Case below, so the run only clears messages.
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        Select Case miMode
            Case 1
                ' Both dates are normalized first, so a box holding only '/', '_' or spaces counts
                ' as empty.
                Dim lsDate1 As String = PfDateText(moModel.Keijobi1)
                Dim lsDate2 As String = PfDateText(moModel.Keijobi2)
                ' The checks run in order and stop at the first failure, so at most one message is
                ' set per run.
                If String.IsNullOrEmpty(moModel.DeptGLN) Then
                    moModel.SetErrObj("Cmb_Dept", clsErrorMessage.rE1016)
                ElseIf lsDate1 = String.Empty Then
                    moModel.SetErrObj("Txt_Keijobi1", clsErrorMessage.rE1016)
                ElseIf Not IsDate(lsDate1) Then
                    moModel.SetErrObj("Txt_Keijobi1", clsErrorMessage.rE1006)
                ElseIf lsDate2 <> String.Empty AndAlso Not IsDate(lsDate2) Then
                    moModel.SetErrObj("Txt_Keijobi2", clsErrorMessage.rE1006)
                ElseIf lsDate2 <> String.Empty AndAlso CDate(lsDate1) > CDate(lsDate2) Then
                    moModel.SetErrObj("Txt_Keijobi1", clsErrorMessage.rE1056)
                End If
            Case 2
                ' Nothing means no search has been run, so the error points at the search button;
                ' an empty result points at the list instead.
                If moModel.DenpyoList Is Nothing Then
                    moModel.SetErrObj("Btn_Search", clsErrorMessage.rE1040)
                ElseIf moModel.DenpyoList.Rows.Count = 0 Then
                    moModel.SetErrObj("Mrs_KeijyouList", clsErrorMessage.rE1040)
                ElseIf moModel.DenpyoList.Select("選択 = True").Length = 0 Then
                    moModel.SetErrObj("Mrs_KeijyouList", clsErrorMessage.rE1045)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 日付入力の文字列（区切りと空白だけなら未入力）
    ''' </summary>
    ''' <param name="psText">入力された文字列</param>
    Friend Shared Function PfDateText(ByVal psText As String) As String
        Dim lsText As String = If(psText, String.Empty).Trim()
        ' Example: "____/__/__" trims down to "" and returns String.Empty. Any text containing
        ' another character is returned with only its outer spaces removed.
        If lsText.Trim("/"c, "_"c, " "c) = String.Empty Then Return String.Empty
        Return lsText
    End Function

End Class
