Imports System.Data.OleDb
Imports OBDATEC.FW.CommonProc
Imports Xunit

''' <summary>
''' 030 clsCommonUtil.Cf_納品提案番号取得 issuing proposal numbers through ADODB on a fresh database.
''' </summary>
Public Class SlipNumberTests

    Public Sub New()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業コード, 仕入企業事業所コード) VALUES ('4999999999991', '4999999999992', '123456', '77')")
        TestDb.Execute("INSERT INTO 百貨店企業マスタ (百貨店企業ＧＬＮ, 納品提案開始番号, 納品提案終了番号) VALUES ('4900000000009', '8', '10')")
    End Sub

    <Fact>
    Public Sub ProposalNumbersAreConsecutiveAndWrapAtTheEndOfTheRange()
        Dim issued As New List(Of String)
        For i As Integer = 1 To 4
            issued.Add(clsCommonUtil.Cf_納品提案番号取得("4900000000009"))
        Next
        ' A store with no special form gets the office code + the 5-digit number; after the end number the start comes again.
        Assert.Equal({"7700008", "7700009", "7700010", "7700008"}, issued.ToArray())
        Dim t As DataTable = TestDb.Query("SELECT 伝票番号, 番号区分 FROM 伝票番号発番テーブル WHERE 仕入企業事業所コード = ?", "77")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(8, t.Rows(0)("伝票番号"))
        Assert.Equal("1", t.Rows(0)("番号区分"))
    End Sub

    <Fact>
    Public Sub NumberIsIssuedInsideAnotherConnectionsOpenTransaction()
        ' 034 (納品提案CSV取込) inserts 実績ヘダー in an OleDb transaction and issues each number through its own
        ' ADODB connection before committing; Jet locks rows, so neither waits on the other.
        Using cn As New OleDbConnection(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())
            cn.Open()
            Dim tr As OleDbTransaction = cn.BeginTransaction
            For i As Integer = 1 To 2
                Dim no As String = clsCommonUtil.Cf_納品提案番号取得("4900000000009")
                Dim cmd As New OleDbCommand("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号) VALUES (@DeptGln , '4999999999991', @No )", cn, tr)
                cmd.Parameters.Add(New OleDbParameter("@DeptGln", GetType(String)))
                cmd.Parameters.Add(New OleDbParameter("@No", GetType(String)))
                cmd.Parameters(0).Value = "4900000000009"
                cmd.Parameters(1).Value = no
                cmd.ExecuteNonQuery()
            Next
            tr.Commit()
        End Using
        Dim t As DataTable = TestDb.Query("SELECT 伝票番号 FROM 実績ヘダー ORDER BY 伝票番号")
        Assert.Equal({"7700008", "7700009"}, t.AsEnumerable().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

End Class
