Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 商品選択 検索
''' </summary>
''' <remarks>
''' 今の一覧で選択された行を集約テーブルに移してから、抽出条件で検索した結果を一覧にする。
''' 有効日は当日以前のものを対象とする。店舗・品別の組（SQLArg）で検索した場合、商品ごとに１行とする。
''' </remarks>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim loTbl As New dsDao.商品選択DataTable
        Dim loAdapter As New dsDaoTableAdapters.商品選択TableAdapter
        Dim lsJanTo As String = moModel.JanTo
        ' Today's date, as text, is passed to the adapter as the reference date.
        Dim lsKijunbi As String = Date.Today.ToString("yyyy/MM/dd")

        '前回の一覧で選択された商品を集約する
        moModel.CollectSelectedRows()

        'ＪＡＮ終了の指定が無い場合は開始のＪＡＮのみ
        If String.IsNullOrEmpty(lsJanTo) Then
            ' With no end JAN, the range runs from the start JAN to itself, so it matches one JAN.
            lsJanTo = moModel.JanFrom
        End If

        With moModel
            If .SQLArg Is Nothing Then
                loAdapter.Fill(loTbl, .Kataban, .JanFrom, lsJanTo, .Color, .Size, .Saibunrui, lsKijunbi, _
                               .DeptGln, .TenpoGln, .Hinbetsu, .SirKbn, .ZekKbn, .Zeiritu)
            Else
                loAdapter.Fill(loTbl, .Kataban, .JanFrom, lsJanTo, .Color, .Size, .Saibunrui, lsKijunbi, _
                               .DeptGln, .SQLArg, .SirKbn, .ZekKbn, .Zeiritu)
                '複数店舗の場合、どの店舗にも有る商品を先頭店舗の行で１行ずつ一覧にする（店舗ごとの行は選択時に引く）
                Dim loView As New dsDao.商品選択DataTable
                For Each loRow As dsDao.商品選択Row In loTbl
                    ' A product is kept, on its first-store row, only when its GTIN appears as
                    ' many times as there are store pairs. For example, with 3 pairs, a product
                    ' found in 2 stores is dropped.
                    If loRow.百貨店店舗ＧＬＮ = .SQLArg(0).百貨店店舗ＧＬＮ AndAlso _
                       loTbl.Select("商品コード_ＧＴＩＮ = '" & loRow.商品コード_ＧＴＩＮ & "'").Length = .SQLArg.Count Then
                        loView.ImportRow(loRow)
                    End If
                Next
                loTbl = loView
            End If
        End With

        ' The list replaces the previous one only after its ticked rows were collected above.
        moModel.ViewTbl = loTbl
    End Sub

End Class
