' Builds product-profile rows and company-level catalog rows from the model, then saves both in
' one multi-table update. CsSeveralAction first calls GetUpdateTable, which turns each
' moModel.Profile row not marked -1 into a 商品マスタ_プロファイル row. It then calls
' GetUpdateKigyoubetuTable, which copies 企業別 data from moModel.CatalogKigyo for each selected
' 取引先型番. Both tables go to one clsMultiTblUpdater and are written by a single CsExecuteUpdate
' call. A database failure is turned into a row description in ErrKizonData; a success clears
' moModel.TenpoLst and moModel.Profile.
Imports OBDATEC.FW.CommonProc
Imports OBDATEC.FW.CustomException
Imports OBDATEC.FW.DBUtil
Imports OBDATEC.FW.MVCCommon

''' <summary>
''' 商品登録のビジネスロジック
''' 登録のための値を集計・設定し、登録を実行する
''' </summary>
Public Class clsUpdateProfileBus
    Inherits clsBaseBus(Of clsMainModel)

    Private mdsSelectedCatalog As dsSyohinMstDao.単品_型番DataTable = Nothing   '選択した単品_型番
    Private mdsSelectedProfile As dsSyohinMstDao.プロファイル情報DataTable = Nothing    '選択したプロファイル情報
    ''' <summary>
    ''' Inside this class, only the failure branch of CsSeveralAction assigns this field. Otherwise
    ''' it keeps its last value until a caller resets it through ErrKizonData.
    ''' </summary>
    Private mErrKizonData As String = String.Empty
#Region "プロパティ"
    ''' <summary>
    ''' 既存データに対するエラー心事テキスト
    ''' </summary>
    Public Property ErrKizonData() As String
        Get
            Return mErrKizonData
        End Get
        Set(ByVal value As String)
            mErrKizonData = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 複数DBアクセス処理
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim poProfileDetail As dsSyohinMstDao.商品マスタ_プロファイルDataTable = Nothing
        Dim daProfile As New dsSyohinMstDaoTableAdapters.商品マスタ_プロファイルTableAdapter
        Dim pokigyoubetu As dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable = Nothing
        Dim dakigyoubetu As New dsSyohinMstDaoTableAdapters.商品マスタ_カタログ_企業別TableAdapter
        Dim oContoroller As New OBDATEC.FW.DBUtil.clsMultiTblUpdater    'テーブル一括更新クラス

        ' The profile table is built and registered before the 企業別 table, and both go to the same
        ' controller.
        poProfileDetail = GetUpdateTable()
        'アダプタにUPDATE対象テーブルを設定
        daProfile.SetUpdateTarget(poProfileDetail)
        'コントローラに管理アダプタとSQL生成関数をセットして登録するアダプタを設定
        oContoroller.CsAddDelUpsertList(daProfile, _
                                AddressOf daProfile.GetUpdateSQL, _
                                AddressOf daProfile.GetInsertSQL, _
                                AddressOf daProfile.GetDeleteSQL)
        '企業別テーブル
        pokigyoubetu = GetUpdateKigyoubetuTable()
        'アダプタにUPDATE対象テーブルを設定
        dakigyoubetu.SetUpdateTarget(pokigyoubetu)
        'コントローラに管理アダプタとSQL生成関数をセットして登録するアダプタを設定
        oContoroller.CsAddUpsertList(dakigyoubetu, _
                                AddressOf dakigyoubetu.GetUpdateSQL, _
                                AddressOf dakigyoubetu.GetInsertSQL)

        ' Only clsDBOperateException is caught, and it is not rethrown. The failing row is
        ' reported through ErrKizonData, and the model is then left uncleared.
        Try
            'レコード登録
            oContoroller.CsExecuteUpdate()
        Catch oEx As clsDBOperateException
            '登録更新失敗時
            If oEx.Adapter Is daProfile Then
                ' The message combines 型番 and JAN, then 店舗 and 有効日 on a new line, then the 品別番号
                ' name and value on a third line.
                mErrKizonData = "【型番】" & poProfileDetail.Item(oEx.RowIndex).取引先型番 &
                                "【JAN】" & poProfileDetail.Item(oEx.RowIndex).商品コード_ＧＴＩＮ &
                                 vbCrLf & "【店舗】" & poProfileDetail.Item(oEx.RowIndex).店舗コード & "【有効日】" & poProfileDetail.Item(oEx.RowIndex).有効日 &
                                vbCrLf & "【" & poProfileDetail.Item(oEx.RowIndex).品別番号名称 & "】" & poProfileDetail.Item(oEx.RowIndex).品別番号
            ElseIf oEx.Adapter Is dakigyoubetu Then
                mErrKizonData = "【型番】" & pokigyoubetu.Item(oEx.RowIndex).取引先型番
            End If
            Return
        End Try

        '登録が完了したため、店舗一覧をクリア
        moModel.TenpoLst = Nothing
        ' Once Profile is cleared, a later GetUpdateTable call on the same model returns an empty
        ' table.
        moModel.Profile = Nothing
    End Sub

    ''' <summary>
    ''' 登録更新対象のプロファイルテーブルを取得する
    ''' </summary>
    Private Function GetUpdateTable() As dsSyohinMstDao.商品マスタ_プロファイルDataTable

        Dim poDetailTbl As New dsSyohinMstDao.商品マスタ_プロファイルDataTable
        Dim poDetailRow As dsSyohinMstDao.商品マスタ_プロファイルRow = Nothing
        Dim Genka As Decimal = 0
        ' With no profile data, an empty table is returned. The controller then has no profile
        ' rows to write, while the 企業別 rows are still processed.
        If moModel.Profile Is Nothing Then
            Return poDetailTbl
        End If
        'データテーブルにデータを設定
        '入力状態区分による振分方法

        For Each oTargetRow As dsSyohinMstDao.プロファイル情報Row In moModel.Profile.Rows
            ' Rows marked -1 produce no row at all, so they are not inserted, updated or deleted.
            If oTargetRow.入力状態区分 = -1 Then Continue For '既存引き継ぎなし

            'レコードを追加
            poDetailRow = poDetailTbl.New商品マスタ_プロファイルRow
            ' Genka is reset for each row, so a row without a cost writes 0 instead of the
            ' previous row's cost.
            Genka = 0
            poDetailRow.取引先型番 = oTargetRow.取引先型番
            poDetailRow.商品コード_ＧＴＩＮ = oTargetRow.商品コード_ＧＴＩＮ
            poDetailRow.百貨店企業ＧＬＮ = moModel.DepartCd
            poDetailRow.百貨店店舗ＧＬＮ = oTargetRow.百貨店店舗ＧＬＮ
            poDetailRow.品別番号 = oTargetRow.品別番号
            ' 有効日 is text in the source row and is parsed with the current culture. An unparsable
            ' value throws here, before anything is saved.
            poDetailRow.有効日 = Date.Parse(oTargetRow.有効日)
            'Null以外のカラム
            If Not oTargetRow.Is百貨店商品コードNull Then poDetailRow.百貨店商品コード = oTargetRow.百貨店商品コード
            If Not oTargetRow.Is百貨店補助コードNull Then
                poDetailRow.百貨店補助コード = oTargetRow.百貨店補助コード
            Else
                ' A null 補助コード becomes an empty string instead of staying null, unlike the other
                ' optional columns.
                poDetailRow.百貨店補助コード = String.Empty
            End If
            If Not oTargetRow.Is取引条件コードNull Then poDetailRow.取引条件コード = oTargetRow.取引条件コード
            If Not oTargetRow.Is仕入区分Null Then poDetailRow.仕入区分 = oTargetRow.仕入区分
            If Not oTargetRow.Is原価算出区分Null Then poDetailRow.原価算出区分 = oTargetRow.原価算出区分

            '原価セット
            If Not oTargetRow.Is原価Null _
                AndAlso Not oTargetRow.Is原価入力区分Null Then
                ' With "01" the 原価 column is the unit cost. With "02" it is a rate kept in 原価率,
                ' and C_CostPriceCalc is called only when 売価 is present. Any other code leaves
                ' Genka at 0.
                Select Case oTargetRow.原価入力区分
                    Case "01"
                        Genka = oTargetRow.原価
                    Case "02"
                        poDetailRow.原価率 = oTargetRow.原価
                        If Not oTargetRow.Is売価Null Then
                            clsCommonUtil.C_CostPriceCalc(oTargetRow.原価算出区分, oTargetRow.売価, oTargetRow.原価, Genka)
                        End If
                End Select
            End If
            ' The tax code picks the target column for Genka. Codes "1", "3" and "4" write 税抜, "2"
            ' writes 税込, and any other code writes neither. For example, 税区分 "2" with 原価入力区分 "01"
            ' and 原価 500 puts 500 into 店別原単価税込.
            Select Case oTargetRow.税区分
                Case "1", "3", "4"
                    poDetailRow.店別原単価税抜 = Genka
                Case "2"
                    poDetailRow.店別原単価税込 = Genka
            End Select
            If Not oTargetRow.Is店別ＧＴＩＮ別計画数Null Then poDetailRow.店別ＧＴＩＮ別計画数 = oTargetRow.店別ＧＴＩＮ別計画数
            ' リードタイム is text. An empty value leaves the column unset, and a non-numeric value or
            ' one above 32767 makes Short.Parse throw.
            If Not oTargetRow.IsリードタイムNull AndAlso Not String.IsNullOrEmpty(oTargetRow.リードタイム) Then poDetailRow.リードタイム = Short.Parse(oTargetRow.リードタイム)
            If Not oTargetRow.Is基準在庫Null Then poDetailRow.基準在庫 = oTargetRow.基準在庫
            If Not oTargetRow.Is発注区分Null AndAlso Not String.IsNullOrEmpty(oTargetRow.発注区分) Then poDetailRow.発注区分 = oTargetRow.発注区分
            ' Every row built here is given 送信ステータス 1.
            poDetailRow.送信ステータス = 1

            poDetailRow.店舗コード = oTargetRow.百貨店店舗コード
            If Not oTargetRow.Is品別番号名称Null Then poDetailRow.品別番号名称 = oTargetRow.品別番号名称
            ' The input-state code and the pre-change 有効日 and 品別番号 are carried over, so each row
            ' holds both its new and its previous key values.
            poDetailRow.入力状態区分 = oTargetRow.入力状態区分
            poDetailRow.変更前_有効日 = oTargetRow.変更前_有効日
            poDetailRow.変更前_品別番号 = oTargetRow.変更前_品別番号
            poDetailTbl.Add商品マスタ_プロファイルRow(poDetailRow)
        Next

        Return poDetailTbl

    End Function
    ''' <summary>
    ''' 企業別カタログテーブルを更新
    ''' </summary>
    Private Function GetUpdateKigyoubetuTable() As dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable
        Dim poDetailTbl As New dsSyohinMstDao.商品マスタ_カタログ_企業別DataTable
        Dim poDetailRow As dsSyohinMstDao.商品マスタ_カタログ_企業別Row = Nothing
        ' Only consecutive repeats of a 型番 are collapsed. Selected rows A, A, B give two rows,
        ' while A, B, A give three.
        Dim oldKatabanCd As String = String.Empty   '直前に確認した型番
        Dim prikey(1) As String
        Dim oKigyoubetuKey As dsSyohinMstDao.商品マスタ_カタログ_企業別Row = Nothing

        For Each oTargetRow As dsSyohinMstDao.単品_型番Row In moModel.Catalog.Rows
            If Not oTargetRow.選択 Then Continue For
            If oldKatabanCd <> oTargetRow.取引先型番 Then
                prikey(0) = oTargetRow.取引先型番
                prikey(1) = moModel.DepartCd
                ' Find needs CatalogKigyo's primary key to be 取引先型番 followed by the company code,
                ' in that order.
                oKigyoubetuKey = moModel.CatalogKigyo.Rows.Find(prikey)
                ' When no match is found, oldKatabanCd is left unchanged, so the next row with the
                ' same 型番 repeats the lookup.
                If oKigyoubetuKey Is Nothing Then Continue For
                poDetailRow = poDetailTbl.New商品マスタ_カタログ_企業別Row
                poDetailRow.百貨店企業ＧＬＮ = moModel.DepartCd
                poDetailRow.取引先型番 = oKigyoubetuKey.取引先型番
                If Not oKigyoubetuKey.Isスタイル原単価税抜Null Then poDetailRow.スタイル原単価税抜 = oKigyoubetuKey.スタイル原単価税抜
                If Not oKigyoubetuKey.Isスタイル原単価税込Null Then poDetailRow.スタイル原単価税込 = oKigyoubetuKey.スタイル原単価税込
                If Not oKigyoubetuKey.Isスタイル別目標消化率Null Then poDetailRow.スタイル別目標消化率 = oKigyoubetuKey.スタイル別目標消化率
                If Not oKigyoubetuKey.IsバイヤーコードNull Then poDetailRow.バイヤーコード = oKigyoubetuKey.バイヤーコード
                If Not oKigyoubetuKey.Is値札種別Null Then poDetailRow.値札種別 = oKigyoubetuKey.値札種別
                If Not oKigyoubetuKey.Is統括条件コードNull Then poDetailRow.統括条件コード = oKigyoubetuKey.統括条件コード
                poDetailTbl.Add商品マスタ_カタログ_企業別Row(poDetailRow)
                ' oldKatabanCd is updated only after a row has been added.
                oldKatabanCd = oTargetRow.取引先型番
            End If

        Next
        Return poDetailTbl

    End Function

End Class
