' Toolbox-visible class whose constructor builds its designer-defined layout through
' InitializeComponent.
Imports GrapeCity.Win.MultiRow

<System.ComponentModel.ToolboxItem(True)> _
Public Class tmpHsyohin

    Public Sub New()

        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()

    End Sub

End Class
