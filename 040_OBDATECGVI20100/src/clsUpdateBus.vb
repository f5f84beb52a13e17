Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 支払案内照会 確定
''' </summary>
''' <remarks>確認を変えた明細の確認を保存し、明細を読み直す</remarks>
Public Class clsUpdateBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        ' Only rows whose 確認 differs from 旧確認 are passed to Update. The number of rows it reports
        ' is kept in UpdateCount.
        moModel.UpdateCount = New dsDaoTableAdapters.支払案内明細TableAdapter().Update(moModel.GetChangedMeisai())

        Dim loMeisai As New dsDao.支払案内明細DataTable
        ' The meisai is re-read with the same conditions, and AcceptChanges sets a fresh baseline.
        ' A second 確定 then finds no changes until the user edits again.
        Call New dsDaoTableAdapters.支払案内明細TableAdapter().Fill(loMeisai, moModel.DeptGLN, moModel.CorpGLN, moModel.CutoffDate, moModel.TenpoGLN)
        loMeisai.AcceptChanges()
        moModel.MeisaiData = loMeisai
    End Sub

End Class
