Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' チェックの種別
''' </summary>
Public Enum E_Mode
    ''' <summary>確定時</summary>
    確定
    ''' <summary>閉じる時</summary>
    閉じる
    ''' <summary>検索時</summary>
    検索
End Enum

''' <summary>
''' 店舗情報登録 チェック
''' </summary>
''' <remarks>
''' 検索：小売の選択。確定：削除行以外の各行の入力（必須・桁数など）と店舗ＧＬＮの重複。閉じる：未確定の変更の有無
''' </remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>小売コンボボックス</summary>
    Private Const CTRL_小売 As String = "Cmb_Dept"
    ''' <summary>店舗一覧</summary>
    Private Const CTRL_店舗一覧 As String = "Tbl_Tenpo"

    ''' <summary>チェックの種別</summary>
    Private menMode As E_Mode

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="penMode">チェックの種別</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal penMode As E_Mode)
        MyBase.New(poModel)
        menMode = penMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Clears earlier messages, so only this run's findings remain on the model.
        moModel.InitModelMsg()

        Select Case menMode
            Case E_Mode.検索
                ' A search needs a selected 小売; an empty DeptGLN sets rE1016 on the combo box.
                If String.IsNullOrEmpty(moModel.DeptGLN) Then
                    moModel.SetErrObj(CTRL_小売, clsErrorMessage.rE1016)
                End If
            Case E_Mode.確定
                PsCheckKakutei()
            Case E_Mode.閉じる
                PsCheckClose()
        End Select
    End Sub

    ''' <summary>
    ''' 確定時チェック（最初のエラーで終了する）
    ''' </summary>
    Private Sub PsCheckKakutei()
        Dim loGLNList As New List(Of String)

        ' Confirming before any search is reported as warning rC1507 on the 小売 combo box.
        If moModel.TenpoList Is Nothing Then
            moModel.SetErrObj(CTRL_小売, clsWarningMessage.rC1507)
            Exit Sub
        End If

        For Each loRow As dsDao.百貨店情報マスタRow In moModel.TenpoList
            ' Rows removed from the table or marked 削除済み are neither validated nor counted for
            ' duplicates, so a deleted store and a re-entered row with the same GLN do not clash.
            If loRow.RowState = DataRowState.Deleted OrElse loRow.入力状態区分 = E_DC入力状態.削除済み Then
                Continue For
            End If

            '各列のチェック（必須・桁数・型など）
            Dim loCheck As New clsDtCheck
            loCheck.CsCheckRow(moModel.TenpoList, loRow)
            ' Stops at the first row with an error and shows clsDtCheck's own message on the grid.
            If loCheck.IsInErr Then
                moModel.SetErrObj(CTRL_店舗一覧, loCheck.ErrMsg)
                Exit Sub
            End If

            '店舗ＧＬＮの重複
            If loGLNList.Contains(loRow.百貨店店舗ＧＬＮ) Then
                moModel.SetErrObj(CTRL_店舗一覧, clsErrorMessage.rE1046)
                Exit Sub
            End If
            loGLNList.Add(loRow.百貨店店舗ＧＬＮ)
        Next
    End Sub

    ''' <summary>
    ''' 閉じる時チェック（登録済で未変更以外の行があれば確認メッセージを設定する）
    ''' </summary>
    Private Sub PsCheckClose()
        If moModel.TenpoList Is Nothing Then
            Exit Sub
        End If
        For Each loRow As dsDao.百貨店情報マスタRow In moModel.TenpoList
            ' Deleted rows are skipped. Any other row not at 更新前 counts as unsaved; for example, a
            ' single row marked 削除済み is enough to set question rQ1013.
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.入力状態区分 <> E_DC入力状態.更新前 Then
                moModel.SetErrObj(String.Empty, clsQuestionMessage.rQ1013)
                Exit Sub
            End If
        Next
    End Sub

End Class
