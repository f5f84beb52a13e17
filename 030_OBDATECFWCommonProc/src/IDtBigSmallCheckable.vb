' Contract for a type that hands out the list of DataColumns that its BigSmall check compares.
Imports System.Collections.Generic
Imports System.Data

Public Interface IDtBigSmallCheckable

    Function GetCheckBigSmallColumns() As List(Of DataColumn)


End Interface
