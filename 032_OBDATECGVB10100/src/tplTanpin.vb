' Declares a class with no members of its own, which the designer toolbox can list.
Imports GrapeCity.Win.MultiRow

<System.ComponentModel.ToolboxItem(True)> _
Public Class tplTanpin
End Class
