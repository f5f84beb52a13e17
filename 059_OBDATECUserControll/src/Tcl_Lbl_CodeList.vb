''' <summary>
''' Label cell with a shared helper, CsSetCd, that copies the code part of each label back into the
''' bound data. For every grid row except the new-row placeholder, it reads the named cell's value
''' text and writes the part before the first space into poColumn of the bound DataRow; e.g. "01 現金"
''' gives "01". An empty value writes an empty string.
''' </summary>
Public Class Tcl_Lbl_CodeList
    Inherits GrapeCity.Win.MultiRow.LabelCell

    Protected msDisplayText As String = String.Empty
    ''' <summary>
    ''' 列のコードを設定する
    ''' </summary>
    ''' <param name="poGrid">処理対象のグリッド</param>
    ''' <param name="poColumn">設定する対象の列</param>
    ''' <param name="psCellNm">コード内容をセットするコントロールKey</param>
    ''' <remarks></remarks>
    Public Shared Sub CsSetCd(ByVal poGrid As GrapeCity.Win.MultiRow.GcMultiRow, _
                              ByVal poColumn As DataColumn, _
                              ByVal psCellNm As String)

        Dim loRow As DataRow = Nothing
        Dim loCell As Tcl_Lbl_CodeList = Nothing
        For Each loMRow As GrapeCity.Win.MultiRow.Row In poGrid.Rows
            If loMRow.IsNewRow = False Then
                loRow = TryCast(loMRow.DataBoundItem, DataRowView).Row
                loCell = loMRow.Cells(psCellNm)
                If (String.IsNullOrEmpty(loCell.Value.ToString()) = False) Then
                    loRow.Item(poColumn) = loCell.Value.ToString.Split(" "c)(0)
                Else
                    loRow.Item(poColumn) = String.Empty
                End If
            End If
        Next loMRow

    End Sub

End Class
