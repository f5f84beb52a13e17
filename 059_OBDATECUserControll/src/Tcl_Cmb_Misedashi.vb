''' <summary>
''' 店出場所コンボボックスセル。渡された店出場所の一覧のうち、一つの店舗の店出場所を一覧にする（先頭は空行）。
''' </summary>
Public Class Tcl_Cmb_Misedashi
    Inherits GrapeCity.Win.MultiRow.ComboBoxCell

    ''' <summary>
    ''' 選択中の店出場所名称
    ''' </summary>
    Public ReadOnly Property SelectedMiseNm() As String
        Get
            ' Before Init has bound a list there is nothing to look up, so the name is empty.
            If Me.DataSource Is Nothing Then Return String.Empty
            ' The cast holds because Init always binds a 店出場所マスタDataTable. Value is the 店出場所コード
            ' because Init sets that column as ValueMember.
            Return CType(Me.DataSource, dsDao.店出場所マスタDataTable).GetAttr(Me.Value, "店出場所名称")
        End Get
    End Property

    ''' <summary>
    ''' 一覧を設定する
    ''' </summary>
    ''' <param name="pdtMisedashi">企業の店出場所</param>
    ''' <param name="psDeptCd">百貨店企業ＧＬＮ</param>
    ''' <param name="psTenpoCd">百貨店店舗ＧＬＮ</param>
    Public Sub Init(ByVal pdtMisedashi As dsDao.店出場所マスタDataTable, ByVal psDeptCd As String, ByVal psTenpoCd As String)
        ' Matching rows are copied into a new table with ImportRow, so the caller's table is not
        ' changed by the filtering or by the blank row.
        Dim loTable As New dsDao.店出場所マスタDataTable

        '店舗の行に絞る
        If pdtMisedashi IsNot Nothing Then
            For Each loMstRow As dsDao.店出場所マスタRow In pdtMisedashi
                ' Both GLNs must match, so a row for the same company but another store is
                ' dropped. If pdtMisedashi is Nothing, the list holds only the blank row.
                If loMstRow.百貨店企業ＧＬＮ = psDeptCd AndAlso loMstRow.百貨店店舗ＧＬＮ = psTenpoCd Then
                    loTable.ImportRow(loMstRow)
                End If
            Next
        End If

        '未選択行を追加
        Dim loRow As dsDao.店出場所マスタRow = loTable.New店出場所マスタRow
        loRow.百貨店企業ＧＬＮ = String.Empty
        loRow.百貨店店舗ＧＬＮ = String.Empty
        loRow.店出場所コード = String.Empty
        loRow.店出場所名称 = String.Empty
        loRow.リスト表示用 = String.Empty
        ' The blank row goes at index 0 so it is the first entry. Its empty code is the value that
        ' means nothing is selected.
        loTable.Rows.InsertAt(loRow, 0)

        Me.DataSource = loTable
        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "店出場所コード"
    End Sub

    ''' <summary>
    ''' リストに無い値の場合、表示値を空にする
    ''' </summary>
    Protected Overrides Sub OnCellFormatting(ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs)
        If Me.DataSource IsNot Nothing And e.Value IsNot Nothing Then
            ' The filter is set on the view of a copy, so the bound table's own default view is
            ' never filtered and the dropdown keeps all its entries.
            Dim loView As DataView = CType(Me.DataSource, DataTable).Copy.DefaultView
            ' For example, with value "01" the filter is 店出場所コード = '01'. No match means the stored
            ' code is not in this store's list, so the cell shows blank.
            loView.RowFilter = String.Format("{0} = '{1}'", Me.ValueMember, e.Value.ToString)
            If loView.Count = 0 Then
                e.Value = String.Empty
            End If
            MyBase.OnCellFormatting(e)
        End If
    End Sub
End Class
