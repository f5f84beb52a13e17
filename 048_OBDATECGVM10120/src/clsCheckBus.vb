Option Explicit On

Imports OBDATEC.FW.MVCCommon

''' <summary>
''' クラス名:clsCheckBus
''' 説明    ：商品修正の入力チェック。工程区分 2（確定）は型番の必須項目・日付・数値と、JAN の重複を、
'''           工程区分 3（閉じる）は確定していない JAN の変更をチェックする。最初の1件だけを SetErrObj する
''' </summary>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

#Region "定数"
    ''' <summary>工程区分：確定</summary>
    Private Const C_確定 As Integer = 2
    ''' <summary>工程区分：閉じる</summary>
    Private Const C_閉じる As Integer = 3

    ''' <summary>
    ''' Control names passed to SetErrObj so that an error is tied to its input control.
    ''' </summary>
    Private Const CTRL_グループ As String = "Txt_Group"
    Private Const CTRL_商品名 As String = "Txt_KatabanN"
    Private Const CTRL_売価 As String = "Txt_Baika"
    Private Const CTRL_税区分 As String = "Cmb_ZeiKbn"
    Private Const CTRL_入数 As String = "Txt_Irisu"
    Private Const CTRL_有効日 As String = "Txt_Yukobi"
    Private Const CTRL_展開予定開始日 As String = "Txt_TYKaisibi"
    Private Const CTRL_展開予定終了日 As String = "Txt_TYSyuryobi"
    Private Const CTRL_削除予定日 As String = "Txt_DelYoteibi"
    Private Const CTRL_JAN明細 As String = "Tbl_JanDetailInfo"
#End Region

#Region "変数"
    ''' <summary>工程区分（2:確定 3:閉じる）</summary>
    Private mintProcKbn As Integer
    ''' <summary>型番の更新区分（0:変更なし 1:変更あり 2:税区分のみ変更 3:税区分とその他の変更）</summary>
    Private mintUpdateType As Integer
#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">画面の入力</param>
    ''' <param name="pintProcKbn">工程区分（2:確定 3:閉じる）</param>
    ''' <param name="pintUpdateType">型番の更新区分</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal pintProcKbn As Integer, Optional ByVal pintUpdateType As Integer = 0)
        MyBase.New(poModel)
        ' The process code chooses which checks CsSeveralAction runs. Any value other than 2 or 3
        ' runs none.
        mintProcKbn = pintProcKbn
        mintUpdateType = pintUpdateType
    End Sub

    ''' <summary>
    ''' チェック処理
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        ' Earlier messages are cleared first, so only the result of this run remains on the model.
        moModel.InitModelMsg()
        Select Case mintProcKbn
            Case C_確定
                PsCheckDecision()
            Case C_閉じる
                PsCheckClose()
        End Select
    End Sub

    ''' <summary>
    ''' 確定時のチェック
    ''' </summary>
    Private Sub PsCheckDecision()
        '必須項目
        If String.IsNullOrEmpty(moModel.GroupCd.Trim) Then
            ' Only the first failing check is reported. With both the group and the product name
            ' empty, only the group error is set.
            moModel.SetErrObj(CTRL_グループ, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        If String.IsNullOrEmpty(moModel.SyohinN) Then
            moModel.SetErrObj(CTRL_商品名, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        If String.IsNullOrEmpty(moModel.ZeiKbn) Then
            moModel.SetErrObj(CTRL_税区分, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        If String.IsNullOrEmpty(moModel.Baika) Then
            moModel.SetErrObj(CTRL_売価, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If

        '数値
        If Not IsNumeric(moModel.Baika) Then
            moModel.SetErrObj(CTRL_売価, "rE1011：数値以外が指定されています。")
            Exit Sub
        End If
        ' The pack quantity is optional and is checked only when entered.
        If Not String.IsNullOrEmpty(moModel.Irisu) AndAlso Not IsNumeric(moModel.Irisu) Then
            moModel.SetErrObj(CTRL_入数, "rE1011：数値以外が指定されています。")
            Exit Sub
        End If

        '日付
        If Not PfIsDateOrEmpty(moModel.Yukobi, CTRL_有効日) Then Exit Sub
        ' The date fields are checked in a fixed order: valid date, planned start, planned end,
        ' planned deletion. PfIsDateOrEmpty sets the error and the first failure ends the check.
        If Not PfIsDateOrEmpty(moModel.TYKaisibi, CTRL_展開予定開始日) Then Exit Sub
        If Not PfIsDateOrEmpty(moModel.TYSyuryobi, CTRL_展開予定終了日) Then Exit Sub
        If Not PfIsDateOrEmpty(moModel.DelYoteibi, CTRL_削除予定日) Then Exit Sub

        'JANの重複（削除行を除く）
        If moModel.JANList Is Nothing Then Exit Sub
        ' HashSet.Add returns False for a JAN that was already seen. Two live rows with the same
        ' code report the second row's code.
        Dim oJANs As New HashSet(Of String)
        For Each oRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row In moModel.JANList
            ' Deleted rows cannot be read and must not count as duplicates.
            If oRow.RowState = DataRowState.Deleted Then Continue For
            ' Rows whose 入力状態区分 is 2 are left out of the duplicate check.
            If Not oRow.Is入力状態区分Null AndAlso oRow.入力状態区分 = 2 Then Continue For
            If Not oJANs.Add(oRow.商品コード_ＧＴＩＮ) Then
                moModel.SetErrObj(CTRL_JAN明細, "rE1046：既にデータが存在します。このデータは登録できません。" & vbCrLf & "【JANコード】" & oRow.商品コード_ＧＴＩＮ)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' 閉じる時のチェック（確定していない JAN の変更・追加・削除がある場合は確認）
    ''' </summary>
    Private Sub PsCheckClose()
        If moModel.JANList Is Nothing Then Exit Sub
        For Each oRow As dsSyohinMstDao.商品マスタ_カタログ_単品Row In moModel.JANList
            ' The close warning appears when any row is deleted, has no 入力状態区分, or has a value
            ' other than -1. Only a list where every row is at -1 closes silently.
            If oRow.RowState = DataRowState.Deleted OrElse oRow.Is入力状態区分Null OrElse oRow.入力状態区分 <> -1 Then
                ' An empty control name is passed, so the warning is not tied to a control.
                moModel.SetErrObj(String.Empty, "rQ1013：変更内容が確定されていません。終了してもよろしいですか？")
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' 空か日付であるか（日付でなければエラーを設定する）
    ''' </summary>
    Private Function PfIsDateOrEmpty(ByVal psValue As String, ByVal psCtrl As String) As Boolean
        ' Empty input passes. Otherwise the text must be accepted by VB's IsDate, so a value such
        ' as "abc" fails and the error is set on the given control.
        If String.IsNullOrEmpty(psValue) OrElse IsDate(psValue) Then Return True
        moModel.SetErrObj(psCtrl, "rE1006：日付として適当でありません。")
        Return False
    End Function

End Class
