' Contract for a type that returns, as a List of DataColumn, the columns its OverZero check
' applies to.
Imports System.Collections.Generic
Imports System.Data

Public Interface IDtOverZeroCheckable

    Function GetOverZeroColumns() As List(Of DataColumn)

End Interface
