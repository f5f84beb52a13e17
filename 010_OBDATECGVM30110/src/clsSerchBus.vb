Imports OBDATEC.FW.MVCCommon

''' <summary>
''' サイズマスタ照会
''' </summary>
''' <remarks>細分類コードのサイズマスタを取得し、登録済（入力状態区分 -1）としてモデルに格納する</remarks>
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

        Dim loDtSize As New dsDao.サイズマスタDataTable            '「サイズマスタ」取得用テーブル
        Dim loTaSize As New dsDaoTableAdapters.サイズマスタTableAdapter

        'サイズマスタの取得
        loTaSize.Fill(loDtSize, moModel.SaiBunrui)

        '取得行は登録済（未変更）
        For Each loRow As dsDao.サイズマスタRow In loDtSize
            ' Marking every loaded row -1 means clsInputBus writes none of them unless the state
            ' is changed to 0, 1 or 2.
            loRow.入力状態区分 = -1
        Next
        ' Called after the loop so the -1 values become part of the Unchanged baseline and the
        ' rows do not start out as Modified.
        loDtSize.AcceptChanges()

        '一覧で追加する行は検索した細分類コードのサイズ
        loDtSize.細分類コードColumn.DefaultValue = moModel.SaiBunrui

        'モデルに格納
        moModel.SizeList = loDtSize

    End Sub

End Class
