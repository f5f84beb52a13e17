Option Explicit On

''' <summary>
''' Every message starts with its own constant name and a full-width colon, so a renamed constant
''' needs its text prefix changed to match.
''' </summary>
Public Class clsErrorMessage

    ''' <summary>
    ''' Each constant is a compile-time String, so a caller can show it as is, or find the code by
    ''' taking the text before the full-width colon. The rE10xx group runs from rE1001 to rE1057
    ''' with no gaps and covers validation of single input values.
    ''' </summary>
    Public Const rE1001 As String = "rE1001：数値として認められません。"
    ''' <summary>
    ''' rE1002 is the general overflow message; rE1526 to rE1530 are more specific overflow messages
    ''' that name the amount, quantity or unit price involved.
    ''' </summary>
    Public Const rE1002 As String = "rE1002：桁あふれします。"
    Public Const rE1003 As String = "rE1003：年として適当でありません。"
    Public Const rE1004 As String = "rE1004：月として適当でありません。"
    Public Const rE1005 As String = "rE1005：日として適当でありません。"
    ''' <summary>
    ''' rE1006 rejects a whole date, while rE1003 to rE1005 each reject only the year, month or day
    ''' part.
    ''' </summary>
    Public Const rE1006 As String = "rE1006：日付として適当でありません。"
    Public Const rE1007 As String = "rE1007：時として適当でありません。"
    Public Const rE1008 As String = "rE1008：分として適当でありません。"
    Public Const rE1009 As String = "rE1009：秒として適当でありません。"
    ''' <summary>
    ''' rE1010 does the same for a whole time of day that rE1007 to rE1009 do for its hour, minute
    ''' and second parts.
    ''' </summary>
    Public Const rE1010 As String = "rE1010：時刻として適当でありません。"
    Public Const rE1011 As String = "rE1011：数値以外が指定されています。"
    ''' <summary>
    ''' rE1012 is a general digit-count error; rE1029, rE1051 and rE1052 give the digit error for a
    ''' field, for the integer part and for the fractional part.
    ''' </summary>
    Public Const rE1012 As String = "rE1012：桁数が不正です。"
    Public Const rE1013 As String = "rE1013：日付の指定に読み込み可能範囲外の値が設定されています。"
    ''' <summary>
    ''' rE1013 covers dates outside the range that can be read, and rE1014 covers dates outside a
    ''' valid range set in the system settings, so the two can be raised by separate checks.
    ''' </summary>
    Public Const rE1014 As String = "rE1014：日付の指定に有効範囲（システム設定）外の値が設定されています。"
    ''' <summary>
    ''' rE1015, rE1037 and rE1056 all report a wrong ordering between two values; only rE1037 names
    ''' the From and To fields.
    ''' </summary>
    Public Const rE1015 As String = "rE1015：設定の大小関係が不正です。"
    Public Const rE1016 As String = "rE1016：必須入力項目に入力されていません。"
    Public Const rE1017 As String = "rE1017：誤った値が指定されています。"
    ''' <summary>
    ''' rE1018 to rE1027 form a set of character-class messages, one per allowed class such as
    ''' half-width digits, alphanumerics, letters, half-width kana, half-width or full-width text.
    ''' </summary>
    Public Const rE1018 As String = "rE1018：この項目には半角数字以外は入力できません。"
    Public Const rE1019 As String = "rE1019：この項目には英数字以外は入力できません。"
    ''' <summary>
    ''' rE1020 and rE1021 restrict alphanumerics to upper or lower case, while rE1023 and rE1024
    ''' make the same split for letters only.
    ''' </summary>
    Public Const rE1020 As String = "rE1020：この項目には英数字（英大文字）以外は入力できません。"
    Public Const rE1021 As String = "rE1021：この項目には英数字（英小文字）以外は入力できません。"
    Public Const rE1022 As String = "rE1022：この項目には英字以外は入力できません。"
    Public Const rE1023 As String = "rE1023：この項目には英大字以外は入力できません。"
    Public Const rE1024 As String = "rE1024：この項目には英小字以外は入力できません。"
    Public Const rE1025 As String = "rE1025：この項目には半角カナ以外は入力できません。"
    Public Const rE1026 As String = "rE1026：この項目には半角文字以外は入力できません。"
    Public Const rE1027 As String = "rE1027：この項目には全角文字以外は入力できません。"
    Public Const rE1028 As String = "rE1028：マイナスの値は入力できません。"
    ''' <summary>
    ''' rE1029 to rE1032 concern field length, field count and record length, so they fit
    ''' record-level file checks rather than single screen inputs.
    ''' </summary>
    Public Const rE1029 As String = "rE1029：項目桁数が範囲外です。"
    Public Const rE1030 As String = "rE1030：項目数が範囲外です。"
    Public Const rE1031 As String = "rE1031：レコード長が範囲外です。"
    Public Const rE1032 As String = "rE1032：フィールド項目数が違います。"
    Public Const rE1033 As String = "rE1033：全角文字に正しくない値がセットされています。"
    Public Const rE1034 As String = "rE1034：ファイルフォーマットが正しくありません。"
    Public Const rE1035 As String = "rE1035：該当するコードは、マスタにありません。"
    ''' <summary>
    ''' The word From is written in full-width letters inside half-width parentheses, so a search
    ''' for the half-width word does not find this message or rE1037.
    ''' </summary>
    Public Const rE1036 As String = "rE1036：(Ｆｒｏｍ)が入力されていません。"
    ''' <summary>
    ''' The comparison sign is the full-width ≦, so the message reads as From less than or equal to
    ''' To.
    ''' </summary>
    Public Const rE1037 As String = "rE1037：(Ｆｒｏｍ)≦(Ｔｏ)でありません。"
    Public Const rE1038 As String = "rE1038：起動パラメータと一致しません。"
    ''' <summary>
    ''' (MOJI_COUNT) is literal text and shows as written unless the caller replaces it with the
    ''' character count.
    ''' </summary>
    Public Const rE1039 As String = "rE1039：(MOJI_COUNT)文字入力してください。"
    Public Const rE1040 As String = "rE1040：該当レコードが存在しません。"
    Public Const rE1041 As String = "rE1041：変更がありません。"
    Public Const rE1042 As String = "rE1042：重複チェックに失敗しました。"
    Public Const rE1043 As String = "rE1043：一覧の取得に失敗しました。"
    Public Const rE1044 As String = "rE1044：システム日付以降の日付を指定してください。"
    Public Const rE1045 As String = "rE1045：対象のデータを選択してください。"
    Public Const rE1046 As String = "rE1046：既にデータが存在します。このデータは登録できません。"
    Public Const rE1047 As String = "rE1047：検索条件は最低一つ選択してください。"
    ''' <summary>
    ''' (NISSUU) is a literal token for the allowed number of days.
    ''' </summary>
    Public Const rE1048 As String = "rE1048：登録可能な日数を超える日付が入力されました。登録可能日数(NISSUU)日"
    Public Const rE1049 As String = "rE1049：100%を超える原価率は入力できません。"
    Public Const rE1050 As String = "rE1050：変更内容を入力して下さい。"
    Public Const rE1051 As String = "rE1051：この項目の整数桁数は@n桁までです。"
    Public Const rE1052 As String = "rE1052：この項目の小数桁数は@n桁までです。"
    Public Const rE1053 As String = "rE1053：チェックデジットが誤っています。"
    Public Const rE1054 As String = "rE1054：小数の入力は出来ません。"
    ''' <summary>
    ''' rE1055 is the general "1 or more" message; rE1519 says the same for the delivery proposal
    ''' quantity only.
    ''' </summary>
    Public Const rE1055 As String = "rE1055：1以上を入力してください。"
    Public Const rE1056 As String = "rE1056：範囲指定の大小関係が正しくありません。"
    Public Const rE1057 As String = "rE1057：ゼロは入力できません。"

    ''' <summary>
    ''' The rE15xx group runs from rE1501 to rE1544 with no gaps and holds checks tied to particular
    ''' screens. The five forbidden characters are named here in half-width katakana only: single
    ''' quote, double quote, comma, colon and semicolon.
    ''' </summary>
    Public Const rE1501 As String = "rE1501：特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）の入力は出来ません。"
    ''' <summary>
    ''' (DATE) is a literal token for the day span.
    ''' </summary>
    Public Const rE1502 As String = "rE1502：日付の入力範囲は開始日より (DATE)日間までです。"
    Public Const rE1503 As String = "rE1503：終了日を指定した場合、開始日も指定してください。"
    Public Const rE1504 As String = "rE1504：受注数量を超過する値は入力できません。"
    ''' <summary>
    ''' (GYO) is a literal token for the row limit; rE1516 uses the same token.
    ''' </summary>
    Public Const rE1505 As String = "rE1505：仕入伝票行数が(GYO)行を超えてしまいます。明細の追加は出来ません。"
    ''' <summary>
    ''' rE1506 and rE1507 name screen list and button labels in 【】 brackets; those labels exist only
    ''' as text here and need editing by hand if the screens change.
    ''' </summary>
    Public Const rE1506 As String = "rE1506：オプションを設定する型番を【登録商品一覧】から選択後、【型番オプション】をクリックしてください。"
    Public Const rE1507 As String = "rE1507：オプションを設定するＪＡＮを【登録商品一覧】から選択後、【店別ＪＡＮオプション】をクリックしてください。"
    Public Const rE1508 As String = "rE1508：【対象】のチェックがＯＦＦの商品にはオプションは設定出来ません。"
    Public Const rE1509 As String = "rE1509：ＪＡＮコードの範囲指定で開始と終了の桁数が異なります。桁数を合せてください。"
    Public Const rE1510 As String = "rE1510：商品分析用属性は順番に入力する必要が有ります。途中抜けは認められません。"
    ''' <summary>
    ''' rE1511 and rE1512 are mirror pairs: each requires the other field, either the new tax rate
    ''' or the tax-rate start date, once one of them is filled in.
    ''' </summary>
    Public Const rE1511 As String = "rE1511：新税率を入力する場合は、税率適用日も入力してください。"
    Public Const rE1512 As String = "rE1512：税率適用日を入力する場合は、新税率も入力してください。"
    ''' <summary>
    ''' vbCrLf splits the message over two lines; the joined strings are all constants, so the
    ''' result can still be a Const.
    ''' </summary>
    Public Const rE1513 As String = "rE1513：仕入伝票番号が発番されていない伝票が選択されています。" & vbCrLf & "仕入伝票は、確定後に発行してください。"
    ''' <summary>
    ''' The 【】 field names and the full-width ＜ sign are part of the text; the required order
    ''' between the two dates is stated only here.
    ''' </summary>
    Public Const rE1514 As String = "rE1514：【発注希望日】＜【納入希望日】である必要が有ります。"
    Public Const rE1515 As String = "rE1515：検索条件の指定が検索実行時に指定したものから変更されている為、オプション設定できません。"
    ''' <summary>
    ''' rE1516 reports that the row limit has already been reached, where rE1505 reports that adding
    ''' rows would exceed it; both carry (GYO), so callers that fill in one should fill in the other
    ''' the same way.
    ''' </summary>
    Public Const rE1516 As String = "rE1516：既に仕入伝票行数が最大行数(GYO)になっています。明細の追加は出来ません。"
    ''' <summary>
    ''' The 12-month limit exists only as text here and must be edited by hand if the allowed period
    ''' changes.
    ''' </summary>
    Public Const rE1517 As String = "rE1517：データ保存期間は12ヶ月まで指定可能です。"
    ''' <summary>
    ''' The 0.1%–99.9% range is written into the text only.
    ''' </summary>
    Public Const rE1518 As String = "rE1518：税率は0.1%～99.9%まで指定可能です。"
    Public Const rE1519 As String = "rE1519：納品提案数量は、1以上を入力してください。"
    Public Const rE1520 As String = "rE1520：ＪＡＮコードが正しくありません。"
    Public Const rE1521 As String = "rE1521：１店舗内で同一の品別番号が指定されているデータが複数件存在します。別の品別番号を選択してください。"
    Public Const rE1522 As String = "rE1522：商品追加を行うには、税区分・税率・仕入区分・品別番号が指定されている必要が有ります。"
    Public Const rE1523 As String = "rE1523：一括入力を行うには、一括入力対象行の【一括/削除】チェックをオンにしてください。"
    Public Const rE1524 As String = "rE1524：削除対象のチェックがオンのデータは修正できません。チェックをオフにしてから修正してください。"
    Public Const rE1525 As String = "rE1525：取引条件の原価入力区分が原価率入力の場合は、売単価にゼロは指定できません。"
    ''' <summary>
    ''' rE1526 to rE1530 split overflow by what overflows: the line amount, the slip total amount on
    ''' adding a line, the slip total amount, the slip total quantity and the cost unit price.
    ''' </summary>
    Public Const rE1526 As String = "rE1526：金額（数量×単価）が桁あふれします。数量または単価の桁数を確認してください。"
    Public Const rE1527 As String = "rE1527：金額の伝票内合計が桁あふれします。この明細行の追加は出来ません。"
    ''' <summary>
    ''' rE1528 and rE1529 share the same second line, which suggests deleting detail rows.
    ''' </summary>
    Public Const rE1528 As String = "rE1528：金額の伝票内合計が桁あふれします。明細の数量・単価を確認してください。" & vbCrLf & "誤りが無い場合は、桁あふれしないように明細行を削除してください。"
    Public Const rE1529 As String = "rE1529：数量の伝票内合計が桁あふれします。明細の数量を確認してください。" & vbCrLf & "誤りが無い場合は、桁あふれしないように明細行を削除してください。"
    Public Const rE1530 As String = "rE1530：原単価が桁あふれします。売単価を確認してください。"
    ''' <summary>
    ''' rE1531 and rE1532 are a pair that differ only in the kind of location that the retailer does
    ''' not use.
    ''' </summary>
    Public Const rE1531 As String = "rE1531：この小売は販売場所を使用しませんので登録の必要はありません。"
    Public Const rE1532 As String = "rE1532：この小売は店出場所を使用しませんので登録の必要はありません。"
    Public Const rE1533 As String = "rE1533：小売別商品マスタが未登録です。【小売別商品登録】画面から登録してください。"
    Public Const rE1534 As String = "rE1534：削除対象のチェックがオンのデータがあります。削除を確定してから修正してください。"
    ''' <summary>
    ''' rE1534 refers to rows that still have the delete check on, while rE1535 refers to a deletion
    ''' not yet confirmed; both ask that deletion be confirmed before editing.
    ''' </summary>
    Public Const rE1535 As String = "rE1535：削除が未確定です。削除を確定してから修正してください。"
    Public Const rE1536 As String = "rE1536：【型番】または【ＪＡＮコード】のどちらかを指定してください。"
    Public Const rE1537 As String = "rE1537：コード変換を行う場合は複数店舗の選択は出来ません。"
    Public Const rE1538 As String = "rE1538：原価率入力の取引条件から、原単価入力の取引条件への変換は出来ません。"
    Public Const rE1539 As String = "rE1539：共通サイズコードの上２桁は、細分類コードと等しくなければなりません。"
    ''' <summary>
    ''' 【Koumoku】 is a literal token; rQ1015 repeats this wording and adds a confirmation line, so
    ''' keep the two in step.
    ''' </summary>
    Public Const rE1540 As String = "rE1540：【Koumoku】選択が変更されました。" & vbCrLf & "追加されている商品は無効となるので、一覧をクリアします。"
    Public Const rE1541 As String = "rE1541：変換前と同じコードでの変換はできません。"
    ''' <summary>
    ''' The 0–100 range is stated only in the text.
    ''' </summary>
    Public Const rE1542 As String = "rE1542：スタイル別目標消化率は、0～100までで指定してください。"
    ''' <summary>
    ''' The 300-slip limit is literal text and is not taken from any constant.
    ''' </summary>
    Public Const rE1543 As String = "rE1543：一度に選択可能な伝票数は300伝票までです。" & vbCrLf & "最後に選択した伝票のチェックをオフにしてください。"
    ''' <summary>
    ''' The 1000-line limit is literal text and is not taken from any constant.
    ''' </summary>
    Public Const rE1544 As String = "rE1544：選択された伝票内の明細数が1000明細を超えているので一度に確定できません。" & vbCrLf & "選択数を減らし、複数回に分けて確定したください。"
    ''' <summary>
    ''' The rE20xx group runs from rE2001 to rE2042 with no gaps and covers processing, database,
    ''' settings, send and receive, printer and restore failures rather than input validation.
    ''' </summary>
    Public Const rE2001 As String = "rE2001：処理においてエラーが発生しました。"
    Public Const rE2002 As String = "rE2002：DBがオープンできません。プログラムが稼動できません。"
    Public Const rE2003 As String = "rE2003：サーバーDBがオープンできません。"
    Public Const rE2004 As String = "rE2004：パラメータが正しく設定されていません。"
    Public Const rE2005 As String = "rE2005：CSVファイル変換関数エラー。"
    Public Const rE2006 As String = "rE2006：固定長データ分解においてエラーが発生しました。"
    Public Const rE2007 As String = "rE2007：入力データチェックにおいてエラーが発生しました。"
    Public Const rE2008 As String = "rE2008：確定処理中にエラーが発生しました。"
    ''' <summary>
    ''' rE2009 reports that system settings could not be read, while rE2039 reports that a required
    ''' setting does not exist.
    ''' </summary>
    Public Const rE2009 As String = "rE2009：システム設定が取得できません。"
    Public Const rE2010 As String = "rE2010：該当データの取得に失敗しました。"
    Public Const rE2011 As String = "rE2011：初期処理に失敗しました。"
    Public Const rE2012 As String = "rE2012：取得したDataSetにテーブルが存在しません。"
    Public Const rE2013 As String = "rE2013：検索結果が表示上限を超えています。検索条件を追加し対象を絞り込んでください。"
    Public Const rE2014 As String = "rE2014：初期処理中にエラーが発生しました。"
    ''' <summary>
    ''' (GENIN) is a literal token for the cause; rE2019 uses the same token.
    ''' </summary>
    Public Const rE2015 As String = "rE2015：検索に失敗しました。" & vbCrLf & "原因：(GENIN)"
    ''' <summary>
    ''' rE2016 and rE1040 both say that no matching data exists; they differ only in wording and
    ''' code group.
    ''' </summary>
    Public Const rE2016 As String = "rE2016：該当データがありません。"
    Public Const rE2017 As String = "rE2017：検索処理中にエラーが発生しました。"
    Public Const rE2018 As String = "rE2018：検索処理に失敗しました。"
    Public Const rE2019 As String = "rE2019：登録に失敗しました。" & vbCrLf & "原因：(GENIN)"
    Public Const rE2020 As String = "rE2020：更新処理に失敗しました。"
    Public Const rE2021 As String = "rE2021：登録処理に失敗しました。"
    Public Const rE2022 As String = "rE2022：削除処理に失敗しました。"
    Public Const rE2023 As String = "rE2023：データ取得に失敗しました。"
    Public Const rE2024 As String = "rE2024：入力データチェックにてエラーがありました。エラー内容を確認し、修正後再度取込みを行なって下さい。"
    Public Const rE2025 As String = "rE2025：送信が失敗しました。【送受信状況】画面にてエラー内容を確認し、再度確定を行なって下さい。"
    Public Const rE2026 As String = "rE2026：【確定】を行えるのは、検索条件にて【未送信】を選択している場合のみです。"
    Public Const rE2027 As String = "rE2027：【コード変換】を行えるのは、検索条件にて【送信済】を選択している場合のみです。"
    Public Const rE2028 As String = "rE2028：受信処理中に何らかのエラーが発生しました。受信状況一覧を確認してください。"
    Public Const rE2029 As String = "rE2029：パターンファイルが不正である為、取込み出来ません。"
    Public Const rE2030 As String = "rE2030：メニューは既に起動済です。"
    ''' <summary>
    ''' Same text as rE2035 except for the code.
    ''' </summary>
    Public Const rE2031 As String = "rE2031：選択されたファイルは当アプリケーション用のＤＢとして認識できませんでした。" & vbCrLf & "復元は出来ませんでした。"
    Public Const rE2032 As String = "rE2032：既に使用されている納品提案番号が発番されました。販売店にお問い合わせて下さい。"
    Public Const rE2033 As String = "rE2033：ＰＣにプリンタが登録されていません。プリンタを登録してから印刷してください。"
    Public Const rE2034 As String = "rE2034：企業情報登録画面の複写式伝票用プリンタが指定されていません。企業情報登録で出力先プリンタを登録してから印刷してください。"
    Public Const rE2035 As String = "rE2035：選択されたファイルは当アプリケーション用のＤＢとして認識できませんでした。" & vbCrLf & "復元は出来ませんでした。"
    ''' <summary>
    ''' rE2036 follows the same two-line pattern as rE2031 and rE2035 but is for a file that is not
    ''' recognized as CSV.
    ''' </summary>
    Public Const rE2036 As String = "rE2036：選択されたファイルをＣＳＶとして認識できませんでした。" & vbCrLf & "ファイルを確認してください。"
    Public Const rE2037 As String = "rE2037：現在のデータベースを復元元に指定することは出来ません。"
    ''' <summary>
    ''' Ends with "ファイル名=", so the caller appends the file name right after it.
    ''' </summary>
    Public Const rE2038 As String = "rE2038：アプリケーションが稼動する為に必要なファイルが存在しません。ファイル名="
    Public Const rE2039 As String = "rE2039：アプリケーションが稼動する為に必要なシステム設定が存在しません。"
    ''' <summary>
    ''' The line-continuation underscore only splits the source line; the joined pieces are still
    ''' constants, so the message stays one Const with an embedded line break.
    ''' </summary>
    Public Const rE2040 As String = "rE2040：受信処理に失敗した可能性があります。" & vbCrLf & _
    "このままの状態でデータセンターへ連絡し、データの受信状況を確認してください。"
    Public Const rE2041 As String = "rE2041：送信処理に失敗した可能性があります。" & vbCrLf & _
    "このままの状態でデータセンターへ連絡し、データの送信状況を確認してください。"
    ''' <summary>
    ''' Two vbCrLf joins give this message three lines.
    ''' </summary>
    Public Const rE2042 As String = "rE2042：受信ファイルの読取ができませんでした。" & vbCrLf & _
    "再度【受信実行】ボタンをクリックし、受信ファイルの取込を実施してください。" & vbCrLf & _
    "何度もこのメッセージが表示される場合は、販売店にお問い合わせ下さい。"
    ''' <summary>
    ''' rE2207 and rE2208 sit ahead of the rE21xx group, out of numeric order.
    ''' </summary>
    Public Const rE2207 As String = "rE2207：復元データベースのバージョンが異なるので復元は出来ません。"
    ''' <summary>
    ''' rE2208 is a slip-entry check on purchase codes even though it is numbered with the
    ''' data-update codes.
    ''' </summary>
    Public Const rE2208 As String = "rE2208：同一伝票において、【仕入コード】が異なる商品は指定できません。"
    ''' <summary>
    ''' The rE21xx group runs from rE2101 to rE2121 with no gaps and covers folder, path and file
    ''' errors.
    ''' </summary>
    Public Const rE2101 As String = "rE2101：出力先フォルダ名・ファイル名が設定できません。"
    Public Const rE2102 As String = "rE2102：ファイル名が不正です。"
    Public Const rE2103 As String = "rE2103：指定の入力ファイルは存在しません｡"
    ''' <summary>
    ''' rE2103, rE2104 and rE2105 overlap: a missing input file, a missing file or path, and a
    ''' missing path alone.
    ''' </summary>
    Public Const rE2104 As String = "rE2104：指定ファイルまたは、指定パスが見つかりません。"
    Public Const rE2105 As String = "rE2105：指定したパスが見つかりません。"
    Public Const rE2106 As String = "rE2106：フォルダー名が取得できません。"
    Public Const rE2107 As String = "rE2107：処理ファイル名が取得できません。"
    Public Const rE2108 As String = "rE2108：バックアップファイル名が取得できません。"
    Public Const rE2109 As String = "rE2109：受信ファイルが取得できません。"
    Public Const rE2110 As String = "rE2110：受信ファイルが存在しないか、受信ファイル情報が取得できません。"
    Public Const rE2111 As String = "rE2111：送信ファイルが取得できません。"
    Public Const rE2112 As String = "rE2112：送信ファイルが作成できなか、送信ファイル情報を取得できません。"
    Public Const rE2113 As String = "rE2113：指定のフォルダは削除できません。"
    Public Const rE2114 As String = "rE2114：指定のファイルは削除できません。"
    Public Const rE2115 As String = "rE2115：指定されたパスに書き込みできません。"
    Public Const rE2116 As String = "rE2116：入力ファイルの処理でエラーが発生しました。"
    Public Const rE2117 As String = "rE2117：出力ファイルの処理でエラーが発生しました。"
    Public Const rE2118 As String = "rE2118：未送信ファイルが存在します。"
    Public Const rE2119 As String = "rE2119：指定されたパス・ファイル名は既に存在します。"
    Public Const rE2120 As String = "rE2120：ファイル名に使用できない文字が含まれています。"
    Public Const rE2121 As String = "rE2121：指定のファイルは他で使用中です。書き込みできません。"
    ''' <summary>
    ''' rE2201 to rE2206, together with rE2207 and rE2208 above, form the rE22xx group of database
    ''' update errors.
    ''' </summary>
    Public Const rE2201 As String = "rE2201：更新対象データが存在しません。"
    Public Const rE2202 As String = "rE2202：削除対象データが存在しません。"
    Public Const rE2203 As String = "rE2203：同じデータが既に存在します。"
    ''' <summary>
    ''' rE2204 to rE2206 name the SQL operation that failed, Truncate, Update or Insert, in their
    ''' text.
    ''' </summary>
    Public Const rE2204 As String = "rE2204：削除（Truncate）処理に失敗しました。"
    Public Const rE2205 As String = "rE2205：Update書き込み処理に失敗しました。"
    Public Const rE2206 As String = "rE2206：Insert書き込み処理に失敗しました。"

End Class
