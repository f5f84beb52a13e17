Imports System.IO

''' <summary>
''' Data for the confirm-and-send tests (B90100, B90110, M90100): a fresh database with the supplier
''' company and the department store, and a fresh BizX client home (stand-in) whose one party P0001 is
''' the store GLN 4918711330001. A send to another store GLN finds no party and fails.
''' </summary>
Friend NotInheritable Class SendData

    Public Const Dept As String = "4918711330001"
    Public Const UnknownDept As String = "4900000000009"
    Public Const Shiire As String = "4500000000001"

    Private Sub New()
    End Sub

    ''' <summary>Fresh database and client home; the supplier (office code 01) and both stores, with the given version columns set.</summary>
    Public Shared Sub Fresh(ByVal ParamArray psVersionColumns() As String)
        TestDb.Fresh()
        BizXTestHome.Prepare()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業コード, 仕入企業名称, 仕入企業事業所コード) VALUES (?, ?, '123456', '仕入企業', '01')", Shiire, Shiire)
        For Each strGln As String In {Dept, UnknownDept}
            TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 百貨店企業コード, 百貨店企業名, 伝票形式, 伝票最大行数, 伝票行集約方法, 納品提案開始番号, 納品提案終了番号) VALUES (?, '001', '百貨店', '01', 6, '', '1', '99999')", strGln)
            For Each strCol As String In psVersionColumns
                TestDb.Execute("UPDATE 百貨店企業マスタ SET " & strCol & " = '1.3' WHERE 百貨店企業ＧＬＮ = ?", strGln)
            Next
        Next
    End Sub

    ''' <summary>A slip at the given status and 仕入区分 with two lines (quantities 3 and 2).</summary>
    Public Shared Sub AddSlip(ByVal psGln As String, ByVal psNo As String, ByVal piStatus As Integer, ByVal psSiireKbn As String)
        TestDb.Execute("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 百貨店企業名, 送受信ステータス, ダラー単品区分, 納品提案番号, 発注伝票番号, 仕入区分, 納入提案日, 発注希望日, 納入指定日, 税区分, 税率) VALUES (?, ?, ?, '百貨店', ?, 'J', ?, ?, ?, ?, ?, ?, '1', 10)",
                       psGln, Shiire, psNo, piStatus, "T" & psNo, "H" & psNo, psSiireKbn, #12/1/2026#, #12/3/2026#, #12/10/2026#)
        For i As Integer = 1 To 2
            TestDb.Execute("INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号, 取引先型番, 商品名称, [商品コード_ＧＴＩＮ], 原単価税抜, 小売指示売単価税抜, 納品提案数量, 発注数量, 出荷数量, 発注伝票行番号) VALUES (?, ?, ?, ?, ?, ?, ?, 100, 200, ?, ?, ?, ?)",
                           psGln, Shiire, psNo, i, "K" & i, "商品" & i, "490000000000" & i, 4 - i, 4 - i, 4 - i, i)
        Next
    End Sub

    ''' <summary>The send folder (システム設定 送受信/送信フォルダ).</summary>
    Public Shared Function SendFolder() As String
        Return OBDATEC.FW.SystemInfo.clsAppConfig.Getシステム設定("送受信", "送信フォルダ").Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    ''' <summary>Runs a send, answering its message boxes; returns their texts.</summary>
    Public Shared Function Run(ByVal poSend As Action) As List(Of String)
        Dim oTexts As New List(Of String)
        Using a1 As New MessageBoxAnswerer("確定送信完了"), a2 As New MessageBoxAnswerer("送信エラー"),
              a3 As New MessageBoxAnswerer("確定完了"), a4 As New MessageBoxAnswerer("frmProgress")
            poSend()
            For Each a As MessageBoxAnswerer In {a1, a2, a3, a4}
                oTexts.AddRange(a.Texts)
            Next
        End Using
        Return oTexts
    End Function

    ''' <summary>The CSV files the send wrote (the agent keeps a sent CSV in the send folder's bkup).</summary>
    Public Shared Function WrittenCsv() As String()
        Dim strBkup As String = Path.Combine(SendFolder(), "bkup")
        Dim oFiles As New List(Of String)(Directory.GetFiles(SendFolder(), "*.CSV"))
        If Directory.Exists(strBkup) Then oFiles.AddRange(Directory.GetFiles(strBkup, "*.CSV"))
        Return oFiles.ToArray()
    End Function

    ''' <summary>The fields of a CSV line (quoted, comma separated).</summary>
    Public Shared Function Fields(ByVal psLine As String) As String()
        Using oParser As New Microsoft.VisualBasic.FileIO.TextFieldParser(New StringReader(psLine))
            oParser.SetDelimiters(",")
            oParser.HasFieldsEnclosedInQuotes = True
            Return oParser.ReadFields()
        End Using
    End Function

    Public Shared Function OutOk() As String()
        Return Directory.GetFiles(Path.Combine(BizXTestHome.DataDir, "outok"))
    End Function

End Class
