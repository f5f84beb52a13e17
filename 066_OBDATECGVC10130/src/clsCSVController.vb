Imports System.IO
Imports System.Text

'******************************************************************************
'*  処理名        : CSV出力
'*
'*  ソース名      : clsCSVController.vb
'*　説明          : 検索バスの結果を、利用者が選んだ CSV ファイルに保存する
'******************************************************************************
''' <summary>
''' CSV出力コントローラ
''' </summary>
Public Class clsCSVController

#Region "定数"
    ''' <summary>CSV の文字コード</summary>
    Private Const C_文字コード As String = "Shift_JIS"
    ''' <summary>ファイルの種類</summary>
    Private Const C_フィルタ As String = "CSVファイル(*.csv)|*.csv|すべてのファイル(*.*)|*.*"
    ''' <summary>メッセージのタイトル</summary>
    Private Const C_タイトル As String = "CSV出力"
#End Region

#Region "公開処理"
    ''' <summary>
    ''' バスを実行し、結果を利用者が選んだファイルに CSV で保存する
    ''' </summary>
    ''' <param name="poBus">CSV 出力データを作る検索バス（ICSVOutput）</param>
    ''' <remarks>該当データがないときは rE1040 を出して保存しない。保存先の選択を取り消したときは何もしない</remarks>
    Public Sub CsSaveProc(ByVal poBus As OBDATEC.FW.MVCCommon.clsBase)
        ' The bus must run before GetCSVData, which returns what the run produced; a bus that is
        ' not ICSVOutput fails at the DirectCast.
        poBus.CsActionBus()
        Dim odtCsv As DataTable = DirectCast(poBus, ICSVOutput).GetCSVData()
        ' Nothing or zero rows shows rE1040 and returns before any dialog opens.
        If odtCsv Is Nothing OrElse odtCsv.Rows.Count = 0 Then
            MessageBox.Show("rE1040：該当レコードが存在しません。", C_タイトル, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Using oDialog As New SaveFileDialog
            oDialog.Filter = C_フィルタ
            ' Proposes a fourteen-digit timestamp name with the .csv extension.
            oDialog.FileName = Now.ToString("yyyyMMddHHmmss") & ".csv"
            oDialog.OverwritePrompt = True
            ' Cancel or close leaves no file and skips the completion message.
            If oDialog.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If
            CsWriteCsv(odtCsv, oDialog.FileName)
        End Using

        ' Reached only after CsWriteCsv returned; a write failure propagates to the caller without
        ' this message.
        MessageBox.Show("rI1005：CSV出力が終了しました。", C_タイトル, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' 表を CSV ファイルに書く（1行目は列名、値は " で囲む）
    ''' </summary>
    ''' <param name="podtCsv">出力する表</param>
    ''' <param name="psPath">ファイル名</param>
    Public Sub CsWriteCsv(ByVal podtCsv As DataTable, ByVal psPath As String)
        ' False overwrites an existing file instead of appending; overwriting was already
        ' confirmed in the dialog.
        Using oWriter As New StreamWriter(psPath, False, Encoding.GetEncoding(C_文字コード))
            Dim lstVal As New List(Of String)
            For Each oCol As DataColumn In podtCsv.Columns
                lstVal.Add(PfQuote(oCol.ColumnName))
            Next
            oWriter.WriteLine(String.Join(",", lstVal))
            For Each oRow As DataRow In podtCsv.Rows
                ' Reading fields of a deleted row throws, so such rows are skipped rather than
                ' written.
                If oRow.RowState = DataRowState.Deleted Then Continue For
                lstVal.Clear()
                For Each oCol As DataColumn In podtCsv.Columns
                    ' The list is cleared and reused for each row, so every line has one quoted
                    ' value per column.
                    lstVal.Add(PfQuote(PfFormat(oRow(oCol))))
                Next
                oWriter.WriteLine(String.Join(",", lstVal))
            Next
        End Using
    End Sub
#End Region

#Region "内部処理"
    ''' <summary>値の文字列（日付は yyyy/MM/dd、時刻があれば時刻も）</summary>
    Private Shared Function PfFormat(ByVal poVal As Object) As String
        If poVal Is Nothing OrElse IsDBNull(poVal) Then Return String.Empty
        If TypeOf poVal Is Date Then
            Dim dtVal As Date = CDate(poVal)
            ' A value at exactly midnight prints as date only; any other time adds HH:mm:ss,
            ' dropping milliseconds.
            If dtVal.TimeOfDay = TimeSpan.Zero Then Return dtVal.ToString("yyyy/MM/dd")
            Return dtVal.ToString("yyyy/MM/dd HH:mm:ss")
        End If
        ' Other types use their own ToString, so numbers follow the current culture's format.
        Return poVal.ToString()
    End Function

    ''' <summary>" で囲む（中の " は二重にする）</summary>
    Private Shared Function PfQuote(ByVal psVal As String) As String
        ' Example: ab"c becomes "ab""c"; every value is quoted, and an empty one becomes "".
        Return """" & psVal.Replace("""", """""") & """"
    End Function
#End Region

End Class
