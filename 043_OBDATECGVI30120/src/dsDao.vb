Partial Class dsDao

#Region "売上レシート明細_品番 DataTable"

    Partial Public Class 売上レシート明細_品番DataTable
        Inherits Global.System.Data.TypedTableBase(Of 売上レシート明細_品番Row)
    End Class

    Partial Class 売上レシート明細_品番Row
        Inherits System.Data.DataRow
    End Class

#End Region

End Class
