Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 商品選択 チェック
''' </summary>
''' <remarks>
''' 1:検索時（ＪＡＮの範囲指定） 2:選択時（選択された商品の有無）
''' </remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>チェック種別（1:検索 2:選択）</summary>
    Private miMode As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="piMode">1:検索 2:選択</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal piMode As Integer)
        MyBase.New(poModel)
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Messages are cleared first, so the model holds only this check's errors.
        moModel.InitModelMsg()

        ' A mode other than 1 or 2 checks nothing and leaves no error.
        Select Case miMode
            Case 1
                PsCheckSearch()
            Case 2
                PsCheckDecide()
        End Select
    End Sub

    ''' <summary>
    ''' 検索時チェック
    ''' </summary>
    ''' <remarks>ＪＡＮを開始・終了とも指定した場合、桁数が同じで開始が終了以下であること</remarks>
    Private Sub PsCheckSearch()
        ' When either end is blank, no range check runs, and a single JAN is accepted.
        If String.IsNullOrEmpty(moModel.JanFrom) OrElse String.IsNullOrEmpty(moModel.JanTo) Then
            Exit Sub
        End If
        ' Lengths are compared first because an ordinal comparison of strings with different
        ' lengths does not follow numeric order; for example, "9" sorts after "10".
        If moModel.JanFrom.Length <> moModel.JanTo.Length Then
            moModel.SetErrObj("Txt_JanFrom", "rE1509：ＪＡＮコードの範囲指定で開始と終了の桁数が異なります。桁数を合せてください。")
            Exit Sub
        End If
        ' With equal lengths, an ordinal comparison of digits follows numeric order, so "4901" to
        ' "4900" is reported.
        If String.CompareOrdinal(moModel.JanFrom, moModel.JanTo) > 0 Then
            moModel.SetErrObj("Txt_JanFrom", "rE1056：範囲指定の大小関係が正しくありません。")
        End If
    End Sub

    ''' <summary>
    ''' 選択時チェック
    ''' </summary>
    ''' <remarks>一覧・これまでの検索のどちらにも選択された商品が無ければエラー</remarks>
    Private Sub PsCheckDecide()
        ' Products collected in earlier searches count as a selection even when nothing in the
        ' current list is ticked.
        If moModel.ItemSelectTbl IsNot Nothing AndAlso moModel.ItemSelectTbl.Count > 0 Then
            Exit Sub
        End If
        If moModel.ViewTbl IsNot Nothing Then
            For Each loRow As dsDao.商品選択Row In moModel.ViewTbl
                ' Deleted rows, null 選択 and unticked rows do not count as selected.
                If loRow.RowState <> DataRowState.Deleted AndAlso Not loRow.Is選択Null AndAlso loRow.選択 Then
                    Exit Sub
                End If
            Next
        End If
        moModel.SetErrObj("Tbl_SyohinSelect", "rE1045：対象のデータを選択してください。")
    End Sub

End Class
