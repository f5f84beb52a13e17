' Adds a column-changing handler to the partial 仕入計上照会CsvDataTable nested in dsDao.
Imports WBF.DataAccess.WBDataTable
Imports WBF.DataAccess.WBSchemaTable
Partial Class dsDao
    Partial Class 仕入計上照会CsvDataTable

        ''' <summary>
        ''' The DataTable raises ColumnChanging before storing each proposed value, so
        ''' e.ProposedValue can still be inspected here.
        ''' </summary>
        Private Sub 仕入計上照会CsvDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging

            If (e.Column.ColumnName = Me.百貨店商品コードColumn.ColumnName) Then
            End If

        End Sub

    End Class

End Class
