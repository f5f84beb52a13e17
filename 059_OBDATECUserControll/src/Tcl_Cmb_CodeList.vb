' Combo cell base class whose choices come from the code-list table for one item name. A subclass
' calls PsSetListItem, which fills the table, binds it as a drop-down-only list that shows リスト表示用
' and stores コード, then calls AddBrankRow to put an empty entry first and clear the value.
' OnCellFormatting later shows any value that is not in that list as blank.
Imports OBDATEC.FW.CommonProc
Public Class Tcl_Cmb_CodeList
    Inherits GrapeCity.Win.MultiRow.ComboBoxCell

    ''' <summary>
    ''' コードリストの値を設定する
    ''' </summary>
    ''' <param name="psKoumokuNm">設定する項目名</param>
    ''' <remarks></remarks>
    Protected Sub PsSetListItem(ByVal psKoumokuNm As String)
        Dim loTable As dsDao.コードリストDataTable = Nothing
        loTable = New dsDao.コードリストDataTable
        Dim loTA As New OBDATEC.UserControll.dsDaoTableAdapters.コードリストTableAdapter
        loTA.FillByKoumokuNm(loTable, psKoumokuNm)
        Me.DropDownStyle = GrapeCity.Win.MultiRow.MultiRowComboBoxStyle.DropDownList
        Me.DataSource = loTable
        Me.DisplayMember = "リスト表示用"
        Me.ValueMember = "コード"

        Me.AddBrankRow()

    End Sub

    ''' <summary>
    ''' リストに空行を追加する
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub AddBrankRow()
        ' Relies on PsSetListItem having already bound a code-list table; with any other source
        ' this cast fails.
        Dim loTable As dsDao.コードリストDataTable = _
            CType(Me.DataSource, dsDao.コードリストDataTable)

        Dim loRow As dsDao.コードリストRow = _
            loTable.NewコードリストRow
        loRow.コード = String.Empty
        loRow.区分 = 0
        loRow.番号 = 0
        loRow.リスト表示用 = ""

        ' Inserting at 0 keeps the blank entry above the fetched codes.
        loTable.Rows.InsertAt(loRow, 0)
        Me.Value = String.Empty

    End Sub

    ''' <summary>
    ''' リストに無い値の場合、表示値を空にする
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellFormatting(ByVal e As GrapeCity.Win.MultiRow.CellFormattingEventArgs)
        If Me.DataSource IsNot Nothing And _
            e.Value IsNot Nothing Then

            Dim loView As DataView = _
                CType(Me.DataSource, DataTable).Copy.DefaultView
            ' Filters a copy so the bound list is not narrowed; e.g. a value "05" with no row
            ' whose コード is "05" is formatted as empty.
            loView.RowFilter = _
                String.Format("{0} = '{1}'", Me.ValueMember, e.Value.ToString)
            If loView.Count = 0 Then
                e.Value = String.Empty
            End If

        End If

        MyBase.OnCellFormatting(e)
    End Sub
End Class
