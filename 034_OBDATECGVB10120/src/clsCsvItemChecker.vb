' Validates one CSV column value against a per-column rule made up of a required flag, an
' attribute type, length bounds and decimal places. Callers build one clsCsvItemChecker per
' column, call CsCheck for each value, and read ErrorMessage when it returns False. CsCheck clears
' ErrorMessage at the start of each call. It applies the required rule first, then the type rule.
' 数値 and 日付 values go to PfCheck_数値 and PfCheck_日付, and CsCheck returns their result directly, so
' the general length checks run only for the other types.
Imports OBDATEC.FW.CommonProc

#Region "入力チェック対象列情報クラス"
Public Class clsCsvItemChecker
    ''' <summary>列名(ログ出力用)</summary>
    Public ItemName As String = ""
    ''' <summary>
    ''' 属性 0:文字 1:日付 2:数字 3:数値 4:英数カナ 5:全角文字
    ''' </summary>
    Public ItemType As C_CsvItemType = C_CsvItemType.文字
    ''' <summary>必須チェック 0初期値:nullｏｋ 1:入力必須</summary>
    Public Requried As Integer = 0
    ''' <summary>文字列最小長</summary>
    Public MinLen As Integer = 0
    ''' <summary>文字列最大長</summary>
    Public MaxLen As Integer = 0
    ''' <summary>小数点</summary>
    Public DecimalLen As Integer = 0

	 ''' <summary>エラーメッセージ用</summary>
	 Public ErrorMessage As String = ""
	'''<summary>コンストラクタ</summary>
	'''<param name="item_name">項目名</param>
	'''<param name="item_type">項目属性</param>
	'''<param name="required">必須チェック</param>
	 '''<param name="min_len">項目桁数（最小桁数）</param>
	 '''<param name="max_len">項目桁数（最大桁数）</param>
    '''<param name="dec_len">項目小数点桁数</param>
    Public Sub New(ByVal item_name As String _
      , ByVal item_type As C_CsvItemType _
      , ByVal required As Integer _
      , ByVal min_len As Integer _
      , Optional ByVal max_len As Integer = 0 _
      , Optional ByVal dec_len As Integer = 0)

        ItemName = item_name
        ItemType = item_type
        Requried = required
        ' A max_len of 0 (the default) makes the column fixed-length: New("code", 数字, 1, 5) sets
        ' both MinLen and MaxLen to 5. For 数値 columns, MaxLen limits the integer digits rather
        ' than the total length.
        If max_len = 0 Then
            MinLen = min_len
            MaxLen = min_len
        Else
            MinLen = min_len
            MaxLen = max_len
        End If
		Me.DecimalLen = dec_len
    End Sub
    ''' <summary>
    ''' CSV値チェック(1列)
    ''' </summary>
    ''' <param name="csv_value">CSV値</param>
    ''' <returns>True:正常 False:不正</returns>
    ''' <remarks></remarks>
    Public Function CsCheck(ByVal csv_value As String) As Boolean
        ' Cleared first so that a message left by an earlier failed value does not survive a later
        ' successful check.
        Me.ErrorMessage = ""

        ' An empty value is judged only by the required flag, and no type or length rule applies
        ' to it. A Requried of 0 passes it, and any other value fails it.
        If String.IsNullOrEmpty(csv_value) Then
            ' チェック時の列値がNull文字 or 空白
            If Me.Requried = 0 Then
                ' チェック不要ならパス
                Return True
            End If
            Me.ErrorMessage = String.Format("{0}が設定されていません（必須項目）。", Me.ItemName)
            Return False
        End If

        ' 属性によるチェック
        Select Case Me.ItemType
            Case C_CsvItemType.英数カナ
                If clsCommonUtil.CfCH_CheckNarrow(csv_value) = False Then
                    Me.ErrorMessage = String.Format("{0}に半角文字以外が使用されています。", Me.ItemName)
                    Return False
                Else
                    ' 特殊文字チェック
                    Dim errFlg As Boolean = False
                    Dim changed As String = csv_value
                    Dim dispStr As String = String.Empty
                    ' Only errFlg is read afterwards; the converted string and the display text
                    ' are not used, so the value is checked but not altered.
                    clsCommonUtil.C_ChangeEscapeChar(changed, dispStr, errFlg)
                    If errFlg Then
                        Me.ErrorMessage = String.Format("{0}に特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。", Me.ItemName)
                        Return False
                    End If
                End If
            Case C_CsvItemType.全角文字
                If clsCommonUtil.CfCH_CheckWide(csv_value) = False Then
                    Me.ErrorMessage = String.Format("{0}に全角文字以外が使用されています。", Me.ItemName)
                    Return False
                End If
            Case C_CsvItemType.数字
                If clsCommonUtil.CfCH_CheckNarrowNum(csv_value) = False Then
                    Me.ErrorMessage = String.Format("{0}に数字以外が使用されています。", Me.ItemName)
                    Return False
                End If
            Case C_CsvItemType.数値
                ' Returns directly, so the MinLen/MaxLen total-length checks below are not applied
                ' to numbers or dates.
                Return Me.PfCheck_数値(csv_value)
            Case C_CsvItemType.日付
                Return Me.PfCheck_日付(csv_value)
        End Select

        ' Reached by 文字, 英数カナ, 全角文字 and 数字 columns. The lengths count String characters, not
        ' bytes.
        If csv_value.Length < Me.MinLen Then
            Me.ErrorMessage = String.Format("{0}が必要な文字数を満たしていません。", Me.ItemName)
            Return False
        End If
        ' 桁数チェック
        If csv_value.Length > Me.MaxLen Then
            Me.ErrorMessage = String.Format("{0}が最大文字数をオーバーしています。", Me.ItemName)
            Return False
        End If
        ' チェックOK
        Return True
    End Function
    ''' <summary>
    ''' 数値チェック
    ''' </summary>
    ''' <param name="csv_value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfCheck_数値(ByVal csv_value As String) As Boolean

        Dim minusFlg As Boolean = False
        ' The sign is stripped before the digit checks, so "-12.5" is validated as "12.5". The
        ' sign itself is judged at the end.
        If Left(csv_value, 1) = "-" Then
            csv_value = csv_value.Substring(1)
            minusFlg = True
        End If

        If clsCommonUtil.CfCH_CheckNarrowNum(csv_value.Replace(".", "")) = False Then
            Me.ErrorMessage = String.Format("{0}に数字以外の文字が使用されています。", Me.ItemName)
            Return False
        Else
            ' Leading zeros are dropped before counting digits: "007.50" becomes "7.50" and splits
            ' into "7" and "50", while "0.5" gives an empty integer part of length 0.
            Dim ary As String() = csv_value.TrimStart("0"c).Split("."c)

            ' 小数点が複数設定されている
            If ary.Length > 2 Then
                Me.ErrorMessage = String.Format("{0}の小数点が不正です。", Me.ItemName)
                Return False
            End If
            ' 小数を含まない設定の場合
            If Me.DecimalLen = 0 Then
                ' Without decimals allowed, a value such as "12.0" still fails in the next branch,
                ' because any dot yields two parts.
                If ary(0).Length > Me.MaxLen Then
                    Me.ErrorMessage = String.Format("{0}が最大桁数をオーバーしています。", Me.ItemName)
                    Return False
                ElseIf ary.Length > 1 Then
                    Me.ErrorMessage = String.Format("{0}に小数は設定できません。", Me.ItemName)
                    Return False
                End If
            Else
                ' 整数部の桁数チェック
                If ary(0).Length > Me.MaxLen Then
                    Me.ErrorMessage = String.Format("{0}の整数部が最大桁数をオーバーしています。", Me.ItemName)
                    Return False
                ElseIf ary.Length > 1 Then
                    ' 小数部の桁数チェック
                    Dim str小数第1位 As String = ary(1).TrimEnd("0"c)
                    ' 小数が桁数を超過してたら
                    If str小数第1位.Length > Me.DecimalLen Then
                        Me.ErrorMessage = String.Format("{0}の小数部が最大桁数をオーバーしています。", Me.ItemName)
                        Return False
                    End If
                End If
            End If
            ' Runs only after all digit and decimal checks pass. A negative value passes only when
            ' MinLen is negative; with the default MinLen of 0, any leading minus is rejected.
            If minusFlg And Me.MinLen >= 0 Then
                Me.ErrorMessage = String.Format("{0}にマイナス値は指定できません。", Me.ItemName)
                Return False
            End If

            ' チェックOK
            Return True
        End If
    End Function
    ''' <summary>
    ''' 日付チェック
    ''' </summary>
    ''' <param name="csv_value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function PfCheck_日付(ByVal csv_value As String) As Boolean
        Dim dateProd As Date
        ' The raw value is first reformatted by clsDao.CfDateString and then parsed. Only whether
        ' parsing succeeds matters; the parsed date is not used.
        If Date.TryParse(clsDao.CfDateString(csv_value), dateProd) Then
            Return True
        End If
        ' 日付に変更出来ない場合の処理
        Me.ErrorMessage = String.Format("{0}が日付(YYYYMMDD)として正しくありません。", Me.ItemName)
        Return False
    End Function

End Class
#End Region

#Region "Enum"
''' <summary>ITEM_TYPEの状態</summary>
Public Enum C_CsvItemType
    文字 = 0
    日付 = 1
    数字 = 2
    数値 = 3
    英数カナ = 4
    全角文字 = 5
End Enum

#End Region
