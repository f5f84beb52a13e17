Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 仕入計上照会（伝票明細） 検索
''' </summary>
''' <remarks>モデルの伝票キー（７項目）で、伝票ヘダーと伝票明細を読む</remarks>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    Public Sub New(ByVal poModel As clsMainModel)
        ' The model passed in here becomes moModel, and CsSeveralAction reads the seven slip key
        ' values from it.
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        Dim loHeader As New dsDao.仕入計上照会_伝票明細ヘダーDataTable
        Dim loHeaderTa As New dsDaoTableAdapters.仕入計上照会_伝票明細ヘダーTableAdapter
        ' Both Fill calls get the same seven key values in the same order, so the header and the
        ' detail rows describe the same slip. A key that matches nothing leaves the table empty
        ' rather than Nothing.
        loHeaderTa.Fill(loHeader, moModel.DeptGLN, moModel.ShiireGLN, moModel.TenpoGLN, moModel.DenpyoNo, moModel.Hinban, moModel.Keijobi, moModel.SirToriKbn)

        Dim loDetail As New dsDao.仕入計上照会_伝票明細DataTable
        Dim loDetailTa As New dsDaoTableAdapters.仕入計上照会_伝票明細TableAdapter
        loDetailTa.Fill(loDetail, moModel.DeptGLN, moModel.ShiireGLN, moModel.TenpoGLN, moModel.DenpyoNo, moModel.Hinban, moModel.Keijobi, moModel.SirToriKbn)

        ' The model's tables are replaced only after both reads succeed. If either Fill throws,
        ' HeaderData and DetailData keep their earlier values.
        moModel.HeaderData = loHeader
        moModel.DetailData = loDetail
    End Sub

End Class
