''' <summary>
''' 商品明細マスタ(単品)MultiRowテンプレートクラス
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class Mrt_TenbetuJANOp

End Class
