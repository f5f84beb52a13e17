''' <summary>
''' 買掛金集計・支払予定情報取込テンプレート
''' </summary>
Public Class tmpShiharaiInfo
    Inherits GrapeCity.Win.MultiRow.Template

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' Lays out eight header cells above matching row cells, 950 wide.
        Me.InitializeComponent()
    End Sub
#End Region

End Class
