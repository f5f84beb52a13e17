Namespace dsDaoTableAdapters
    
    Public Enum emSumType
        All = 0
        Plan =1
        Result = 2
    End enum
End Namespace
