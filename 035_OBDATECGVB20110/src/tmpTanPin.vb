' Defines a GrapeCity MultiRow template whose layout InitializeComponent builds during
' construction.
Imports GrapeCity.Win.MultiRow

Public Class tmpTanpin
    Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

End Class
