' Defines a MultiRow grid template whose constructor runs the partial class's InitializeComponent
' setup.
Partial Public Class tmpGiftInfo
    Inherits GrapeCity.Win.MultiRow.Template
    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()
    End Sub
End Class
