' Checks one product record, given as a string array, against fixed character-count limits and
' required-field rules. For each failed field it writes a message to the list box Lbx_ErrBox and
' raises the caller's error flag. Every field has its own If block, and no block stops the ones
' after it, so one record can add many messages. Each message joins the record number passed in,
' the one-based field number and the field name, so the list shows which record and column failed.
' The flag is only ever set to True here and never back to False.
Imports OBDATEC.FW.CommonProc
Imports System.Data.OleDb
Imports System.Net.Mail
Imports OBDATEC.FW.SystemInfo

Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

#Region "商品情報の桁数チェック"
    ''' <summary>
    ''' row holds the record's fields by position: index n is reported as field n + 1. Indexes up to
    ''' 79 are read, so a shorter array raises IndexOutOfRangeException at the first missing index.
    ''' 桁数エラー is ByRef so the caller sees the result, and a passing record leaves it untouched, so
    ''' the caller must start it at False. レコード数 is used only in message text.
    ''' </summary>
    Public Sub SyohinCheckDNumber(ByVal row() As String, ByRef 桁数エラー As Boolean, ByVal レコード数 As Long)
        ' i stays 0 throughout, so each row(i + n) reads index n. The field numbers in messages
        ' are written as literals equal to n + 1 rather than computed from i.
        Dim i As Integer = 0

        '各カラムに値が入っている事
        i = 0
        '取引先型番
        If String.IsNullOrEmpty(row(i)) Then
            ' Required fields use this If/ElseIf shape. An empty or Nothing value gets only the
            ' required message, and the length test runs only on text that exists, so one field
            ' never yields both messages.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 1 & "項目(取引先型番)は必須項目です。")
            桁数エラー = True
        ElseIf row(i).Count > 30 Then
            ' Count counts the string's characters, the same as its length, so limits are in
            ' characters, not bytes: 30 characters pass and 31 fail. Only this message builds the
            ' field number as i + 1, which is 1 while i is 0.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & i + 1 & "項目(取引先型番)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '取引先型番補助
        If row(i + 1).Count > 10 And String.IsNullOrEmpty(row(i + 1)) = False Then
            ' Optional maximum-length fields join the length test to a non-empty test. VB's And
            ' evaluates both sides, so Count is taken even for an empty value, whose count of 0
            ' passes either way.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 2 & "項目(取引先型番補助)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '取引先型番名称
        If row(i + 2).Count > 15 And String.IsNullOrEmpty(row(i + 2)) = False Then
            ' Same optional pattern with a 15-character limit: 15 characters pass and 16 add the
            ' message.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 3 & "項目(取引先型番名称)の桁数が正しくありません。")
            桁数エラー = True
        End If

        'グループ
        If String.IsNullOrEmpty(row(i + 3)) Then
            ' グループ is required and capped at 6 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 4 & "項目(グループ)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 3).Count > 6 Then
            ' A 7-character group lands here, while an empty one was already reported by the
            ' required branch above.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 4 & "項目(グループ)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '商品名称
        If String.IsNullOrEmpty(row(i + 4)) Then
            ' 商品名称 is required, up to 50 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 5 & "項目(商品名称)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 4).Count > 50 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 5 & "項目(商品名称)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '商品名称半角カナ
        If row(i + 5).Count > 25 And String.IsNullOrEmpty(row(i + 5)) = False Then
            ' The limit is 25 characters, half the 50 allowed for 商品名称. Only the character count
            ' is tested, not whether the characters are half-width kana.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 6 & "項目(商品名称半角カナ)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '製造元企業ＧＬＮ--------------------------------------
        If row(i + 6).Count > 13 And String.IsNullOrEmpty(row(i + 6)) = False Then
            ' The GLN field passes at 13 characters or fewer, so a shorter value is accepted; only
            ' the upper bound is tested.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 7 & "項目(製造元企業ＧＬＮ)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '商品管理区分
        If Not row(i + 7).Count = 2 And String.IsNullOrEmpty(row(i + 7)) = False Then
            ' Exact-length optional fields use Not Count = n, where Not applies to the comparison
            ' before And joins the non-empty test. Here that test matters: an empty string counts
            ' 0, which is not 2, and would otherwise be reported.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 8 & "項目(商品管理区分)の桁数が正しくありません。")
            桁数エラー = True
        End If
        'プロパー_セール区分
        If Not row(i + 8).Count = 1 And String.IsNullOrEmpty(row(i + 8)) = False Then
            ' A filled value must be exactly one character.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 9 & "項目(プロパー_セール区分)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '展開予定開始日
        If String.IsNullOrEmpty(row(i + 9)) Then
            ' Both 展開予定 dates are required and must be 8 to 10 characters long. Only the length is
            ' checked, not whether the text forms a valid date.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 10 & "項目(展開予定開始日)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 9).Count > 10 Or row(i + 9).Count < 8 Then
            ' Example: values of 8, 9 or 10 characters pass, while 7 or 11 characters reach this
            ' message.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 10 & "項目(展開予定開始日)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '展開予定終了日
        If String.IsNullOrEmpty(row(i + 10)) Then
            ' The end date follows the same required, 8-to-10-character rule as the start date;
            ' the two dates are not compared with each other.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 11 & "項目(展開予定終了日)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 10).Count > 10 Or row(i + 10).Count < 8 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 11 & "項目(展開予定終了日)の桁数が正しくありません。")
            桁数エラー = True

        End If
        '展開年度
        If Not row(i + 11).Count = 4 And String.IsNullOrEmpty(row(i + 11)) = False Then
            ' When filled, the year must be exactly 4 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 12 & "項目(展開年度)の桁数が正しくありません。")
            桁数エラー = True
        End If
        'メーカー希望小売価格_スタイル
        If String.IsNullOrEmpty(row(i + 12)) Then
            ' The price is required and at most 8 characters. Every character counts toward the
            ' limit, including any separator or sign, and whether the value is numeric is not
            ' tested here.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 13 & "項目(メーカー希望小売価格_スタイル)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 12).Count > 8 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 13 & "項目(メーカー希望小売価格_スタイル)の桁数が正しくありません。")
            桁数エラー = True
        End If

        'シーズンコード
        If String.IsNullOrEmpty(row(i + 13)) Then
            ' シーズンコード is required and must be exactly 2 characters, tested with <>. This is the
            ' same rule as Not Count = 2 elsewhere.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 14 & "項目(シーズンコード)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 13).Count <> 2 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 14 & "項目(シーズンコード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        'メーカーブランド
        If String.IsNullOrEmpty(row(i + 14)) Then
            ' メーカーブランド is required and capped at 6 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 15 & "項目(メーカーブランド)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 14).Count > 6 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 15 & "項目(メーカーブランド)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '商品カテゴリー
        If Not row(i + 15).Count = 1 And String.IsNullOrEmpty(row(i + 15)) = False Then
            ' When filled, the category must be exactly 1 character.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 16 & "項目(商品カテゴリー)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品標準分類コード
        If Not row(i + 16).Count = 6 And String.IsNullOrEmpty(row(i + 16)) = False Then
            ' When filled, the standard classification code must be exactly 6 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 17 & "項目(商品標準分類コード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '素材１
        If Not row(i + 17).Count = 10 And String.IsNullOrEmpty(row(i + 17)) = False Then
            ' Both material fields use an exact length of 10 when filled, so a shorter value is
            ' reported just like a longer one.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 18 & "項目(素材１)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '素材２
        If Not row(i + 18).Count = 10 And String.IsNullOrEmpty(row(i + 18)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 19 & "項目(素材２)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '原作国
        If Not row(i + 19).Count = 2 And String.IsNullOrEmpty(row(i + 19)) = False Then
            ' When filled, the country field must be exactly 2 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 20 & "項目(原作国)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_００
        If Not row(i + 20).Count = 5 And String.IsNullOrEmpty(row(i + 20)) = False Then
            ' Indexes 20 to 39 are twenty style attribute fields. Each is optional and must be
            ' exactly 5 characters when filled; the blocks differ only in index, field number and
            ' name.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 21 & "項目(商品属性_スタイル_００)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_０１
        If Not row(i + 21).Count = 5 And String.IsNullOrEmpty(row(i + 21)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 22 & "項目(商品属性_スタイル_０１)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_０２
        If Not row(i + 22).Count = 5 And String.IsNullOrEmpty(row(i + 22)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 23 & "項目(商品属性_スタイル_０２)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_０３
        If Not row(i + 23).Count = 5 And String.IsNullOrEmpty(row(i + 23)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 24 & "項目(商品属性_スタイル_０３)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_０４
        If Not row(i + 24).Count = 5 And String.IsNullOrEmpty(row(i + 24)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 25 & "項目(商品属性_スタイル_０４)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_０５
        If Not row(i + 25).Count = 5 And String.IsNullOrEmpty(row(i + 25)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 26 & "項目(商品属性_スタイル_０５)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_０６
        If Not row(i + 26).Count = 5 And String.IsNullOrEmpty(row(i + 26)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 27 & "項目(商品属性_スタイル_０６)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_０７
        If Not row(i + 27).Count = 5 And String.IsNullOrEmpty(row(i + 27)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 28 & "項目(商品属性_スタイル_０７)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_０８
        If Not row(i + 28).Count = 5 And String.IsNullOrEmpty(row(i + 28)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 29 & "項目(商品属性_スタイル_０８)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_０９
        If Not row(i + 29).Count = 5 And String.IsNullOrEmpty(row(i + 29)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 30 & "項目(商品属性_スタイル_０９)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１０
        If Not row(i + 30).Count = 5 And String.IsNullOrEmpty(row(i + 30)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 31 & "項目(商品属性_スタイル_１０)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１１
        If Not row(i + 31).Count = 5 And String.IsNullOrEmpty(row(i + 31)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 32 & "項目(商品属性_スタイル_１１)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１２
        If Not row(i + 32).Count = 5 And String.IsNullOrEmpty(row(i + 32)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 33 & "項目(商品属性_スタイル_１２)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１３
        If Not row(i + 33).Count = 5 And String.IsNullOrEmpty(row(i + 33)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 34 & "項目(商品属性_スタイル_１３)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１４
        If Not row(i + 34).Count = 5 And String.IsNullOrEmpty(row(i + 34)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 35 & "項目(商品属性_スタイル_１４)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１５
        If Not row(i + 35).Count = 5 And String.IsNullOrEmpty(row(i + 35)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 36 & "項目(商品属性_スタイル_１５)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１６
        If Not row(i + 36).Count = 5 And String.IsNullOrEmpty(row(i + 36)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 37 & "項目(商品属性_スタイル_１６)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１７
        If Not row(i + 37).Count = 5 And String.IsNullOrEmpty(row(i + 37)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 38 & "項目(商品属性_スタイル_１７)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１８
        If Not row(i + 38).Count = 5 And String.IsNullOrEmpty(row(i + 38)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 39 & "項目(商品属性_スタイル_１８)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_スタイル_１９
        If Not row(i + 39).Count = 5 And String.IsNullOrEmpty(row(i + 39)) = False Then
            ' Field 40 is the last style attribute; the required tax fields follow.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 40 & "項目(商品属性_スタイル_１９)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '税区分
        If String.IsNullOrEmpty(row(i + 40)) Then
            ' 税区分 is required and must be exactly one character.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 41 & "項目(税区分)は必須項目です。")
            桁数エラー = True
        ElseIf Not row(i + 40).Count = 1 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 41 & "項目(税区分)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '税率
        If String.IsNullOrEmpty(row(i + 41)) Then
            ' 税率 goes through up to three tests in order: presence, then at most 4 characters,
            ' then the numeric range. An over-long value is reported by length before any
            ' conversion is tried.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 42 & "項目(税率)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 41).Count > 4 Then
            ' Example: "100.5" is 5 characters and stops here, so the Decimal conversion in the
            ' next branch never sees it.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 42 & "項目(税率)の桁数が正しくありません。")
            桁数エラー = True
        ElseIf IsNumeric(row(i + 41)) AndAlso CType(row(i + 41), Decimal) > 99.9 Then
            ' CType parses the text with the current culture. A value that is not a number, such
            ' as "1a", is left to the type check, and checking continues with the fields after
            ' this one. A range failure reuses the length message.
            ' Example: "10" and "99.9" pass, while "100" fits in 4 characters but exceeds 99.9.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 42 & "項目(税率)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '有効日
        If String.IsNullOrEmpty(row(i + 42)) Then
            ' 有効日 is required and uses the same 8-to-10-character length rule as the other dates.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 43 & "項目(有効日)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 42).Count > 10 Or row(i + 42).Count < 8 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 43 & "項目(有効日)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '削除予定日
        If (row(i + 43).Count > 10 Or row(i + 43).Count < 8) And String.IsNullOrEmpty(row(i + 43)) = False Then
            ' 削除予定日 is optional. The parenthesized range test is joined with And to the non-empty
            ' test, so an empty value, whose count of 0 is below 8, is not reported.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 44 & "項目(削除予定日)の桁数が正しくありません。")
            桁数エラー = True

        End If
        '発注単位入数
        If row(i + 44).Count > 4 And String.IsNullOrEmpty(row(i + 44)) = False Then
            ' The order quantity fields take at most 4, 6 and 4 characters. Each is optional, and
            ' only length is tested.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 45 & "項目(発注単位入数)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '発注単位数
        If row(i + 45).Count > 6 And String.IsNullOrEmpty(row(i + 45)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 46 & "項目(発注単位数)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '最小発注単位
        If row(i + 46).Count > 4 And String.IsNullOrEmpty(row(i + 46)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 47 & "項目(最小発注単位)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '納入形態
        If Not row(i + 47).Count = 2 And String.IsNullOrEmpty(row(i + 47)) = False Then
            ' When filled, 納入形態 must be exactly 2 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 48 & "項目(納入形態)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品コードチェックフラグ
        If Not row(i + 48).Count = 1 And String.IsNullOrEmpty(row(i + 48)) = False Then
            ' When filled, the check flag must be exactly one character.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 49 & "項目(商品コードチェックフラグ)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品コード_ＧＴＩＮ
        If String.IsNullOrEmpty(row(i + 49)) Then
            ' The GTIN is required and capped at 13 characters. Shorter codes pass, because only
            ' the upper bound is tested and no check digit is verified here.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 50 & "項目(商品コード_ＧＴＩＮ)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 49).Count > 13 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 50 & "項目(商品コード_ＧＴＩＮ)の桁数が正しくありません。")
            桁数エラー = True
        End If

        'レシート商品名
        If String.IsNullOrEmpty(row(i + 50)) Then
            ' レシート商品名 is required, up to 20 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 51 & "項目(レシート商品名)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 50).Count > 20 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 51 & "項目(レシート商品名)の桁数が正しくありません。")
            桁数エラー = True
        End If

        'レシート商品名半角カナ
        If row(i + 51).Count > 15 And String.IsNullOrEmpty(row(i + 51)) = False Then
            ' The half-width kana receipt name is optional and capped at 15 characters, a tighter
            ' limit than the 20 allowed for the receipt name itself.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 52 & "項目(レシート商品名半角カナ)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '商品単品名称
        If row(i + 52).Count > 50 And String.IsNullOrEmpty(row(i + 52)) = False Then
            ' Both single-item name fields are optional with a 50-character limit, the same limit
            ' as 商品名称.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 53 & "項目(商品単品名称)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品単品名称半角カナ
        If row(i + 53).Count > 50 And String.IsNullOrEmpty(row(i + 53)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 54 & "項目(商品単品名称半角カナ)の桁数が正しくありません。")
            桁数エラー = True
        End If

        'メーカーカラーコード
        If String.IsNullOrEmpty(row(i + 54)) Then
            ' メーカーカラーコード is required and capped at 10 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 55 & "項目(メーカーカラーコード)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 54).Count > 10 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 55 & "項目(メーカーカラーコード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '細分類コード
        If String.IsNullOrEmpty(row(i + 55)) Then
            ' 細分類コード is required and must be exactly 2 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 56 & "項目(細分類コード)は必須項目です。")
            桁数エラー = True
        ElseIf Not row(i + 55).Count = 2 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 56 & "項目(細分類コード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        'メーカーサイズコード
        If String.IsNullOrEmpty(row(i + 56)) Then
            ' メーカーサイズコード is required and capped at 10 characters.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 57 & "項目(メーカーサイズコード)は必須項目です。")
            桁数エラー = True
        ElseIf row(i + 56).Count > 10 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 57 & "項目(メーカーサイズコード)の桁数が正しくありません。")
            桁数エラー = True
        End If

        '小売指示売単価
        If row(i + 57).Count > 8 And String.IsNullOrEmpty(row(i + 57)) = False Then
            ' The retail price is optional and at most 8 characters; only its length is tested.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 58 & "項目(小売指示売単価)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_００
        If Not row(i + 60).Count = 5 And String.IsNullOrEmpty(row(i + 60)) = False Then
            ' The checks jump from index 57 to index 60, so indexes 58 and 59 (fields 59 and 60)
            ' are read by no test in this method. Indexes 60 to 79 are twenty single-item
            ' attribute fields, each optional and exactly 5 characters when filled.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 61 & "項目(商品属性_単品_００)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_０１
        If Not row(i + 61).Count = 5 And String.IsNullOrEmpty(row(i + 61)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 62 & "項目(商品属性_単品_０１)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_０２
        If Not row(i + 62).Count = 5 And String.IsNullOrEmpty(row(i + 62)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 63 & "項目(商品属性_単品_０２)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_０３
        If Not row(i + 63).Count = 5 And String.IsNullOrEmpty(row(i + 63)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 64 & "項目(商品属性_単品_０３)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_０４
        If Not row(i + 64).Count = 5 And String.IsNullOrEmpty(row(i + 64)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 65 & "項目(商品属性_単品_０４)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_０５
        If Not row(i + 65).Count = 5 And String.IsNullOrEmpty(row(i + 65)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 66 & "項目(商品属性_単品_０５)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_０６
        If Not row(i + 66).Count = 5 And String.IsNullOrEmpty(row(i + 66)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 67 & "項目(商品属性_単品_０６)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_０７
        If Not row(i + 67).Count = 5 And String.IsNullOrEmpty(row(i + 67)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 68 & "項目(商品属性_単品_０７)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_０８
        If Not row(i + 68).Count = 5 And String.IsNullOrEmpty(row(i + 68)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 69 & "項目(商品属性_単品_０８)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_０９
        If Not row(i + 69).Count = 5 And String.IsNullOrEmpty(row(i + 69)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 70 & "項目(商品属性_単品_０９)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１０
        If Not row(i + 70).Count = 5 And String.IsNullOrEmpty(row(i + 70)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 71 & "項目(商品属性_単品_１０)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１１
        If Not row(i + 71).Count = 5 And String.IsNullOrEmpty(row(i + 71)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 72 & "項目(商品属性_単品_１１)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１２
        If Not row(i + 72).Count = 5 And String.IsNullOrEmpty(row(i + 72)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 73 & "項目(商品属性_単品_１２)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１３
        If Not row(i + 73).Count = 5 And String.IsNullOrEmpty(row(i + 73)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 74 & "項目(商品属性_単品_１３)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１４
        If Not row(i + 74).Count = 5 And String.IsNullOrEmpty(row(i + 74)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 75 & "項目(商品属性_単品_１４)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１５
        If Not row(i + 75).Count = 5 And String.IsNullOrEmpty(row(i + 75)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 76 & "項目(商品属性_単品_１５)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１６
        If Not row(i + 76).Count = 5 And String.IsNullOrEmpty(row(i + 76)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 77 & "項目(商品属性_単品_１６)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１７
        If Not row(i + 77).Count = 5 And String.IsNullOrEmpty(row(i + 77)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 78 & "項目(商品属性_単品_１７)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１８
        If Not row(i + 78).Count = 5 And String.IsNullOrEmpty(row(i + 78)) = False Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 79 & "項目(商品属性_単品_１８)の桁数が正しくありません。")
            桁数エラー = True
        End If
        '商品属性_単品_１９
        If Not row(i + 79).Count = 5 And String.IsNullOrEmpty(row(i + 79)) = False Then
            ' Index 79 is the highest index read, which sets the minimum row length at 80
            ' elements. Any elements after it are ignored by this method.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 80 & "項目(商品属性_単品_１９)の桁数が正しくありません。")
            桁数エラー = True
        End If
    End Sub
#End Region
End Class
