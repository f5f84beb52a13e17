Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc

''' <summary>
''' 納品提案入力（単品店横並び） チェック
''' </summary>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>必須入力エラー</summary>
    Private Const C_必須エラー As String = "rE1016：必須入力項目に入力されていません。"

    ''' <summary>チェック種別</summary>
    Private menPrgID As CheckPrgID

    ''' <summary>
    ''' 店舗を表示した時のModel（店舗追加・登録時に参照する。店舗未表示なら Nothing）
    ''' </summary>
    Public Property CheckTargetModel As clsMainModel = Nothing

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">画面のModel</param>
    ''' <param name="penPrgID">チェック種別</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal penPrgID As CheckPrgID)
        ' The model passed in is the one every check reads from and records its error messages on.
        MyBase.New(poModel)
        menPrgID = penPrgID
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Model messages are reset before any check runs, so the result reflects only this run.
        moModel.InitModelMsg()

        ' Each kind stops at its first error. For Update, the detail checks run only when the
        ' header check passes, so a missing store or tax field hides any date or quantity errors.
        Select Case menPrgID
            Case CheckPrgID.Add
                PsCheckAdd()
            Case CheckPrgID.AddItem
                PfCheckHeader()
            Case CheckPrgID.AllChange
                PsCheckAllChange()
            Case CheckPrgID.Update
                If PfCheckHeader() Then
                    PsCheckUpdate()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 店舗追加時：小売・店舗の選択。明細が有れば一覧のクリアを問う
    ''' </summary>
    Private Sub PsCheckAdd()
        ' The ElseIf chain reports one problem at a time. The clear-list question appears only
        ' when a store was already shown and rows exist.
        If String.IsNullOrEmpty(moModel.Dept) Then
            moModel.SetErrObj("Cmb_Dept", C_必須エラー)
        ElseIf moModel.Tenpo Is Nothing OrElse moModel.Tenpo.Rows.Count = 0 Then
            moModel.SetErrObj("Uco_Tenpo", "rE1045：対象のデータを選択してください。")
        ElseIf CheckTargetModel IsNot Nothing AndAlso moModel.RowSource IsNot Nothing AndAlso moModel.RowSource.Rows.Count > 0 Then
            moModel.SetErrObj("Btn_TenpoAdd", "rQ1015：【店舗】選択が変更されました。" & vbCrLf & "追加されている商品は無効となるので、一覧をクリアします。" & vbCrLf & "よろしいですか？")
        End If
    End Sub

    ''' <summary>
    ''' 商品追加・登録時：店舗の表示と税区分・税率・仕入区分
    ''' </summary>
    ''' <returns>エラーが無ければ True</returns>
    Private Function PfCheckHeader() As Boolean
        ' Each pair holds a value and the control to mark. The array order sets which missing
        ' field is reported first: tax kind, then tax rate, then purchase kind.
        Dim loItems As String(,) = {{moModel.ZeiKbn, "Cmb_ZeiKbn"}, _
                                    {moModel.Zeiritu, "Cmb_Zeiritu"}, _
                                    {moModel.SirKbn, "Cmb_SiireKbn"}}

        ' Without a shown store, the tax fields are not checked at all.
        If moModel.HeadSource Is Nothing OrElse moModel.HeadSource.TenpoCount = 0 Then
            moModel.SetErrObj("Btn_TenpoAdd", C_必須エラー)
            Return False
        End If
        ' GetLength(0) is 3, the number of pairs, and the loop returns at the first empty value.
        For liIdx As Integer = 0 To loItems.GetLength(0) - 1
            If String.IsNullOrEmpty(loItems(liIdx, 0)) Then
                moModel.SetErrObj(loItems(liIdx, 1), C_必須エラー)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' 一括入力時：納品数量の必須・半角数字、明細の有無
    ''' </summary>
    Private Sub PsCheckAllChange()
        ' A RowSource that is present but has no rows passes this check; only Nothing is rejected.
        If String.IsNullOrEmpty(moModel.NouhinSuryo) Then
            moModel.SetErrObj("Txt_NouhinSuryo", C_必須エラー)
        ElseIf Not clsCommonUtil.CfCH_CheckNarrowNum(moModel.NouhinSuryo) Then
            moModel.SetErrObj("Txt_NouhinSuryo", "rE1018：この項目には半角数字以外は入力できません。")
        ElseIf moModel.RowSource Is Nothing Then
            moModel.SetErrObj("Tbl_Row", "rE1045：対象のデータを選択してください。")
        End If
    End Sub

    ''' <summary>
    ''' 登録時：店舗の表示、日付、明細の有無、店舗ごとの納品数量
    ''' </summary>
    Private Sub PsCheckUpdate()
        ' The parsed date is thrown away. Only the success of each parse matters.
        Dim ldtDate As DateTime = Nothing

        ' CheckTargetModel must be set by the caller before the bus runs, or registration always
        ' fails here.
        If CheckTargetModel Is Nothing Then
            moModel.SetErrObj("Btn_TenpoAdd", C_必須エラー)
        ElseIf Not DateTime.TryParse(moModel.NounyuKiboubi, ldtDate) Then
            moModel.SetErrObj("Txt_NounyuKiboubi", "rE1006：日付として適当でありません。")
        ElseIf Not DateTime.TryParse(moModel.HatyuKiboubi, ldtDate) Then
            moModel.SetErrObj("Txt_HatyuKiboubi", "rE1006：日付として適当でありません。")
        ElseIf moModel.RowSource Is Nothing OrElse moModel.RowSource.Rows.Count = 0 Then
            moModel.SetErrObj(clsMainModel.CTRL_行部マルチロウ, C_必須エラー)
        Else
            ' The scan goes row by row, then column by column, and marks only the first empty
            ' quantity. For example, if row 0 is full and row 1 is empty at column 2, setErrTbl
            ' gets column 2 and row 1.
            For liRow As Integer = 0 To moModel.RowSource.Rows.Count - 1
                For liCol As Integer = 0 To moModel.RowSource.NousuColCount - 1
                    If moModel.RowSource.IsNousuEmpty(moModel.RowSource(liRow), liCol) Then
                        moModel.setErrTbl(C_必須エラー, liCol, liRow)
                        Exit Sub
                    End If
                Next
            Next
        End If
    End Sub

End Class
