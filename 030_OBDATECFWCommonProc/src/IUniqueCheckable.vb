' Contract for a type that returns, as a List of DataColumn, the columns its unique check applies
' to.
Imports System.Collections.Generic
Imports System.Data

Public Interface IUniqueCheckable

    Function GetUniqueColumns() As List(Of DataColumn)

End Interface
