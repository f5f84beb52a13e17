Imports OBDATEC.FW.CommonProc

''' <summary>
''' 店舗コンボボックスセル。企業の店舗（百貨店情報マスタ）のうち、指定した店舗を一覧にする（先頭は空行）。
''' </summary>
Public Class Tcl_Cmb_Tenpo
    Inherits GrapeCity.Win.MultiRow.ComboBoxCell

    ''' <summary>
    ''' 一覧を設定する
    ''' </summary>
    ''' <param name="psDeptCd">百貨店企業ＧＬＮ</param>
    ''' <param name="plstTenpo">一覧にする百貨店店舗ＧＬＮ</param>
    Public Sub Init(ByVal psDeptCd As String, ByVal plstTenpo As List(Of String))
        Dim loTable As New dsDao.百貨店情報マスタDataTable
        Dim loTA As New dsDaoTableAdapters.百貨店情報マスタTableAdapter

        ' With an empty company GLN nothing is loaded, and the list ends up with only the blank
        ' row.
        If String.IsNullOrEmpty(psDeptCd) = False Then
            loTA.Fill(loTable, psDeptCd)
        End If

        '指定の店舗に絞る
        For Each loRow As dsDao.百貨店情報マスタRow In loTable.Select()
            ' A Nothing list removes every row. A list holding only store "A" keeps just the rows
            ' whose 百貨店店舗ＧＬＮ is "A".
            If plstTenpo Is Nothing OrElse plstTenpo.Contains(loRow.百貨店店舗ＧＬＮ) = False Then
                loTable.Rows.Remove(loRow)
            End If
        Next

        '未選択行を追加
        Dim lRow As dsDao.百貨店情報マスタRow = loTable.New百貨店情報マスタRow
        lRow.百貨店企業ＧＬＮ = String.Empty
        lRow.百貨店店舗ＧＬＮ = String.Empty
        lRow.百貨店店舗名 = String.Empty
        lRow.リスト表示用 = String.Empty
        ' The blank row is put at the top, and its empty store GLN is the "not selected" value.
        loTable.Rows.InsertAt(lRow, 0)

        Me.DataSource = loTable
        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "百貨店店舗ＧＬＮ"
        Call clsMultirowUtil.CsCmbSelectHissu(Me)
    End Sub

    ''' <summary>
    ''' リストに無い値の場合、表示値を空にする
    ''' </summary>
    Protected Overrides Sub OnCellFormatting(ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs)
        If Me.DataSource IsNot Nothing And e.Value IsNot Nothing Then
            ' The filter goes on a copy, so the bound list itself is never narrowed.
            Dim loView As DataView = CType(Me.DataSource, DataTable).Copy.DefaultView
            ' A DBNull value is not Nothing, and its ToString is empty, so it matches the blank
            ' row.
            loView.RowFilter = String.Format("{0} = '{1}'", Me.ValueMember, e.Value.ToString)
            If loView.Count = 0 Then
                e.Value = String.Empty
            End If
            MyBase.OnCellFormatting(e)
        End If
    End Sub
End Class
