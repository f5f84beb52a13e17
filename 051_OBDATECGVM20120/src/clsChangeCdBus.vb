Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.CommonProc

''' <summary>
''' 小売別商品確認 コード変換
''' </summary>
''' <remarks>検索条件に合う小売別商品のうち、変換前の品別番号・百貨店商品コード・取引条件のものに、
''' 変換後のコードと新有効日の行を追加する（1トランザクション、同じキーの行が既にあれば追加しない）</remarks>
Public Class clsChangeCdBus
    Inherits clsBaseBus(Of clsChangeCodeModel)

    ''' <summary>追加した行数</summary>
    Public Property ChangedCount As Integer = 0

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsChangeCodeModel</param>
    Public Sub New(ByVal poModel As clsChangeCodeModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim loDs As New dsDao
        Dim loTarget As New List(Of dsDao.プロファイル確認Row)
        Dim loTa As New dsDaoTableAdapters.プロファイル確認TableAdapter

        '未送信・送信済の両方
        For Each lsJokyo As String In New String() {"1", "2"}
            ' Rows are read once for each status, and only those whose before hinbetsu number,
            ' department product code and trade condition all equal the entered codes are kept.
            loTa.Fill(loDs, moModel.CompanyCd, lsJokyo, moModel.GroupCd, moModel.FKatabanCd, moModel.TKatabanCd, moModel.MBrand, moModel.Tenpos, _
                      PfDate(moModel.FTourokubi), PfDate(moModel.TTourokubi), PfDate(moModel.FYukobi), PfDate(moModel.TYukobi))
            For Each loRow As dsDao.プロファイル確認Row In loDs.プロファイル確認
                If loRow.品別番号 = moModel.BefHinbetsu AndAlso loRow.百貨店商品コード = moModel.BefHSyohin AndAlso loRow.取引条件コード = moModel.BefTrjk Then
                    loTarget.Add(loRow)
                End If
            Next
            ' A new dataset is used for the second status, so its fill cannot clear or merge into
            ' the rows already collected in loTarget.
            loDs = New dsDao
        Next

        '変換後の取引条件（店舗ごとに原価条件が違う）
        Dim loTrjkTa As New OBDATEC.UserControll.dsDaoTableAdapters.取引条件マスタTableAdapter
        Dim loTrjk As New Dictionary(Of String, OBDATEC.UserControll.dsDao.取引条件マスタDataTable)
        For Each loRow As dsDao.プロファイル確認Row In loTarget
            ' Trade condition masters are cached by store GLN, so several target rows in one store
            ' share a single read.
            If loTrjk.ContainsKey(loRow.百貨店店舗ＧＬＮ) Then Continue For
            loTrjk(loRow.百貨店店舗ＧＬＮ) = New OBDATEC.UserControll.dsDao.取引条件マスタDataTable
            loTrjkTa.FillByDeptTenHin(loTrjk(loRow.百貨店店舗ＧＬＮ), loRow.百貨店企業ＧＬＮ, loRow.百貨店店舗ＧＬＮ, moModel.AfHinbetsu)
        Next

        ' The count is reset, so the number shown afterwards covers only this run.
        ChangedCount = 0
        ' The connection is opened here so that every insert runs on this one connection inside a
        ' single transaction.
        loTa.Connection.Open()
        Try
            loTa.Transaction = loTa.Connection.BeginTransaction
            Try
                For Each loRow As dsDao.プロファイル確認Row In loTarget
                    '新しい取引条件の原価入力区分・原価算出区分・原価率（率なら原価は売価から算出）
                    Dim loTerms As OBDATEC.UserControll.dsDao.取引条件マスタDataTable = loTrjk(loRow.百貨店店舗ＧＬＮ)
                    ' Cost stays 0 unless the new condition's cost input type is 02 and the row
                    ' has a JAN selling price.
                    Dim ldGenka As Decimal = 0D
                    ' These model values are overwritten for each row, taken from the master of
                    ' that row's store for the after trade condition.
                    moModel.GenkaInputKbn = loTerms.GetAttr(moModel.AfTrjk, "原価入力区分")
                    moModel.GenkaCalKbn = loTerms.GetAttr(moModel.AfTrjk, "原価算出区分")
                    ' If the rate does not parse, TryParse leaves Genkaritsu at 0.
                    Decimal.TryParse(loTerms.GetAttr(moModel.AfTrjk, "原価率"), moModel.Genkaritsu)
                    If moModel.GenkaInputKbn = "02" AndAlso Not loRow.IsJAN売価Null Then
                        clsCommonUtil.C_CostPriceCalc(moModel.GenkaCalKbn, loRow.JAN売価, moModel.Genkaritsu, ldGenka)
                    End If
                    ' The insert's return value is added to the count, so rows that were not added
                    ' do not raise it.
                    ChangedCount += loTa.InsertChangeCd(loRow, moModel.AfYukobiDt, moModel.AfHinbetsu, moModel.AfHSyohin, moModel.AfTrjk, _
                                                        moModel.GenkaInputKbn, moModel.GenkaCalKbn, moModel.Genkaritsu, _
                                                        loTerms.GetAttr(moModel.AfTrjk, "仕入区分"), ldGenka)
                Next
                loTa.Transaction.Commit()
            Catch
                ' Any failure rolls back all inserts from this run, and the exception is rethrown
                ' for the form to show.
                loTa.Transaction.Rollback()
                Throw
            Finally
                loTa.Transaction = Nothing
            End Try
        Finally
            ' The connection is closed even when starting the transaction fails.
            loTa.Connection.Close()
        End Try
    End Sub

    ''' <summary>スラッシュと空白だけの日付は未入力</summary>
    Private Shared Function PfDate(ByVal psDate As String) As String
        ' Nothing, or text such as "  /  /", returns empty, so an unfilled date box does not limit
        ' the search.
        If psDate Is Nothing OrElse psDate.Replace("/", "").Trim = String.Empty Then Return String.Empty
        Return psDate
    End Function

End Class
