'******************************************************************************
'*  処理名        : 伝票一覧
'*
'*  ソース名      : clsSearchBus.vb
'*　説明          : 検索（1:一覧 2:伝票 CSV 3:値札 CSV）
'******************************************************************************
''' <summary>検索ビジネスクラス</summary>
Public Class clsSearchBus
    Inherits OBDATEC.FW.MVCCommon.clsBaseBus(Of clsMainModel)
    Implements OBDATEC.GV.C10130.ICSVOutput

    ''' <summary>検索の種類</summary>
    Private ReadOnly mintSearchType As Integer

    ''' <summary>コンストラクタ</summary>
    ''' <param name="poModel">モデル</param>
    ''' <param name="pintSearchType">1:一覧 2:伝票 CSV 3:値札 CSV</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal pintSearchType As Integer)
        ' The base class receives the model; the search type chooses which table CsSeveralAction
        ' fills.
        MyBase.New(poModel)
        ' Types other than 1, 2 and 3 match no case and leave the model unchanged.
        mintSearchType = pintSearchType
    End Sub

    ''' <summary>検索してモデルに設定する（1:DenpyouList 2,3:CsvData）</summary>
    Protected Overrides Sub CsSeveralAction()
        Select Case mintSearchType
            Case 1
                Dim udtList As New dsDao.実績ヘダーDataTable
                ' The list is filtered by status, company, supplier, the date column named in
                ' DateType, the date range and the slip number.
                Call New dsDaoTableAdapters.実績ヘダーTableAdapter().Fill(udtList, moModel.Status, moModel.CompanyGln, moModel.ShiireKigyouGln, _
                                                                         moModel.DateType, moModel.FromDate, moModel.EndDate, moModel.DenpyouNo)
                '選択は未選択（False）で表示する
                For Each udrRow As dsDao.実績ヘダーRow In udtList
                    ' Every row's 選択 is set to False, so none is left null and each check box
                    ' starts cleared.
                    udrRow.選択 = False
                Next
                ' AcceptChanges makes the reset selections count as unchanged, not as pending
                ' edits.
                udtList.AcceptChanges()
                moModel.DenpyouList = udtList
            Case 2
                Dim udtCsv As New dsDao.実績CsvDataTable
                ' The slip CSV is limited to the selected slips through the quoted number list.
                Call New dsDaoTableAdapters.実績CsvTableAdapter().Fill(udtCsv, moModel.Status, moModel.CompanyGln, moModel.ShiireKigyouGln, PfGetDenpyouNoList())
                moModel.CsvData = udtCsv
            Case 3
                Dim udtCsv As New dsDao.値札CsvDataTable
                ' The price-tag CSV uses the same filters and the same selected-slip list.
                Call New dsDaoTableAdapters.値札CsvTableAdapter().Fill(udtCsv, moModel.Status, moModel.CompanyGln, moModel.ShiireKigyouGln, PfGetDenpyouNoList())
                moModel.CsvData = udtCsv
        End Select
    End Sub

    ''' <summary>CSV に出力する表</summary>
    Public Function GetCSVData() As DataTable Implements OBDATEC.GV.C10130.ICSVOutput.GetCSVData
        ' This returns whatever the last type 2 or 3 search stored, or Nothing if none has run.
        Return moModel.CsvData
    End Function

    ''' <summary>選択した伝票番号の一覧（'で囲み、カンマ区切り）</summary>
    Private Function PfGetDenpyouNoList() As String
        ' Each number is wrapped in single quotes with inner quotes doubled. For example, A1 and
        ' O'B become 'A1','O''B'. An empty selection gives an empty string.
        Return String.Join(",", moModel.GetSelectedDenpyouNo().ConvertAll(Function(s) "'" & s.Replace("'", "''") & "'"))
    End Function

End Class
