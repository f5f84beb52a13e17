Option Explicit On
Option Strict On

Imports OBDATEC.FW.MVCCommon

''' <summary>
'''    クラス名: clsMainModel
''' </summary>
Public Class clsMainModel
    Inherits clsBaseModel

    ''' <summary>型番一覧</summary>
    Private mKatabanList As dsSyohinMstDao.商品マスタ_カタログ_型番_表示DataTable = Nothing

    ''' <summary>型番一覧（選択＝削除対象）</summary>
    Public Property KatabanList As dsSyohinMstDao.商品マスタ_カタログ_型番_表示DataTable
        Get
            ' frmMain assigns the grid's bound table itself here, so the 選択 checks ticked in the
            ' grid are the ones clsDeleteBus reads.
            Return mKatabanList
        End Get
        Set(value As dsSyohinMstDao.商品マスタ_カタログ_型番_表示DataTable)
            mKatabanList = value
        End Set
    End Property

End Class
