Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.MVCCommon.clsBaseModel
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 品別番号登録 チェック
''' </summary>
''' <remarks>
''' PageCheck：小売の選択。Kakutei：一覧の有無と、１店舗内の品別番号の重複。GridCheck：閉じる時に調べる変更・選択の有無（PfIsExist…）
''' </remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' チェックの種別
    ''' </summary>
    Public Enum CheckFuncKey
        ''' <summary>検索時</summary>
        PageCheck
        ''' <summary>確定時</summary>
        Kakutei
        ''' <summary>閉じる時（変更・選択の有無）</summary>
        GridCheck
    End Enum

    ''' <summary>小売コンボボックス</summary>
    Private Const CTRL_小売 As String = "Cmb_Dept"
    ''' <summary>品別番号一覧</summary>
    Private Const CTRL_品別番号一覧 As String = "Tbl_D_Hinbetsu"

    ''' <summary>チェックの種別</summary>
    Private menKey As CheckFuncKey

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="penKey">チェックの種別</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal penKey As CheckFuncKey)
        MyBase.New(poModel)
        ' The key is kept until CsSeveralAction decides which check to run.
        menKey = penKey
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Earlier messages are cleared first, so an error from a previous check does not remain.
        moModel.InitModelMsg()

        ' GridCheck has no case here and checks nothing. Its results come from calling
        ' PfIsExistChangedRow and PfIsExistCheckedRow directly.
        Select Case menKey
            Case CheckFuncKey.PageCheck
                ' Both Nothing and an empty GLN count as no retailer selected.
                If String.IsNullOrEmpty(moModel.DeptGLN) Then
                    moModel.SetErrObj(CTRL_小売, clsErrorMessage.rE1016)
                End If
            Case CheckFuncKey.Kakutei
                PsCheckKakutei()
        End Select
    End Sub

    ''' <summary>
    ''' 確定時チェック：削除行以外で、同じ店舗に同じ品別番号が２行以上ないか
    ''' </summary>
    Private Sub PsCheckKakutei()
        Dim loKeys As New List(Of String)

        ' With no list loaded (no search yet), a warning is set on the retailer combo instead of
        ' the grid.
        If moModel.HinbetsuList Is Nothing Then
            moModel.SetErrObj(CTRL_小売, clsWarningMessage.rC1507)
            Exit Sub
        End If

        For Each loRow As dsDao.品別番号マスタ全店Row In moModel.HinbetsuList
            ' Rows that are deleted, marked for deletion, or have no 品別番号 (default rows) take no
            ' part in the duplicate check.
            If loRow.RowState = DataRowState.Deleted OrElse loRow.入力状態区分 = InputType.削除状態 OrElse loRow.Is品別番号Null Then
                Continue For
            End If
            ' A tab joins the store and the number, so distinct pairs cannot merge. Store "12"
            ' with number "3" gives "12⇥3", and store "1" with "23" gives "1⇥23".
            Dim lsKey As String = loRow.百貨店店舗ＧＬＮ & vbTab & loRow.品別番号
            If loKeys.Contains(lsKey) Then
                ' Checking stops at the first duplicate, so only one error is set.
                moModel.SetErrObj(CTRL_品別番号一覧, clsErrorMessage.rE1521)
                Exit Sub
            End If
            loKeys.Add(lsKey)
        Next
    End Sub

    ''' <summary>
    ''' 登録済で変更なし以外の行（変更・新規・削除）があるか
    ''' </summary>
    Public Function PfIsExistChangedRow() As Boolean
        If moModel.HinbetsuList Is Nothing Then Return False
        For Each loRow As dsDao.品別番号マスタ全店Row In moModel.HinbetsuList
            ' 新規入力済 is the state clsSearchBus gives every loaded row. Any other state on a row
            ' that is not removed counts as a change.
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.入力状態区分 <> InputType.新規入力済 Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' 選択（削除のチェック）が付いたままの行があるか
    ''' </summary>
    Public Function PfIsExistCheckedRow() As Boolean
        If moModel.HinbetsuList Is Nothing Then Return False
        For Each loRow As dsDao.品別番号マスタ全店Row In moModel.HinbetsuList
            ' A null 選択 counts as unchecked. Rows already marked for deletion are not counted.
            If loRow.RowState <> DataRowState.Deleted AndAlso loRow.入力状態区分 <> InputType.削除状態 AndAlso _
                Not loRow.Is選択Null AndAlso loRow.選択 Then
                Return True
            End If
        Next
        Return False
    End Function

End Class
