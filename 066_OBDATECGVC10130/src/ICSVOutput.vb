'******************************************************************************
'*  処理名        : CSV出力
'*
'*  ソース名      : ICSVOutput.vb
'*　説明          : CSV出力するバスが持つ出力データ
'******************************************************************************
''' <summary>
''' CSV 出力するバス（clsCSVController.CsSaveProc に渡すバス）
''' </summary>
''' <remarks>バスを実行（CsActionBus）した後の出力データを返す</remarks>
Public Interface ICSVOutput

    ''' <summary>CSV に出力する表（列名が見出し行になる）</summary>
    Function GetCSVData() As DataTable

End Interface
