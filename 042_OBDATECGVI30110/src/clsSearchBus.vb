Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 売上商品別集計照会 検索
''' </summary>
''' <remarks>売上商品別集計を読み、一覧の表示用の列（型番他・金額）を加える</remarks>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>金額の表示用の列（元の列名）</summary>
    Private Shared ReadOnly KINGAKU() As String = {"実売単価税抜", "実売単価税込", "売上数量", "実売金額税抜", "実売金額税込", "値引額"}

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

        Dim loList As New DataTable("売上商品別集計")
        Dim loTa As New dsDaoTableAdapters.売上商品別集計TableAdapter
        ' Fill receives the whole model. The target is an untyped table, so display columns can be
        ' added to it afterwards.
        loTa.Fill(loList, moModel)

        loList.Columns.Add("型番他", GetType(String))
        For Each lsCol As String In KINGAKU
            loList.Columns.Add(lsCol & "_表示用", GetType(String))
        Next

        For Each loRow As DataRow In loList.Rows
            ' Null parts format as empty text. For example, a missing colour gives "A／／S".
            loRow("型番他") = String.Format("{0}／{1}／{2}", loRow("取引先型番"), loRow("カラー名称"), loRow("サイズ名称"))
            For Each lsCol As String In KINGAKU
                ' A null amount leaves its display column null. Other amounts are rounded to whole
                ' numbers with thousands separators, so 1234567.4 gives "1,234,567".
                If Not IsDBNull(loRow(lsCol)) Then
                    loRow(lsCol & "_表示用") = CDec(loRow(lsCol)).ToString("#,##0")
                End If
            Next
        Next
        ' AcceptChanges stops the added display values from showing as pending edits.
        loList.AcceptChanges()

        moModel.SalesList = loList
    End Sub

End Class
