' Checks the data type of every field in one record that arrives as a string array, and reports
' each mismatch to the user. Each field index is tested with a helper suited to its kind: narrow
' text, wide text, narrow digits, alphanumeric, numeric or date. On failure, a message carrying
' the record number and the one-based item number is added to Lbx_ErrBox. The caller learns of
' failures only through the ByRef flag, which this code sets to True and never clears. Every check
' runs even after an earlier one fails, so all of a record's type errors are listed together.
Imports OBDATEC.FW.CommonProc.clsCommonUtil
Imports OBDATEC.FW.CommonProc.Sessions
Imports OBDATEC.FW.frmBase.frmBase
Imports OBDATEC.FW.SystemInfo.clsSystemInfo


Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase


#Region "データ型チェック"
    ''' <summary>
    ''' row must hold at least 80 elements, because indexes up to 79 are read; a shorter array
    ''' raises IndexOutOfRangeException partway through, after some messages may already have been
    ''' added. レコード数 is only echoed into the messages. 型エラー is set to True on any failure and is
    ''' otherwise left as it came in, so a caller that reuses one variable across records must reset
    ''' it to False itself.
    ''' </summary>
    Sub SyohinCheckType(row As String(), ByRef 型エラー As Boolean, レコード数 As Long)
        ' Each message gives the item as the index plus one, so row(0) is reported as item 1; keep
        ' the literal number in step with the index if fields are moved.
        If Not CfCH_CheckNarrow(row(0)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 1 & "項目(取引先型番)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrow(row(1)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 2 & "項目(取引先型番補助)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckWide(row(2)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 3 & "項目(取引先型番名称)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(3)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 4 & "項目(グループ)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckWide(row(4)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 5 & "項目(商品名称)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrow(row(5)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 6 & "項目(商品名称半角カナ)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' From here some fields are optional: the empty-string test lets an empty or Nothing value
        ' pass even when the digit check would reject it. VB's And does not short-circuit, so both
        ' sides are evaluated on every call.
        If Not CfCH_CheckNarrowNum(row(6)) And Not String.IsNullOrEmpty(row(6)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 7 & "項目(製造元企業ＧＬＮ)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(7)) And Not String.IsNullOrEmpty(row(7)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 8 & "項目(商品管理区分)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(8)) And Not String.IsNullOrEmpty(row(8)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 9 & "項目(プロパー_セール区分)のデータ型が正しくありません。")
            型エラー = True
        End If

        ' Date fields accept two forms. A value that C_ChangeDateTimeChar already accepts passes
        ' as it is; otherwise the value gets a second chance as eight narrow digits.
        If Not C_ChangeDateTimeChar(row(9)) Then
            ' Count() here is the LINQ count of characters, the same as the string length. Only
            ' exactly eight digits get the reformatting retry, so a seven- or nine-character
            ' value, or one with separators that C_ChangeDateTimeChar rejected, is reported at
            ' once.
            If CfCH_CheckNarrowNum(row(9)) And row(9).Count() = 8 Then
                Dim date1 As String
                ' Slashes are inserted after the fourth and sixth characters, so "12345678"
                ' becomes "1234/56/78". The rebuilt string is checked again, and the value in row
                ' itself is not modified.
                date1 = row(9).Substring(0, 4) & "/" & row(9).Substring(4, 2) & "/" & row(9).Substring(6, 2)
                If Not C_ChangeDateTimeChar(date1) Then
                    型エラー = True
                    Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 10 & "項目(展開予定開始日)のデータ型が正しくありません。")
                End If
            Else
                型エラー = True
                Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 10 & "項目(展開予定開始日)のデータ型が正しくありません。")
            End If
        End If

        ' Same two-step date test as the previous field, applied to index 10 and reported as item
        ' 11. Unlike index 43, an empty value has no exemption of its own here, so whether it
        ' passes rests on C_ChangeDateTimeChar alone.
        If Not C_ChangeDateTimeChar(row(10)) Then
            If CfCH_CheckNarrowNum(row(10)) And row(10).Count() = 8 Then
                Dim date1 As String
                date1 = row(10).Substring(0, 4) & "/" & row(10).Substring(4, 2) & "/" & row(10).Substring(6, 2)
                If Not C_ChangeDateTimeChar(date1) Then
                    型エラー = True
                    Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 11 & "項目(展開予定終了日)のデータ型が正しくありません。")
                End If
            Else
                型エラー = True
                Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 11 & "項目(展開予定終了日)のデータ型が正しくありません。")
            End If
        End If

        If Not CfCH_CheckNarrowNum(row(11)) And Not String.IsNullOrEmpty(row(11)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 12 & "項目(展開年度)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' Fields with no empty-string exemption, like this one, rely solely on the helper's
        ' verdict when the value is empty.
        If Not CfCH_CheckNarrowNum(row(12)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 13 & "項目(メーカー希望小売価格_スタイル)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(13)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 14 & "項目(シーズンコード)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrow(row(14)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 15 & "項目(メーカーブランド)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(15)) And Not String.IsNullOrEmpty(row(15)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 16 & "項目(商品カテゴリー)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(16)) And Not String.IsNullOrEmpty(row(16)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 17 & "項目(商品標準分類コード)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(17)) And Not String.IsNullOrEmpty(row(17)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 18 & "項目(素材１)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(18)) And Not String.IsNullOrEmpty(row(18)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 19 & "項目(素材２)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrow(row(19)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 20 & "項目(原産国)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' The twenty style attribute fields at indices 20 to 39 are each checked with
        ' CfCH_CheckAlphaNum and have no empty-string exemption, so each one's message appears
        ' independently of its neighbours.
        If Not CfCH_CheckAlphaNum(row(20)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 21 & "項目(商品属性_スタイル_００)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(21)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 22 & "項目(商品属性_スタイル_０１)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(22)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 23 & "項目(商品属性_スタイル_０２)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(23)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 24 & "項目(商品属性_スタイル_０３)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(24)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 25 & "項目(商品属性_スタイル_０４)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(25)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 26 & "項目(商品属性_スタイル_０５)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(26)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 27 & "項目(商品属性_スタイル_０６)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(27)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 28 & "項目(商品属性_スタイル_０７)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(28)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 29 & "項目(商品属性_スタイル_０８)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(29)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 30 & "項目(商品属性_スタイル_０９)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(30)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 31 & "項目(商品属性_スタイル_１０)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(31)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 32 & "項目(商品属性_スタイル_１１)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(32)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 33 & "項目(商品属性_スタイル_１２)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(33)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 34 & "項目(商品属性_スタイル_１３)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(34)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 35 & "項目(商品属性_スタイル_１４)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(35)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 36 & "項目(商品属性_スタイル_１５)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(36)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 37 & "項目(商品属性_スタイル_１６)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(37)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 38 & "項目(商品属性_スタイル_１７)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(38)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 39 & "項目(商品属性_スタイル_１８)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(39)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 40 & "項目(商品属性_スタイル_１９)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(40)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 41 & "項目(税区分)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' Index 41 goes through CfCH_CheckNarrowNumeric, a separate helper from the
        ' CfCH_CheckNarrowNum used for the other number fields; this is the only field that uses
        ' it.
        If Not CfCH_CheckNarrowNumeric(row(41)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 42 & "項目(税率)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' Same two-step date test for index 42, reported as item 43, again with no empty-string
        ' exemption of its own.
        If Not C_ChangeDateTimeChar(row(42)) Then
            If CfCH_CheckNarrowNum(row(42)) And row(42).Count() = 8 Then
                Dim date1 As String
                date1 = row(42).Substring(0, 4) & "/" & row(42).Substring(4, 2) & "/" & row(42).Substring(6, 2)
                If Not C_ChangeDateTimeChar(date1) Then
                    型エラー = True
                    Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 43 & "項目(有効日)のデータ型が正しくありません。")
                End If
            Else
                型エラー = True
                Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 43 & "項目(有効日)のデータ型が正しくありません。")
            End If
        End If
        ' Unlike the other date fields, index 43 is optional: the outer test skips the whole block
        ' when the value is empty or Nothing, so neither the digit check nor the Substring calls
        ' run on it. Or does not short-circuit, so C_ChangeDateTimeChar is still called with the
        ' empty value before the block is skipped.
        If Not (C_ChangeDateTimeChar(row(43)) Or String.IsNullOrEmpty(row(43))) Then
            If CfCH_CheckNarrowNum(row(43)) And row(43).Count() = 8 Then
                Dim date1 As String
                date1 = row(43).Substring(0, 4) & "/" & row(43).Substring(4, 2) & "/" & row(43).Substring(6, 2)
                If Not C_ChangeDateTimeChar(date1) Then
                    型エラー = True
                    Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 44 & "項目(削除予定日)のデータ型が正しくありません。")
                End If
            Else
                型エラー = True
                Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 44 & "項目(削除予定日)のデータ型が正しくありません。")
            End If
        End If

        ' Indices 44 to 47 are all optional digit fields; each is reported only when it is
        ' non-empty and also rejected by CfCH_CheckNarrowNum.
        If Not CfCH_CheckNarrowNum(row(44)) And Not String.IsNullOrEmpty(row(44)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 45 & "項目(発注単位入数)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(45)) And Not String.IsNullOrEmpty(row(45)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 46 & "項目(発注単位数)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(46)) And Not String.IsNullOrEmpty(row(46)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 47 & "項目(最小発注単位)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(47)) And Not String.IsNullOrEmpty(row(47)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 48 & "項目(納入形態)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' Index 48 uses the alphanumeric helper like the attribute fields, while index 49 right
        ' after it is a required digit field with no empty exemption.
        If Not CfCH_CheckAlphaNum(row(48)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 49 & "項目(商品コードチェックフラグ)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(49)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 50 & "項目(商品コード_ＧＴＩＮ)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' Indices 50 to 53 pair a wide text field with a narrow one. Each half is checked on its
        ' own, so a failure in one does not skip or hide the other.
        If Not CfCH_CheckWide(row(50)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 51 & "項目(レシート商品名)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrow(row(51)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 52 & "項目(レシート商品名半角カナ)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckWide(row(52)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 53 & "項目(商品単品名称)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrow(row(53)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 54 & "項目(商品単品名称半角カナ)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrow(row(54)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 55 & "項目(メーカーカラーコード)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrowNum(row(55)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 56 & "項目(細分類コード)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckNarrow(row(56)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 57 & "項目(メーカーサイズコード)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' Index 57 is an optional digit field and the last one before a gap. Indices 58 and 59 are
        ' not tested by this routine, so the next message refers to item 61.
        If Not CfCH_CheckNarrowNum(row(57)) And Not String.IsNullOrEmpty(row(57)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 58 & "項目(小売指示売単価)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' The twenty single-item attribute fields at indices 60 to 79 mirror the style attribute
        ' fields at 20 to 39: each uses CfCH_CheckAlphaNum and is reported as its index plus one.
        If Not CfCH_CheckAlphaNum(row(60)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 61 & "項目(商品属性_単品_００)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(61)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 62 & "項目(商品属性_単品_０１)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(62)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 63 & "項目(商品属性_単品_０２)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(63)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 64 & "項目(商品属性_単品_０３)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(64)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 65 & "項目(商品属性_単品_０４)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(65)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 66 & "項目(商品属性_単品_０５)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(66)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 67 & "項目(商品属性_単品_０６)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(67)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 68 & "項目(商品属性_単品_０７)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(68)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 69 & "項目(商品属性_単品_０８)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(69)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 70 & "項目(商品属性_単品_０９)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(70)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 71 & "項目(商品属性_単品_１０)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(71)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 72 & "項目(商品属性_単品_１１)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(72)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 73 & "項目(商品属性_単品_１２)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(73)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 74 & "項目(商品属性_単品_１３)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(74)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 75 & "項目(商品属性_単品_１４)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(75)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 76 & "項目(商品属性_単品_１５)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(76)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 77 & "項目(商品属性_単品_１６)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(77)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 78 & "項目(商品属性_単品_１７)のデータ型が正しくありません。")
            型エラー = True
        End If
        If Not CfCH_CheckAlphaNum(row(78)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 79 & "項目(商品属性_単品_１８)のデータ型が正しくありません。")
            型エラー = True
        End If
        ' Index 79 is the highest index read, which sets the 80-element minimum on row. A field
        ' added after it needs its own block here and a correspondingly longer row.
        If Not CfCH_CheckAlphaNum(row(79)) Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 80 & "項目(商品属性_単品_１９)のデータ型が正しくありません。")
            型エラー = True
        End If

    End Sub
#End Region

End Class
