Imports OBDATEC.FW.MVCCommon

''' <summary>
''' サイズマスタ照会/登録 チェック
''' </summary>
''' <remarks>
''' 1:確定時（必須・桁数・共通サイズコード上２桁・重複チェック） 2:閉じる時（未確定の変更の有無） 3:検索後（該当データの有無）
''' </remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>メッセージ対象コントロール</summary>
    Private Const CTRL_サイズ一覧 As String = "Tbl_SizeList"

    ''' <summary>チェック種別（1:確定 2:閉じる 3:検索）</summary>
    Private miMode As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="piMode">1:確定 2:閉じる 3:検索</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal poModel As clsMainModel, ByVal piMode As Integer)
        MyBase.New(poModel)
        ' The mode chooses the check in CsSeveralAction: 1 for confirm, 2 for close, 3 for after a
        ' search.
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Earlier messages are cleared, so a passing check leaves no message behind.
        moModel.InitModelMsg()

        '一覧が無い場合はチェックしない
        If moModel.SizeList Is Nothing Then
            Exit Sub
        End If

        Select Case miMode
            Case 1
                PsCheckKakutei()
            Case 2
                PsCheckClose()
            Case 3
                PsCheckSearch()
        End Select
    End Sub

    ''' <summary>
    ''' 確定時チェック
    ''' </summary>
    ''' <remarks>削除行（入力状態区分 2）以外の行を調べる。最初のエラーで終了する</remarks>
    Private Sub PsCheckKakutei()

        Dim loCodeList As New List(Of String)
        Dim lsHyojyun As String = String.Empty

        For Each loRow As dsDao.サイズマスタRow In moModel.SizeList
            ' Rows removed from the table or detached are skipped.
            If loRow.RowState = DataRowState.Deleted OrElse loRow.RowState = DataRowState.Detached Then
                Continue For
            End If
            ' Rows marked 2 for deletion are neither validated nor counted toward duplicates.
            If loRow.入力状態区分 = 2 Then
                Continue For
            End If

            '必須：メーカーサイズコード
            If Trim(loRow.メーカーサイズコード) = String.Empty Then
                moModel.SetErrObj(CTRL_サイズ一覧, "rE1016：必須入力項目に入力されていません。")
                Exit Sub
            End If

            '必須：共通サイズコード
            If loRow.Is共通サイズコードNull OrElse Trim(loRow.共通サイズコード) = String.Empty Then
                moModel.SetErrObj(CTRL_サイズ一覧, "rE1016：必須入力項目に入力されていません。")
                Exit Sub
            End If
            lsHyojyun = loRow.共通サイズコード

            '桁数：共通サイズコード（３桁以上）
            If lsHyojyun.Length < 3 Then
                moModel.SetErrObj(CTRL_サイズ一覧, "rE1012：桁数が不正です。")
                Exit Sub
            End If

            '共通サイズコードの上２桁と細分類コード
            If lsHyojyun.Substring(0, 2) <> loRow.細分類コード Then
                moModel.SetErrObj(CTRL_サイズ一覧, "rE1539：共通サイズコードの上２桁は、細分類コードと等しくなければなりません。")
                Exit Sub
            End If

            '重複：メーカーサイズコード
            If loCodeList.Contains(loRow.細分類コード & vbTab & loRow.メーカーサイズコード) Then
                moModel.SetErrObj(CTRL_サイズ一覧, "rE1046：既にデータが存在します。このデータは登録できません。")
                Exit Sub
            End If
            loCodeList.Add(loRow.細分類コード & vbTab & loRow.メーカーサイズコード)
        Next

    End Sub

    ''' <summary>
    ''' 閉じる時チェック
    ''' </summary>
    ''' <remarks>登録済で未変更（-1）以外の行があれば確認メッセージを設定する</remarks>
    Private Sub PsCheckClose()

        For Each loRow As dsDao.サイズマスタRow In moModel.SizeList
            If loRow.RowState = DataRowState.Deleted OrElse loRow.RowState = DataRowState.Detached Then
                Continue For
            End If
            ' Rows keep -1 while unchanged since loading. Any other state, including a deletion
            ' mark, sets the confirmation message. The empty control name ties the message to no
            ' control.
            If loRow.入力状態区分 <> -1 Then
                moModel.SetErrObj(String.Empty, "rQ1013：変更内容が確定されていません。終了してもよろしいですか？")
                Exit Sub
            End If
        Next

    End Sub

    ''' <summary>
    ''' 検索後チェック
    ''' </summary>
    ''' <remarks>該当するサイズが無い場合、メッセージを設定する</remarks>
    Private Sub PsCheckSearch()

        ' Rows.Count counts every row in the collection, whatever its state. Right after a search
        ' it is the number of rows found.
        If moModel.SizeList.Rows.Count = 0 Then
            moModel.SetErrObj("Txt_SaiBunruiCd", "rE1040：該当レコードが存在しません。")
        End If

    End Sub

End Class
