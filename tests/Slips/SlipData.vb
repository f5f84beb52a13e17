''' <summary>
''' Slips entered for the slip tests (B20100, B20110, B20120): one supplier in 企業情報マスタ and
''' slips in 実績ヘダー/実績明細 on the fresh test database.
''' </summary>
Friend NotInheritable Class SlipData

    Public Const Dept As String = "4900000000001"
    Public Const Shiire As String = "4500000000001"

    Private Sub New()
    End Sub

    ''' <summary>Fresh database with the supplier company registered.</summary>
    Public Shared Sub FreshWithCompany()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業名称) VALUES (?, ?, ?)", Shiire, Shiire, "仕入企業")
    End Sub

    ''' <summary>A slip at the given status, with order date, ordered quantities 10 and 5 (cost 100, price 200).</summary>
    Public Shared Sub AddSlip(ByVal psNo As String, ByVal piStatus As Integer, ByVal pdtHachu As Date)
        TestDb.Execute("INSERT INTO 実績ヘダー (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 百貨店企業名, 送受信ステータス, ダラー単品区分, 発注伝票番号, 発注日, 税区分, 税率, 発注伝票発注数量合計) VALUES (?, ?, ?, ?, ?, 'J', ?, ?, '1', 10, 15)",
                       Dept, Shiire, psNo, "百貨店", piStatus, "H" & psNo, pdtHachu)
        For i As Integer = 1 To 2
            TestDb.Execute("INSERT INTO 実績明細 (百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 伝票番号, 伝票行番号, 取引先型番, 商品名称, [商品コード_ＧＴＩＮ], 原単価税抜, 小売指示売単価税抜, 発注数量) VALUES (?, ?, ?, ?, ?, ?, ?, 100, 200, ?)",
                           Dept, Shiire, psNo, i, "K" & i, "商品" & i, "490000000000" & i, If(i = 1, 10, 5))
        Next
    End Sub

End Class
