Option Strict On
Option Explicit On 
Imports System
''' <summary>
''' 構造体一覧
''' </summary>
Public Class clsSystemStructure
    ''' <summary>
    ''' 仕入伝票_出荷明細発行
    ''' </summary>
    Structure 仕入伝票_出荷明細発行
        ''' <summary>印字タイプ</summary>
        Dim 印字タイプ As String
        ''' <summary>テストページ数</summary>
        Dim テストページ数 As Integer
        ''' <summary>百貨店</summary>
        Dim 百貨店企業ＧＬＮ As String
        ''' <summary>仕入先</summary>
        Dim 仕入企業ＧＬＮ As String
        ''' <summary>伝票番号</summary>
        Dim 伝票番号() As String
        ''' <summary>送信ステータス</summary>
        Dim 送信ステータス As Integer
    End Structure
    ''' <summary>処理結果</summary>
    Structure 処理結果
        ''' <summary>実行件数</summary>
        Dim ExecCount As Long
        ''' <summary>Returnコード</summary>
        Dim ReturnCode As String
        ''' <summary>エラーメッセージ</summary>
        Dim ErrorMessage As String
    End Structure
    
    ''' <summary>
    ''' 商品マスタ確定送信
    ''' </summary>
    Structure 商品マスタ確定送信
        ''' <summary>百貨店GLN</summary>
        Dim 百貨店企業ＧＬＮ As String
        ''' <summary>仕入先GLN</summary>
        Dim 仕入企業ＧＬＮ As String
    End Structure
    ''' <summary>
    ''' 発注・納品・仮伝票・仕入計上_確定送信
    ''' </summary>
    Structure 確定送信
        ''' <summary>百貨店GLN</summary>
        Dim 百貨店企業ＧＬＮ As String
        ''' <summary>仕入先GLN</summary>
        Dim 仕入企業ＧＬＮ As String
        ''' <summary>伝票番号</summary>
        Dim 伝票番号() As String
    End Structure
End Class
