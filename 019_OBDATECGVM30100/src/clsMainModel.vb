Imports OBDATEC.FW.MVCCommon

''' <summary>
''' カラーマスタ照会/登録 モデル
''' </summary>
''' <remarks></remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>カラー一覧（画面の一覧にバインドするテーブル）</summary>
    Private mColorList As dsDao.カラーマスタDataTable = Nothing

    ''' <summary>
    ''' カラー一覧
    ''' </summary>
    Public Property ColorList() As dsDao.カラーマスタDataTable
        Get
            ' The getter returns the stored table itself, so the check and input steps see the
            ' same rows and row states that the search stored.
            Return mColorList
        End Get
        Set(ByVal value As dsDao.カラーマスタDataTable)
            mColorList = value
        End Set
    End Property

End Class
