Public Class Message

    ''' <summary>【I0001】パターンファイルを取込みました。</summary>
    Public Const I0001 As String = "パターンファイルを取込みました。"
    ''' <summary>【I0002】パターンファイルの取込みに失敗しました。</summary>
    Public Const I0002 As String = "パターンファイルの取込みに失敗しました。"
    ''' <summary>【I0003】プロキシ情報を更新しました。</summary>
    Public Const I0003 As String = "プロキシ情報を更新しました。"
    ''' <summary>【I0004】プロキシ情報を更新できませんでした。</summary>
    Public Const I0004 As String = "プロキシ情報を更新できませんでした。"
    ''' <summary>
    ''' I0005 to I0009 are empty strings, so a message box given one of them shows no text.
    ''' </summary>
    Public Const I0005 As String = ""
    Public Const I0006 As String = ""
    Public Const I0007 As String = ""
    Public Const I0008 As String = ""
    Public Const I0009 As String = ""

    ''' <summary>【E0001】設定ファイルが見つかりません。</summary>
    Public Const E0001 As String = "設定ファイルが見つかりません。"
    ''' <summary>【E0002】BizXクライアントがインストールされていません。</summary>
    Public Const E0002 As String = "BizXクライアントがインストールされていません。"
    ''' <summary>【E0003】パターンファイルが不正である為、取込み出来ません。</summary>
    Public Const E0003 As String = "パターンファイルが不正である為、取込み出来ません。"
    ''' <summary>【E0004】必要項目が入力されていません。再度取込処理を行ってください。</summary>
    Public Const E0004 As String = "必要項目が入力されていません。再度取込処理を行ってください。"
    ''' <summary>【E0005】取込済みパターンファイルを選択して下さい。</summary>
    Public Const E0005 As String = "取込済みパターンファイルを選択して下さい。"
    ''' <summary>
    ''' E0006 to E0009 are empty strings as well.
    ''' </summary>
    Public Const E0006 As String = ""
    Public Const E0007 As String = ""
    Public Const E0008 As String = ""
    Public Const E0009 As String = ""

    ''' <summary>【Q0001】パターンファイルを取込みます。よろしいですか？</summary>
    Public Const Q0001 As String = "パターンファイルを取込みます。よろしいですか？"
    ''' <summary>【Q0002】既に取込み済みのパターンファイルです。上書きして取込みを実行するか確認します。</summary>
    Public Const Q0002 As String = "既に取込み済みのパターンファイルです。クライアント情報がパターンファイルで上書きされます。パターンファイルの取込みを実行しますか？"
    ''' <summary>【Q0003】パターンファイルのバージョンアップを行うか確認します。</summary>
    Public Const Q0003 As String = "パターンファイルのバージョンアップを行います。クライアント情報がパターンファイルで上書きされます。パターンファイルの取込みを実行しますか？"
    ''' <summary>【Q0004】取込済みより古いバージョンのパターンファイルで上書きするか確認します。</summary>
    Public Const Q0004 As String = "取込済みのバージョンより古いバージョンのパターンファイルが選択されました。取込を実行すると古いバージョンで上書きされます。パターンファイルの取込みを実行しますか？"
    ''' <summary>
    ''' Q0005 to Q0009 are empty strings as well.
    ''' </summary>
    Public Const Q0005 As String = ""
    Public Const Q0006 As String = ""
    Public Const Q0007 As String = ""
    Public Const Q0008 As String = ""
    Public Const Q0009 As String = ""

End Class
