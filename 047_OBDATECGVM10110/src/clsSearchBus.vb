Option Strict On
Option Explicit On

Imports OBDATEC.FW.MVCCommon

''' <summary>
''' クラス名:clsSearchBus
''' 説明    ：登録済みの型番の一覧を取得する
''' </summary>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 型番一覧の取得
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim oTa As New dsSyohinMstDaoTableAdapters.商品マスタ_カタログ_型番_表示TableAdapter
        Dim oTbl As New dsSyohinMstDao.商品マスタ_カタログ_型番_表示DataTable

        ' Rows added to this table get -1 in 入力状態区分 when no value is supplied.
        oTbl.入力状態区分Column.DefaultValue = CShort(-1)
        oTa.Fill(oTbl)
        ' The screen reads the filled table back through the bus's Model and binds it to the grid.
        moModel.KatabanList = oTbl
    End Sub

End Class
