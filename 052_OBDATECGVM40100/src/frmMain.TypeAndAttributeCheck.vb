' Validates fields of one CSV record, passed in as a string array, for several record layouts.
' Each failure adds a Japanese message to Lbx_ErrBox and sets the caller's ByRef error flag to
' True. The methods do not call each other, and none of them ever sets its flag back to False, so
' the caller must reset the flag before each record or run. The checks cover field types for color
' and size records, the order of the attribute levels, the order of the start and end dates, and
' whether a tax rate is registered. Messages give item numbers counting from 1, so row(i) is
' reported as item i+1.
Option Explicit On 
Imports OBDATEC.FW.CommonProc

Partial Public Class frmMain
    Inherits OBDATEC.FW.frmBase.frmBase

    ''' <summary>
    ''' チェック内容４．型・存在チェック [Mode:2010]
    ''' </summary>
    ''' <param name="row">エラーチェック対象データ</param>
    ''' <param name="型エラー">エラー判定フラグ</param>
    ''' <remarks>作成日：2011/5/30
    ''' 　　　　　変更日：2011/8/5 型・存在チェックのエラー出力対象項目を追加</remarks>
    Public Sub ColorCheckType(ByVal row() As String, ByRef 型エラー As Boolean, ByVal レコード数 As Long)

        ' The Long record number is turned into text here so it can be joined into each message.
        Dim targetRecordNo As String = レコード数
        Dim targetItemNo As Integer

        ' targetItemNo holds the 1-based item number shown in the message, so it is set to the
        ' element index plus one before each check.
        targetItemNo = 1
        ' Each check runs on its own, whatever the earlier ones found, so one record can add up to
        ' four messages here, each setting the same flag.
        If clsCommonUtil.CfCH_CheckNarrow(row(0)) = False Then
            Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(メーカーカラーコード)のデータ型が正しくありません。")
            型エラー = True
        End If

        targetItemNo = 2
        If clsCommonUtil.CfCH_CheckNarrow(row(1)) = False Then
            Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(標準カラーコード)のデータ型が正しくありません。")
            型エラー = True
        End If

        targetItemNo = 3
        ' Item 3 is the only field here that goes through CfCH_CheckWide; items 1, 2 and 4 go
        ' through CfCH_CheckNarrow.
        If clsCommonUtil.CfCH_CheckWide(row(2)) = False Then
            Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(カラー名称)のデータ型が正しくありません。")
            型エラー = True
        End If

        targetItemNo = 4
        If clsCommonUtil.CfCH_CheckNarrow(row(3)) = False Then
            Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(カラー名称半角カナ)のデータ型が正しくありません。")
            型エラー = True
        End If

    End Sub

    ''' <summary>
    ''' チェック内容４．型・存在チェック [Mode:2030]
    ''' </summary>
    ''' <param name="row">エラーチェック対象データ</param>
    ''' <param name="型エラー">エラー判定フラグ</param>
    ''' <remarks>作成日：2011/5/30
    ''' 　　　　　変更日：2011/8/5 型・存在チェックのエラー出力対象項目を追加</remarks>
    Public Sub SizeCheckType(ByVal row() As String, ByRef 型エラー As Boolean, ByVal レコード数 As Long)

        ' As in ColorCheckType, the record number is converted to text once and reused in every
        ' message.
        Dim targetRecordNo As String = レコード数
        Dim targetItemNo As Integer

        targetItemNo = 1
        ' Only item 1 goes through CfCH_CheckNarrowNum; the other code fields use
        ' CfCH_CheckNarrow.
        If clsCommonUtil.CfCH_CheckNarrowNum(row(0)) = False Then
            Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(細分類コード)のデータ型が正しくありません。")
            型エラー = True
        End If

        targetItemNo = 2
        If clsCommonUtil.CfCH_CheckNarrow(row(1)) = False Then
            Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(メーカーサイズコード)のデータ型が正しくありません。")
            型エラー = True
        End If

        targetItemNo = 3
        If clsCommonUtil.CfCH_CheckNarrow(row(2)) = False Then
            Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(共通サイズコード)のデータ型が正しくありません。")
            型エラー = True
        End If

        targetItemNo = 4
        If clsCommonUtil.CfCH_CheckWide(row(3)) = False Then
            Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(サイズ名称)のデータ型が正しくありません。")
            型エラー = True
        End If

        targetItemNo = 5
        If clsCommonUtil.CfCH_CheckNarrow(row(4)) = False Then
            Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(サイズ名称半角カナ)のデータ型が正しくありません。")
            型エラー = True
        End If

        ' The number is set back to 3 because the prefix check below reports against item 3, not
        ' item 5.
        targetItemNo = 3
        Dim SubText As String = ""
        ' The prefix check is skipped when row(2) is Nothing or empty, but it still runs when item
        ' 3 failed its type check above, so item 3 can get two messages.
        If String.IsNullOrEmpty(row(2)) = False Then
            ' The first two characters of row(2) (a one-character code is taken whole) are
            ' compared with the whole of row(0), so "0312" passes only when row(0) is exactly "03".
            SubText = Strings.Left(row(2), 2)

            If SubText <> row(0) Then
                ' The related field is written as the literal 1 because it is always row(0), item
                ' 1.
                Lbx_ErrBox.Items.Add(targetRecordNo & "レコード目の" & targetItemNo & "項目(共通サイズコード)の上２桁は、" & 1 & "項目(細分類コード)と等しくなければなりません。")
                型エラー = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' チェック内容７．属性階層整合チェック [Mode:2050]
    ''' </summary>
    ''' <remarks>作成日：2011/5/30</remarks>
    Public Sub CheckAttribute(ByVal row() As String, ByRef 属性エラー As Boolean, ByVal レコード数 As Long)

        ' VB's = binds tighter than And, so each test reads "this level is empty and the next one
        ' is filled". Because this is an ElseIf chain over row(20)..row(39), only the lowest such
        ' gap is reported. For example, row(20)="A", row(21)="", row(22)="B" fails the first test
        ' and matches the second, giving one message for item 23.
        If String.IsNullOrEmpty(row(20)) And String.IsNullOrEmpty(row(21)) = False Then
            属性エラー = True
            ' Item numbers in these messages are hard-coded as index plus one: row(21) is item 22
            ' and its parent row(20) is item 21.
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 22 & "項目(商品属性_スタイル_０１)の上位レベル " & 21 & "項目(商品属性_スタイル_００)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(21)) And String.IsNullOrEmpty(row(22)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 23 & "項目(商品属性_スタイル_０２)の上位レベル " & 22 & "項目(商品属性_スタイル_０１)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(22)) And String.IsNullOrEmpty(row(23)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 24 & "項目(商品属性_スタイル_０３)の上位レベル " & 23 & "項目(商品属性_スタイル_０２)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(23)) And String.IsNullOrEmpty(row(24)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 25 & "項目(商品属性_スタイル_０４)の上位レベル " & 24 & "項目(商品属性_スタイル_０３)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(24)) And String.IsNullOrEmpty(row(25)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 26 & "項目(商品属性_スタイル_０５)の上位レベル " & 25 & "項目(商品属性_スタイル_０４)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(25)) And String.IsNullOrEmpty(row(26)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 27 & "項目(商品属性_スタイル_０６)の上位レベル " & 26 & "項目(商品属性_スタイル_０５)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(26)) And String.IsNullOrEmpty(row(27)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 28 & "項目(商品属性_スタイル_０７)の上位レベル " & 27 & "項目(商品属性_スタイル_０６)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(27)) And String.IsNullOrEmpty(row(28)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 29 & "項目(商品属性_スタイル_０８)の上位レベル " & 28 & "項目(商品属性_スタイル_０７)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(28)) And String.IsNullOrEmpty(row(29)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 30 & "項目(商品属性_スタイル_０９)の上位レベル " & 29 & "項目(商品属性_スタイル_０８)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(29)) And String.IsNullOrEmpty(row(30)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 31 & "項目(商品属性_スタイル_１０)の上位レベル " & 30 & "項目(商品属性_スタイル_０９)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(30)) And String.IsNullOrEmpty(row(31)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 32 & "項目(商品属性_スタイル_１１)の上位レベル " & 31 & "項目(商品属性_スタイル_１０)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(31)) And String.IsNullOrEmpty(row(32)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 33 & "項目(商品属性_スタイル_１２)の上位レベル " & 32 & "項目(商品属性_スタイル_１１)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(32)) And String.IsNullOrEmpty(row(33)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 34 & "項目(商品属性_スタイル_１３)の上位レベル " & 33 & "項目(商品属性_スタイル_１２)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(33)) And String.IsNullOrEmpty(row(34)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 35 & "項目(商品属性_スタイル_１４)の上位レベル " & 34 & "項目(商品属性_スタイル_１３)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(34)) And String.IsNullOrEmpty(row(35)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 36 & "項目(商品属性_スタイル_１５)の上位レベル " & 35 & "項目(商品属性_スタイル_１４)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(35)) And String.IsNullOrEmpty(row(36)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 37 & "項目(商品属性_スタイル_１６)の上位レベル " & 36 & "項目(商品属性_スタイル_１５)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(36)) And String.IsNullOrEmpty(row(37)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 38 & "項目(商品属性_スタイル_１７)の上位レベル " & 37 & "項目(商品属性_スタイル_１６)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(37)) And String.IsNullOrEmpty(row(38)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 39 & "項目(商品属性_スタイル_１８)の上位レベル " & 38 & "項目(商品属性_スタイル_１７)に入力がありません。")
        ElseIf String.IsNullOrEmpty(row(38)) And String.IsNullOrEmpty(row(39)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 40 & "項目(商品属性_スタイル_１９)の上位レベル " & 39 & "項目(商品属性_スタイル_１８)に入力がありません。")
        End If

        ' The 単品 chain over row(60)..row(79) is tested after the スタイル chain and separately from
        ' it. One record can therefore report one gap from each chain and set 属性エラー once or twice.
        If String.IsNullOrEmpty(row(60)) And String.IsNullOrEmpty(row(61)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 62 & "項目(商品属性_単品_０１)の上位レベル " & 61 & "項目(商品属性_単品_００)に入力がありません。")
            ' Exit Sub ends the method right after the single 単品 message, so no other branch of
            ' this chain adds a message.
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(61)) And String.IsNullOrEmpty(row(62)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 63 & "項目(商品属性_単品_０２)の上位レベル " & 62 & "項目(商品属性_単品_０１)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(62)) And String.IsNullOrEmpty(row(63)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 64 & "項目(商品属性_単品_０３)の上位レベル " & 63 & "項目(商品属性_単品_０２)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(63)) And String.IsNullOrEmpty(row(64)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 65 & "項目(商品属性_単品_０４)の上位レベル " & 64 & "項目(商品属性_単品_０３)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(64)) And String.IsNullOrEmpty(row(65)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 66 & "項目(商品属性_単品_０５)の上位レベル " & 65 & "項目(商品属性_単品_０４)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(65)) And String.IsNullOrEmpty(row(66)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 67 & "項目(商品属性_単品_０６)の上位レベル " & 66 & "項目(商品属性_単品_０５)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(66)) And String.IsNullOrEmpty(row(67)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 68 & "項目(商品属性_単品_０７)の上位レベル " & 67 & "項目(商品属性_単品_０６)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(67)) And String.IsNullOrEmpty(row(68)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 69 & "項目(商品属性_単品_０８)の上位レベル " & 68 & "項目(商品属性_単品_０７)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(68)) And String.IsNullOrEmpty(row(69)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 70 & "項目(商品属性_単品_０９)の上位レベル " & 69 & "項目(商品属性_単品_０８)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(69)) And String.IsNullOrEmpty(row(70)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 71 & "項目(商品属性_単品_１０)の上位レベル " & 70 & "項目(商品属性_単品_０９)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(70)) And String.IsNullOrEmpty(row(71)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 72 & "項目(商品属性_単品_１１)の上位レベル " & 71 & "項目(商品属性_単品_１０)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(71)) And String.IsNullOrEmpty(row(72)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 73 & "項目(商品属性_単品_１２)の上位レベル " & 72 & "項目(商品属性_単品_１１)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(72)) And String.IsNullOrEmpty(row(73)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 74 & "項目(商品属性_単品_１３)の上位レベル " & 73 & "項目(商品属性_単品_１２)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(73)) And String.IsNullOrEmpty(row(74)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 75 & "項目(商品属性_単品_１４)の上位レベル " & 74 & "項目(商品属性_単品_１３)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(74)) And String.IsNullOrEmpty(row(75)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 76 & "項目(商品属性_単品_１５)の上位レベル " & 75 & "項目(商品属性_単品_１４)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(75)) And String.IsNullOrEmpty(row(76)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 77 & "項目(商品属性_単品_１６)の上位レベル " & 76 & "項目(商品属性_単品_１５)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(76)) And String.IsNullOrEmpty(row(77)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 78 & "項目(商品属性_単品_１７)の上位レベル " & 77 & "項目(商品属性_単品_１６)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(77)) And String.IsNullOrEmpty(row(78)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 79 & "項目(商品属性_単品_１８)の上位レベル " & 78 & "項目(商品属性_単品_１７)に入力がありません。")
            Exit Sub
        ElseIf String.IsNullOrEmpty(row(78)) And String.IsNullOrEmpty(row(79)) = False Then
            属性エラー = True
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の" & 80 & "項目(商品属性_単品_１９)の上位レベル " & 79 & "項目(商品属性_単品_１８)に入力がありません。")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' チェック内容４．型・存在チェック [Mode:2080]
    ''' </summary>
    ''' <param name="row">エラーチェック対象データ</param>
    ''' <param name="型エラー">エラー判定フラグ</param>
    ''' <remarks>作成日：2011/5/30
    ''' 　　　　　変更日：2011/8/5 型・存在チェックのエラー出力対象項目を追加</remarks>
    Public Sub TimeDateCheckType(ByVal row() As String, ByRef 型エラー As Boolean, ByVal レコード数 As Long)

        ' Both dates start at DateTime.MinValue and keep it when their field matches neither parse
        ' branch. Two unparsed fields compare equal and are reported, and an unparsed end date
        ' alone makes the start compare greater or equal and is reported too.
        Dim startDTime As DateTime = DateTime.MinValue
        Dim endDTime As DateTime = DateTime.MinValue

        '商品移行予定日開始、商品移行予定日終了の型チェック（CheckType2030)
        '項目9
        If clsCommonUtil.CfCH_CheckNarrowNum(row(9)) = True And clsCommonUtil.C_ChangeDateTimeChar(row(9)) = False Then
            ' The digits are rebuilt as year/month/day before parsing; for example "20110530"
            ' becomes "2011/05/30".
            startDTime = DateTime.Parse(row(9).Substring(0, 4) & "/" & row(9).Substring(4, 2) & "/" & row(9).Substring(6, 2))
        ElseIf clsCommonUtil.C_ChangeDateTimeChar(row(9)) = True Then
            ' Text that C_ChangeDateTimeChar accepts is handed straight to DateTime.Parse with no
            ' reformatting.
            startDTime = DateTime.Parse(row(9))
        End If

        '項目10
        If clsCommonUtil.CfCH_CheckNarrowNum(row(10)) = True And clsCommonUtil.C_ChangeDateTimeChar(row(10)) = False Then
            endDTime = DateTime.Parse(row(10).Substring(0, 4) & "/" & row(10).Substring(4, 2) & "/" & row(10).Substring(6, 2))
        ElseIf clsCommonUtil.C_ChangeDateTimeChar(row(10)) = True Then
            endDTime = DateTime.Parse(row(10))
        End If

        '項目9と項目10の大小関係チェック
        If DateTime.Compare(startDTime, endDTime) >= 0 Then
            Lbx_ErrBox.Items.Add(レコード数 & "レコード目の展開予定開始日と展開予定終了日の大小関係が正しくありません。")
            型エラー = True
        End If

    End Sub

    ''' <summary>
    ''' 税率チェック処理
    ''' </summary>
    ''' <param name="row">読込CSVデータ</param>
    ''' <param name="errFlag">エラーフラグ</param>
    ''' <param name="recordCount">レコード数</param>
    ''' <param name="NowTaxRateList">現行税率リスト</param>
    ''' <param name="NewTaxRateList">新税率リスト</param>
    ''' <remarks>適用開始日に応じて税率チェック処理を行う
    ''' 適用開始日が現行税率の場合は、現行税率をチェック対象とする
    ''' 適用開始日が新税率の場合は、新税率をチェック対象とする
    ''' 現行、新税率にマスタが設定されていない場合、チェック対象外とし、
    ''' エラー発生時、エラーフラグをＴｒｕｅに設定する。
    ''' </remarks>
    Private Sub Fs_TaxRateCheck(ByVal row() As String, ByRef errFlag As Boolean, ByVal recordCount As Long, ByVal NowTaxRateList As ArrayList, ByVal NewTaxRateList As ArrayList, ByVal ApplyDate As DateTime)

        ' Any exception below, including an index outside row, is rethrown as a new Exception.
        ' Only its message text is kept, and it is not attached as the inner exception.
        Try
            ' 42 is the 1-based item number of row(41), the tax rate, and it is used only in the
            ' message text.
            Const C_TARGET_ITEM_NO As Integer = 42

            ' ApplyDateCheck is the record's own start date from row(42); the ApplyDate parameter
            ' is the switchover date it is compared against.
            Dim ApplyDateCheck As DateTime = DateTime.MinValue
            Dim dblTaxRate As Decimal = 0
            Dim result As Boolean = False
            Dim TaxRateFlag As String = String.Empty

            '適用開始日チェック用
            Dim strApplyDate As String = String.Empty

            ' row(42) is first tried as date text as it stands; the eight-digit form is tried only
            ' when that fails.
            If clsCommonUtil.C_ChangeDateTimeChar(row(42)) = True Then
                strApplyDate = row(42)
                ApplyDateCheck = DateTime.Parse(strApplyDate)
            ElseIf clsCommonUtil.CfCH_CheckNarrowNum(row(42)) = True And row(42).Count = 8 Then
                strApplyDate = row(42).Substring(0, 4) & "/" & row(42).Substring(4, 2) & "/" & row(42).Substring(6, 2)
                If clsCommonUtil.C_ChangeDateTimeChar(strApplyDate) = False Then
                    ' A bad start date makes the method return quietly with no message and errFlag
                    ' unchanged, so a date problem is never reported by this check.
                    Return
                Else
                    ApplyDateCheck = DateTime.Parse(strApplyDate)
                End If
            Else
                ' Values that are neither date text nor eight narrow digits are also skipped with
                ' no message.
                Return
            End If

            '税率
            If String.IsNullOrEmpty(row(41)) OrElse Not Decimal.TryParse(row(41), dblTaxRate) Then
                Return
            End If

            '現行消費税、新消費税のどちらでチェックすべきかを適用開始日より判定し考慮する
            If DateTime.Compare(ApplyDateCheck, ApplyDate) >= 0 Then
                ' Each element is converted to Decimal as it is read, so a list item that cannot
                ' convert throws and reaches the Catch below.
                For Each rate As Decimal In NewTaxRateList
                    ' Decimal equality ignores trailing zeros, so 8 matches a listed 8.00 but 8.1
                    ' does not.
                    If dblTaxRate = rate Then
                        result = True
                        Exit For
                    End If
                Next
                ' TaxRateFlag only names the chosen list in the message and takes no part in the
                ' comparison.
                TaxRateFlag = "新税率"
            Else
                For Each rate As Decimal In NowTaxRateList
                    If dblTaxRate = rate Then
                        result = True
                        Exit For
                    End If
                Next
                TaxRateFlag = "現行税率"
            End If

            'MstのTaxTypeに含まれていない場合
            If result = False Then
                Lbx_ErrBox.Items.Add(recordCount & "レコード目の" & C_TARGET_ITEM_NO & "項目(税率)に設定された値が企業情報の[" & TaxRateFlag & "]に登録されていません。")
                errFlag = True
            End If

        Catch ex As Exception
            ' The wrapped message adds the check's name and a line break in front of the original
            ' text, so the caller can tell where the error came from.
            Throw New Exception("税率チェック処理にて例外エラー発生" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
