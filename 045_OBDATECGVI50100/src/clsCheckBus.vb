Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 店頭在庫照会 チェック
''' </summary>
''' <remarks>1:検索時（小売・店舗・在庫日付） 2:CSV出力時（検索済みで一覧に行があること）</remarks>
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
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        Select Case miMode
            Case 1
                ' Mode 1 checks in this order and stops at the first failure: retailer, store
                ' selection, stock date missing, then stock date invalid.
                If String.IsNullOrEmpty(moModel.DeptGLN) Then
                    moModel.SetErrObj("Cmb_Kouri", clsErrorMessage.rE1016)
                ElseIf moModel.TenpoList Is Nothing OrElse moModel.TenpoList.Count = 0 Then
                    moModel.SetErrObj("Uco_TenpoList", clsErrorMessage.rE1016)
                ElseIf moModel.ZaikoYMD.Replace("/", "").Trim() = String.Empty Then
                    moModel.SetErrObj("Txt_ZaikoDate", clsErrorMessage.rE1016)
                ElseIf Not IsDate(moModel.ZaikoYMD) Then
                    moModel.SetErrObj("Txt_ZaikoDate", clsErrorMessage.rE1006)
                End If
            Case 2
                ' ZaikoList is Nothing until a search sets it. Without a search, the warning
                ' points at the search button. An empty result points the error at the grid.
                If moModel.ZaikoList Is Nothing Then
                    moModel.SetErrObj("Btn_Search", clsWarningMessage.rC1507)
                ElseIf moModel.ZaikoList.Rows.Count = 0 Then
                    moModel.SetErrObj("Mrs_ZaikoList", clsErrorMessage.rE1040)
                End If
        End Select
    End Sub

End Class
