' Contract for a type that returns, as a List of DataColumn, the columns covered by its null
' check.
Imports System.Collections.Generic
Imports System.Data

Public Interface IDtNullCheckable

    Function GetNoNullColumns() As List(Of DataColumn)

End Interface
