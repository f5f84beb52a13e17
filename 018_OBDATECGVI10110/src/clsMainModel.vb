Imports OBDATEC.FW.MVCCommon

''' <summary>
''' MainModel
''' </summary>
''' <remarks>仕入計上照会（伝票明細）：伝票一覧で選んだ伝票のキーと、その伝票のヘダー・明細</remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>百貨店企業ＧＬＮ（部課）</summary>
    Public Property DeptGLN As String = String.Empty
    ''' <summary>仕入企業ＧＬＮ</summary>
    Public Property ShiireGLN As String = String.Empty
    ''' <summary>計上店舗ＧＬＮ</summary>
    Public Property TenpoGLN As String = String.Empty
    ''' <summary>伝票番号（仕入・返品）</summary>
    Public Property DenpyoNo As String = String.Empty
    ''' <summary>品別番号</summary>
    Public Property Hinban As String = String.Empty
    ''' <summary>買掛計上日</summary>
    Public Property Keijobi As Date? = Nothing
    ''' <summary>仕入取引区分（内部値）</summary>
    Public Property SirToriKbn As String = String.Empty
    ''' <summary>伝票ヘダー</summary>
    Public Property HeaderData As dsDao.仕入計上照会_伝票明細ヘダーDataTable = Nothing
    ''' <summary>伝票明細</summary>
    Public Property DetailData As dsDao.仕入計上照会_伝票明細DataTable = Nothing

End Class
