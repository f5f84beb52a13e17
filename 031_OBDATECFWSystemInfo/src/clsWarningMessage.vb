''' <summary>
''' Warningメッセージ
''' </summary>
Public Class clsWarningMessage
    ''' <summary>プログラムが見つかりません。または、起動出来ません。</summary>
    Public Const rC1001 As String = "rC1001：プログラムが見つかりません。または、起動出来ません。"
    ''' <summary>コマンドラインパラメータが正しくないため、起動できません。</summary>
    Public Const rC1002 As String = "rC1002：コマンドラインパラメータが正しくないため、起動できません。"
    ''' <summary>処理中に予期せぬエラーが発生しました。</summary>
    Public Const rC1003 As String = "rC1003：処理中に予期せぬエラーが発生しました。"
    ''' <summary>処理中に予期せぬエラーが発生しました。処理は中断されます。</summary>
    Public Const rC1004 As String = "rC1004：処理中に予期せぬエラーが発生しました。処理は中断されます。"
    ''' <summary>データベースへの更新処理においてエラーが発生しました。</summary>
    Public Const rC1005 As String = "rC1005：データベースへの更新処理においてエラーが発生しました。"
    ''' <summary>該当データが多すぎます。検索条件を設定し直してください。</summary>
    Public Const rC1006 As String = "rC1006：該当データが多すぎます。検索条件を設定し直してください。"
    ''' <summary>検索条件を設定し直してください。</summary>
    Public Const rC1007 As String = "rC1007：検索条件を設定し直してください。"
    ''' <summary>【企業情報登録】が登録されていません。【システム設定】の【企業情報登録】にて登録を行なって下さい。</summary>
    Public Const rC1008 As String = "rC1008：【企業情報登録】が登録されていません。【システム設定】の【企業情報登録】にて登録を行なって下さい。"

    '----------------------------
    '## 基本 = 1500台 ############
    '----------------------------
    ''' <summary>入力されているデータが１件もありませんので、確定処理はできません。</summary>
    Public Const rC1501 As String = "rC1501：入力されているデータが１件もありませんので、確定処理はできません。"
    ''' <summary>削除対象のデータをチェックしてください。</summary>
    Public Const rC1502 As String = "rC1502：削除対象のデータをチェックしてください。"
    ''' <summary>削除対象のチェックが付いています。【削除】ボタンを押してから確定してください。</summary>
    Public Const rC1503 As String = "rC1503：削除対象のチェックが付いています。【削除】ボタンを押してから確定してください。"
    ''' <summary>入力内容が確定されていません。確定後に【他店舗にコピー】ボタンを押してください。</summary>
    Public Const rC1504 As String = "rC1504：入力内容が確定されていません。確定後に【他店舗にコピー】ボタンを押してください。"
    ''' <summary>コピー対象の店舗をチェックしてください。</summary>
    Public Const rC1505 As String = "rC1505：コピー対象の店舗をチェックしてください。"
    ''' <summary>検索されていません。検索後に【他店舗にコピー】ボタンを押してください。</summary>
    Public Const rC1506 As String = "rC1506：検索されていません。検索後に【他店舗にコピー】ボタンを押してください。"
    ''' <summary>検索されていません。検索後にボタンを押してください。</summary>
    Public Const rC1507 As String = "rC1507：検索されていません。検索後にボタンを押してください。"
    ''' <summary>入力内容が確定されていません。確定後に【複写登録】ボタンを押してください。</summary>
    Public Const rC1508 As String = "rC1508：入力内容が確定されていません。確定後に【複写登録】ボタンを押してください。"
    ''' <summary>複写元伝票の店舗がマスタから削除されています。【複写登録】は使用できません。</summary>
    Public Const rC1509 As String = "rC1509：複写元伝票の店舗がマスタから削除されています。【複写登録】は使用できません。"
    ''' <summary>複写元伝票の品別番号がマスタから削除されています。【複写登録】は使用できません。</summary>
    Public Const rC1510 As String = "rC1510：複写元伝票の品別番号がマスタから削除されています。【複写登録】は使用できません。"
    ''' <summary>複写元商品の百貨店商品コードがマスタから削除されています。【複写登録】は使用できません。</summary>
    Public Const rC1511 As String = "rC1511：複写元商品の百貨店商品コードがマスタから削除されています。【複写登録】は使用できません。"
    ''' <summary>複写元商品の取引条件コードがマスタから削除されています。【複写登録】は使用できません。</summary>
    Public Const rC1512 As String = "rC1512：複写元商品の取引条件コードがマスタから削除されています。【複写登録】は使用できません。"
    ''' <summary>複写元商品の税区分が変更されています。【複写登録】は使用できません。</summary>
    Public Const rC1513 As String = "rC1513：複写元商品の税区分が変更されています。【複写登録】は使用できません。"
    ''' <summary>複写元商品の仕入区分が変更されています。【複写登録】は使用できません。</summary>
    Public Const rC1514 As String = "rC1514：複写元商品の仕入区分が変更されています。【複写登録】は使用できません。"
    ''' <summary>入力内容が確定されていません。確定後に【テスト印刷】ボタンを押してください。</summary>
    Public Const rC1515 As String = "rC1515：入力内容が確定されていません。確定後に【テスト印刷】ボタンを押してください。"
    ''' <summary>削除対象のチェックが付いています。削除処理確定後に【他店舗コピー】ボタンを押してください。</summary>
    Public Const rC1516 As String = "rC1516：削除対象のチェックが付いています。削除処理確定後に【他店舗コピー】ボタンを押してください。"
    ''' <summary>納品提案入力により入力された伝票ではありません。【複写登録】は使用できません。</summary>
    Public Const rC1517 As String = "rC1517：納品提案入力により入力された伝票ではありません。【複写登録】は使用できません。"

End Class
