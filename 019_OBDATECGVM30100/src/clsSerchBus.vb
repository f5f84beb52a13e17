Imports OBDATEC.FW.MVCCommon

''' <summary>
''' カラーマスタ照会
''' </summary>
''' <remarks>カラーマスタ全件を取得し、登録済（入力状態区分 -1）としてモデルに格納する</remarks>
Public Class clsSerchBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()

        Dim loDtColor As New dsDao.カラーマスタDataTable            '「カラーマスタ」取得用テーブル
        Dim loTaColor As New dsDaoTableAdapters.カラーマスタTableAdapter

        'カラーマスタの取得
        loTaColor.Fill(loDtColor)

        '取得行は登録済（未変更）
        For Each loRow As dsDao.カラーマスタRow In loDtColor
            loRow.入力状態区分 = -1
        Next
        loDtColor.AcceptChanges()

        'モデルに格納
        moModel.ColorList = loDtColor

    End Sub

End Class
