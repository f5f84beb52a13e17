Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 取引条件登録 チェック
''' </summary>
''' <remarks>
''' 1:検索時（小売・店舗・品別番号の選択） 2:確定時（削除行以外の各行の入力と取引条件の重複） 3:閉じる時（未確定の変更・選択の有無）
''' </remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>一覧</summary>
    Private Const CTRL_一覧 As String = "Tbl_Torihikijk"

    ''' <summary>チェック種別（1:検索 2:確定 3:閉じる）</summary>
    Private miMode As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="piMode">1:検索 2:確定 3:閉じる</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal piMode As Integer)
        ' The mode passed here selects the branch taken in CsSeveralAction; a value other than 1,
        ' 2 or 3 matches no Case, so the run leaves only the cleared message.
        MyBase.New(poModel)
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Messages from any earlier run are cleared first, so the form's later read of the model
        ' reflects only this check.
        moModel.InitModelMsg()

        Select Case miMode
            Case 1
                ' The selections are tested in the order company, store, number, and only the
                ' first empty one is flagged; e.g. with a company chosen and no store, only
                ' Cmb_Tenpo gets rE1016.
                If String.IsNullOrEmpty(moModel.DeptGLN) Then
                    moModel.SetErrObj("Cmb_Dept", clsErrorMessage.rE1016)
                ElseIf String.IsNullOrEmpty(moModel.TenpoGLN) Then
                    moModel.SetErrObj("Cmb_Tenpo", clsErrorMessage.rE1016)
                ElseIf String.IsNullOrEmpty(moModel.HinbetsuNo) Then
                    moModel.SetErrObj("Cmb_Hinbetsu", clsErrorMessage.rE1016)
                End If
            Case 2
                PsCheckKakutei()
            Case 3
                ' Either a pending row state or a selection tick left without pressing Delete
                ' counts as unsaved; the form's close handler shows rQ1013 and returns the user's
                ' answer.
                If PfIsExistChangedRow() OrElse PfIsExistCheckedRow() Then
                    moModel.SetErrObj(String.Empty, clsQuestionMessage.rQ1013)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 確定時チェック（最初のエラーで終了する）
    ''' </summary>
    Private Sub PsCheckKakutei()
        ' Conditions of rows that already passed are collected here, so a repeat is caught in one
        ' pass over the list.
        Dim loCodeList As New List(Of String)

        ' The list is Nothing when no search has run since the form opened; the warning is
        ' attached to the company combo.
        If moModel.TorihikiList Is Nothing Then
            moModel.SetErrObj("Cmb_Dept", clsWarningMessage.rC1507)
            Exit Sub
        End If

        For Each loRow As dsDao.取引条件マスタRow In moModel.TorihikiList
            ' Rows marked 2 are skipped, so a deleted row and a new row may share a 取引条件 here;
            ' clsUpdateBus deletes before it inserts.
            If loRow.RowState = DataRowState.Deleted OrElse loRow.入力状態区分 = 2 Then
                Continue For
            End If

            '各列のチェック（必須・桁数・型など）
            Dim loCheck As New clsDtCheck
            ' Per-column check of the row against its table; the first failing row ends the whole
            ' check with its message.
            loCheck.CsCheckRow(moModel.TorihikiList, loRow)
            If loCheck.IsInErr Then
                moModel.SetErrObj(CTRL_一覧, loCheck.ErrMsg)
                Exit Sub
            End If

            '取引条件の重複
            If loCodeList.Contains(loRow.取引条件) Then
                moModel.SetErrObj(CTRL_一覧, clsErrorMessage.rE1046)
                Exit Sub
            End If
            loCodeList.Add(loRow.取引条件)
        Next
    End Sub

    ''' <summary>
    ''' 読み込んだままでない行（変更・新規・削除）があるか
    ''' </summary>
    Public Function PfIsExistChangedRow() As Boolean
        ' Any live row whose state is not -1 (as loaded) counts, whether changed (0), new (1) or
        ' marked 2. AndAlso tests RowState first, because ADO.NET throws when the current values
        ' of a Deleted row are read.
        If moModel.TorihikiList Is Nothing Then Return False
        For Each loRow As dsDao.取引条件マスタRow In moModel.TorihikiList
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.入力状態区分 <> -1 Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' 選択（削除のチェック）が付いたままの行があるか
    ''' </summary>
    Public Function PfIsExistCheckedRow() As Boolean
        If moModel.TorihikiList Is Nothing Then Return False
        For Each loRow As dsDao.取引条件マスタRow In moModel.TorihikiList
            ' A ticked row already marked 2 has been handled by Delete, so only ticks on other
            ' rows count. 選択 is tested for null first because the typed property cannot return a
            ' null value.
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.入力状態区分 <> 2 AndAlso _
                Not loRow.Is選択Null AndAlso loRow.選択 Then
                Return True
            End If
        Next
        Return False
    End Function

End Class
