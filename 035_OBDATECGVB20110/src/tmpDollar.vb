' Declares a public class with no members, fields or behavior.
Imports OBDATEC.GV.B10100
Public Class tmpDollar

End Class
