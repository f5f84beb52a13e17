Partial Class dsDao

    Partial Class 提案入力DataTable
        Implements OBDATEC.FW.CommonProc.IDtNullCheckable
        Implements OBDATEC.FW.CommonProc.IDtOverZeroCheckable

        ''' <summary>
        ''' 必須列（登録前の商品コードチェック・行の検証）
        ''' </summary>
        ''' <remarks>数量は GetOverZeroColumns で登録前に調べる</remarks>
        Public Function GetNoNullColumns() As List(Of Global.System.Data.DataColumn) Implements OBDATEC.FW.CommonProc.IDtNullCheckable.GetNoNullColumns
            ' A new list is built on every call. clsDtCheck.CsCheckRowIsNull walks these three
            ' columns in this order for each row and reports the first empty one.
            Return New List(Of Global.System.Data.DataColumn) From {Me.百貨店商品コードColumn, Me.取引条件コードColumn, Me.原単価Column}
        End Function

        ''' <summary>
        ''' 1以上でなければならない列（納品提案数量）
        ''' </summary>
        Public Function GetOverZeroColumns() As List(Of Global.System.Data.DataColumn) Implements OBDATEC.FW.CommonProc.IDtOverZeroCheckable.GetOverZeroColumns
            ' The quantity column is listed only here and is not in the required-column list
            ' above.
            Return New List(Of Global.System.Data.DataColumn) From {Me.納品提案数量Column}
        End Function

    End Class

End Class
