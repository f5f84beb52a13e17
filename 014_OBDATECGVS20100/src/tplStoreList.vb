Imports GrapeCity.Win.MultiRow

''' <summary>
''' 店舗マスタ登録 一覧テンプレート
''' </summary>
Public Class tplStoreList
    Inherits Template

    ''' <summary>
    ''' InitializeComponent creates every cell; its width 620 = last column 416 + 204.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

End Class
