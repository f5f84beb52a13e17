' Validates the values of a DataRow against rules attached to the columns of its DataTable, and
' records the first failure found. Rules are registered through SetCheck, which stores shared
' delegate instances or marker strings as keys in each column's ExtendedProperties. CsCheckRow
' later walks the columns and picks up each key by its delegate type. CsCheckRow,
' CsCheckRowBigSmall and CsCheckRowIsOverZero write their outcome into the instance fields exposed
' by IsInErr, ErrMsg, ErrCol, ErrRow and ErrType, so callers read those properties after each
' call. Tables opt into row-level and table-level checks by implementing IDtCheckable,
' IDtBigSmallCheckable, IDtOverZeroCheckable or IUniqueCheckable.
Imports System.Text.RegularExpressions
Partial Public Class clsDtCheck

    ''' <summary>
    ''' Result state shared by every check method. The first failing check writes the message,
    ''' column, row and type here and then stops.
    ''' </summary>
    Private mIsInErr As Boolean
    Private mstrErrMsg As String
    Private mdcErrCol As DataColumn
    Private mdrErrRow As DataRow
    Private mintErrType As Integer

    ''' <summary>
    ''' Each shared delegate instance doubles as an ExtendedProperties key. Delegates compare equal
    ''' when they wrap the same method, so SetCheck can detect a rule that is already registered.
    ''' </summary>
    Public Shared ReadOnly 桁数Minチェック As CheckLogic = AddressOf Check桁数Min

    Public Shared ReadOnly 小数点 As CheckLogic = AddressOf Check小数点
    ''' <summary>
    ''' Marker keys read by Check小数点. SetCheck少数桁 stores the allowed digit counts under these keys
    ''' as the values.
    ''' </summary>
    Public Shared ReadOnly 少数チェック_整数部桁数 As String = "少数チェック_整数部桁数"
    Public Shared ReadOnly 少数チェック_小数部桁数 As String = "少数チェック_小数部桁数"
    Public Shared ReadOnly 原価率 As CheckLogic = AddressOf Check原価率
    Public Shared ReadOnly 半角英数 As CheckLogic = AddressOf Check半角英数
    Public Shared ReadOnly 全角かな As CheckLogic = AddressOf Check全角かな
    Public Shared ReadOnly 半角数字 As CheckLogic = AddressOf Check半角数字
    Public Shared ReadOnly 半角カナ As CheckLogic = AddressOf Check半角カナ
    Public Shared ReadOnly 半角 As CheckLogic = AddressOf Check半角
    Public Shared ReadOnly 以上 As CheckLogic = AddressOf Check以上
    Public Shared ReadOnly GLN As CheckLogic = AddressOf CheckGLN

    Public Shared ReadOnly 全角 As CheckLogic = AddressOf Check全角


    Public Shared ReadOnly JAN_FromOnlyCol As CheckComLogic = AddressOf checkJAN_FromOnlyCol
    ''' <summary>
    ''' The CheckLogic signature selects the per-value CheckJAN overload (DataColumn, String). The
    ''' CheckComLogic field on the next line selects the overload that reads the maker and item code
    ''' columns from the whole row.
    ''' </summary>
    Public Shared ReadOnly JAN_CHECK As CheckLogic = AddressOf CheckJAN
    Public Shared ReadOnly JAN As CheckComLogic = AddressOf CheckJAN
    ''' <summary>
    ''' Marker keys placed on the maker code and item code columns so that CheckJAN(DataTable,
    ''' DataRow) can find them and join their values.
    ''' </summary>
    Public Shared ReadOnly JAN_アイテムコード As String = "JAN_アイテムコード"
    Public Shared ReadOnly JAN_メーカーコード As String = "JAN_メーカーコード"

    ''' <summary>
    ''' Cost-rate rule run during the null phase of CsCheckRow. The three string keys below mark the
    ''' input-division, calculation-division and rate-input columns it reads.
    ''' </summary>
    Public Shared ReadOnly 原価率Null As CheckComNull = AddressOf Check原価率Null
    Public Shared ReadOnly 原価入力区分 As String = "原価入力区分"
    Public Shared ReadOnly 原価算出区分 As String = "原価算出区分"
    Public Shared ReadOnly 原価率入力欄 As String = "原価率入力欄"

    Public Shared ReadOnly 日付 As CheckLogic = AddressOf Check日付

    Public Sub New()
        mIsInErr = False
        mstrErrMsg = String.Empty
        mdcErrCol = Nothing
        mdrErrRow = Nothing
        mintErrType = 0
    End Sub

    Public ReadOnly Property ErrMsg As String
        Get
            If mstrErrMsg IsNot Nothing And mstrErrMsg.Length > 0 Then
                ' The guidance text is appended to the stored field itself before it is returned,
                ' and then that field is returned.
                mstrErrMsg += vbNewLine & "エラーを解除するには、正しい値を入力するか、" + vbNewLine + "または、[Esc]キーを押して、明細行の追加・変更を破棄してください。"
            End If
            Return mstrErrMsg
        End Get
    End Property

    Public ReadOnly Property ErrCol As DataColumn
        Get
            Return mdcErrCol
        End Get
    End Property

    Public ReadOnly Property ErrRow As DataRow
        Get
            Return mdrErrRow
        End Get
    End Property
    Public ReadOnly Property IsInErr As Boolean
        Get
            Return mIsInErr
        End Get
    End Property
    Public ReadOnly Property ErrType As Integer
        Get
            Return mintErrType
        End Get
    End Property

    ''' <summary>
    ''' Requires an exact length rather than a maximum. Example: MaxLength 5 with "123" gives 3 ≠ 5,
    ''' so the method returns True (error). All CheckLogic functions return True on failure.
    ''' </summary>
    Private Shared Function Check桁数Min(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1012：桁数が不正です。"
        piErrType = menErrType.Minチェック
        Return pdcTarget.MaxLength <> psTarget.Length
    End Function

    Private Shared Function Check小数点(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        Dim intLenOfInt As Integer = 0
        Dim intLenOfDecimal As Integer = 0
        Dim strRegexStr As String = String.Empty
        ' The digit counts come from the keys written by SetCheck少数桁. Calling this check on a
        ' column that lacks those keys would fail at the ToString call.
        intLenOfInt = CInt(pdcTarget.ExtendedProperties(少数チェック_整数部桁数).ToString)
        intLenOfDecimal = CInt(pdcTarget.ExtendedProperties(少数チェック_小数部桁数).ToString)
        ' Example: 3 integer digits and 2 decimals produce ^\d{1,3}(\.\d{1,2})?$. With that
        ' pattern "123.45" passes, while "1234", ".5" and "1." fail.
        strRegexStr = "^\d{1," & intLenOfInt.ToString & "}(\.\d{1," & intLenOfDecimal.ToString & "})?$"
        psErrMsg = "rE1012：桁数が不正です。"
        piErrType = menErrType.小数点
        Dim objReg As New Regex(strRegexStr)
        Return Not objReg.IsMatch(psTarget)
    End Function

    Private Shared Function Check原価率(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1012：桁数が不正です。"
        piErrType = menErrType.原価率
        ' Allows at most 3 integer digits and 5 decimal digits. Example: "100.12345" passes, and
        ' "1000" or "1.123456" fail. A sign is not accepted.
        Dim objReg As New Regex("^\d{1,3}(\.\d{1,5})?$")
        Return Not objReg.IsMatch(psTarget)
    End Function

    Private Shared Function Check半角英数(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1019：この項目には英数字以外は入力できません。"
        piErrType = menErrType.半角英数
        Return Not clsCommonUtil.CfCH_CheckAlphaNum(psTarget)
    End Function

    Private Shared Function Check全角かな(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1027：この項目には全角文字以外は入力できません。"
        piErrType = menErrType.全角かな
        Return Not clsCommonUtil.CfCH_CheckWide(psTarget)
    End Function

    Private Shared Function Check半角数字(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1018：この項目には半角数字以外は入力できません。"
        piErrType = menErrType.半角数字
        Return Not clsCommonUtil.CfCH_CheckNarrowNum(psTarget)
    End Function
    Private Shared Function Check半角カナ(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1025：この項目には半角カナ以外は入力できません。"
        piErrType = menErrType.半角カナ

        Return Not clsCommonUtil.CfCH_CheckKana(psTarget)
    End Function

    Private Shared Function Check半角(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1026：この項目には半角文字以外は入力できません。"
        piErrType = menErrType.半角

        Return Not clsCommonUtil.CfCH_CheckNarrow(psTarget)
    End Function
    Private Shared Function Check以上(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1519：納品提案数量は、1以上を入力してください。"
        piErrType = menErrType.以上

        ' If TryParse fails, decChekcNum becomes 0, so text that is not a number is also rejected.
        ' Example: "abc" gives 0, which is an error, while "0.5" gives 0.5 > 0 and passes.
        Dim decChekcNum As Decimal = 0

        Decimal.TryParse(psTarget, decChekcNum)
        If decChekcNum <= 0 Then
            Return True
        End If

        Return False

    End Function

    Private Shared Function CheckGLN(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean

        ' Two stages report different messages. Text that is not all narrow digits fails with the
        ' digit message first. Only numeric text reaches the length test, which requires exactly
        ' 13 characters.
        psErrMsg = "rE1018：この項目には半角数字以外は入力できません。"
        piErrType = menErrType.半角数字

        If Not clsCommonUtil.CfCH_CheckNarrowNum(psTarget) Then
            Return True
        End If

        psErrMsg = "rE1012：桁数が不正です。"
        piErrType = menErrType.GLN

        If psTarget.Length = 13 Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Shared Function Check全角(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1027：この項目には全角文字以外は入力できません。"
        piErrType = menErrType.全角

        Return Not clsCommonUtil.CfCH_CheckWide(psTarget)
    End Function

    ''' <summary>
    ''' Adapter that lets the string-based JAN check be registered as a per-column CheckLogic. The
    ''' column argument is ignored.
    ''' </summary>
    Private Shared Function CheckJAN(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean

        Return CheckJAN(psTarget, psErrMsg, piErrType)

    End Function

    Private Shared Function checkJAN_FromOnlyCol(poTbl As DataTable, poRow As DataRow, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean

        ' The error type is set to JAN here because the string overload that does the actual check
        ' never sets it.
        piErrType = menErrType.JAN
        Dim strValue As String = String.Empty

        ' Rows whose 入力状態区分 value differs from InputStatus.Fine pass without a JAN check.
        If Not poRow.Item("入力状態区分") Is Nothing Then
            If poRow.Item("入力状態区分").ToString() <> InputStatus.Fine.ToString() Then
                Return False
            End If

        End If

        ' Takes the trimmed value of a column that carries a CheckComLogic key, with full-width
        ' spaces removed. If several columns qualify, the last one in column order wins. If none
        ' qualify, the empty string fails the length test.
        For Each columnLoop As DataColumn In poTbl.Columns

            For Each itmLoop As Object In columnLoop.ExtendedProperties.Keys
                If TypeOf itmLoop Is CheckComLogic Then
                    strValue = poRow.Item(columnLoop).ToString().Trim.Replace("　", "")
                End If
            Next
        Next

        Return CheckJAN(strValue, psErrMsg, piErrType)

    End Function

    Private Shared Function CheckJAN(poTbl As DataTable, poRow As DataRow, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean

        Dim M_CODE As String = String.Empty
        Dim I_CODE As String = String.Empty
        Dim JAN_CODE As String = String.Empty

        piErrType = menErrType.JAN

        ' Collects the maker code and item code from the columns marked with the JAN marker keys.
        ' Example: "4912345" and "678904" join to a 13-character candidate. A missing marker
        ' contributes an empty string, so the length test then usually fails.
        For Each columnLoop As DataColumn In poTbl.Columns

            For Each itmLoop As Object In columnLoop.ExtendedProperties.Keys

                If itmLoop.ToString = clsDtCheck.JAN_メーカーコード Then
                    M_CODE = poRow.Item(columnLoop).ToString.Trim
                End If

                If itmLoop.ToString = clsDtCheck.JAN_アイテムコード Then
                    I_CODE = poRow.Item(columnLoop).ToString.Trim
                End If
            Next
        Next

        Return CheckJAN(M_CODE & I_CODE, psErrMsg, piErrType)

    End Function

    Private Shared Function CheckJAN(psTArget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean

        Dim JAN_CHECK_DIGUT As String = String.Empty


        ' Only 8-digit and 13-digit codes are accepted. The length is tested before the digit
        ' check, so "12ab" reports a length error rather than a character error.
        If psTArget.Length <> 8 And psTArget.Length <> 13 Then
            psErrMsg = "rE1012：桁数が不正です。"
            Return True
        End If

        If Not clsCommonUtil.CfCH_CheckNarrowNum(psTArget) Then
            psErrMsg = "rE1018：この項目には半角数字以外は入力できません。"
            Return True
        End If

        '最後の１桁を押しください。
        JAN_CHECK_DIGUT = psTArget.Substring(0, psTArget.Length - 1)

        ' The last digit is dropped and the check digit is recomputed from the remaining digits.
        ' The code is valid only when the rebuilt string equals the input exactly.
        JAN_CHECK_DIGUT = clsCommonUtil.CfCH_AddCheckDegit(JAN_CHECK_DIGUT)

        If JAN_CHECK_DIGUT <> psTArget Then
            psErrMsg = "rE1520：ＪＡＮコードが正しくありません。"
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Returns a menNullCheckResult value as an Integer. pdcErrCol is ByRef so that this rule can
    ''' point the error at the rate column or the calculation column instead of the column being
    ''' walked.
    ''' </summary>
    Private Shared Function Check原価率Null(poTbl As DataTable, poRow As DataRow, ByRef psErrMsg As String, ByRef piErrType As Integer, ByRef pdcErrCol As DataColumn) As Integer

        Dim I_INPUT_DIV As String = String.Empty
        Dim F_INPUT_VAL As String = String.Empty
        Dim F_INPUT_DIV As String = String.Empty
        Dim F_CHANGE_RATE As String = String.Empty
        Dim F_INPUT_VAL_COL As DataColumn = Nothing
        Dim strCal_DIV As String = String.Empty
        Dim COL_CAL As DataColumn = Nothing
        Dim decRate As Decimal = 0

        piErrType = menErrType.原価率

        ' Locates the three cost columns by their marker keys in any column of the table. A marker
        ' that is absent leaves its value empty and its column Nothing.
        For Each columnLoop As DataColumn In poTbl.Columns
            For Each itmLoop As Object In columnLoop.ExtendedProperties.Keys

                If itmLoop.ToString() = 原価率入力欄 Then
                    F_INPUT_VAL = poRow.Item(columnLoop).ToString
                    F_INPUT_VAL_COL = columnLoop
                End If

                If itmLoop.ToString() = 原価入力区分 Then
                    I_INPUT_DIV = poRow.Item(columnLoop).ToString
                End If
                If itmLoop.ToString() = 原価算出区分 Then
                    strCal_DIV = poRow.Item(columnLoop).ToString
                    COL_CAL = columnLoop
                End If
            Next
        Next

        Dim intCheck As Integer = 0

        ' Example: division "02" with an empty rate reports NG_NULL on the rate column. Division
        ' "01" with an empty calculation division gives OK_NULL, so the caller skips the remaining
        ' checks for the column. Division "01" with both values filled stays NO_NULL.
        If I_INPUT_DIV = "02" And String.IsNullOrEmpty(F_INPUT_VAL) Then
            psErrMsg = "rE1016：必須入力項目に入力されていません。"
            pdcErrCol = F_INPUT_VAL_COL
            intCheck = menNullCheckResult.NG_NULL
        ElseIf I_INPUT_DIV = "02" And String.IsNullOrEmpty(strCal_DIV) Then
            psErrMsg = "rE1016：必須入力項目に入力されていません。"
            pdcErrCol = COL_CAL
            intCheck = menNullCheckResult.NG_NULL
        ElseIf I_INPUT_DIV <> "02" And (String.IsNullOrEmpty(F_INPUT_VAL) Or String.IsNullOrEmpty(strCal_DIV)) Then
            intCheck = menNullCheckResult.OK_NULL
        End If

        ' Zero is refused only when division is "02" and both fields are present. A rate that is
        ' not a number is left to the column's type and format checks.
        If intCheck = menNullCheckResult.NO_NULL Then
            If I_INPUT_DIV = "02" AndAlso Decimal.TryParse(F_INPUT_VAL, decRate) AndAlso decRate = 0 Then
                psErrMsg = "rE1057：ゼロは入力できません。"
                pdcErrCol = F_INPUT_VAL_COL
                intCheck = menNullCheckResult.NG_NULL
            End If
        End If

        Return intCheck

    End Function

    ''' <summary>
    ''' C_ChangeDateTimeChar is treated as a success flag, so a False result from it counts as an
    ''' error.
    ''' </summary>
    Private Shared Function Check日付(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
        psErrMsg = "rE1006：日付として適当でありません。"
        piErrType = menErrType.日付チェック
        Return Not clsCommonUtil.C_ChangeDateTimeChar(psTarget)
    End Function

    ''' <summary>
    ''' Checks that in every row the value of the first listed column does not exceed the value of
    ''' the second. GetCheckBigSmallColumns must therefore return at least two columns.
    ''' </summary>
    Public Sub CsCheckRowBigSmall(poTbl As DataTable)

        Dim intFirstColValue = String.Empty
        Dim intSecondColValue As String = String.Empty

        Dim DtBigSmallCheckable As IDtBigSmallCheckable = Nothing

        Dim columnList As List(Of DataColumn) = Nothing

        Dim intFirstValueIn16 As Decimal = 0
        Dim intSecondValueIn16 As Decimal = 0

        DtBigSmallCheckable = TryCast(poTbl, IDtBigSmallCheckable)

        If DtBigSmallCheckable IsNot Nothing Then
            columnList = DtBigSmallCheckable.GetCheckBigSmallColumns
        End If

        If columnList IsNot Nothing Then
            For Each rowLoop As DataRow In poTbl.Rows
                intFirstColValue = rowLoop(columnList(0)).ToString.Trim
                intSecondColValue = rowLoop(columnList(1)).ToString.Trim
                ' Text that fails to parse becomes 0. Example: first "12" and second "10" fail
                ' because 12 > 10. First "" and second "5" pass because 0 ≤ 5.
                Decimal.TryParse(intFirstColValue, intFirstValueIn16)
                Decimal.TryParse(intSecondColValue, intSecondValueIn16)
                If intFirstValueIn16 > intSecondValueIn16 Then
                    mdrErrRow = rowLoop
                    mdcErrCol = columnList(0)
                    mstrErrMsg = "rE1504：受注数量を超過する値は入力できません。"
                    mIsInErr = True
                    ' The literal 1 equals menErrType.NULL numerically.
                    mintErrType = 1
                    Exit Sub
                End If
            Next

            ' Success clears only the error column and row. IsInErr, ErrMsg and ErrType keep
            ' whatever earlier calls left.
            mdcErrCol = Nothing
            mdrErrRow = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Every listed column in every row must hold a value above zero. The row and column are
    ''' recorded before each test so that the first failing cell is the one reported.
    ''' </summary>
    Public Sub CsCheckRowIsOverZero(poTbl As DataTable)

        Dim strColValue As String = String.Empty

        Dim dtOverZeroCheckable As IDtOverZeroCheckable = Nothing
        Dim colList As List(Of DataColumn) = Nothing

        Dim intValueIn16 As Decimal = 0

        dtOverZeroCheckable = TryCast(poTbl, IDtOverZeroCheckable)
        If dtOverZeroCheckable IsNot Nothing Then
            colList = dtOverZeroCheckable.GetOverZeroColumns
        End If

        If colList IsNot Nothing Then

            For Each rowLoop As DataRow In poTbl.Rows
                mdrErrRow = rowLoop
                For Each colLoop As DataColumn In colList
                    mdcErrCol = colLoop
                    strColValue = rowLoop.Item(colLoop).ToString.Trim
                    Decimal.TryParse(strColValue, intValueIn16)
                    If intValueIn16 <= 0 Then
                        mstrErrMsg = "rE1519：納品提案数量は、1以上を入力してください。"
                        mIsInErr = True
                        mintErrType = 1
                        Exit Sub
                    End If
                Next
            Next

            mdcErrCol = Nothing
            mdrErrRow = Nothing

        End If


    End Sub

    ''' <summary>
    ''' Runs the per-column checks in a fixed order. The order is: null, composite null, maximum
    ''' length, type, CheckLogic rules, special characters, CheckComLogic rules, and single-column
    ''' uniqueness. Row-level key uniqueness runs after every column has passed. The first failure
    ''' exits and leaves the state fields describing it.
    ''' </summary>
    Public Sub CsCheckRow(poTbl As DataTable, poRow As DataRow)

        Dim dcColumn As DataColumn = Nothing
        Dim strTarget As String = String.Empty

        Dim dtCheckabl As IDtCheckable = Nothing

        Dim intErrTypeNum As Integer = 0


        dtCheckabl = TryCast(poTbl, IDtCheckable)
        If dtCheckabl IsNot Nothing Then
            ' SetCheckType is invoked once, before the column loop, for tables that implement
            ' IDtCheckable.
            dtCheckabl.SetCheckType()

        End If

        For indexLoop As Integer = 0 To poTbl.Columns.Count - 1
            dcColumn = poTbl.Columns(indexLoop)
            ' Values are trimmed before every check, so trailing spaces never count toward length
            ' and never affect a match.
            strTarget = poRow(indexLoop).ToString.Trim

            ' The position is recorded before any check runs, so every failure inside the loop
            ' reports this column and row unless a check overrides the column.
            mdcErrCol = dcColumn
            mdrErrRow = poRow

            'NULLチェック
            intErrTypeNum = IsNullVal(dcColumn, strTarget)
            If menNullCheckResult.NG_NULL = intErrTypeNum Then Exit Sub
            ' OK_NULL means the empty value is allowed. Only the composite null rules run, and all
            ' later checks are skipped for this column through Continue For.
            If menNullCheckResult.OK_NULL = intErrTypeNum Then
                intErrTypeNum = IsComNullVal(poTbl, dcColumn, poRow)
                If intErrTypeNum = menNullCheckResult.NG_NULL Then
                    Exit Sub
                End If
                Continue For
            End If
            If intErrTypeNum = menNullCheckResult.NO_NULL Then
                intErrTypeNum = IsComNullVal(poTbl, dcColumn, poRow)
                If intErrTypeNum = menNullCheckResult.NG_NULL Then
                    Exit Sub
                End If
            End If

            '桁数チェック
            If Not dcColumn.MaxLength = -1 AndAlso strTarget.Length > dcColumn.MaxLength Then
                mstrErrMsg = "rE1012：桁数が不正です。"
                mintErrType = 2
                mIsInErr = True
                Exit Sub
            End If

            '型チェック
            If IsTypeErr(dcColumn, strTarget) Then Exit Sub

            If IsExtendPropertyesErr(dcColumn, strTarget) Then
                ' When a Minチェック rule fails and the value also contains special characters,
                ' IsInEscapeChar has already replaced the message and type. The special-character
                ' error therefore takes precedence. Otherwise the length message is restored.
                If mintErrType = clsDtCheck.menErrType.Minチェック AndAlso Not IsInEscapeChar(dcColumn, strTarget) Then

                    mstrErrMsg = "rE1012：桁数が不正です。"
                    mintErrType = clsDtCheck.menErrType.Minチェック
                    Exit Sub

                End If

                Exit Sub

            End If

            '特殊文字チェック
            If IsInEscapeChar(dcColumn, strTarget) Then
                Exit Sub
            End If

            If IsExtendPropertyesErr(poTbl, dcColumn, poRow) Then Exit Sub

            '一意チェック
            If IsNoUnique(dcColumn, poRow, strTarget) Then Exit Sub

        Next

        ' IsPKConstrainSaved returns True when another row repeats every value of a primary key
        ' with two or more columns. The IUniqueCheckable columns are checked only if that does not
        ' happen. The error position is cleared only when both checks pass.
        If Not IsPKConstrainSaved(poTbl, poRow) Then
            If Not IsNoUnique(poTbl, poRow) Then
                mdcErrCol = Nothing
                mdrErrRow = Nothing
            End If
        End If


    End Sub

    ''' <summary>
    ''' ExtendedProperties is a Hashtable-based collection, so Add throws on a duplicate key. The
    ''' Contains test makes repeated registration a no-op. The enumeration order of its keys is not
    ''' defined, so several rules on one column run in no fixed order.
    ''' </summary>
    Public Shared Sub SetCheck(ByRef pdcTarget As DataColumn, poLogic As CheckLogic)
        If Not pdcTarget.ExtendedProperties.Contains(poLogic) Then
            pdcTarget.ExtendedProperties.Add(poLogic, String.Empty)
        End If
    End Sub

    Public Shared Sub SetCheck(ByRef pdcTarget As DataColumn, poLogic As CheckComLogic)
        If Not pdcTarget.ExtendedProperties.Contains(poLogic) Then
            pdcTarget.ExtendedProperties.Add(poLogic, String.Empty)
        End If
    End Sub


    ''' <summary>
    ''' JANコードチェックのカラムなのかを見分けられるため
    ''' </summary>
    ''' <param name="pdcTarget"></param>
    ''' <param name="pstrLogicFlg"></param>
    ''' <remarks></remarks>
    Public Shared Sub SetCheck(ByRef pdcTarget As DataColumn, pstrLogicFlg As String)
        If Not pdcTarget.ExtendedProperties.Contains(pstrLogicFlg) Then
            pdcTarget.ExtendedProperties.Add(pstrLogicFlg, String.Empty)
        End If
    End Sub

    Public Shared Sub SetCheck(ByRef pdcTarget As DataColumn, poLogic As CheckComNull)
        If Not pdcTarget.ExtendedProperties.Contains(poLogic) Then
            pdcTarget.ExtendedProperties.Add(poLogic, String.Empty)
        End If
    End Sub

    ''' <summary>
    ''' The digit counts are stored only together with the first registration of 小数点. A later call
    ''' with different counts leaves the earlier counts in place.
    ''' </summary>
    Public Shared Sub SetCheck少数桁(ByRef pdcTarget As DataColumn, piLenOfInt As Integer, piLenOfDecimal As Integer)
        If Not pdcTarget.ExtendedProperties.Contains(小数点) Then
            pdcTarget.ExtendedProperties.Add(小数点, String.Empty)

            pdcTarget.ExtendedProperties.Add(少数チェック_小数部桁数, piLenOfDecimal)

            pdcTarget.ExtendedProperties.Add(少数チェック_整数部桁数, piLenOfInt)

        End If
    End Sub


    Private Function IsComNullVal(poTbl As DataTable, poCol As DataColumn, poRow As DataRow) As Integer

        Dim NullCheck As CheckComNull = Nothing
        Dim strErrMsg As String = String.Empty
        Dim intErrNo As Integer = 0
        Dim intComNullCheckRtn As Integer = 0

        ' Runs every CheckComNull key on the column and passes mdcErrCol ByRef, so a rule may move
        ' the reported column. The first NG_NULL result stops the loop. Otherwise the result of
        ' the last rule that ran is returned, or 0 (NO_NULL) if none ran.
        For Each ItmLoop As Object In poCol.ExtendedProperties.Keys
            mIsInErr = False
            NullCheck = TryCast(ItmLoop, CheckComNull)

            If NullCheck IsNot Nothing Then
                intComNullCheckRtn = NullCheck.Invoke(poTbl, poRow, strErrMsg, intErrNo, mdcErrCol)

                If intComNullCheckRtn = menNullCheckResult.NG_NULL Then
                    mstrErrMsg = strErrMsg
                    mintErrType = intErrNo
                    mIsInErr = True
                    Return intComNullCheckRtn
                End If
            End If

        Next

        Return intComNullCheckRtn

    End Function
    Private Function IsExtendPropertyesErr(pdcColumn As DataColumn, psTarget As String) As Boolean
        Dim objCheckLogic As CheckLogic = Nothing
        Dim strErrMsg As String = String.Empty
        Dim intErrNo As Integer = 0

        ' Runs CheckLogic keys and ignores the other key types. The message and type come from the
        ' first rule that returns True.
        For Each ItmLoop As Object In pdcColumn.ExtendedProperties.Keys
            mIsInErr = False
            objCheckLogic = TryCast(ItmLoop, CheckLogic)

            If objCheckLogic IsNot Nothing Then
                mIsInErr = objCheckLogic.Invoke(pdcColumn, psTarget, strErrMsg, intErrNo)
                If mIsInErr Then
                    mstrErrMsg = strErrMsg
                    mintErrType = intErrNo
                    mIsInErr = True
                    Return True
                End If

            End If

        Next

        Return False

    End Function
    ''' <summary>
    ''' Row-level counterpart that runs CheckComLogic keys, such as the JAN rules, with the whole
    ''' table and row.
    ''' </summary>
    Private Function IsExtendPropertyesErr(poTbl As DataTable, poCol As DataColumn, poRow As DataRow) As Boolean

        Dim objCheckLogic As CheckComLogic = Nothing
        Dim strErrMsg As String = String.Empty
        Dim intErrNo As Integer = 0

        For Each ItmLoop As Object In poCol.ExtendedProperties.Keys
            mIsInErr = False
            objCheckLogic = TryCast(ItmLoop, CheckComLogic)

            If objCheckLogic IsNot Nothing Then
                mIsInErr = objCheckLogic.Invoke(poTbl, poRow, strErrMsg, intErrNo)
                If mIsInErr Then
                    mstrErrMsg = strErrMsg
                    mintErrType = intErrNo
                    mIsInErr = True
                    Return True
                End If

            End If

        Next

        Return False

    End Function

    ''' <summary>
    ''' IsNoUnique(System.Data.DataColumn, String)は、単一項目のプライマリキー例：ID_など、
    ''' IsNoUnique(System.Data.DataTable, System.Data.DataRow)は、複数プライマリキーの場合の一意チェックの関数です。
    ''' </summary>
    ''' <param name="pdcColumn"></param>
    ''' <param name="poRow"></param>
    ''' <param name="psTarget"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsNoUnique(pdcColumn As DataColumn, poRow As DataRow, psTarget As String) As Boolean

        Dim dtData As DataTable = Nothing
        Dim strTarget As String = String.Empty
        Dim blnIsInErr As Boolean = False

        ' Applies only to columns marked Unique. It compares the trimmed input with the string
        ' form of each other non-empty cell in that column. Equals is case-sensitive, so "A" and
        ' "a" do not collide.
        If Not pdcColumn.Unique Then Return False

        dtData = pdcColumn.Table
        For Each rowLoop As DataRow In dtData.Rows

            If Not rowLoop(pdcColumn) Is Nothing AndAlso Not IsDBNull(rowLoop(pdcColumn)) AndAlso Not String.IsNullOrEmpty(rowLoop(pdcColumn).ToString) Then
                If Not rowLoop Is poRow Then
                    If rowLoop(pdcColumn).ToString.Equals(psTarget) Then
                        blnIsInErr = True
                        Exit For
                    End If
                End If
            End If

        Next

        If blnIsInErr Then
            mstrErrMsg = "rE1046：既にデータが存在します。このデータは登録できません。"
            mintErrType = menErrType.UNIQUE
            mIsInErr = True
        End If

        Return blnIsInErr

    End Function
    Private Function IsNoUnique(poTbl As DataTable, poRow As DataRow) As Boolean

        Dim UniqueCheckable As IUniqueCheckable = Nothing
        UniqueCheckable = TryCast(poTbl, IUniqueCheckable)

        If UniqueCheckable Is Nothing Then Return False

        Return IsNoComplexUnique(poTbl, poRow, UniqueCheckable.GetUniqueColumns)

    End Function
    ''' <summary>
    ''' Single-column keys return False here, because those are handled per column by IsNoUnique
    ''' when the column is marked Unique.
    ''' </summary>
    Private Function IsPKConstrainSaved(poTbl As DataTable, poRow As DataRow) As Boolean

        Dim PrimarryKeyList As List(Of DataColumn) = Nothing
        Dim PrimarryKeys() As DataColumn = Nothing
        PrimarryKeys = poTbl.PrimaryKey

        If PrimarryKeys.Count <= 1 Then Return False

        PrimarryKeyList = New List(Of DataColumn)(PrimarryKeys)

        Return IsNoComplexUnique(poTbl, poRow, PrimarryKeyList)

    End Function

    Private Function IsInEscapeChar(pdcColumn As DataColumn, psTarget As String) As Boolean
        Dim blnIsInEscapeChar As Boolean = False

        ' Only Char and String columns are screened. The scan is delegated to C_ChangeEscapeChar,
        ' which reports what it finds through its ByRef flag.
        If Not pdcColumn.DataType Is Type.GetType("System.Char") Then
            If Not pdcColumn.DataType Is Type.GetType("System.String") Then
                Return False
            End If
        End If

        clsCommonUtil.C_ChangeEscapeChar(psTarget, String.Empty, blnIsInEscapeChar)

        If blnIsInEscapeChar Then
            mstrErrMsg = "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。"
            mintErrType = menErrType.IN_ESCAPE_STR
            mIsInErr = True
            Return True
        Else
            Return False
        End If


    End Function

    ''' <summary>
    ''' Parses the trimmed text with the TryParse method of the column's data type. String columns
    ''' always pass. A data type not listed here reaches End Function and returns the default False.
    ''' </summary>
    Private Function IsTypeErr(pdcColumn As DataColumn, psTarget As String) As Boolean
        Dim byResult As Byte = Nothing
        Dim dcDecimalResult As Decimal = Nothing
        Dim dDoubleResult As Double = Nothing
        Dim sInt16Result As Int16 = Nothing
        Dim iInt32Result As Int32 = Nothing
        Dim lInt64Result As Int64 = Nothing
        Dim sbSByteResult As SByte = Nothing
        Dim fSingleResult As Single = Nothing
        Dim usUInt16Result As UInt16 = Nothing
        Dim uiUInt32Result As UInt32 = Nothing
        Dim ulUInt64Result As UInt64 = Nothing
        Dim cCharResult As Char = Nothing
        Dim tsTimeSpanResult As TimeSpan = Nothing
        Dim dtDateTimeResult As DateTime = Nothing
        Dim boBooleanResult As Boolean = Nothing

        If pdcColumn.DataType Is Type.GetType("System.Byte") Then
            If Byte.TryParse(psTarget, byResult) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_Byte
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.Decimal") Then
            If Decimal.TryParse(psTarget, dcDecimalResult) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_Decimal
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.Double") Then
            If Double.TryParse(psTarget, dDoubleResult) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_Double
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.Int16") Then
            If Int16.TryParse(psTarget, sInt16Result) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_Int16
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.Int32") Then
            If Int32.TryParse(psTarget, iInt32Result) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_Int32
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.Int64") Then
            If Int64.TryParse(psTarget, lInt64Result) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_Int64
            mIsInErr = True
            Return True

        End If

        If pdcColumn.DataType Is Type.GetType("System.SByte") Then
            If SByte.TryParse(psTarget, sbSByteResult) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_SByte
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.Single") Then
            If Single.TryParse(psTarget, fSingleResult) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_Single
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.UInt16") Then
            If UInt16.TryParse(psTarget, usUInt16Result) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_UInt16
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.UInt32") Then
            If UInt32.TryParse(psTarget, uiUInt32Result) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_UInt32
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.UInt64") Then
            If UInt64.TryParse(psTarget, ulUInt64Result) Then Return False
            mstrErrMsg = "rE1011：数値以外が指定されています。"
            mintErrType = menErrType.NO_TYPE_UInt64
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.Char") Then
            If Char.TryParse(psTarget, cCharResult) Then Return False
            mstrErrMsg = "rE1017：誤った値が指定されています。"
            mintErrType = menErrType.NO_TYPE_Char
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.String") Then
            Return False
        End If

        If pdcColumn.DataType Is Type.GetType("System.TimeSpan") Then
            If TimeSpan.TryParse(psTarget, tsTimeSpanResult) Then Return False
            mstrErrMsg = "rE1006：日付として適当でありません。"
            mintErrType = menErrType.NO_TYPE_TimeSpan
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.DateTime") Then
            If DateTime.TryParse(psTarget, dtDateTimeResult) Then Return False
            mstrErrMsg = "rE1006：日付として適当でありません。"
            mintErrType = menErrType.NO_TYPE_DateTime
            mIsInErr = True
            Return True
        End If

        If pdcColumn.DataType Is Type.GetType("System.Boolean") Then
            If Boolean.TryParse(psTarget, boBooleanResult) Then Return False
            mstrErrMsg = "rE1017：誤った値が指定されています。"
            mintErrType = menErrType.NO_TYPE_BOOL
            mIsInErr = True
            Return True
        End If

    End Function

    ''' <summary>
    ''' Reports a duplicate when some other row matches poRow on every listed column. For each other
    ''' row, isUnique starts False and becomes True if any one column differs. Example: keys (A, B)
    ''' with values ("1","2") in both rows gives a duplicate, and the last listed column is
    ''' reported. An empty value in poRow ends the check with no error.
    ''' </summary>
    Private Function IsNoComplexUnique(poTbl As DataTable, poRow As DataRow, poUniqueList As List(Of DataColumn)) As Boolean

        Dim intValue As String = String.Empty
        Dim intTargetValue As String = String.Empty

        Dim isUnique As Boolean = True

        If poUniqueList.Count = 0 Then Return False

        For Each rowLoop As DataRow In poTbl.Rows
            If Not rowLoop Is poRow Then
                isUnique = False
                For Each itmLoop As DataColumn In poUniqueList
                    intValue = poRow(itmLoop).ToString
                    If String.IsNullOrEmpty(intValue) Then
                        Return False
                    End If
                    intTargetValue = rowLoop(itmLoop).ToString
                    If Not intValue = intTargetValue Then
                        isUnique = True
                    End If
                Next
                If Not isUnique Then
                    mstrErrMsg = "rE1046：既にデータが存在します。このデータは登録できません。"
                    mintErrType = menErrType.COM_UNIQUE
                    mdcErrCol = poUniqueList.Last
                    mIsInErr = True
                    Return True
                End If
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' Result of the null phase. NO_NULL means a value is present and checking continues. OK_NULL
    ''' means an allowed empty value. NG_NULL means a required value is missing, which is an error.
    ''' </summary>
    Private Enum menNullCheckResult
        NO_NULL = 0
        OK_NULL = 1
        NG_NULL = 2
    End Enum

    ''' <summary>
    ''' Members without an explicit value continue from the previous one. JAN is therefore 54 after
    ''' 半角カナ = 53, and Minチェック ends at 62. The NO_TYPE_ entries run from 100 (NO_TYPE_BOOL) to 115
    ''' (NO_TYPE_UInt64).
    ''' </summary>
    Public Enum menErrType
        OK = 0
        NULL
        LENG
        UNIQUE
        COM_UNIQUE
        IN_ESCAPE_STR
        PRIMARY_KEY

        '半角英字

        全角かな = 51
        半角英数 = 50
        半角数字 = 52
        半角カナ = 53
        JAN
        原価率
        小数点
        日付チェック
        半角
        全角
        GLN
        以上
        Minチェック
        NO_TYPE_BOOL = 100
        NO_TYPE_Byte
        NO_TYPE_Char
        NO_TYPE_DateTime
        NO_TYPE_Decimal
        NO_TYPE_Double
        NO_TYPE_Int16
        NO_TYPE_Int32
        NO_TYPE_Int64
        NO_TYPE_SByte
        NO_TYPE_Single
        NO_TYPE_String
        NO_TYPE_TimeSpan
        NO_TYPE_UInt16
        NO_TYPE_UInt32
        NO_TYPE_UInt64

    End Enum

    ''' <summary>
    ''' CheckComNull returns a menNullCheckResult value as an Integer. CheckLogic and CheckComLogic
    ''' return True when the value fails. All three report their message and type through ByRef
    ''' parameters.
    ''' </summary>
    Public Delegate Function CheckComNull(poTbl As DataTable, poRow As DataRow, ByRef psErrMsg As String, ByRef piErrType As Integer, ByRef pcErrCol As DataColumn) As Integer
    Public Delegate Function CheckLogic(pdcTarget As DataColumn, psTarget As String, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean
    Public Delegate Function CheckComLogic(poTbl As DataTable, poRow As DataRow, ByRef psErrMsg As String, ByRef piErrType As Integer) As Boolean

End Class
