Imports OBDATEC.FW.MVCCommon

''' <summary>
''' サイズマスタ照会/登録 モデル
''' </summary>
''' <remarks></remarks>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>サイズ一覧（画面の一覧にバインドするテーブル）</summary>
    Private mSizeList As dsDao.サイズマスタDataTable = Nothing
    ''' <summary>細分類コード（検索条件）</summary>
    Private mSaiBunrui As String = String.Empty

    ''' <summary>
    ''' サイズ一覧
    ''' </summary>
    Public Property SizeList() As dsDao.サイズマスタDataTable
        Get
            ' Nothing until a search stores a table; clsInputBus treats Nothing as nothing to
            ' save.
            Return mSizeList
        End Get
        Set(ByVal value As dsDao.サイズマスタDataTable)
            mSizeList = value
        End Set
    End Property

    ''' <summary>
    ''' 細分類コード
    ''' </summary>
    Public Property SaiBunrui() As String
        Get
            Return mSaiBunrui
        End Get
        Set(ByVal value As String)
            ' The search passes this value to the adapter's Fill and also makes it the default
            ' 細分類コード for rows added to the list.
            mSaiBunrui = value
        End Set
    End Property

End Class
