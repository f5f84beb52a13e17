' Holds the confirmation questions put to the user before an action runs, each one a public string
' constant that starts with its own code. Longer questions are built by joining lines with vbCrLf.
' This still gives a compile-time constant, because vbCrLf is itself a constant. Several texts
' carry a literal placeholder word that stays in the message unless it is replaced before display.
' Many questions warn that a change or delete will also remove or invalidate dependent
' retail-product master records, so that the user can confirm or cancel before the operation
' starts.
Option Explicit On

Public Class clsQuestionMessage

    Public Const rQ1001 As String = "rQ1001：確定処理を実行します。よろしいですか？"
    ''' <summary>
    ''' nnnnn is a literal placeholder for the result-count limit and is displayed as written unless
    ''' it is substituted.
    ''' </summary>
    Public Const rQ1002 As String = "rQ1002：検索結果がnnnnn件を超えています。表示に時間がかかりますが、処理を続行しますか？"
    Public Const rQ1003 As String = "rQ1003：書き込み処理開始を開始します。よろしいですか？"
    Public Const rQ1004 As String = "rQ1004：登録します。よろしいですか？"
    Public Const rQ1005 As String = "rQ1005：更新します。よろしいですか？"
    Public Const rQ1006 As String = "rQ1006：削除します。よろしいですか？"
    Public Const rQ1007 As String = "rQ1007：消去します。よろしいですか？"
    Public Const rQ1008 As String = "rQ1008：未確定データが存在します。処理を終了してもよろしいですか？"
    ''' <summary>
    ''' SyoriName is a literal placeholder for the name of the operation that is about to run.
    ''' </summary>
    Public Const rQ1009 As String = "rQ1009：SyoriNameを実行します。よろしいですか？"
    Public Const rQ1010 As String = "rQ1010：入力中のデータがありますが、メニュー画面に戻ってよろしいですか？"
    ''' <summary>
    ''' The text matches rQ1025 except for the final verb, which here asks whether to confirm rather
    ''' than run using the earlier search conditions.
    ''' </summary>
    Public Const rQ1011 As String = "rQ1011：検索条件の指定が検索実行時に指定したものから変更されています。" & vbCrLf & _
                                             "変更前の検索条件で確定します。よろしいですか？"
    Public Const rQ1012 As String = "rQ1012：変更内容が確定されていません。" & vbCrLf & _
                                     "検索を行なうと変更内容が破棄されますが、検索を実行しますか？"
    Public Const rQ1013 As String = "rQ1013：変更内容が確定されていません。終了してもよろしいですか？"
    ''' <summary>
    ''' The first of several warnings that editing a product master affects retail-product master
    ''' records that are already registered: deletion removes them, and a change requires them to be
    ''' sent again.
    ''' </summary>
    Public Const rQ1014 As String = "rQ1014：既に小売別商品マスタが登録済みの商品マスタを変更・削除しようとしています。" & vbCrLf & _
                                      "削除した場合は、小売別商品マスタも削除されます。" & vbCrLf & _
                                      "変更した場合は、小売別商品マスタの再送信が必要となります。" & vbCrLf & _
                                      "よろしいですか？"
    ''' <summary>
    ''' 【Koumoku】 is a literal placeholder for the item whose selection changed; the message says
    ''' the added product list will be cleared.
    ''' </summary>
    Public Const rQ1015 As String = "rQ1015：【Koumoku】選択が変更されました。" & vbCrLf & _
                                     "追加されている商品は無効となるので、一覧をクリアします。" & vbCrLf & _
                                     "よろしいですか？"
    Public Const rQ1016 As String = "rQ1016：パターンファイルを取込みます。よろしいですか？"
    ''' <summary>
    ''' This question and the next two cover different import cases: a pattern file that was already
    ''' imported, a version upgrade, and an older version than the one already imported. Each warns
    ''' that the file will overwrite edited store information.
    ''' </summary>
    Public Const rQ1017 As String = "rQ1017：既に取込み済みのパターンファイルです。" & vbCrLf & _
                                     "店舗情報を変更している場合は、パターンファイルで上書きされます。" & vbCrLf & _
                                     "パターンファイルの取込みを実行しますか？"
    Public Const rQ1018 As String = "rQ1018：パターンファイルのバージョンアップを行います。" & vbCrLf & _
                                     "店舗情報を変更している場合は、パターンファイルで上書きされます。" & vbCrLf & _
                                     "パターンファイルの取込みを実行しますか？"
    Public Const rQ1019 As String = "rQ1019：取込済みのバージョンより古いバージョンのパターンファイルが選択されました。" & vbCrLf & _
                                     "取込みを実行すると古いバージョンで上書きされます。" & vbCrLf & _
                                     "パターンファイルの取込みを実行しますか？"
    ''' <summary>
    ''' Warns that restoring from a backup discards every edit and every sent or received record
    ''' made after that backup.
    ''' </summary>
    Public Const rQ1020 As String = "rQ1020：バックアップからデータベースの復元を行います。" & vbCrLf & _
                                     "この処理を行いますと、バックアップを行った時点のデータベースの状態に戻ります。" & vbCrLf & _
                                     "（バックアップ以降に行った修正や送受信したデータは破棄されます。）" & vbCrLf & _
                                     "本当に実行しますか？"
    ''' <summary>
    ''' rQ1021 to rQ1024 describe changes to trading conditions, tax class or JAN selling price that
    ''' delete the matching retail-product master records across all retailers and require them to
    ''' be registered again.
    ''' </summary>
    Public Const rQ1021 As String = "rQ1021：登録済みの小売別商品マスタで使用されている取引条件を変更しようとしています。" & vbCrLf & _
                                     "変更した場合は、該当の取引条件コードが指定されている小売別商品マスタは削除されます。" & vbCrLf & _
                                     "小売別商品マスタの再登録が必要となります。" & vbCrLf & _
                                     "よろしいですか？"
    Public Const rQ1022 As String = "rQ1022：登録済みの小売別商品マスタで使用されている取引条件を削除しようとしています。" & vbCrLf & _
                                     "削除した場合は、該当の取引条件コードが指定されている小売別商品マスタも削除されます。" & vbCrLf & _
                                     "よろしいですか？"
    Public Const rQ1023 As String = "rQ1023：既に小売別商品マスタが登録済みの商品マスタの税区分を変更しようとしています。" & vbCrLf & _
                                     "変更した場合は、該当型番の小売別商品マスタは、全小売において削除されます。" & vbCrLf & _
                                     "小売別商品マスタの再登録が必要となります。" & vbCrLf & _
                                     "よろしいですか？"
    Public Const rQ1024 As String = "rQ1024：既に小売別商品マスタが登録済みの商品マスタのＪＡＮ売価を変更しようとしています。" & vbCrLf & _
                                     "変更した場合は、該当ＪＡＮの小売別商品マスタは、全小売において削除されます。" & vbCrLf & _
                                     "小売別商品マスタの再登録が必要となります。" & vbCrLf & _
                                     "よろしいですか？"
    Public Const rQ1025 As String = "rQ1025：検索条件の指定が検索実行時に指定したものから変更されています。" & vbCrLf & _
                                     "変更前の検索条件で実行します。よろしいですか？"
    Public Const rQ1026 As String = "rQ1026：金額の合計が入力されている約定金額と異なります。" & vbCrLf & _
                                     "このまま登録・修正してもよろしいですか？"
    Public Const rQ1027 As String = "rQ1027：選択した店舗にコピーを実施します。よろしいですか？" & vbCrLf & _
                                     "※コピー先店舗に既に登録があるコードはコピーされません。修正の必要が有る場合は個別に修正してください。"
    ''' <summary>
    ''' Asks whether to print on the default printer when the printer set for carbon-copy slips in
    ''' company information cannot be found.
    ''' </summary>
    Public Const rQ1028 As String = "rQ1028：企業情報登録画面の複写式伝票用プリンタで指定されているプリンタが見つかりません。" & vbCrLf & _
                                     "通常使うプリンタに出力しますがよろしいですか？"
    Public Const rQ1029 As String = "rQ1029：変更内容が確定されていません。他の商品を選択すると変更内容は破棄されますがよろしいですか？"
    ''' <summary>
    ''' The text names three buttons: はい to import, いいえ to discard the file without importing, and
    ''' キャンセル to stop receiving. The dialog showing it therefore has to offer a Yes/No/Cancel
    ''' choice.
    ''' </summary>
    Public Const rQ1030 As String = "rQ1030：取込処理を行っていない受信ファイルが見つかりました。取込を実施しますか？" & vbCrLf & _
                                    vbCrLf & _
                                    "取込処理を行う場合は【はい】をクリックしてください。" & vbCrLf & _
                                    "取込処理を行わず対象ファイルを破棄する場合は【いいえ】をクリックしてください。" & vbCrLf & _
                                    "受信処理を中止する場合は【キャンセル】をクリックしてください。"
    ''' <summary>
    ''' Deleting this code number also deletes it from whichever of the three named masters use it.
    ''' </summary>
    Public Const rQ1031 As String = "rQ1031：削除しようとしている品別番号は、百貨店商品コードマスタまたは取引条件コードマスタまたは小売別商品マスタで使用されています。" & vbCrLf & _
                                     "削除した場合は、使用しているマスタからも削除されます。" & vbCrLf & _
                                     "よろしいですか？"
    ''' <summary>
    ''' Like rQ1022, this warns that deleting a code still used by registered retail-product master
    ''' records also deletes those records.
    ''' </summary>
    Public Const rQ1032 As String = "rQ1032：登録済みの小売別商品マスタで使用されている百貨店商品コードを削除しようとしています。" & vbCrLf & _
                                     "削除した場合は、該当の百貨店商品コードが指定されている小売別商品マスタも削除されます。" & vbCrLf & _
                                     "よろしいですか？"
    Public Const rQ1033 As String = "rQ1033：登録済みの小売別商品マスタで使用されている百貨店店舗ＧＬＮを削除しようとしています。" & vbCrLf & _
                                     "削除した場合は、該当の百貨店店舗ＧＬＮが指定されている小売別商品マスタも削除されます。" & vbCrLf & _
                                     "よろしいですか？"

End Class
