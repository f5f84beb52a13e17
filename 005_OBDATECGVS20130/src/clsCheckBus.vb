Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 店出場所登録 チェック
''' </summary>
''' <remarks>
''' SEARCH：小売・店舗の選択。UPDATE：削除行以外の各行の入力と店出場所コードの重複。CANCEL：閉じる時に調べる変更・選択の有無（PfIsExist…）
''' </remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' チェックの種別
    ''' </summary>
    Public Enum enumChkPtn
        ''' <summary>検索時</summary>
        SEARCH
        ''' <summary>確定時</summary>
        UPDATE
        ''' <summary>閉じる時</summary>
        CANCEL
    End Enum

    ''' <summary>小売コンボボックス</summary>
    Private Const CTRL_小売 As String = "Cmb_Dept"
    ''' <summary>店舗コンボボックス</summary>
    Private Const CTRL_店舗 As String = "Cmb_Tenpo"
    ''' <summary>店出場所一覧</summary>
    Private Const CTRL_店出場所一覧 As String = "Tbl_Misedashi"

    ''' <summary>チェックの種別</summary>
    Private menPtn As enumChkPtn

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="penPtn">チェックの種別</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal penPtn As enumChkPtn)
        MyBase.New(poModel)
        ' CANCEL has no branch in CsSeveralAction, so it only clears messages; the close-time
        ' checks are the PfIsExist functions.
        menPtn = penPtn
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Earlier messages are cleared, so a check that passes leaves no old error behind.
        moModel.InitModelMsg()

        Select Case menPtn
            Case enumChkPtn.SEARCH
                ' The company is checked before the store. If both are empty, only the company
                ' combo gets rE1016.
                If String.IsNullOrEmpty(moModel.DeptGLN) Then
                    moModel.SetErrObj(CTRL_小売, clsErrorMessage.rE1016)
                ElseIf String.IsNullOrEmpty(moModel.TenpoGLN) Then
                    moModel.SetErrObj(CTRL_店舗, clsErrorMessage.rE1016)
                End If
            Case enumChkPtn.UPDATE
                PsCheckUpdate()
        End Select
    End Sub

    ''' <summary>
    ''' 確定時チェック（最初のエラーで終了する）
    ''' </summary>
    Private Sub PsCheckUpdate()
        ' This list holds the codes of rows already checked, used to find duplicates.
        Dim loCodeList As New List(Of String)

        For Each loRow As dsDao.店出場所マスタRow In moModel.MisedashiList
            ' Rows removed from the table or marked 削除済行 are skipped. They are neither validated
            ' nor counted toward duplicates.
            If loRow.RowState = DataRowState.Deleted OrElse loRow.入力状態区分 = clsMultirowUtil.enumRowStatus.削除済行 Then
                Continue For
            End If

            '各列のチェック（必須・桁数・型など）
            Dim loCheck As New clsDtCheck
            ' A new checker is made for each row and given the table with the row, so one row's
            ' error state never carries into the next.
            loCheck.CsCheckRow(moModel.MisedashiList, loRow)
            If loCheck.IsInErr Then
                moModel.SetErrObj(CTRL_店出場所一覧, loCheck.ErrMsg)
                ' The check ends at the first error, so the screen shows one message at a time.
                Exit Sub
            End If

            '店出場所コードの重複
            If loCodeList.Contains(loRow.店出場所コード) Then
                moModel.SetErrObj(CTRL_店出場所一覧, clsErrorMessage.rE1046)
                Exit Sub
            End If
            loCodeList.Add(loRow.店出場所コード)
        Next
    End Sub

    ''' <summary>
    ''' 読み込んだままでない行（変更・新規・削除）があるか
    ''' </summary>
    Public Function PfIsExistChangedRow() As Boolean
        If moModel.MisedashiList Is Nothing Then Return False
        For Each loRow As dsDao.店出場所マスタRow In moModel.MisedashiList
            ' Search gives every loaded row 未入力. Any other state, whether new, updated or marked
            ' 削除済行, means there is unsaved work.
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.入力状態区分 <> clsMultirowUtil.enumRowStatus.未入力 Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' 選択（削除のチェック）が付いたままの行があるか
    ''' </summary>
    Public Function PfIsExistCheckedRow() As Boolean
        If moModel.MisedashiList Is Nothing Then Return False
        For Each loRow As dsDao.店出場所マスタRow In moModel.MisedashiList
            ' Rows already marked 削除済行 do not count even if 選択 was left True. A null 選択 counts as
            ' unchecked.
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.入力状態区分 <> clsMultirowUtil.enumRowStatus.削除済行 AndAlso _
                Not loRow.Is選択Null AndAlso loRow.選択 Then
                Return True
            End If
        Next
        Return False
    End Function

End Class
