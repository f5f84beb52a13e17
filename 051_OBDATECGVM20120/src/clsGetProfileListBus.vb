' Runs the profile list search. CsSeveralAction resets the model messages and runs Check to
' validate the search criteria in clsMainModel. Only when ModelStatus is -1 afterwards does it
' fill a dsDao dataset through the プロファイル確認 TableAdapter and store that table in ProfileList.
' Check tests the fields in a fixed order, stops at the first failure, and sets one error on the
' matching control. A search that returns no rows still replaces ProfileList with the empty table
' and sets rE2016 on the company control, and clsCSVOutBus later builds its CSV from this
' ProfileList.
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc
''' ------------------------------------------------------------------------
''' <summary>
''' 一覧表示画面ビジネスクラス
''' </summary>
''' <remarks>
''' <para>作成日:2012/08/01</para>
''' </remarks>
''' ------------------------------------------------------------------------
Public Class clsGetProfileListBus
    Inherits clsBaseBus(Of clsMainModel)

#Region "コントロール定数"
    ''' <summary>
    ''' These are the control names given to SetErrObj, so each error is shown on the control listed
    ''' here for that field.
    ''' </summary>
    Private Const CTRL_小売 As String = "Cmb_CompanyCd"
    Private Const CTRL_状況 As String = "Cmb_Jokyo"
    Private Const CTRL_店舗 As String = "Tenpo"
    Private Const CTRL_グループ As String = "Txt_GroupCd"
    Private Const CTRL_ブランド As String = "Txt_MBrand"
    Private Const CTRL_型番From As String = "Txt_FKatabanCd"
    Private Const CTRL_型番To As String = "Txt_TKatabanCd"
    Private Const CTRL_登録対象日From As String = "Txt_FTourokubi"
    Private Const CTRL_登録対象日To As String = "Txt_TTourokubi"
    Private Const CTRL_有効日From As String = "Txt_FYukobi"
    Private Const CTRL_有効日To As String = "Txt_TYukobi"
#End Region
    ''' ------------------------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">従業員一覧画面のModel　Classを保持</param>
    ''' <remarks>
    ''' <para>作成日:2012/08/01</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' ------------------------------------------------------------------------
    ''' <summary>
    ''' データを取得処理
    ''' </summary>
    ''' <remarks>
    ''' <para>作成日:2012/08/01</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Protected Overrides Sub CsSeveralAction()
        ' The dataset is created only when the search runs; otherwise it stays Nothing.
        Dim dsDaoDset As dsDao = Nothing
        Dim strFTourokubi As String = String.Empty
        Dim strTTourokubi As String = String.Empty
        Dim strFYukobi As String = String.Empty
        Dim strTYukobi As String = String.Empty

        moModel.InitModelMsg()
        '入力チェック
        Check()
        ' The query runs only if ModelStatus is -1 after Check. With any other value the query is
        ' skipped and ProfileList keeps its previous contents.
        If moModel.ModelStatus = -1 Then
            ' A date box holding only slashes or spaces, such as "  /  /  ", counts as empty and
            ' is sent as an empty string. Otherwise the text is sent as typed, slashes included.
            ' Check applies the same Replace and Trim test, so a non-empty value reaching this
            ' point has already passed the date conversion.
            If String.IsNullOrEmpty(moModel.FtourokubiNoSlash) Then
                strFTourokubi = String.Empty
            Else
                strFTourokubi = moModel.FTourokubi
            End If

            If String.IsNullOrEmpty(moModel.TTourokubiNoSlash) Then
                strTTourokubi = String.Empty
            Else
                strTTourokubi = moModel.TTourokubi
            End If

            If String.IsNullOrEmpty(moModel.FYukobiNoSlash) Then
                strFYukobi = String.Empty
            Else
                strFYukobi = moModel.FYukobi
            End If

            If String.IsNullOrEmpty(moModel.TYukobiNoSlash) Then
                strTYukobi = String.Empty
            Else
                strTYukobi = moModel.TYukobi
            End If
            ' The arguments to Fill are positional: company, status, group, 型番 From and To, brand,
            ' store, then 登録対象日 From and To and 有効日 From and To. All of them are strings, so
            ' swapping a pair changes the query without any compile error.
            Dim dap As New OBDATEC.GV.M20120.dsDaoTableAdapters.プロファイル確認TableAdapter
            dsDaoDset = New dsDao
            dap.Fill(dsDaoDset, moModel.CompanyCd, moModel.Jokyo, moModel.GroupCd _
                      , moModel.FKatabanCd, moModel.TKatabanCd, moModel.MBrand, moModel.Tenpos, strFTourokubi _
                      , strTTourokubi, strFYukobi, strTYukobi)

            ' ProfileList is replaced on every run that reaches the query, even with zero rows, so
            ' an earlier result is not kept.
            moModel.ProfileList = dsDaoDset.プロファイル確認

            ' An empty result is reported as rE2016 on the company control, while the empty table
            ' stays in ProfileList.
            If moModel.ProfileList.Rows.Count < 1 Then
                moModel.SetErrObj(CTRL_小売, "rE2016：該当データがありません。")
            End If
        End If
    End Sub


    ''' ------------------------------------------------------------------------
    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <remarks>
    ''' <para>作成日:2012/08/01</para>
    ''' </remarks>
    ''' ------------------------------------------------------------------------
    Private Sub Check()
        ' outDate and outDateTime only receive the conversion output. The date checks below act on
        ' the Boolean result.
        Dim outDate As String = String.Empty             '返却日付
        Dim outDateTime As DateTime = Nothing            '返却日付時刻

        '小売
        If String.IsNullOrEmpty(moModel.CompanyCd) Then
            moModel.SetErrObj(CTRL_小売, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        '状況
        If String.IsNullOrEmpty(moModel.Jokyo) Then
            moModel.SetErrObj(CTRL_状況, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        '店舗
        If String.IsNullOrEmpty(moModel.Tenpos) Then
            moModel.SetErrObj(CTRL_店舗, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        'グループ
        If Not String.IsNullOrEmpty(moModel.GroupCd) Then
            If Not clsCommonUtil.CfCH_CheckNarrowNum(moModel.GroupCd) Then
                moModel.SetErrObj(CTRL_グループ, "rE1018：この項目には半角数字以外は入力できません。")
                Exit Sub
            End If
        End If
        ' 型番From
        Dim catchStr As String = String.Empty       '特殊文字取込変数
        Dim catchFlg As Boolean = False             '特殊文字取込フラグ

        ' The width check runs before the escape check, so a full-width value gets rE1026 even if
        ' it also contains a refused character.
        If Not String.IsNullOrEmpty(moModel.FKatabanCd) Then
            '半角英数チェック
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.FKatabanCd) Then
                moModel.SetErrObj(CTRL_型番From, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '文字列中にエスケープが含まれているか判定する
            If clsCommonUtil.C_ChangeEscapeChar(moModel.FKatabanCd, catchStr, catchFlg) Then
                If catchFlg Then
                    moModel.SetErrObj(CTRL_型番From, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                    Exit Sub
                End If
            End If
        End If

        '型番To
        If Not String.IsNullOrEmpty(moModel.TKatabanCd) Then
            '半角英数チェック
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.TKatabanCd) Then
                moModel.SetErrObj(CTRL_型番To, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '文字列中にエスケープが含まれているか判定する
            If clsCommonUtil.C_ChangeEscapeChar(moModel.TKatabanCd, catchStr, catchFlg) Then
                If catchFlg Then
                    moModel.SetErrObj(CTRL_型番To, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                    Exit Sub
                End If
            End If
        End If

        '型番Fromのみが入力されていてTo未入力の場合
        If Not String.IsNullOrEmpty(moModel.FKatabanCd) And String.IsNullOrEmpty(moModel.TKatabanCd) Then
            moModel.SetErrObj(CTRL_型番To, "rE1036：(Ｆｒｏｍ)が入力されていません。".Replace("Ｆｒｏｍ", "Ｔo"))
            Exit Sub
        End If
        '型番From未入力でToのみが入力されている場合
        If String.IsNullOrEmpty(moModel.FKatabanCd) And Not String.IsNullOrEmpty(moModel.TKatabanCd) Then
            moModel.SetErrObj(CTRL_型番From, "rE1036：(Ｆｒｏｍ)が入力されていません。")
            Exit Sub
        End If
        '両方入力されている場合
        If Not String.IsNullOrEmpty(moModel.FKatabanCd) And Not String.IsNullOrEmpty(moModel.TKatabanCd) Then
            ' The range is compared as text with >, not as numbers. For example, From A10 and To
            ' A9 pass because 1 sorts before 9, while From B and To A fail with rE1037.
            If moModel.FKatabanCd > moModel.TKatabanCd Then
                moModel.SetErrObj(CTRL_型番From, "rE1037：(Ｆｒｏｍ)≦(Ｔｏ)でありません。")
                Exit Sub
            End If
        End If

        'ブランド
        If Not String.IsNullOrEmpty(moModel.MBrand) Then
            '半角英数チェック
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.MBrand) Then
                moModel.SetErrObj(CTRL_ブランド, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '文字列中にエスケープが含まれているか判定する
            If clsCommonUtil.C_ChangeEscapeChar(moModel.MBrand, catchStr, catchFlg) Then
                If catchFlg Then
                    moModel.SetErrObj(CTRL_ブランド, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                    Exit Sub
                End If
            End If
        End If


        ' 登録対象日From
        If Not String.IsNullOrEmpty(moModel.FTourokubi.Replace("/", "").Trim) Then
            '日付チェック
            If Not clsCommonUtil.C_ChangeDateTimeChar(moModel.FTourokubi, outDate, outDateTime) Then
                moModel.SetErrObj(CTRL_登録対象日From, "rE1006：日付として適当でありません。")
                Exit Sub
            End If
        End If

        '登録対象日To
        If Not String.IsNullOrEmpty(moModel.TTourokubi.Replace("/", "").Trim) Then
            '日付チェック
            If Not clsCommonUtil.C_ChangeDateTimeChar(moModel.TTourokubi, outDate, outDateTime) Then
                moModel.SetErrObj(CTRL_登録対象日To, "rE1006：日付として適当でありません。")
                Exit Sub
            End If
        End If

        '登録対象日Fromのみが入力されていてTo未入力の場合
        If Not String.IsNullOrEmpty(moModel.FTourokubi.Replace("/", "").Trim) And String.IsNullOrEmpty(moModel.TTourokubi.Replace("/", "").Trim) Then
            moModel.SetErrObj(CTRL_登録対象日To, "rE1036：(Ｆｒｏｍ)が入力されていません。".Replace("Ｆｒｏｍ", "Ｔo"))
            Exit Sub
        End If

        '登録対象日Fromは未入力でToのみが入力されている場合
        If String.IsNullOrEmpty(moModel.FTourokubi.Replace("/", "").Trim) And Not String.IsNullOrEmpty(moModel.TTourokubi.Replace("/", "").Trim) Then
            moModel.SetErrObj(CTRL_登録対象日From, "rE1036：(Ｆｒｏｍ)が入力されていません。")
            Exit Sub
        End If

        '両方入力されている場合
        If Not String.IsNullOrEmpty(moModel.FTourokubi.Replace("/", "").Trim) And Not String.IsNullOrEmpty(moModel.TTourokubi.Replace("/", "").Trim) Then

            ' The order check compares the original strings, slashes included, rather than parsed
            ' dates. It follows date order only when both values use the same zero-padded
            ' yyyy/MM/dd form.
            If moModel.FTourokubi > moModel.TTourokubi Then
                moModel.SetErrObj(CTRL_登録対象日From, "rE1037：(Ｆｒｏｍ)≦(Ｔｏ)でありません。")
                Exit Sub
            End If
        End If

        '有効日From
        If Not String.IsNullOrEmpty(moModel.FYukobi.Replace("/", "").Trim) Then
            '日付チェック
            If Not clsCommonUtil.C_ChangeDateTimeChar(moModel.FYukobi, outDate, outDateTime) Then
                moModel.SetErrObj(CTRL_有効日From, "rE1006：日付として適当でありません。")
                Exit Sub
            End If
        End If

        '有効日To
        If Not String.IsNullOrEmpty(moModel.TYukobi.Replace("/", "").Trim) Then
            '日付チェック
            If Not clsCommonUtil.C_ChangeDateTimeChar(moModel.TYukobi, outDate, outDateTime) Then
                moModel.SetErrObj(CTRL_有効日To, "rE1006：日付として適当でありません。")
                Exit Sub
            End If
        End If

        '有効日Fromのみが入力されていてTo未入力の場合
        If Not String.IsNullOrEmpty(moModel.FYukobi.Replace("/", "").Trim) And String.IsNullOrEmpty(moModel.TYukobi.Replace("/", "").Trim) Then
            moModel.SetErrObj(CTRL_有効日To, "rE1036：(Ｆｒｏｍ)が入力されていません。".Replace("Ｆｒｏｍ", "Ｔo"))
            Exit Sub
        End If

        '有効日Fromは未入力でToのみが入力されている場合
        If String.IsNullOrEmpty(moModel.FYukobi.Replace("/", "").Trim) And Not String.IsNullOrEmpty(moModel.TYukobi.Replace("/", "").Trim) Then
            moModel.SetErrObj(CTRL_有効日From, "rE1036：(Ｆｒｏｍ)が入力されていません。")
            Exit Sub
        End If

        '両方入力されている場合
        If Not String.IsNullOrEmpty(moModel.FYukobi.Replace("/", "").Trim) And Not String.IsNullOrEmpty(moModel.TYukobi.Replace("/", "").Trim) Then

            ' This uses the same text comparison as the 登録対象日 pair. It is the last check, so a
            ' call that gets past it sets no error.
            If moModel.FYukobi > moModel.TYukobi Then
                moModel.SetErrObj(CTRL_有効日From, "rE1037：(Ｆｒｏｍ)≦(Ｔｏ)でありません。")
                Exit Sub
            End If
        End If
    End Sub '!Check
End Class
