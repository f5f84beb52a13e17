Option Explicit On

Imports OBDATEC.FW.MVCCommon

''' <summary>
''' クラス名:clsCheckBus
''' 説明    ：商品登録の入力チェック。型番の必須項目・数値・日付、JAN メーカーコード、各 JAN 行（アイテムコード、
'''           レシート商品名（全角）、カラー、サイズ、ＪＡＮ売価）、画面内と登録済みの JAN・型番の重複。最初の1件だけを SetErrObj する。
'''           チェックを通った行には JAN コード（商品コード_ＧＴＩＮ）を設定する
''' </summary>
Public Class clsCheckBus
    Inherits clsBaseBus(Of clsMainModel)

#Region "定数"
    ''' <summary>
    ''' Control names passed to SetErrObj, so the error is attached to the matching input on the
    ''' screen.
    ''' </summary>
    Private Const CTRL_グループ As String = "Txt_Group"
    Private Const CTRL_型番 As String = "Txt_KatabanCd"
    Private Const CTRL_商品名 As String = "Txt_SyohinN"
    Private Const CTRL_税区分 As String = "Cmb_ZeiKbn"
    Private Const CTRL_売価 As String = "Txt_Baika"
    Private Const CTRL_入数 As String = "Txt_Irisu"
    Private Const CTRL_有効日 As String = "Txt_Yukobi"
    Private Const CTRL_展開予定開始日 As String = "Txt_TYKaisibi"
    Private Const CTRL_展開予定終了日 As String = "Txt_TYSyuryobi"
    Private Const CTRL_削除予定日 As String = "Txt_DelYoteibi"
    Private Const CTRL_JANメーカー As String = "Cmb_JanMakerCd"
    Private Const CTRL_JAN明細 As String = "Tbl_JanInput"
#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' チェック処理
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()
        ' The type checks run first, and the JAN rows are checked only if they all pass. Each
        ' check returns at its first failure, so one run sets at most one error.
        If Not PfCheckKataban() Then Exit Sub
        Call PsCheckJAN()
    End Sub

    ''' <summary>
    ''' 型番のチェック
    ''' </summary>
    Private Function PfCheckKataban() As Boolean
        ' Required fields are checked in screen order. A value of only spaces counts as empty.
        If PfIsEmpty(moModel.GroupCd, CTRL_グループ) Then Return False
        If PfIsEmpty(moModel.KatabanCd, CTRL_型番) Then Return False
        If PfIsEmpty(moModel.SyohinN, CTRL_商品名) Then Return False
        If PfIsEmpty(moModel.ZeiKbn, CTRL_税区分) Then Return False
        If PfIsEmpty(moModel.Baika, CTRL_売価) Then Return False
        ' The price is numeric-checked only after it is known to be non-empty.
        If Not IsNumeric(moModel.Baika) Then
            moModel.SetErrObj(CTRL_売価, "rE1011：数値以外が指定されています。")
            Return False
        End If
        ' The quantity per case is optional. It is checked only when something is entered.
        If Not String.IsNullOrEmpty(moModel.Irisu) AndAlso Not IsNumeric(moModel.Irisu) Then
            moModel.SetErrObj(CTRL_入数, "rE1011：数値以外が指定されています。")
            Return False
        End If
        '日付
        If Not PfIsDateOrEmpty(moModel.Yukobi, CTRL_有効日) Then Return False
        If Not PfIsDateOrEmpty(moModel.TYKaisibi, CTRL_展開予定開始日) Then Return False
        If Not PfIsDateOrEmpty(moModel.TYSyuryobi, CTRL_展開予定終了日) Then Return False
        If Not PfIsDateOrEmpty(moModel.DelYoteibi, CTRL_削除予定日) Then Return False
        '登録済みの型番
        If clsComProc.pfExsistKataban(moModel.KatabanCd) Then
            moModel.SetErrObj(CTRL_型番, "rE1046：既にデータが存在します。このデータは登録できません。" & vbCrLf & "【型番】" & moModel.KatabanCd)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' JAN 行のチェック（通った行に JAN コードを設定する）
    ''' </summary>
    Private Sub PsCheckJAN()
        ' Collects the JAN codes built so far, to catch duplicates within the screen.
        Dim oJANs As New HashSet(Of String)
        Dim intRows As Integer = 0
        Dim strErrMsg As String = String.Empty

        ' The maker code is required before any row because every JAN code is built from it.
        If PfIsEmpty(moModel.JanMBrand, CTRL_JANメーカー) Then Exit Sub
        If moModel.SyohinList IsNot Nothing Then
            For Each oRow As dsSyohinMstDao.JAN情報Row In moModel.SyohinList
                ' Deleted rows are neither checked nor counted, so a list whose rows are all
                ' deleted fails as empty at the end.
                If oRow.RowState = DataRowState.Deleted Then Continue For
                intRows += 1
                ' All five fields must be non-null. Colour and size must also be non-empty
                ' strings.
                If oRow.IsJANアイテムコードNull OrElse oRow.Isレシート商品名Null OrElse oRow.IsメーカーカラーコードNull _
                   OrElse oRow.Is細分類メーカーサイズコードNull OrElse oRow.IsJAN売価Null _
                   OrElse String.IsNullOrEmpty(oRow.メーカーカラーコード) OrElse String.IsNullOrEmpty(oRow.細分類メーカーサイズコード) Then
                    moModel.SetErrObj(CTRL_JAN明細, "rE1016：必須入力項目に入力されていません。")
                    Exit Sub
                End If
                'レシート商品名は全角（商品修正の JAN 行と同じチェック）
                If OBDATEC.FW.CommonProc.clsDtCheck.全角(moModel.SyohinList.レシート商品名Column, oRow.レシート商品名.Trim, strErrMsg, 0) Then
                    moModel.SetErrObj(CTRL_JAN明細, strErrMsg & vbCrLf & "【レシート商品名】" & oRow.レシート商品名)
                    Exit Sub
                End If
                ' The row is written before the remaining checks. Rows checked before a failing
                ' row keep the JAN codes assigned to them.
                oRow.JANメーカーコード = moModel.JanMBrand
                oRow.商品コード_ＧＴＩＮ = clsComProc.pfCreateJAN(moModel.JanMBrand, oRow.JANアイテムコード)
                ' An empty result from pfCreateJAN is reported as a wrong number of digits in the
                ' item code.
                If String.IsNullOrEmpty(oRow.商品コード_ＧＴＩＮ) Then
                    moModel.SetErrObj(CTRL_JAN明細, "rE1012：桁数が不正です。" & vbCrLf & "【アイテムコード】" & oRow.JANアイテムコード)
                    Exit Sub
                End If
                ' Add returns False on the second copy of a code. OrElse limits the registered-JAN
                ' lookup to codes that are new on the screen.
                If Not oJANs.Add(oRow.商品コード_ＧＴＩＮ) OrElse clsComProc.pfExsistJAN(oRow.商品コード_ＧＴＩＮ) Then
                    moModel.SetErrObj(CTRL_JAN明細, "rE1046：既にデータが存在します。このデータは登録できません。" & vbCrLf & "【JANコード】" & oRow.商品コード_ＧＴＩＮ)
                    Exit Sub
                End If
            Next
        End If
        ' Also reached when SyohinList is Nothing, so at least one live JAN row is required.
        If intRows = 0 Then
            moModel.SetErrObj(CTRL_JAN明細, "rE1016：必須入力項目に入力されていません。")
        End If
    End Sub

    ''' <summary>
    ''' 空であればエラーを設定する
    ''' </summary>
    Private Function PfIsEmpty(ByVal psValue As String, ByVal psCtrl As String) As Boolean
        ' Null is read as empty and the value is trimmed. True means the value was empty and the
        ' error has been set.
        If Not String.IsNullOrEmpty(If(psValue, String.Empty).Trim) Then Return False
        moModel.SetErrObj(psCtrl, "rE1016：必須入力項目に入力されていません。")
        Return True
    End Function

    ''' <summary>
    ''' 空か日付であるか（日付でなければエラーを設定する）
    ''' </summary>
    Private Function PfIsDateOrEmpty(ByVal psValue As String, ByVal psCtrl As String) As Boolean
        ' True for empty or parseable text. Unlike PfIsEmpty, nothing is trimmed here, so text of
        ' only spaces fails as an invalid date.
        If String.IsNullOrEmpty(psValue) OrElse IsDate(psValue) Then Return True
        moModel.SetErrObj(psCtrl, "rE1006：日付として適当でありません。")
        Return False
    End Function

End Class
