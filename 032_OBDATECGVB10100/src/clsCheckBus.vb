Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 納品提案入力 チェック
''' </summary>
''' <remarks>
''' 1（clsSystemConst.emSearchDefType.Touroku）:登録時 4:商品追加時（商品選択を開く前）
''' </remarks>
Public Class clsCheckBus
    Inherits clsBaseBus(Of ClsMainModel)

    ''' <summary>商品追加時のチェック種別</summary>
    Private Const C_商品追加 As Integer = 4

    ''' <summary>必須入力エラー</summary>
    Private Const C_必須エラー As String = "rE1016：必須入力項目に入力されていません。"

    ''' <summary>チェック種別</summary>
    Private miMode As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">ClsMainModel</param>
    ''' <param name="piMode">1:登録 4:商品追加</param>
    Public Sub New(ByVal poModel As ClsMainModel, ByVal piMode As Integer)
        MyBase.New(poModel)
        ' miMode chooses the checks, and a value other than 1 or 4 sets no message.
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        Select Case miMode
            Case OBDATEC.FW.SystemInfo.clsSystemConst.emSearchDefType.Touroku
                ' Registration checks the dates and the lines only after every header item is
                ' present, so at most one message is set.
                If PfCheckHeader() Then
                    PsCheckTouroku()
                End If
            Case C_商品追加
                ' For adding goods only the header is checked. The Boolean result is not needed
                ' here because any error has already been placed on the model.
                PfCheckHeader()
        End Select
    End Sub

    ''' <summary>
    ''' 伝票ヘッダの必須項目（小売・店舗・品別・仕入区分・税区分・税率）
    ''' </summary>
    ''' <returns>エラーが無ければ True</returns>
    Private Function PfCheckHeader() As Boolean
        ' Each pair holds a header value and the control that receives the message. The order of
        ' the pairs decides which empty item is reported first, so company comes before store and
        ' so on.
        Dim loItems As String(,) = {{moModel.CompanyGln, "Cmb_Company"}, _
                                    {moModel.NounyuusakiGln, "Cmb_Tenpo"}, _
                                    {moModel.Hinbetsu, "Cmb_Hinbetsu"}, _
                                    {moModel.ShiireKbn, "Cmb_Siirebun"}, _
                                    {moModel.ZeikuKbn, "Cmb_Zeikbun"}, _
                                    {moModel.Zeirtisu, "Cmb_Zeiritu"}}
        For liIdx As Integer = 0 To loItems.GetLength(0) - 1
            ' Only Nothing or an empty string fails, so a value made only of spaces passes.
            If String.IsNullOrEmpty(loItems(liIdx, 0)) Then
                moModel.SetErrObj(loItems(liIdx, 1), C_必須エラー)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' 登録時チェック
    ''' </summary>
    ''' <remarks>発注希望日・納入提案日が日付であること、削除行以外の明細が1行以上あること</remarks>
    Private Sub PsCheckTouroku()
        Dim ldtDate As DateTime = Nothing
        Dim lbHasRow As Boolean = False

        ' TryParse uses the current culture's date formats. ldtDate is only scratch space, and the
        ' parsed value is not kept.
        If Not DateTime.TryParse(moModel.HachuKibouDateTxt, ldtDate) Then
            moModel.SetErrObj("Txt_HattyuDate", "rE1006：日付として適当でありません。")
            Exit Sub
        End If
        If Not DateTime.TryParse(moModel.NounyuTeianDateTxt, ldtDate) Then
            moModel.SetErrObj("Txt_NounyuDate", "rE1006：日付として適当でありません。")
            Exit Sub
        End If

        If moModel.TeianList IsNot Nothing Then
            For Each loRow As dsDao.提案入力Row In moModel.TeianList
                ' A row counts when it is not deleted from the table and not marked with state 2,
                ' and the first such row ends the search.
                If loRow.RowState <> DataRowState.Deleted AndAlso loRow.入力状態区分 <> 2 Then
                    lbHasRow = True
                    Exit For
                End If
            Next
        End If
        ' An absent list is treated the same as a list with no kept rows.
        If Not lbHasRow Then
            moModel.SetErrObj("MlcR_Denpyou", C_必須エラー)
        End If
    End Sub

    ''' <summary>
    ''' 明細に取引条件コードの異なる行があるか
    ''' </summary>
    ''' <param name="poGrid">伝票明細グリッド（DataSource は提案入力テーブル）</param>
    ''' <returns>削除行以外で取引条件コードが2種類以上あれば True（同一伝票に混在させない小売で使う）</returns>
    Public Function IsSameTorihikiRows(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow) As Boolean
        ' A grid bound to anything other than the proposal table returns False, and so does an
        ' empty table.
        Dim loTbl As dsDao.提案入力DataTable = TryCast(poGrid.DataSource, dsDao.提案入力DataTable)
        Dim lsFirst As String = Nothing

        If loTbl Is Nothing Then
            Return False
        End If
        For Each loRow As dsDao.提案入力Row In loTbl
            If loRow.RowState = DataRowState.Deleted OrElse loRow.入力状態区分 = 2 Then
                Continue For
            End If
            ' A null trade condition counts as the empty code. So a null row matches a row whose
            ' code is empty, but differs from a row that has a code.
            Dim lsCode As String = If(loRow.Is取引条件コードNull, String.Empty, loRow.取引条件コード)
            ' The first kept row's code becomes the reference, and Nothing means none has been
            ' seen yet. For example, codes A, A, B return True at the third row, while A, A return
            ' False.
            If lsFirst Is Nothing Then
                lsFirst = lsCode
            ElseIf lsFirst <> lsCode Then
                Return True
            End If
        Next
        Return False
    End Function

End Class
