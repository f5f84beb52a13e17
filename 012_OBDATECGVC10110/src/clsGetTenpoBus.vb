Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 店舗選択 店舗一覧取得
''' </summary>
''' <remarks>部課の店舗を読み、渡された一覧にある店舗は選択と品番数を引き継ぐ</remarks>
Public Class clsGetTenpoBus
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
        Dim loTable As New dsDao.店舗選択テーブルDataTable
        Dim loTa As New dsDaoTableAdapters.店舗選択テーブルTableAdapter
        Dim loOld As dsDao.店舗選択テーブルRow = Nothing

        ' The previous TenpoLst is still on the model at this point and is only replaced at the
        ' end, so its selections can be carried over to the reloaded rows.
        loTa.FillByDept(loTable, moModel.DepartCd)
        If moModel.TenpoLst IsNot Nothing Then
            For Each loRow As dsDao.店舗選択テーブルRow In loTable
                ' Rows are matched by 百貨店店舗ＧＬＮ. Stores missing from the old list keep the values
                ' the query returned. Old stores no longer in the department are dropped.
                loOld = moModel.TenpoLst.FindBy百貨店店舗ＧＬＮ(loRow.百貨店店舗ＧＬＮ)
                If loOld IsNot Nothing Then
                    ' A NULL in the old row never overwrites the freshly read value.
                    If Not loOld.Is選択Null Then loRow.選択 = loOld.選択
                    If Not loOld.Is品番数Null Then loRow.品番数 = loOld.品番数
                End If
            Next
        End If
        ' Accepting here makes the carried-over values count as unchanged data rather than pending
        ' edits.
        loTable.AcceptChanges()

        moModel.TenpoLst = loTable
    End Sub

End Class
