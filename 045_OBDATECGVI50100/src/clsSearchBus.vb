Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 店頭在庫照会 検索
''' </summary>
''' <remarks>
''' 1:検索（店頭在庫履歴を商品ごとの１行にまとめ、選択した店舗ごとの数量列（列名は在庫店舗ＧＬＮ）に並べる）
''' 2:CSV出力（一覧の行を、店舗名を見出しにして出力する）
''' </remarks>
Public Class clsSearchBus
    Inherits clsBaseBus(Of clsMainModel)
    Implements OBDATEC.GV.C10130.ICSVOutput

    ''' <summary>処理種別（1:検索 2:CSV出力）</summary>
    Private miMode As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="piMode">1:検索 2:CSV出力</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal piMode As Integer)
        MyBase.New(poModel)
        miMode = piMode
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        moModel.InitModelMsg()

        ' Mode 1 builds the grid list. Mode 2 builds the CSV from ZaikoList already on the model.
        ' Any other value does nothing.
        Select Case miMode
            Case 1
                PsGetZaikoList()
            Case 2
                PsGetCsvData()
        End Select
    End Sub

    ''' <summary>CSV出力データ</summary>
    Public Function GetCSVData() As DataTable Implements OBDATEC.GV.C10130.ICSVOutput.GetCSVData
        ' Returns what mode 2 set, or Nothing if mode 2 has not run on this model.
        Return moModel.CsvData
    End Function

    ''' <summary>
    ''' 店頭在庫履歴を読み、商品（品別番号・商品コード・ＪＡＮ）ごとに店舗別の数量を並べる
    ''' </summary>
    Private Sub PsGetZaikoList()
        Dim loRireki As New dsDao.店頭在庫履歴DataTable
        Dim loTa As New dsDaoTableAdapters.店頭在庫履歴TableAdapter
        loTa.Fill(loRireki, moModel)

        '店舗ごとの数量列（見出しは店舗略称名）
        Dim loList As New dsDao.店頭在庫履歴DataTable
        Dim loTenpoTa As New OBDATEC.UserControll.dsDaoTableAdapters.百貨店情報マスタTableAdapter
        For Each lsTenpo As String In moModel.TenpoList
            ' Each column is named by the store GLN and captioned with the store's short name when
            ' the master has a row. Otherwise the caption stays the column name.
            Dim loCol As DataColumn = loList.Columns.Add(lsTenpo, GetType(Decimal))
            Dim loTenpo As DataTable = loTenpoTa.GetDataByDeptTen(moModel.DeptGLN, lsTenpo)
            If loTenpo.Rows.Count > 0 Then
                loCol.Caption = loTenpo.Rows(0)("百貨店店舗略称名").ToString
            End If
        Next

        ' SuuryoKbn 0 selects book stock. Any other value selects the inventory count.
        Dim lsQty As String = If(moModel.SuuryoKbn = 0, "帳簿在庫数量", "棚卸在庫数量")
        Dim loRows As New Dictionary(Of String, dsDao.店頭在庫履歴Row)
        For Each loRow As dsDao.店頭在庫履歴Row In loRireki
            ' The key joins three fields with a tab, so ("A","1",…) and ("A1","",…) stay separate
            ' products.
            Dim lsKey As String = String.Join(vbTab, loRow("品別番号").ToString, loRow("商品コード").ToString, loRow("商品コード_ＧＴＩＮ").ToString)
            Dim loNew As dsDao.店頭在庫履歴Row = Nothing
            If Not loRows.TryGetValue(lsKey, loNew) Then
                ' The product's first history row is copied whole, so its non-quantity columns
                ' come from that row.
                loList.ImportRow(loRow)
                ' ImportRow appends, so the last row is the one just imported.
                loNew = CType(loList.Rows(loList.Rows.Count - 1), dsDao.店頭在庫履歴Row)
                loNew("表示型番") = String.Format("{0}／{1}／{2}", loRow("取引先型番"), loRow("カラー名称"), loRow("サイズ名称"))
                loRows.Add(lsKey, loNew)
            End If

            Dim lsTenpo As String = loRow("在庫店舗ＧＬＮ").ToString
            ' Rows for stores that were not selected, or with a null quantity, are skipped. The
            ' first value is copied and later ones are added: 3 then 2 for one store gives 5.
            If loList.Columns.Contains(lsTenpo) AndAlso Not IsDBNull(loRow(lsQty)) Then
                If IsDBNull(loNew(lsTenpo)) Then
                    loNew(lsTenpo) = loRow(lsQty)
                Else
                    loNew(lsTenpo) = CDec(loNew(lsTenpo)) + CDec(loRow(lsQty))
                End If
            End If
        Next
        ' Marks the built rows as unchanged.
        loList.AcceptChanges()

        moModel.ZaikoList = loList
    End Sub

    ''' <summary>
    ''' 一覧の行から CSV 出力データを作る（店舗の列は見出しを店舗略称名にする）
    ''' </summary>
    Private Sub PsGetCsvData()
        ' Works only from ZaikoList, so a mode 1 search must have filled it. Mode 2 of clsCheckBus
        ' rejects a list that is missing or empty.
        Dim loCsv As New DataTable
        ' An empty instance used only to learn the history table's own column names. Any other
        ' column on ZaikoList is a store column added by the search.
        Dim loBase As New dsDao.店頭在庫履歴DataTable
        Dim lsCols() As String = {"在庫日付", "品別番号", "取引先型番", "カラー名称", "サイズ名称", "商品コード_ＧＴＩＮ", "商品名称"}

        For Each lsCol As String In lsCols
            loCsv.Columns.Add(lsCol, moModel.ZaikoList.Columns(lsCol).DataType)
        Next
        '検索時に加えた店舗の列
        Dim loTenpoCols As New List(Of DataColumn)
        For Each loCol As DataColumn In moModel.ZaikoList.Columns
            If Not loBase.Columns.Contains(loCol.ColumnName) Then
                loTenpoCols.Add(loCol)
                ' The CSV column takes the caption, which is the store's short name when one was
                ' found, instead of the GLN.
                loCsv.Columns.Add(loCol.Caption, GetType(Decimal))
            End If
        Next

        For Each loRow As DataRow In moModel.ZaikoList.Rows
            ' Deleted rows are skipped because their current values cannot be read.
            If loRow.RowState = DataRowState.Deleted Then Continue For
            Dim loNew As DataRow = loCsv.NewRow
            For Each lsCol As String In lsCols
                loNew(lsCol) = loRow(lsCol)
            Next
            For i As Integer = 0 To loTenpoCols.Count - 1
                ' Store values are written by position after the fixed columns, in the same order
                ' as loTenpoCols, because the CSV names differ from the GLN column names.
                loNew(lsCols.Length + i) = loRow(loTenpoCols(i))
            Next
            loCsv.Rows.Add(loNew)
        Next

        moModel.CsvData = loCsv
    End Sub

End Class
