Imports System.Drawing.Printing

'******************************************************************************
'*  処理名        : 明細書発行
'*
'*  ソース名      : frmMain.vb
'*　説明          : 伝票一覧（B20100）で選んだ伝票の明細を表示し、明細書として印刷する
'******************************************************************************
Public Class frmMain

#Region "変数"
    ''' <summary>明細書を発行する伝票</summary>
    Private mData As OBDATEC.FW.SystemInfo.clsSystemStructure.仕入伝票_出荷明細発行
    ''' <summary>表示・印刷する明細</summary>
    Private mdtMeisai As DataTable
    ''' <summary>印刷中の行</summary>
    Private mintPrintRow As Integer
    ''' <summary>印刷する列（列名, 幅）</summary>
    Private ReadOnly mPrintCols As String() = {"伝票番号", "行", "型番", "商品名", "カラー/サイズ", "ＪＡＮ", "数量", "原単価", "原価金額"}
    ''' <summary>
    ''' Widths in 1/100 inch, one per mPrintCols entry in the same order, so both arrays must change
    ''' together.
    ''' </summary>
    Private ReadOnly mPrintWidths As Integer() = {100, 30, 90, 170, 90, 100, 50, 60, 70}
#End Region

#Region "プロパティ"
    ''' <summary>表示中の明細</summary>
    Public ReadOnly Property MeisaiData() As DataTable
        Get
            Return mdtMeisai
        End Get
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>コンストラクタ</summary>
    ''' <param name="data">伝票番号、仕入企業ＧＬＮ、百貨店企業ＧＬＮ、送信ステータス</param>
    Public Sub New(ByVal data As OBDATEC.FW.SystemInfo.clsSystemStructure.仕入伝票_出荷明細発行)
        InitializeComponent()
        mData = data
        setTitle("明細書発行")
    End Sub
#End Region

#Region "イベント"
    ''' <summary>フォームロード：伝票の明細を表示する</summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            mdtMeisai = PfGetMeisai()
            Dgv_Meisai.DataSource = mdtMeisai
            Lbl_Count.Text = "明細 " & mdtMeisai.Rows.Count.ToString & " 行"
            ' With no detail rows the print button is disabled.
            Btn_Print.Enabled = (mdtMeisai.Rows.Count > 0)
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>印刷ボタン：明細書を既定のプリンタに印刷する</summary>
    Private Sub Btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Print.Click
        Try
            Call WriteBtnPushLog(sender, False)
            If CsShowQuestionMessage("rQ1003：印刷します。よろしいですか？", String.Empty) = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            Using oDoc As New PrintDocument
                oDoc.DocumentName = Me.Text
                AddHandler oDoc.PrintPage, AddressOf PsPrintPage
                ' PsPrintPage advances this across pages, so it must be reset before every print
                ' or a second print would start past the last row.
                mintPrintRow = 0
                ' Print raises PrintPage repeatedly for as long as the handler sets HasMorePages.
                oDoc.Print()
            End Using
        Catch ex As Exception
            Call CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region

#Region "処理"
    ''' <summary>
    ''' 伝票の明細を読み込む（数量は送信ステータスの数量：1,2 納品提案 3 発注 4 出荷 5 受入確定）
    ''' </summary>
    Private Function PfGetMeisai() As DataTable
        Dim strSuryo As String
        ' Status 3 and any value other than 1, 2, 4 or 5 read 発注数量.
        Select Case mData.送信ステータス
            Case 1, 2
                strSuryo = "納品提案数量"
            Case 4
                strSuryo = "出荷数量"
            Case 5
                strSuryo = "納品受入確定数量"
            Case Else
                strSuryo = "発注数量"
        End Select

        Dim lstNo As New List(Of String)
        If mData.伝票番号 IsNot Nothing Then lstNo.AddRange(mData.伝票番号)
        Dim odt As New DataTable
        ' No slip numbers returns an empty table without querying, since IN () would not be valid
        ' SQL.
        If lstNo.Count = 0 Then Return odt

        ' strSuryo goes into the SQL text rather than a parameter, but it is always one of the
        ' four fixed column names above; one ? is added per slip number.
        Dim strSql As String = "SELECT 伝票番号, 伝票行番号 AS 行, 取引先型番 AS 型番, 商品名称 AS 商品名," & _
                               " カラー名称 & '/' & サイズ名称 AS [カラー/サイズ], [商品コード_ＧＴＩＮ] AS ＪＡＮ," & _
                               " " & strSuryo & " AS 数量, 原単価税抜 AS 原単価, " & strSuryo & " * 原単価税抜 AS 原価金額" & _
                               " FROM 実績明細 WHERE 百貨店企業ＧＬＮ = ? AND 仕入企業ＧＬＮ = ?" & _
                               " AND 伝票番号 IN (" & String.Join(",", lstNo.ConvertAll(Function(s) "?")) & ")" & _
                               " ORDER BY 伝票番号, 伝票行番号"
        Using oCn As New System.Data.OleDb.OleDbConnection(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
            Dim oAdapter As New System.Data.OleDb.OleDbDataAdapter(strSql, oCn)
            ' OleDb parameters bind by position, not name, so they must be added in the order of
            ' the ? markers: 百貨店 GLN, 仕入 GLN, then the slip numbers.
            oAdapter.SelectCommand.Parameters.AddWithValue("p0", mData.百貨店企業ＧＬＮ)
            oAdapter.SelectCommand.Parameters.AddWithValue("p1", mData.仕入企業ＧＬＮ)
            For intIdx As Integer = 0 To lstNo.Count - 1
                oAdapter.SelectCommand.Parameters.AddWithValue("p" & (intIdx + 2).ToString, lstNo(intIdx))
            Next
            ' Fill opens and closes the connection itself.
            oAdapter.Fill(odt)
        End Using
        Return odt
    End Function

    ''' <summary>1ページ分を印刷する（見出しと、入るだけの明細行）</summary>
    ''' <remarks>
    ''' 文字は伝票印刷（B20130）の PutStr で置く（桁 2.535mm・行 4.22mm の点に書く。Mono の印刷面は
    ''' 枠に書いた文字を出さないが、点に書いた文字は出す）。上下の余白（1/100 インチ）は行に直す。
    ''' 列の幅の計（7.6 インチ）は左右の余白の内に入らないので、伝票と同じ左端（2 桁目）から置く
    ''' </remarks>
    Private Sub PsPrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Const sngLine As Single = 1.25F
        Dim oPrinter As New OBDATEC.GV.B20130.clsDenpyoPrinter()
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        ' Margins come in 1/100 inch; ×0.254 gives mm and ÷4.22 gives rows. Example: a top margin
        ' of 100 is 25.4 mm, about 6.02 rows, so printing starts near row 7.02.
        Dim sngY As Single = e.MarginBounds.Top * 0.254F / 4.22F + 1
        Dim sngBottom As Single = e.MarginBounds.Bottom * 0.254F / 4.22F + 1
        oPrinter.PutStr(e.Graphics, 2, sngY, Me.Text & "　" & mData.百貨店企業ＧＬＮ, 1, 0, 9)
        sngY += sngLine * 2
        PsPrintLine(e, oPrinter, sngY, Function(i) mPrintCols(i))
        sngY += sngLine
        ' A row prints only if its full line height still fits above the bottom row; the rest wait
        ' for the next page.
        While mintPrintRow < mdtMeisai.Rows.Count AndAlso sngY + sngLine <= sngBottom
            Dim oRow As DataRow = mdtMeisai.Rows(mintPrintRow)
            PsPrintLine(e, oPrinter, sngY, Function(i) oRow(mPrintCols(i)).ToString)
            sngY += sngLine
            mintPrintRow += 1
        End While
        ' mintPrintRow keeps its value between calls, so the next page continues from the first
        ' unprinted row.
        e.HasMorePages = (mintPrintRow < mdtMeisai.Rows.Count)
    End Sub

    ''' <summary>1行を列の幅で印刷する（列に入らない文字は印刷しない。9pt の半角は 1.5875mm、全角はその 2 倍）</summary>
    Private Sub PsPrintLine(ByVal e As PrintPageEventArgs, ByVal oPrinter As OBDATEC.GV.B20130.clsDenpyoPrinter, ByVal sngY As Single, ByVal oText As Func(Of Integer, String))
        Dim sngX As Single = 2
        Dim oSjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        For intIdx As Integer = 0 To mPrintCols.Length - 1
            Dim strText As String = oText(intIdx)
            ' Width in half-width characters: for 商品名, 170 × 0.254 = 43.18 mm ÷ 1.5875 = 27.2,
            ' floored to 27 Shift_JIS bytes, so at most 13 full-width characters.
            While oSjis.GetByteCount(strText) > Math.Floor(mPrintWidths(intIdx) * 0.254 / 1.5875)
                ' Drops one character from the end per pass until it fits; an empty string ends
                ' the loop at 0 bytes.
                strText = strText.Substring(0, strText.Length - 1)
            End While
            oPrinter.PutStr(e.Graphics, sngX, sngY, strText, 1, 0, 9)
            ' Advances by the column width in PutStr columns, e.g. 100 → 25.4 mm ÷ 2.535 ≈ 10.02
            ' columns.
            sngX += mPrintWidths(intIdx) * 0.254F / 2.535F
        Next
    End Sub
#End Region

End Class
