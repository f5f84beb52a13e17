' Declares an empty MultiRow grid template class that is listed in the designer toolbox.
Imports System.ComponentModel
Imports OBDATEC.FW.CommonProc
Imports GrapeCity.Win.MultiRow

<ToolboxItem(True)> _
Public Class tmpNouhinTeian_T_meisai
    Inherits GrapeCity.Win.MultiRow.Template

End Class
