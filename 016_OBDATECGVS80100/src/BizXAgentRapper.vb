Imports System.Data.SqlClient

Imports lanrinia.jallator.agent
''' <summary>
''' BizRateAgent　ラッパークラス
''' </summary>
''' <remarks></remarks>
Public Class BizXAgentRapper

    ''' <summary>
    ''' BizRateAgentの戻り値（実行結果を格納)
    ''' </summary>
    ''' <remarks></remarks>
    Public RI As lanrinia.jallator.agent.batch.ResultInfo

    ''' <summary>
    ''' データタイプ （planProcess　or salesProcess）
    ''' </summary>
    ''' <remarks></remarks>
    Public DataType As String

    ''' <summary>
    ''' GLN（共通化M_商品内で設定）
    ''' </summary>
    ''' <remarks></remarks>
    Public gln As String
    'データ受信場所
    Public RecieveFolderPath As String

    ''' <summary>
    ''' 計画データ処理メソッド
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ReceiveRequest()
        ' A fresh TransferDocument is made per request and not kept.
        Dim Tdoc As New lanrinia.jallator.agent.batch.TransferDocument
        ' DataType, gln and RecieveFolderPath must be set first; nothing here checks them. Each
        ' call overwrites RI, so read it before the next request.
        RI = Tdoc.ReceiveRequest(DataType, gln, RecieveFolderPath)
    End Sub

End Class
