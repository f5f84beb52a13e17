Imports OBDATEC.FW.MVCCommon

''' <summary>
''' カラーマスタ照会/登録 チェック
''' </summary>
''' <remarks>
''' 1:確定時（必須・重複チェック） 2:閉じる時（未確定の変更の有無）
''' </remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>メッセージ対象コントロール</summary>
    Private Const CTRL_カラー一覧 As String = "Tbl_ColorList"

    ''' <summary>チェック種別（1:確定 2:閉じる）</summary>
    Private miMode As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="piMode">1:確定 2:閉じる</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal poModel As clsMainModel, ByVal piMode As Integer)
        MyBase.New(poModel)
        ' miMode chooses which check CsSeveralAction runs, and a value other than 1 or 2 runs no
        ' check at all.
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        '一覧が無い場合はチェックしない
        If moModel.ColorList Is Nothing Then
            ' With no list loaded, neither check runs and no message is set in either mode.
            Exit Sub
        End If

        Select Case miMode
            Case 1
                PsCheckKakutei()
            Case 2
                PsCheckClose()
        End Select
    End Sub

    ''' <summary>
    ''' 確定時チェック
    ''' </summary>
    ''' <remarks>削除行（入力状態区分 2）以外の行の必須項目と、メーカーカラーコードの重複を調べる。最初のエラーで終了する</remarks>
    Private Sub PsCheckKakutei()

        ' This holds the codes already seen among the kept rows. A code is added only after its
        ' row passes both required checks, so the second row carrying the same code is the one
        ' reported.
        Dim loCodeList As New List(Of String)

        For Each loRow As dsDao.カラーマスタRow In moModel.ColorList
            ' Deleted and detached DataRows are skipped before any column is read, because reading
            ' the current values of a deleted row throws.
            If loRow.RowState = DataRowState.Deleted OrElse loRow.RowState = DataRowState.Detached Then
                Continue For
            End If
            If loRow.入力状態区分 = 2 Then
                Continue For
            End If

            '必須：メーカーカラーコード
            If Trim(loRow.メーカーカラーコード) = String.Empty Then
                moModel.SetErrObj(CTRL_カラー一覧, "rE1016：必須入力項目に入力されていません。")
                Exit Sub
            End If

            '必須：標準カラーコード
            If loRow.Is標準カラーコードNull OrElse Trim(loRow.標準カラーコード) = String.Empty Then
                moModel.SetErrObj(CTRL_カラー一覧, "rE1016：必須入力項目に入力されていません。")
                Exit Sub
            End If

            '重複：メーカーカラーコード
            If loCodeList.Contains(loRow.メーカーカラーコード) Then
                ' Contains compares the untrimmed codes exactly, so "A1" and "A1 " count as
                ' different even though the required check trims them.
                moModel.SetErrObj(CTRL_カラー一覧, "rE1046：既にデータが存在します。このデータは登録できません。")
                Exit Sub
            End If
            loCodeList.Add(loRow.メーカーカラーコード)
        Next

    End Sub

    ''' <summary>
    ''' 閉じる時チェック
    ''' </summary>
    ''' <remarks>登録済で未変更（-1）以外の行があれば確認メッセージを設定する</remarks>
    Private Sub PsCheckClose()

        For Each loRow As dsDao.カラーマスタRow In moModel.ColorList
            If loRow.RowState = DataRowState.Deleted OrElse loRow.RowState = DataRowState.Detached Then
                Continue For
            End If
            ' Any kept row whose state is not -1 counts as an unsaved change. That includes rows
            ' marked 2 for deletion, rows marked 0 and rows marked 1, and the first one found ends
            ' the loop.
            If loRow.入力状態区分 <> -1 Then
                moModel.SetErrObj(String.Empty, "rQ1013：変更内容が確定されていません。終了してもよろしいですか？")
                Exit Sub
            End If
        Next

    End Sub

End Class
