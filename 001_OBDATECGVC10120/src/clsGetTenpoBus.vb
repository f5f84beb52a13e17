Imports OBDATEC.FW.MVCCommon

''' <summary>
''' コピー店舗選択 店舗一覧取得
''' </summary>
''' <remarks>コピー元の店舗を除く、同じ品別番号を持つ小売の店舗を読み、渡された一覧にある店舗は選択を引き継ぐ</remarks>
Public Class clsGetTenpoBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    Public Sub New(ByVal poModel As clsMainModel)
        ' The base class receives the model; the method below reads and replaces the model's store
        ' list.
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim loTable As New dsDao.店舗選択テーブルDataTable
        Dim loTa As New dsDaoTableAdapters.店舗選択テーブルTableAdapter
        Dim loOld As dsDao.店舗選択テーブルRow = Nothing

        ' The table is filled first from the company, source store and item number in the model;
        ' the previous list is only read afterwards.
        loTa.FillByDeptTenHin(loTable, moModel.DeptGLN, moModel.TenGLN, moModel.HinbetsuNo)
        If moModel.TenpoLst IsNot Nothing Then
            For Each loRow As dsDao.店舗選択テーブルRow In loTable
                ' Stores are matched to the previous list by store GLN.
                loOld = moModel.TenpoLst.FindBy百貨店店舗ＧＬＮ(loRow.百貨店店舗ＧＬＮ)
                ' A store gets its old selection back only if it was in the previous list with a
                ' non-null 選択. New stores keep the value from the fill.
                If loOld IsNot Nothing AndAlso Not loOld.Is選択Null Then loRow.選択 = loOld.選択
            Next
        End If
        ' AcceptChanges makes the carried-over selections count as unchanged, so the new list
        ' starts with no pending edits.
        loTable.AcceptChanges()

        ' The previous list is replaced entirely, so stores not returned by the fill drop out.
        moModel.TenpoLst = loTable
    End Sub

End Class
