Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 小売別商品修正 小売別商品一覧取得
''' </summary>
''' <remarks>選んだ単品（型番・JAN）の小売のプロファイルを読む。店舗選択で店舗を選んでいればその店舗だけにする</remarks>
Public Class clsGetProfileLstBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>選んだ登録商品一覧の行</summary>
    Private miRowIndex As Integer

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">clsMainModel</param>
    ''' <param name="piRowIndex">登録商品一覧の行</param>
    Public Sub New(ByVal poModel As clsMainModel, ByVal piRowIndex As Integer)
        MyBase.New(poModel)
        miRowIndex = piRowIndex
    End Sub

    ''' <summary>
    ''' 共通アクション
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim loCatalogRow As dsSyohinMstDao.単品_型番Row = Nothing
        Dim loProfile As New dsSyohinMstDao.プロファイル情報DataTable
        Dim loProfileTa As New dsSyohinMstDaoTableAdapters.プロファイル情報TableAdapter
        Dim loHinbetsu As New OBDATEC.UserControll.dsDao.品別番号マスタDataTable
        Dim loHinbetsuTa As New OBDATEC.UserControll.dsDaoTableAdapters.品別番号マスタTableAdapter
        Dim loTenpo As New List(Of String)

        '選んだ型番だけ選択（企業別の更新対象）にする
        For iCnt As Integer = 0 To moModel.Catalog.Rows.Count - 1
            ' Only the row at miRowIndex ends up selected; for example, index 2 in a 5-row catalog
            ' sets rows 0, 1, 3 and 4 to False.
            moModel.Catalog(iCnt).選択 = (iCnt = miRowIndex)
        Next
        loCatalogRow = moModel.Catalog(miRowIndex)

        '店舗選択で選んだ店舗
        If moModel.TenpoLst IsNot Nothing Then
            ' Only stores marked 選択 are kept, and an empty list means no store filter.
            For Each loTenpoRow As OBDATEC.GV.C10110.dsDao.店舗選択テーブルRow In moModel.TenpoLst
                If Not loTenpoRow.Is選択Null AndAlso loTenpoRow.選択 Then loTenpo.Add(loTenpoRow.百貨店店舗ＧＬＮ)
            Next
        End If

        loProfileTa.FillByKatabanJAN(loProfile, moModel.DepartCd, loCatalogRow.取引先型番, loCatalogRow.商品コード_ＧＴＩＮ)
        ' Select() returns an array, so deleting rows inside the loop does not disturb the
        ' iteration. Rows for stores outside a non-empty list are marked deleted here.
        For Each loRow As dsSyohinMstDao.プロファイル情報Row In loProfile.Select()
            If loTenpo.Count > 0 AndAlso Not loTenpo.Contains(loRow.百貨店店舗ＧＬＮ) Then
                loRow.Delete()
                Continue For
            End If
            loRow.選択 = False
            loRow.税区分 = loCatalogRow.税区分
            ' When the 型番 price is null, 売価 keeps the value read from the database.
            If Not loCatalogRow.Is型番売価Null Then loRow.売価 = loCatalogRow.型番売価
            '原価率があれば率入力
            loRow.原価入力区分 = If(loRow.Is原価率Null, "01", "02")
            loRow.入力状態区分 = OBDATEC.FW.Util.emInputKbn.編集無
        Next
        ' AcceptChanges drops the deleted rows and makes the values set above the baseline, so
        ' every remaining row starts as Unchanged.
        loProfile.AcceptChanges()

        ' The 品別番号 master is read for the same department as the profiles.
        loHinbetsuTa.FillByDept(loHinbetsu, moModel.DepartCd)

        moModel.Profile = loProfile
        moModel.HinbetsuMst = loHinbetsu
    End Sub

End Class
