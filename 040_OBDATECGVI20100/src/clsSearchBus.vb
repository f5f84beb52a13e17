Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 支払案内照会 検索
''' </summary>
''' <remarks>
''' 1:検索（支払案内ヘダー・事業者登録番号・支払案内明細）
''' 2:CSV出力（法人・計上店舗・明細をつないだ行）
''' </remarks>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)
    Implements OBDATEC.GV.C10130.ICSVOutput

    ''' <summary>処理種別（1:検索 2:CSV出力）</summary>
    Private miMode As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="piMode">1:検索 2:CSV出力</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal piMode As Integer)
        ' Mode 1 fills HeaderData and MeisaiData, mode 2 fills only CsvData, and any other value
        ' reads nothing.
        MyBase.New(poModel)
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        Select Case miMode
            Case 1
                PsGetShiharai()
            Case 2
                Dim loCsv As New dsDao.支払案内照会CsvDataTable
                ' The data is filled into a fresh table and only then assigned, so CsvData is
                ' replaced rather than added to.
                Call New dsDaoTableAdapters.支払案内照会CsvTableAdapter().Fill(loCsv, moModel.DeptGLN, moModel.CorpGLN, moModel.CutoffDate, moModel.TenpoGLN)
                moModel.CsvData = loCsv
        End Select
    End Sub

    ''' <summary>CSV出力データ</summary>
    Public Function GetCSVData() As DataTable Implements OBDATEC.GV.C10130.ICSVOutput.GetCSVData
        ' This returns the model's CsvData as it stands, which is Nothing until a mode 2 run has
        ' filled it.
        Return moModel.CsvData
    End Function

    ''' <summary>
    ''' 支払案内のヘダー（事業者登録番号を添える）と明細を読む
    ''' </summary>
    Private Sub PsGetShiharai()
        Dim loHeaderTa As New dsDaoTableAdapters.支払案内ヘダー_法人TableAdapter
        Dim loHeader As New dsDao.支払案内ヘダー_法人DataTable
        ' The header is filled without TenpoGLN, while the registration numbers and the meisai
        ' below are read with it.
        loHeaderTa.Fill(loHeader, moModel.DeptGLN, moModel.CorpGLN, moModel.CutoffDate)

        Dim lsNo1 As String = String.Empty
        Dim lsNo2 As String = String.Empty
        ' The single pair read here is written into every header row, so all header rows show the
        ' same two numbers.
        loHeaderTa.Get_事業者登録番号情報(moModel.DeptGLN, moModel.CorpGLN, moModel.CutoffDate, moModel.TenpoGLN, lsNo1, lsNo2)
        ' These columns are added after Fill. Columns.Add throws if a column with that name
        ' already exists.
        loHeader.Columns.Add("事業者登録番号１", GetType(String))
        loHeader.Columns.Add("事業者登録番号２", GetType(String))
        For Each loRow As DataRow In loHeader.Rows
            loRow("事業者登録番号１") = lsNo1
            loRow("事業者登録番号２") = lsNo2
        Next
        ' Accepting here keeps the copied numbers from showing as pending edits on the header
        ' rows.
        loHeader.AcceptChanges()

        Dim loMeisai As New dsDao.支払案内明細DataTable
        Call New dsDaoTableAdapters.支払案内明細TableAdapter().Fill(loMeisai, moModel.DeptGLN, moModel.CorpGLN, moModel.CutoffDate, moModel.TenpoGLN)
        ' Right after Fill every row becomes Unchanged, so a later edit to 確認 marks only that row
        ' Modified. GetChangedMeisai and the update step depend on that state.
        loMeisai.AcceptChanges()

        ' Both tables are assigned only after every read has succeeded, so a failure partway
        ' through leaves the model's previous tables in place.
        moModel.HeaderData = loHeader
        moModel.MeisaiData = loMeisai
    End Sub

End Class
