Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 仕入計上照会（伝票一覧） 検索
''' </summary>
''' <remarks>
''' 1:検索（条件に合う仕入計上伝票ヘダーの一覧）
''' 2:CSV出力（一覧で選択された伝票の明細・商品明細。品別番号の見出しは部課の品別名称）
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
                PsGetDenpyoList()
            Case 2
                PsGetCsvData()
        End Select
    End Sub

    ''' <summary>CSV出力データ</summary>
    Public Function GetCSVData() As DataTable Implements OBDATEC.GV.C10130.ICSVOutput.GetCSVData
        ' Returns whatever the last CSV run stored; this is Nothing if mode 2 has not run on this
        ' model.
        Return moModel.CsvData
    End Function

    ''' <summary>
    ''' 条件に合う伝票の一覧を読む
    ''' </summary>
    Private Sub PsGetDenpyoList()
        Dim loList As New dsDao.仕入計上照会_伝票一覧DataTable
        Dim loTa As New dsDaoTableAdapters.仕入計上照会_伝票一覧TableAdapter
        ' The dates go through PfDateText, so separator-only input reaches the query as an empty
        ' string. The two numbers are trimmed, while DeptGLN, TenpoGLN and SirToriKbn are passed
        ' as stored.
        loTa.Fill(loList, moModel.DeptGLN, moModel.TenpoGLN, _
                  clsCheckBus.PfDateText(moModel.Keijobi1), clsCheckBus.PfDateText(moModel.Keijobi2), _
                  moModel.DenpyoNo.Trim(), moModel.HattyuNo.Trim(), moModel.SirToriKbn)
        ' Accepted so the list starts with no pending changes.
        loList.AcceptChanges()

        moModel.DenpyoList = loList
    End Sub

    ''' <summary>
    ''' 一覧で選択された伝票の明細を CSV 出力データにする
    ''' </summary>
    Private Sub PsGetCsvData()
        Dim loTarget As New dsDao.仕入計上照会_伝票一覧DataTable
        ' Iterating needs DenpyoList to be non-Nothing; clsCheckBus mode 2 rejects a Nothing or
        ' empty list before this runs.
        For Each loRow As dsDao.仕入計上照会_伝票一覧Row In moModel.DenpyoList
            If loRow.RowState = DataRowState.Deleted Then Continue For
            ' A NULL 選択 counts as not selected, matching the "選択 = True" filter used in the check.
            If Not loRow.Is選択Null AndAlso loRow.選択 Then
                ' ImportRow copies the row into the separate loTarget table, leaving DenpyoList
                ' unchanged.
                loTarget.ImportRow(loRow)
            End If
        Next

        Dim loCsv As New dsDao.仕入計上照会CsvDataTable
        Dim loTa As New dsDaoTableAdapters.仕入計上照会CsvTableAdapter
        ' Fill receives the whole table of selected headers rather than single key values.
        loTa.Fill(loCsv, loTarget)

        '品別番号の見出しは部課の品別名称
        If Not String.IsNullOrEmpty(moModel.HinbanName) AndAlso Not loCsv.Columns.Contains(moModel.HinbanName) Then
            ' Renamed only when a name is set and no column already has it, since a duplicate
            ' column name would make the rename throw. For example, a HinbanName of 品種 makes the
            ' CSV column 品種 instead of 品別番号.
            loCsv.品別番号Column.ColumnName = moModel.HinbanName
        End If

        ' Stored on the model for GetCSVData to hand out.
        moModel.CsvData = loCsv
    End Sub

End Class
