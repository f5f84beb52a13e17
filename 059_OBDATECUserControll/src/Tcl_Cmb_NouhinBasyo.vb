''' <summary>
''' 納品場所コンボボックスセル。企業の納品場所（納品場所マスタ）を一覧にする。値は納品場所ＧＬＮ。
''' </summary>
Public Class Tcl_Cmb_NouhinBasyo
    Inherits GrapeCity.Win.MultiRow.ComboBoxCell

    ''' <summary>
    ''' 選択中の納品場所の名称（リスト表示用。名称の無い場所はＧＬＮ）
    ''' </summary>
    Public ReadOnly Property SelectedNouNm() As String
        Get
            ' With no bound list there is no row to read, so the name is empty.
            If Me.DataSource Is Nothing Then Return String.Empty
            ' Value is the 納品場所ＧＬＮ because Init sets that column as ValueMember. The lookup reads
            ' that row's リスト表示用.
            Return CType(Me.DataSource, dsDao.納品場所マスタDataTable).GetAttr(Me.Value, "リスト表示用")
        End Get
    End Property

    ''' <summary>
    ''' 企業の納品場所を読み込んで一覧にする（先頭は空行）
    ''' </summary>
    ''' <param name="psDeptCd">百貨店企業ＧＬＮ</param>
    Public Sub Init(ByVal psDeptCd As String)
        Dim loTable As New dsDao.納品場所マスタDataTable
        Dim loTA As New dsDaoTableAdapters.納品場所マスタTableAdapter

        ' With an empty company GLN no query runs, and the list holds only the blank row.
        If String.IsNullOrEmpty(psDeptCd) = False Then
            loTA.FillByNmOrGln(loTable, psDeptCd)
        End If

        '未選択行を追加
        Dim loRow As dsDao.納品場所マスタRow = loTable.New納品場所マスタRow
        loRow.百貨店企業ＧＬＮ = String.Empty
        loRow.納品場所ＧＬＮ = String.Empty
        loRow.納品場所名称 = String.Empty
        loRow.リスト表示用 = String.Empty
        ' The blank row goes first, and its empty GLN is the "not selected" value.
        loTable.Rows.InsertAt(loRow, 0)

        ' Both overloads finish by binding through the table overload, so the display and value
        ' columns are set in one place.
        Init(loTable)
    End Sub

    ''' <summary>
    ''' 渡された納品場所の一覧をそのまま一覧にする
    ''' </summary>
    ''' <param name="pdtNouhinBasyo">納品場所の一覧</param>
    Public Sub Init(ByVal pdtNouhinBasyo As dsDao.納品場所マスタDataTable)
        ' The table is bound as given. A caller's table without a blank row gets no empty entry.
        Me.DataSource = pdtNouhinBasyo
        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "納品場所ＧＬＮ"
    End Sub

    ''' <summary>
    ''' リストに無い値の場合、表示値を空にする
    ''' </summary>
    Protected Overrides Sub OnCellFormatting(ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs)
        If Me.DataSource IsNot Nothing And e.Value IsNot Nothing Then
            ' Filtering a copy's view leaves the bound table's default view unfiltered.
            Dim loView As DataView = CType(Me.DataSource, DataTable).Copy.DefaultView
            ' For example, a value "4900000000000" that no list row has gives a count of 0, and
            ' the cell shows blank.
            loView.RowFilter = String.Format("{0} = '{1}'", Me.ValueMember, e.Value.ToString)
            If loView.Count = 0 Then
                e.Value = String.Empty
            End If
            MyBase.OnCellFormatting(e)
        End If
    End Sub
End Class
