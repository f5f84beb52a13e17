''' <summary>
''' サイズのコンボボックスセル。サイズマスタ全件を一覧にし、値は細分類コードとメーカーサイズコードの組
''' （細分類メーカーサイズコード）。選択中の行の他の列を返す。
''' </summary>
Public Class Tcl_Cmb_MSize
    Inherits GrapeCity.Win.MultiRow.ComboBoxCell

#Region "基本操作"
    ''' <summary>
    ''' サイズマスタのデータをセットする
    ''' </summary>
    Public Sub Initialize()
        ' Must run before the cell is used: it fills the list, and PfGetSelectedProperty returns
        ' an empty string until DataSource is set.
        Dim ltblSize As New dsDao.サイズマスタDataTable
        Dim ltblSizeTA As New dsDaoTableAdapters.サイズマスタTableAdapter

        ' データの取得
        ltblSizeTA.Fill(ltblSize)

        '未選択行を追加
        Dim lrowSize As dsDao.サイズマスタRow = ltblSize.NewサイズマスタRow
        lrowSize.細分類コード = String.Empty
        lrowSize.メーカーサイズコード = String.Empty
        lrowSize.細分類メーカーサイズコード = String.Empty
        lrowSize.サイズ名称 = String.Empty
        lrowSize.リスト表示用 = String.Empty
        ' Blank row at index 0 gives an empty combined code as the unselected entry.
        ltblSize.Rows.InsertAt(lrowSize, 0)

        Me.DataSource = ltblSize
        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "細分類メーカーサイズコード"
    End Sub

    ''' <summary>
    ''' リストに無い値の場合、表示値を空にする
    ''' </summary>
    Protected Overrides Sub OnCellFormatting(ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs)
        ' The filter runs on a copy's DefaultView so the bound table's own view is never filtered.
        ' Example: a cell value not present in the master gets zero matches and is shown blank.
        If Me.DataSource IsNot Nothing And e.Value IsNot Nothing Then
            Dim loView As DataView = CType(Me.DataSource, DataTable).Copy.DefaultView
            ' The filter compares the value column as text, so the value is wrapped in quotes.
            loView.RowFilter = String.Format("{0} = '{1}'", Me.ValueMember, e.Value.ToString)
            If loView.Count = 0 Then
                e.Value = String.Empty
            End If
            MyBase.OnCellFormatting(e)
        End If
    End Sub
#End Region

#Region "共有関数"
    ''' <summary>
    ''' 選択中のサイズのメーカーサイズコードをセットする
    ''' </summary>
    Public Shared Sub CsSetMkCode(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, ByVal poColumn As DataColumn, ByVal pstrCellNm As String)
        ' Each public helper names one size master column and leaves the row loop to CsSetAttr.
        CsSetAttr(poGrid, poColumn, pstrCellNm, "メーカーサイズコード")
    End Sub

    ''' <summary>
    ''' 選択中のサイズの共通サイズコードをセットする
    ''' </summary>
    Public Shared Sub CsSetComCd(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, ByVal poColumn As DataColumn, ByVal pstrCellNm As String)
        CsSetAttr(poGrid, poColumn, pstrCellNm, "共通サイズコード")
    End Sub

    ''' <summary>
    ''' 選択中のサイズのサイズ名称をセットする
    ''' </summary>
    Public Shared Sub CsSetName(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, ByVal poColumn As DataColumn, ByVal pstrCellNm As String)
        CsSetAttr(poGrid, poColumn, pstrCellNm, "サイズ名称")
    End Sub

    ''' <summary>
    ''' 選択中のサイズのサイズ名称半角カナをセットする
    ''' </summary>
    Public Shared Sub CsSetHalfName(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, ByVal poColumn As DataColumn, ByVal pstrCellNm As String)
        CsSetAttr(poGrid, poColumn, pstrCellNm, "サイズ名称半角カナ")
    End Sub

    ''' <summary>
    ''' 各行のサイズセルで選択中のサイズの列の値を、行のデータの列に書き込む（新規行は除く）
    ''' </summary>
    Private Shared Sub CsSetAttr(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, _
                                 ByVal poColumn As DataColumn, _
                                 ByVal psCellNm As String, _
                                 ByVal psAttNm As String)
        Dim loRow As DataRow = Nothing
        Dim loCell As Tcl_Cmb_MSize = Nothing

        ' The new-row placeholder has no bound DataRowView, so it is skipped; for every other row
        ' the cell named psCellNm supplies the value for that row's poColumn.
        For Each loMRow As GrapeCity.Win.MultiRow.Row In poGrid.Rows
            If loMRow.IsNewRow = False Then
                loRow = TryCast(loMRow.DataBoundItem, DataRowView).Row
                loCell = loMRow.Cells(psCellNm)
                ' Calls the private PfGetSelectedProperty on the row's cell, allowed because the
                ' code is inside the same class; each row therefore gets its own selected size's
                ' attribute.
                loRow.Item(poColumn) = loCell.PfGetSelectedProperty(psAttNm)
            End If
        Next loMRow
    End Sub
#End Region

#Region "プロパティー取得"
    ''' <summary>
    ''' 選択中の行の列の値を返す
    ''' </summary>
    Private Function PfGetSelectedProperty(ByVal pstrPName As String) As String
        If Me.DataSource Is Nothing Then Return String.Empty
        ' The lookup key is the cell's own Value, the combined sub-category and maker size code,
        ' not a selected index.
        Return CType(Me.DataSource, dsDao.サイズマスタDataTable).GetAttr(Me.Value, pstrPName)
    End Function
#End Region
End Class
