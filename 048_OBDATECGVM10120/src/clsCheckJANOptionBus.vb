' Validates the text fields of a clsMainModel: a receipt name, a product name in full-width and
' half-width form, and twenty attribute codes numbered 00 to 19. The first failure found is
' recorded on the model through SetErrObj, keyed by one of the control-name constants declared
' here. The framework base class drives a run through CsSeveralAction, which calls
' moModel.InitModelMsg and then PsCheck, so any reset that call performs happens before new errors
' are set. Width and special-character tests are delegated to clsCommonUtil. This class adds the
' rule that attributes are filled without gaps, and the exact five-character length for
' attributes.
Imports OBDATEC.GV.C10140.clsC10140JANCodeField
Imports OBDATEC.FW.CommonProc
''' <summary>
''' Business class bound to clsMainModel through the generic clsBaseBus. All of its checking works
''' on the model instance the base class holds, not on a copy.
''' </summary>
Public Class clsCheckJANOptionBus
    Inherits FW.MVCCommon.clsBaseBus(Of clsMainModel)

#Region "変数定義"
    Private mErrNum As Integer
    ''' <summary>
    ''' Backing store for GetLstModel. It is a separate model reference from the moModel that
    ''' PsCheck validates.
    ''' </summary>
    Private moGetLstModel As clsMainModel

    ''' <summary>
    ''' Control IDs for the twenty attribute inputs, passed as the first argument of SetErrObj so
    ''' each message lands on the matching field. The two-digit suffix matches the SyohinTanpin
    ''' property index. Each gap check depends on this pairing to point at the predecessor's
    ''' control.
    ''' </summary>
    Private Const CTRL_商品属性単品00 As String = "Txt_SyohinTanpin00"
    Private Const CTRL_商品属性単品01 As String = "Txt_SyohinTanpin01"
    Private Const CTRL_商品属性単品02 As String = "Txt_SyohinTanpin02"
    Private Const CTRL_商品属性単品03 As String = "Txt_SyohinTanpin03"
    Private Const CTRL_商品属性単品04 As String = "Txt_SyohinTanpin04"
    Private Const CTRL_商品属性単品05 As String = "Txt_SyohinTanpin05"
    Private Const CTRL_商品属性単品06 As String = "Txt_SyohinTanpin06"
    Private Const CTRL_商品属性単品07 As String = "Txt_SyohinTanpin07"
    Private Const CTRL_商品属性単品08 As String = "Txt_SyohinTanpin08"
    Private Const CTRL_商品属性単品09 As String = "Txt_SyohinTanpin09"
    Private Const CTRL_商品属性単品10 As String = "Txt_SyohinTanpin10"
    Private Const CTRL_商品属性単品11 As String = "Txt_SyohinTanpin11"
    Private Const CTRL_商品属性単品12 As String = "Txt_SyohinTanpin12"
    Private Const CTRL_商品属性単品13 As String = "Txt_SyohinTanpin13"
    Private Const CTRL_商品属性単品14 As String = "Txt_SyohinTanpin14"
    Private Const CTRL_商品属性単品15 As String = "Txt_SyohinTanpin15"
    Private Const CTRL_商品属性単品16 As String = "Txt_SyohinTanpin16"
    Private Const CTRL_商品属性単品17 As String = "Txt_SyohinTanpin17"
    Private Const CTRL_商品属性単品18 As String = "Txt_SyohinTanpin18"
    Private Const CTRL_商品属性単品19 As String = "Txt_SyohinTanpin19"

    ''' <summary>
    ''' Control IDs for the full-width product name, the half-width product name and the half-width
    ''' receipt name. They are used the same way as the attribute IDs but are never targets of the
    ''' gap rule.
    ''' </summary>
    Private Const CTRL_商品単品名称 As String = "Txt_SyohinTanpinN"
    Private Const CTRL_商品単品名称半角カナ As String = "Txt_SyohinTanpinNHalf"
    Private Const CTRL_レシート商品名半角カナ As String = "Txt_ReciptNHalf"

#End Region

#Region "CSプロパティ"
    ''' <summary>
    ''' Lets callers read or replace moGetLstModel. None of the checks in this class read this
    ''' property; they use moModel.
    ''' </summary>
    Public Property GetLstModel As clsMainModel
        Get
            Return moGetLstModel
        End Get
        Set(value As clsMainModel)
            moGetLstModel = value
        End Set
    End Property

#End Region

#Region "コンストラクタ"
    ''' <summary>
    '''                         コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal poModel As clsMainModel)
        ' Hands the model to the base constructor. moModel, which every check reads, is not
        ' declared in this class, so it comes from clsBaseBus.
        MyBase.New(poModel)
    End Sub

#End Region

#Region "CSアクション"
    ''' <summary>
    ''' //CSアクション
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub CsSeveralAction()

        'モデルの初期化
        moModel.InitModelMsg()

        'チェック処理
        Call PsCheck()

    End Sub
#End Region

#Region "チェック"
    ''' <summary>
    ''' //チェック処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub PsCheck()

        ' Fields are checked top to bottom: receipt name, full-width name, half-width name,
        ' then attributes 00 to 19. Within a field the order is gap check, width, special
        ' characters, length. Each failure sets one error and leaves, so at most one error is
        ' reported per run. strCmnStr receives the output of every C_ChangeEscapeChar call.
        Dim strCmnStr As String = String.Empty
        ' Holds the special-character verdict from each C_ChangeEscapeChar call and is tested
        ' right after that call. It is never reset between fields, but a True value always ends
        ' the method at once, so a later field never sees a True left over from an earlier one.
        Dim wMsg_idc As Boolean = False

        'レシート商品名:半角:Null可
        If Not String.IsNullOrEmpty(moModel.RSyohinNHalf) Then '"" or null 
            ' An empty or Nothing receipt name skips every check for this field, so the field is
            ' optional. A non-empty value must pass the half-width test before the
            ' special-character test is even run.
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.RSyohinNHalf) Then
                moModel.SetErrObj(CTRL_レシート商品名半角カナ, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.RSyohinNHalf, strCmnStr, wMsg_idc)

            ' On True the error is tied to the receipt-name control with code rE1501, and nothing
            ' after this point is validated in this run.
            If wMsg_idc Then
                moModel.SetErrObj(CTRL_レシート商品名半角カナ, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If


        End If

        '商品名称:全角:Null可
        If Not String.IsNullOrEmpty(moModel.SyohinTanpinN) Then
            ' The full-width name uses CfCH_CheckWide and code rE1027, unlike the other two names.
            ' None of the three name fields has a length rule in this method; only the attributes
            ' do.
            If Not clsCommonUtil.CfCH_CheckWide(moModel.SyohinTanpinN) Then
                moModel.SetErrObj(CTRL_商品単品名称, "rE1027：この項目には全角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpinN, strCmnStr, wMsg_idc)
            ' Same special-character rule as the receipt name, reported on the full-width name
            ' control.
            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品単品名称, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If


        End If

        '商品名称:半角:Null可


        If Not String.IsNullOrEmpty(moModel.SyohinTanpinNHalf) Then '"" or null 
            ' The half-width product name follows exactly the receipt-name rules, but with its own
            ' control ID. A failure here means both earlier name fields were empty or valid.
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpinNHalf) Then
                moModel.SetErrObj(CTRL_商品単品名称半角カナ, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpinNHalf, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品単品名称半角カナ, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If


        End If


        '商品属性単品00:半角:Null可:5桁

        If Not String.IsNullOrEmpty(moModel.SyohinTanpin00) Then '"" or null 
            ' Attribute 00 has no predecessor, so unlike every later attribute block it begins
            ' directly with the half-width test.
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin00) Then
                moModel.SetErrObj(CTRL_商品属性単品00, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin00, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品00, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If

            ' Length counts .NET characters after the width and special-character tests have
            ' passed. "12345" passes, while "1234" or "123456" fails with rE1012. The check is
            ' exact, not a maximum.
            If moModel.SyohinTanpin00.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品00, "rE1012：桁数が不正です。")
                Exit Sub

            End If


        End If

        '商品属性単品01:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin01) Then '"" or null 
            ' The gap error is attached to the empty predecessor, not to the field being checked.
            ' If 01 is "ABCDE" and 00 is empty, Txt_SyohinTanpin00 receives rE1510 and 01 itself
            ' is not width-checked.
            If String.IsNullOrEmpty(moModel.SyohinTanpin00) Then
                moModel.SetErrObj(CTRL_商品属性単品00, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin01) Then
                moModel.SetErrObj(CTRL_商品属性単品01, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin01, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品01, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin01.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品01, "rE1012：桁数が不正です。")
                Exit Sub

            End If
        End If


        '商品属性単品02:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin02) Then '"" or null 
            ' Only the immediate predecessor is tested, yet gaps further back are still caught
            ' because blocks run in ascending order. With 00 empty, 01 empty and 02 "ABCDE", block
            ' 01 is skipped because 01 is empty, and block 02 flags control 01.
            If String.IsNullOrEmpty(moModel.SyohinTanpin01) Then
                moModel.SetErrObj(CTRL_商品属性単品01, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin02) Then
                moModel.SetErrObj(CTRL_商品属性単品02, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin02, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品02, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin02.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品02, "rE1012：桁数が不正です。")
                Exit Sub

            End If

        End If

        '商品属性単品03:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin03) Then '"" or null 
            ' The lowest gap is the one reported. With 00 empty, 01 and 03 filled and 02 empty,
            ' block 01 fails first and marks control 00; block 03 never runs.
            If String.IsNullOrEmpty(moModel.SyohinTanpin02) Then
                moModel.SetErrObj(CTRL_商品属性単品02, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin03) Then
                moModel.SetErrObj(CTRL_商品属性単品03, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin03, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品03, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin03.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品03, "rE1012：桁数が不正です。")
                Exit Sub

            End If

        End If


        '商品属性単品04:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin04) Then '"" or null 
            ' The gap check comes before the width check. A filled 04 holding full-width text,
            ' after an empty 03, therefore reports rE1510 on 03 rather than rE1026 on 04.
            If String.IsNullOrEmpty(moModel.SyohinTanpin03) Then
                moModel.SetErrObj(CTRL_商品属性単品03, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin04) Then
                moModel.SetErrObj(CTRL_商品属性単品04, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin04, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品04, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            ' Worked case: "AB-12" is five characters and passes. "AB12" reaches this line only
            ' after passing the narrow and special-character tests, then fails here because 4 is
            ' not 5.
            If moModel.SyohinTanpin04.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品04, "rE1012：桁数が不正です。")
                Exit Sub

            End If
        End If

        '商品属性単品05:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin05) Then '"" or null 
            ' Trailing empty attributes are allowed. With 00 to 04 filled and 05 to 19 empty, no
            ' rE1510 is raised, because the gap rule only fires when a filled field follows an
            ' empty one.
            If String.IsNullOrEmpty(moModel.SyohinTanpin04) Then
                moModel.SetErrObj(CTRL_商品属性単品04, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin05) Then
                moModel.SetErrObj(CTRL_商品属性単品05, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin05, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品05, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin05.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品05, "rE1012：桁数が不正です。")
                Exit Sub

            End If
        End If

        '商品属性単品06:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin06) Then '"" or null 
            ' Each block must test the previous index and also name the previous control in
            ' SetErrObj. If a copied block updates only one of the two, the rule checks one field
            ' but reports on another.
            If String.IsNullOrEmpty(moModel.SyohinTanpin05) Then
                moModel.SetErrObj(CTRL_商品属性単品05, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin06) Then
                moModel.SetErrObj(CTRL_商品属性単品06, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin06, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品06, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin06.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品06, "rE1012：桁数が不正です。")
                Exit Sub

            End If

        End If


        '商品属性単品07:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin07) Then '"" or null 
            ' The emptiness test here uses String.IsNullOrEmpty, just like the outer guard. A
            ' predecessor holding only spaces therefore counts as filled and will face the width
            ' and length tests in its own block.
            If String.IsNullOrEmpty(moModel.SyohinTanpin06) Then
                moModel.SetErrObj(CTRL_商品属性単品06, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin07) Then
                moModel.SetErrObj(CTRL_商品属性単品07, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin07, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品07, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin07.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品07, "rE1012：桁数が不正です。")
                Exit Sub

            End If
        End If

        '商品属性単品08:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin08) Then '"" or null 
            ' Same predecessor rule for attribute 08, reporting rE1510 on control 07 when 07 is
            ' empty.
            If String.IsNullOrEmpty(moModel.SyohinTanpin07) Then
                moModel.SetErrObj(CTRL_商品属性単品07, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin08) Then
                moModel.SetErrObj(CTRL_商品属性単品08, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin08.ToString, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品08, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            ' The ToString call used for 08 before C_ChangeEscapeChar does not change this length
            ' test, which reads the property directly like every other block.
            If moModel.SyohinTanpin08.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品08, "rE1012：桁数が不正です。")
                Exit Sub

            End If
        End If

        '商品属性単品09:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin09) Then '"" or null 
            ' Control 08 is marked when 09 is filled and 08 is empty. Control 09 gets no message
            ' in that case.
            If String.IsNullOrEmpty(moModel.SyohinTanpin08) Then
                moModel.SetErrObj(CTRL_商品属性単品08, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin09) Then
                moModel.SetErrObj(CTRL_商品属性単品09, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin09, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品09, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin09.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品09, "rE1012：桁数が不正です。")
                Exit Sub

            End If
        End If

        '商品属性単品10:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin10) Then '"" or null 
            ' From attribute 10 on, the pattern is unchanged. Only the indices in the property
            ' names, control constants and predecessor reference shift by one per block.
            If String.IsNullOrEmpty(moModel.SyohinTanpin09) Then
                moModel.SetErrObj(CTRL_商品属性単品09, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin10) Then
                moModel.SetErrObj(CTRL_商品属性単品10, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin10, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品10, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            ' Exactly five characters again. An input of "1234567890" fails here even though it
            ' passed the half-width test.
            If moModel.SyohinTanpin10.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品10, "rE1012：桁数が不正です。")
                Exit Sub
            End If

        End If

        '商品属性単品11:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin11) Then '"" or null 
            If String.IsNullOrEmpty(moModel.SyohinTanpin10) Then
                moModel.SetErrObj(CTRL_商品属性単品10, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin11) Then
                moModel.SetErrObj(CTRL_商品属性単品11, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin11, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品11, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin11.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品11, "rE1012：桁数が不正です。")
                Exit Sub

            End If

        End If


        '商品属性単品12:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin12) Then '"" or null 
            ' With 00 to 11 filled and 12 filled, this test passes. Control 11 would be marked
            ' only if 11 were empty while 12 was filled.
            If String.IsNullOrEmpty(moModel.SyohinTanpin11) Then
                moModel.SetErrObj(CTRL_商品属性単品11, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin12) Then
                moModel.SetErrObj(CTRL_商品属性単品12, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin12, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品12, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin12.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品12, "rE1012：桁数が不正です。")
                Exit Sub

            End If

        End If

        '商品属性単品13:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin13) Then '"" or null 
            ' The gap test deliberately reads the previous property even though that property's
            ' own block has already run. Its block being skipped because it was empty is exactly
            ' the case caught here.
            If String.IsNullOrEmpty(moModel.SyohinTanpin12) Then
                moModel.SetErrObj(CTRL_商品属性単品12, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin13) Then
                moModel.SetErrObj(CTRL_商品属性単品13, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin13, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品13, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin13.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品13, "rE1012：桁数が不正です。")
                Exit Sub

            End If

        End If


        '商品属性単品14:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin14) Then '"" or null 
            ' Only one message is ever set per run. A user fixing the reported gap on 13 may then
            ' see a different error on 14 in the next run.
            If String.IsNullOrEmpty(moModel.SyohinTanpin13) Then
                moModel.SetErrObj(CTRL_商品属性単品13, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin14) Then
                moModel.SetErrObj(CTRL_商品属性単品14, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin14, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品14, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin14.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品14, "rE1012：桁数が不正です。")
                Exit Sub

            End If
        End If


        '商品属性単品15:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin15) Then '"" or null 
            ' Attribute 15 follows the same four-step order. Moving the gap test after the width
            ' test would change which message the user sees for mixed faults.
            If String.IsNullOrEmpty(moModel.SyohinTanpin14) Then
                moModel.SetErrObj(CTRL_商品属性単品14, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin15) Then
                moModel.SetErrObj(CTRL_商品属性単品15, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin15, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品15, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin15.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品15, "rE1012：桁数が不正です。")
                Exit Sub

            End If
        End If

        '商品属性単品16:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin16) Then '"" or null 
            ' An empty 15 with a filled 16 marks control 15. A filled 15 lets this block go on to
            ' validate 16's own content.
            If String.IsNullOrEmpty(moModel.SyohinTanpin15) Then
                moModel.SetErrObj(CTRL_商品属性単品15, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin16) Then
                moModel.SetErrObj(CTRL_商品属性単品16, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin16, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品16, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin16.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品16, "rE1012：桁数が不正です。")
                Exit Sub
            End If

        End If

        '商品属性単品17:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin17) Then '"" or null 
            ' The special-character verdict for 17 is read from the shared wMsg_idc immediately
            ' after its own C_ChangeEscapeChar call, so no other field's result can be mixed in.
            If String.IsNullOrEmpty(moModel.SyohinTanpin16) Then
                moModel.SetErrObj(CTRL_商品属性単品16, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin17) Then
                moModel.SetErrObj(CTRL_商品属性単品17, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin17, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品17, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin17.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品17, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If

        '商品属性単品18:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin18) Then '"" or null 
            ' Same rule for 18: the error goes to control 17 if 17 is empty.
            If String.IsNullOrEmpty(moModel.SyohinTanpin17) Then
                moModel.SetErrObj(CTRL_商品属性単品17, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin18) Then
                moModel.SetErrObj(CTRL_商品属性単品18, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin18, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品18, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            If moModel.SyohinTanpin18.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品18, "rE1012：桁数が不正です。")
                Exit Sub
            End If

        End If

        '商品属性単品19:半角:Null可:5桁
        If Not String.IsNullOrEmpty(moModel.SyohinTanpin19) Then '"" or null 
            ' Last gap check in the chain. A filled 19 requires 18, which in turn required 17, so
            ' a filled 19 implies 00 to 18 are all filled by the time this block passes.
            If String.IsNullOrEmpty(moModel.SyohinTanpin18) Then
                moModel.SetErrObj(CTRL_商品属性単品18, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            If Not clsCommonUtil.CfCH_CheckNarrow(moModel.SyohinTanpin19) Then
                moModel.SetErrObj(CTRL_商品属性単品19, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字チェック
            Call clsCommonUtil.C_ChangeEscapeChar(moModel.SyohinTanpin19, strCmnStr, wMsg_idc)

            If wMsg_idc Then
                moModel.SetErrObj(CTRL_商品属性単品19, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            ' This final length check has no Exit Sub because the method ends right after it. A
            ' block added later would need one to keep the single-error behavior.
            If moModel.SyohinTanpin19.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性単品19, "rE1012：桁数が不正です。")
            End If


        End If


    End Sub


#End Region

End Class
