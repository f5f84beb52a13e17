' Checks the option fields held in the shared clsMainModel before registration and stops at the
' first field that fails. CsSeveralAction runs InitModelMsg and then PsCheck, which walks the
' fields in a fixed order. A failure calls SetErrObj with one MultiRow control name from the CTRL_
' constants and a coded message, then returns at once, so each run records at most one error.
' Three fields are required: ProSalekbn, HattyuTanisu and SaisyoHattyuTani. The other fields are
' checked only when they are non-empty. The twenty analysis attributes must be filled from slot 00
' upward with no gaps.
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.CommonProc.clsCommonUtil
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV.M10120.clsMainModel

''' <summary>
''' Validation class bound to clsMainModel through clsBaseBus. It only reads the model's input
''' properties and reports problems back through the same model's SetErrObj, so the model must
''' already hold the values to check when the action runs.
''' </summary>
Public Class clsCheckKataOptionBus
    Inherits clsBaseBus(Of clsMainModel)

#Region "定数定義"

    '==============================================================================
    '   定数定義
    '       CTRL_*** : MultiRow内コントロール名
    '==============================================================================

    Private Const CTRL_製造元GLN As String = "Txt_SeizomotoGLN" '製造元GLN
    ''' <summary>
    ''' Combo control for ProSalekbn, the one field checked only for presence, with no format rule.
    ''' </summary>
    Private Const CTRL_プロパーセール区分 As String = "Cmb_PBKbn" 'プロパーセール区分
    ''' <summary>
    ''' Sozai1 and Sozai2 share one rule: when entered, each must be exactly 10 half-width digits.
    ''' </summary>
    Private Const CTRL_素材1 As String = "Txt_Sozai1" '素材1
    Private Const CTRL_素材2 As String = "Txt_Sozai2" '素材2
    ''' <summary>
    ''' Gensankoku must be exactly 2 half-width characters when entered.
    ''' </summary>
    Private Const CTRL_原産国 As String = "Txt_Gensankoku" '原産国
    ''' <summary>
    ''' The twenty style constants, 00 through 19, pair one-to-one with SyohinStyle00 through
    ''' SyohinStyle19 on the model. When a slot is filled but the slot before it is empty, the
    ''' ordering error is reported against the constant of that earlier, empty slot.
    ''' </summary>
    Private Const CTRL_商品属性スタイル00 As String = "Txt_SyohinStyle00" '商品分析用属性
    Private Const CTRL_商品属性スタイル01 As String = "Txt_SyohinStyle01" '商品分析用属性
    Private Const CTRL_商品属性スタイル02 As String = "Txt_SyohinStyle02" '商品分析用属性
    Private Const CTRL_商品属性スタイル03 As String = "Txt_SyohinStyle03" '商品分析用属性
    Private Const CTRL_商品属性スタイル04 As String = "Txt_SyohinStyle04" '商品分析用属性
    Private Const CTRL_商品属性スタイル05 As String = "Txt_SyohinStyle05" '商品分析用属性
    Private Const CTRL_商品属性スタイル06 As String = "Txt_SyohinStyle06" '商品分析用属性
    Private Const CTRL_商品属性スタイル07 As String = "Txt_SyohinStyle07" '商品分析用属性
    Private Const CTRL_商品属性スタイル08 As String = "Txt_SyohinStyle08" '商品分析用属性
    Private Const CTRL_商品属性スタイル09 As String = "Txt_SyohinStyle09" '商品分析用属性
    Private Const CTRL_商品属性スタイル10 As String = "Txt_SyohinStyle10" '商品分析用属性
    Private Const CTRL_商品属性スタイル11 As String = "Txt_SyohinStyle11" '商品分析用属性
    Private Const CTRL_商品属性スタイル12 As String = "Txt_SyohinStyle12" '商品分析用属性
    Private Const CTRL_商品属性スタイル13 As String = "Txt_SyohinStyle13" '商品分析用属性
    Private Const CTRL_商品属性スタイル14 As String = "Txt_SyohinStyle14" '商品分析用属性
    Private Const CTRL_商品属性スタイル15 As String = "Txt_SyohinStyle15" '商品分析用属性
    Private Const CTRL_商品属性スタイル16 As String = "Txt_SyohinStyle16" '商品分析用属性
    Private Const CTRL_商品属性スタイル17 As String = "Txt_SyohinStyle17" '商品分析用属性
    Private Const CTRL_商品属性スタイル18 As String = "Txt_SyohinStyle18" '商品分析用属性
    Private Const CTRL_商品属性スタイル19 As String = "Txt_SyohinStyle19" '商品分析用属性
    ''' <summary>
    ''' HattyuTanisu is required and must be a whole number of at least 1 that passes
    ''' CfCH_CheckNumLength with a limit of 6.
    ''' </summary>
    Private Const CTRL_発注単位数 As String = "Txt_HattyuTanisu" '発注単位数
    ''' <summary>
    ''' SaisyoHattyuTani follows the same rules as HattyuTanisu, but CfCH_CheckNumLength is called
    ''' with 4 instead of 6.
    ''' </summary>
    Private Const CTRL_最小発注単位 As String = "Txt_SaisyoHattyuTani" '最小発注単位数
    Private Const CTRL_納入形態 As String = "Cmb_NounyuKeitai" '納入形態
    ''' <summary>
    ''' Tebkainendo, when entered, must be exactly 4 half-width digits.
    ''' </summary>
    Private Const CTRL_展開年度 As String = "Txt_Tebkainendo" '展開年度
    ''' <summary>
    ''' KatabanN is the only field checked with CfCH_CheckWide, so it takes full-width text only.
    ''' Every other text field here is checked for half-width.
    ''' </summary>
    Private Const CTRL_型番名 As String = "Txt_KatabanN" '型番名
    Private Const CTRL_商品名半角カナ As String = "Txt_SyohinNHalf" '商品名半角カナ
#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">モデル</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal poModel As clsMainModel)
        ' The model is handed to the base class. PsCheck later reads the input values and writes
        ' any error through moModel.
        MyBase.New(poModel)
    End Sub

    ''' <inheritdoc />
    Protected Overrides Sub CsSeveralAction()
        ' InitModelMsg runs before PsCheck on every action, so each check starts after the model's
        ' messages have been initialized.
        moModel.InitModelMsg()
        ' PsCheck returns nothing. Its result is only what it recorded through SetErrObj. No call
        ' means the input passed; otherwise there is exactly one entry, because every failing
        ' branch exits right after recording.
        PsCheck()
    End Sub

    ''' <summary>
    ''' 登録時の項目チェック
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub PsCheck()

        '変換後文字列
        Dim strCmnStr As String = String.Empty
        '変換対象文字区分
        Dim blnSpecFlg As Boolean = False

        ''型番名
        ''スペースのみも入力されている状態とする
        If String.IsNullOrEmpty(moModel.KatabanN) = False Then
            ' The character-class check runs before the special-character check. A KatabanN value
            ' that contains any non-full-width character is therefore reported as rE1027, even if
            ' it also holds a forbidden symbol.
            If CfCH_CheckWide(moModel.KatabanN) = False Then
                ' This is the first check in PsCheck, so a bad KatabanN hides problems in every
                ' field checked after it until the user corrects it.
                moModel.SetErrObj(CTRL_型番名, "rE1027：この項目には全角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.KatabanN, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                ' Every branch where blnSpecFlg is True exits the sub. The flag therefore goes
                ' into each later C_ChangeEscapeChar call still holding its initial False. The
                ' converted text left in strCmnStr is never read; only the flag decides the
                ' outcome.
                moModel.SetErrObj(CTRL_型番名, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
        End If
        ''商品名半角カナ
        ''スペースのみも入力されている状態とする
        If String.IsNullOrEmpty(moModel.SyohinNHalf) = False Then
            ' SyohinNHalf uses the half-width check, the opposite of KatabanN. A value mixing
            ' full-width and half-width characters fails here with rE1026.
            If CfCH_CheckNarrow(moModel.SyohinNHalf) = False Then
                moModel.SetErrObj(CTRL_商品名半角カナ, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinNHalf, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品名半角カナ, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
        End If
        ''製造元GLN
        ''スペースのみも入力されている状態とする
        If String.IsNullOrEmpty(moModel.SeizoumotoGLN) = False Then

            ' The GLN must be digits only, checked first, and then exactly 13 long. For example,
            ' "123456789012" has 12 digits, passes this check and is then rejected by the length
            ' test with rE1012.
            If CfCH_CheckNarrowNum(moModel.SeizoumotoGLN) = False Then
                moModel.SetErrObj(CTRL_製造元GLN, "rE1018：この項目には半角数字以外は入力できません。")
                Exit Sub
            End If
            '桁数
            If moModel.SeizoumotoGLN.Length <> 13 Then
                ' The length test only runs after the digit test has passed, so a 13-character
                ' value that contains a letter reports rE1018, not rE1012.
                moModel.SetErrObj(CTRL_製造元GLN, "rE1012：桁数が不正です。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SeizoumotoGLN, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_製造元GLN, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
        End If
        ''プロパーセール区分
        If String.IsNullOrEmpty(moModel.ProSalekbn) = True Then
            ' This presence check comes after the three optional text fields. An invalid KatabanN,
            ' SyohinNHalf or GLN is therefore reported before a missing ProSalekbn. Moving the
            ' block would change which error the user sees first.
            moModel.SetErrObj(CTRL_プロパーセール区分, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        ''原産国
        ''スペースのみも入力されている状態とする
        If String.IsNullOrEmpty(moModel.Gensankoku) = False Then
            '半角文字
            If CfCH_CheckNarrow(moModel.Gensankoku) = False Then
                ' Gensankoku only needs to be half-width, not digits, so letters are accepted as
                ' long as the length is right.
                moModel.SetErrObj(CTRL_原産国, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.Gensankoku.Length <> 2 Then
                ' Exactly 2 characters are required. A 3-character value such as "ABC" passes the
                ' half-width check and fails here with rE1012.
                moModel.SetErrObj(CTRL_原産国, "rE1012：桁数が不正です。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.Gensankoku, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_原産国, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
        End If
        ''展開年度
        If String.IsNullOrEmpty(moModel.Tebkainendo) = False Then
            '半角数字文字
            If CfCH_CheckNarrowNum(moModel.Tebkainendo) = False Then
                ' Tebkainendo uses the digits-only check, so a value containing a sign, a letter
                ' or a decimal point fails with rE1018.
                moModel.SetErrObj(CTRL_展開年度, "rE1018：この項目には半角数字以外は入力できません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.Tebkainendo.Length <> 4 Then
                ' A digit string such as "123" passes the digit check and is rejected here because
                ' its length is 3, not 4.
                moModel.SetErrObj(CTRL_展開年度, "rE1012：桁数が不正です。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.Tebkainendo, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_展開年度, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
        End If
        ''素材1
        If String.IsNullOrEmpty(moModel.Sozai1) = False Then
            '半角数字文字
            If CfCH_CheckNarrowNum(moModel.Sozai1) = False Then
                ' Sozai1 is checked as digits only, then for an exact length of 10, then for
                ' special characters, the same sequence used for the GLN and Tebkainendo.
                moModel.SetErrObj(CTRL_素材1, "rE1018：この項目には半角数字以外は入力できません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.Sozai1.Length <> 10 Then
                ' For example, "123456789" has nine digits and fails here, while "1234567890"
                ' moves on to the special-character check.
                moModel.SetErrObj(CTRL_素材1, "rE1012：桁数が不正です。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.Sozai1, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_素材1, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
        End If
        ''素材2
        If String.IsNullOrEmpty(moModel.Sozai2) = False Then
            '半角数字文字
            If CfCH_CheckNarrowNum(moModel.Sozai2) = False Then
                ' Sozai2 is checked on its own. It may be entered while Sozai1 is empty, because
                ' no ordering rule links the two.
                moModel.SetErrObj(CTRL_素材2, "rE1018：この項目には半角数字以外は入力できません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.Sozai2.Length <> 10 Then
                moModel.SetErrObj(CTRL_素材2, "rE1012：桁数が不正です。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.Sozai2, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_素材2, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
        End If
        '発注単位数
        If String.IsNullOrEmpty(moModel.HattyuTanisu) = False Then
            '半角（数値）
            If CfCH_CheckNarrowNumeric(moModel.HattyuTanisu) = False Then
                ' This field uses CfCH_CheckNarrowNumeric, not the CfCH_CheckNarrowNum used for
                ' the digits-only fields above. Whether a decimal value fails is decided later by
                ' CfCH_CheckNumLength, whose failure is reported as rE1054.
                moModel.SetErrObj(CTRL_発注単位数, "rE1018：この項目には半角数字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字変換
            C_ChangeEscapeChar(moModel.HattyuTanisu, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_発注単位数, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            ' CfCH_CheckNumLength is called with 6 and 0, and its failure is reported with the
            ' no-decimals message rE1054. Integer.Parse below is reached only after this, the
            ' numeric check and the special-character check have all passed.
            If CfCH_CheckNumLength(moModel.HattyuTanisu, 6, 0) = False Then
                moModel.SetErrObj(CTRL_発注単位数, "rE1054：小数の入力は出来ません。")
                Exit Sub
            End If
            '1以上+整数のみ
            If Integer.Parse(moModel.HattyuTanisu) <= 0 Then
                ' A value such as "0" or "000" passes every earlier check, parses to 0 and is
                ' rejected here. A value such as "12" parses to 12 and passes.
                moModel.SetErrObj(CTRL_発注単位数, "rE1055：1以上を入力してください。")
                Exit Sub
            End If
        Else
            '発注単位数
            moModel.SetErrObj(CTRL_発注単位数, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        ''最小発注単位
        If String.IsNullOrEmpty(moModel.SaisyoHattyuTani) = False Then
            '半角（数値）
            If CfCH_CheckNarrowNumeric(moModel.SaisyoHattyuTani) = False Then
                ' The same numeric, special-character, length and positive-value sequence as
                ' HattyuTanisu is applied to SaisyoHattyuTani. Its errors are attached to
                ' CTRL_最小発注単位.
                moModel.SetErrObj(CTRL_最小発注単位, "rE1018：この項目には半角数字以外は入力できません。")
                Exit Sub
            End If
            '特殊文字変換
            C_ChangeEscapeChar(moModel.SaisyoHattyuTani, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_最小発注単位, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '整数のみ

            If CfCH_CheckNumLength(moModel.SaisyoHattyuTani, 4, 0) = False Then
                ' The limit passed to CfCH_CheckNumLength here is 4, against 6 for HattyuTanisu. A
                ' value accepted for one field can therefore be rejected for the other under the
                ' same rE1054 message.
                moModel.SetErrObj(CTRL_最小発注単位, "rE1054：小数の入力は出来ません。")
                Exit Sub
            End If
            '1以上+整数のみ
            If Integer.Parse(moModel.SaisyoHattyuTani) <= 0 Then
                ' As with HattyuTanisu, a parsed value of 0 is refused with rE1055. No rule here
                ' compares this field with HattyuTanisu.
                moModel.SetErrObj(CTRL_最小発注単位, "rE1055：1以上を入力してください。")
                Exit Sub
            End If
        Else
            '最小発注単位
            moModel.SetErrObj(CTRL_最小発注単位, "rE1016：必須入力項目に入力されていません。")
            Exit Sub
        End If
        ''商品分析用属性
        ''00
        If String.IsNullOrEmpty(moModel.SyohinStyle00) = False Then
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle00) = False Then
                ' In the attribute blocks the order is half-width check, then special characters,
                ' then length. That differs from the other fields, where length comes before the
                ' special-character test, so an attribute that is both too short and holds a
                ' forbidden symbol reports rE1501.
                moModel.SetErrObj(CTRL_商品属性スタイル00, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle00, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル00, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle00.Length <> 5 Then
                ' Each attribute must be exactly 5 characters. For example, "AB12" (4 characters)
                ' fails here with rE1012.
                moModel.SetErrObj(CTRL_商品属性スタイル00, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''01
        If String.IsNullOrEmpty(moModel.SyohinStyle01) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle00) = True Then
                ' Each block from 01 onward first checks that its immediate predecessor is filled.
                ' The error is placed on the empty predecessor's control, here slot 00, not on
                ' slot 01 that holds the value.
                moModel.SetErrObj(CTRL_商品属性スタイル00, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle01) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル01, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle01, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル01, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle01.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル01, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''02
        If String.IsNullOrEmpty(moModel.SyohinStyle02) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle01) = True Then
                ' For example, with 00 filled, 01 empty and 02 filled, the 01 block is skipped
                ' because 01 is empty. The 02 block then finds 01 empty and records rE1510 on the
                ' 01 control.
                moModel.SetErrObj(CTRL_商品属性スタイル01, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle02) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル02, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle02, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル02, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle02.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル02, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''03
        If String.IsNullOrEmpty(moModel.SyohinStyle03) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle02) = True Then
                ' The blocks run in ascending order. With 00 set to "AB" (too short), 02 empty and
                ' 03 filled, the length error on 00 is reported first, and the gap at 02 is only
                ' reported once 00 is fixed.
                moModel.SetErrObj(CTRL_商品属性スタイル02, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle03) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル03, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle03, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル03, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle03.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル03, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''04
        If String.IsNullOrEmpty(moModel.SyohinStyle04) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle03) = True Then
                ' With 00 through 03 all empty and 04 filled, the blocks for 00 through 03 are
                ' skipped. The first and only error is raised here, naming slot 03, the nearest
                ' gap, not slot 00.
                moModel.SetErrObj(CTRL_商品属性スタイル03, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle04) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル04, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle04, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル04, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle04.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル04, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''05
        If String.IsNullOrEmpty(moModel.SyohinStyle05) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle04) = True Then
                ' The predecessor is only tested for being empty. Its own format was already
                ' checked in its block above, so a filled predecessor reaching this point has
                ' passed its checks.
                moModel.SetErrObj(CTRL_商品属性スタイル04, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle05) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル05, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle05, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル05, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle05.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル05, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''06
        If String.IsNullOrEmpty(moModel.SyohinStyle06) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle05) = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル05, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle06) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル06, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle06, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル06, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle06.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル06, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''07
        If String.IsNullOrEmpty(moModel.SyohinStyle07) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle06) = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル06, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle07) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル07, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle07, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル07, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle07.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル07, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''08
        If String.IsNullOrEmpty(moModel.SyohinStyle08) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle07) = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル07, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle08) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル08, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle08.ToString, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                ' Slot 08 passes SyohinStyle08.ToString to C_ChangeEscapeChar where the other
                ' slots pass the property itself. The flag it sets is handled the same way as in
                ' every other block.
                moModel.SetErrObj(CTRL_商品属性スタイル08, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle08.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル08, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''09
        If String.IsNullOrEmpty(moModel.SyohinStyle09) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle08) = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル08, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle09) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル09, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle09, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル09, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle09.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル09, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''10
        If String.IsNullOrEmpty(moModel.SyohinStyle10) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle09) = True Then
                ' Slot 10 depends only on slot 09 here. Earlier gaps have already been reported by
                ' the blocks above if any lower slot is missing while a higher one is filled.
                moModel.SetErrObj(CTRL_商品属性スタイル09, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle10) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル10, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle10, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル10, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle10.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル10, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''11
        If String.IsNullOrEmpty(moModel.SyohinStyle11) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle10) = True Then
                ' To add or remove an attribute slot, the control constant, the block with its
                ' predecessor check, and the predecessor reference in the following block all have
                ' to change together. Otherwise a gap at that position would go undetected.
                moModel.SetErrObj(CTRL_商品属性スタイル10, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle11) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル11, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle11, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル11, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle11.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル11, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''12
        If String.IsNullOrEmpty(moModel.SyohinStyle12) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle11) = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル11, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle12) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル12, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle12, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル12, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle12.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル12, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''13
        If String.IsNullOrEmpty(moModel.SyohinStyle13) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle12) = True Then
                ' Errors in slots 12 and 13 follow the same pattern. Format errors go on the
                ' slot's own control, and ordering errors go on the control of the slot before it.
                moModel.SetErrObj(CTRL_商品属性スタイル12, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle13) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル13, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle13, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル13, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle13.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル13, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''14
        If String.IsNullOrEmpty(moModel.SyohinStyle14) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle13) = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル13, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle14) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル14, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle14, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル14, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle14.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル14, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''15
        If String.IsNullOrEmpty(moModel.SyohinStyle15) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle14) = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル14, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle15) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル15, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle15, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル15, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle15.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル15, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''16
        If String.IsNullOrEmpty(moModel.SyohinStyle16) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle15) = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル15, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle16) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル16, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle16, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル16, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle16.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル16, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''17
        If String.IsNullOrEmpty(moModel.SyohinStyle17) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle16) = True Then
                ' Slot 17's ordering check refers to slot 16. Only adjacent slots are compared,
                ' and the chain of blocks above covers the rest.
                moModel.SetErrObj(CTRL_商品属性スタイル16, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle17) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル17, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle17, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル17, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle17.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル17, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''18
        If String.IsNullOrEmpty(moModel.SyohinStyle18) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle17) = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル17, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle18) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル18, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle18, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル18, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle18.Length <> 5 Then
                moModel.SetErrObj(CTRL_商品属性スタイル18, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If
        ''19
        If String.IsNullOrEmpty(moModel.SyohinStyle19) = False Then
            '順番チェック
            If String.IsNullOrEmpty(moModel.SyohinStyle18) = True Then
                ' Slot 19 is the last attribute slot. Nothing checks whether values exist beyond
                ' it.
                moModel.SetErrObj(CTRL_商品属性スタイル18, "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。")
                Exit Sub
            End If
            '半角
            If CfCH_CheckNarrow(moModel.SyohinStyle19) = False Then
                moModel.SetErrObj(CTRL_商品属性スタイル19, "rE1026：この項目には半角文字以外は入力できません。")
                Exit Sub
            End If

            '特殊文字変換
            C_ChangeEscapeChar(moModel.SyohinStyle19, strCmnStr, blnSpecFlg)
            '特殊文字不許可
            If blnSpecFlg = True Then
                moModel.SetErrObj(CTRL_商品属性スタイル19, "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。")
                Exit Sub
            End If
            '長さチェック
            If moModel.SyohinStyle19.Length <> 5 Then
                ' This is the final check in PsCheck. Input that gets past it leaves the sub with
                ' no SetErrObj call, which is how a fully valid entry is distinguished from a
                ' failed one.
                moModel.SetErrObj(CTRL_商品属性スタイル19, "rE1012：桁数が不正です。")
                Exit Sub
            End If
        End If


    End Sub

End Class
