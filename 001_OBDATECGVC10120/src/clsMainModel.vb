Imports OBDATEC.FW.MVCCommon

''' <summary>
''' コピー店舗選択 モデル
''' </summary>
''' <remarks>コピー元（小売・店舗・品別番号）と、コピー先の店舗の選択一覧</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ</summary>
    Public Property DeptGLN As String = String.Empty
    ''' <summary>コピー元の百貨店店舗ＧＬＮ</summary>
    Public Property TenGLN As String = String.Empty
    ''' <summary>品別番号</summary>
    Public Property HinbetsuNo As String = String.Empty
    ''' <summary>コピー先の店舗一覧</summary>
    Public Property TenpoLst As dsDao.店舗選択テーブルDataTable = Nothing

End Class
