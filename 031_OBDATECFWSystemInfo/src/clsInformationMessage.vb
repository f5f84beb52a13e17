' Holds the fixed information messages shown to the user, each one a public string constant whose
' text starts with its own code and a full-width colon. The constants cover several kinds of
' event: an operation has finished, an operation is still running, a search found nothing, or an
' import or database maintenance task has completed.
Option Explicit On

Public Class clsInformationMessage

    Public Const rI1001 As String = "rI1001：処理が終了しました。"
    Public Const rI1002 As String = "rI1002：登録処理が終了しました。"
    Public Const rI1003 As String = "rI1003：削除処理が終了しました。"
    Public Const rI1004 As String = "rI1004：更新処理が終了しました。"
    Public Const rI1005 As String = "rI1005：確定処理が終了しました。"
    Public Const rI1006 As String = "rI1006：追加・登録処理が終了しました。"
    Public Const rI1007 As String = "rI1007：修正内容を反映しました。"
    Public Const rI1008 As String = "rI1008：該当データが存在しません。"
    Public Const rI1009 As String = "rI1009：該当データは既に更新済みです。"
    Public Const rI1010 As String = "rI1010：該当データは既に削除済みです。"
    ''' <summary>
    ''' Tells the user that quotes, commas, colons or semicolons in the input were replaced with
    ''' spaces.
    ''' </summary>
    Public Const rI1011 As String = "rI1011：認められない特殊文字（ｼﾝｸﾞﾙｸｫｰﾃｰｼｮﾝ、ﾀﾞﾌﾞﾙｸｫｰﾃｰｼｮﾝ、ｶﾝﾏ、ｺﾛﾝ、ｾﾐｺﾛﾝ）が入力されました。他の文字(スペース)に置き換えました。"
    Public Const rI1012 As String = "rI1012：検索中です。しばらくお待ち下さい。"
    Public Const rI1013 As String = "rI1013：処理中です。しばらくお待ち下さい。"
    Public Const rI1014 As String = "rI1014：書き込み中です。しばらくお待ち下さい。"
    Public Const rI1015 As String = "rI1015：登録しています。しばらくお待ち下さい。"
    ''' <summary>
    ''' The literal token (KENSU1) stays in the text unless it is replaced before display, so a
    ''' count has to be substituted into it; the same applies to rI1017.
    ''' </summary>
    Public Const rI1016 As String = "rI1016：(KENSU1)件のデータを登録しました。"
    Public Const rI1017 As String = "rI1017：(KENSU1)件あります。"
    Public Const rI1018 As String = "rI1018：検索処理が終了しました。"
    ''' <summary>
    ''' The wording is the same as rI1001, so only the code prefix tells the two messages apart.
    ''' </summary>
    Public Const rI1019 As String = "rI1019：処理が終了しました。"
    Public Const rI1020 As String = "rI1020：変更処理はありません。"
    Public Const rI1021 As String = "rI1021：登録・更新処理が終了しました。"
    Public Const rI1022 As String = "rI1022：出力しました。"
    Public Const rI1023 As String = "rI1023：受信ファイルがありませんでした。"
    Public Const rI1024 As String = "rI1024：確定・送信が完了しました。"
    Public Const rI1025 As String = "rI1025：パターンファイルを取込みました。"
    Public Const rI1026 As String = "rI1026：ＤＢのバックアップを完了しました。"
    Public Const rI1027 As String = "rI1027：ＤＢの最適化/修復を完了しました。"
    Public Const rI1028 As String = "rI1028：ＤＢの復元を完了しました。"
    Public Const rI1029 As String = "rI1029：コピー先店舗に既に登録済みなのでコピーは実施されませんでした。"
    Public Const rI1030 As String = "rI1030：変換対象条件に一致するデータがありませんでした。"

End Class
