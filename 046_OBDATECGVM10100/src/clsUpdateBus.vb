Option Explicit On

Imports OBDATEC.FW.DBUtil
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV.M10100.dsSyohinMstDaoTableAdapters

''' <summary>
''' クラス名:clsUpdateBus
''' 説明    ：商品登録。1トランザクションで型番（商品マスタ_カタログ_型番）と JAN（商品マスタ_カタログ_単品）を登録する。
'''           価格は税区分「2」（内税）では税込、それ以外では税抜の列に入れる
''' </summary>
Public Class clsUpdateBus
    Inherits clsBaseBus(Of clsMainModel)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">チェック済みの画面の入力（JAN 行は JAN コード設定済み）</param>
    Public Sub New(ByVal poModel As clsMainModel)
        MyBase.New(poModel)
    End Sub

    ''' <summary>
    ''' 登録処理
    ''' </summary>
    Protected Overrides Sub CsSeveralAction()
        Dim oUpdater As New clsMultiTblUpdater
        Dim oKataTA As New 商品マスタ_カタログ_型番TableAdapter
        Dim oJanTA As New 商品マスタ_カタログ_単品TableAdapter
        Dim oKataTbl As New dsSyohinMstDao.商品マスタ_カタログ_型番DataTable
        Dim oJanTbl As New dsSyohinMstDao.商品マスタ_カタログ_単品DataTable
        ' Only the exact code "2" selects the tax-included price columns, for both the model row
        ' and every JAN row. Any other value, including empty, uses the tax-excluded columns.
        Dim blnTaxIn As Boolean = (moModel.ZeiKbn = "2")
        ' One timestamp serves the tax-rate lookup and both the created and updated dates, so all
        ' three agree.
        Dim dtNow As Date = Now

        '型番
        Dim oKata As dsSyohinMstDao.商品マスタ_カタログ_型番Row = oKataTbl.New商品マスタ_カタログ_型番Row
        oKata.取引先型番 = moModel.KatabanCd
        oKata.グループ = moModel.GroupCd
        oKata.商品名称 = moModel.SyohinN
        oKata.税区分 = moModel.ZeiKbn
        ' The rate is looked up for the registration time, not taken from the screen.
        oKata.税率 = OBDATEC.FW.SystemInfo.clsAppConfig.Get税率(dtNow)
        If blnTaxIn Then
            ' CDec converts the screen text, so non-numeric text raises an exception here. The
            ' model passed in is described as already checked.
            oKata.メーカー希望小売価格税込_スタイル = CDec(moModel.Baika)
        Else
            oKata.メーカー希望小売価格税抜_スタイル = CDec(moModel.Baika)
        End If
        ' The pack quantity is converted only when it was entered. Otherwise the column is left as
        ' the new row created it.
        If Not String.IsNullOrEmpty(moModel.Irisu) Then oKata.発注単位入数 = CInt(moModel.Irisu)
        If Not String.IsNullOrEmpty(moModel.MBrand) Then oKata.メーカーブランド = moModel.MBrand
        ' From here on, optional text items go through PsSetValue, so blank inputs leave their
        ' columns NULL instead of storing empty strings.
        PsSetValue(oKata, oKataTbl.有効日Column, moModel.Yukobi)
        PsSetValue(oKata, oKataTbl.削除予定日Column, moModel.DelYoteibi)
        PsSetValue(oKata, oKataTbl.展開予定開始日Column, moModel.TYKaisibi)
        PsSetValue(oKata, oKataTbl.展開予定終了日Column, moModel.TYSyuryobi)
        PsSetValue(oKata, oKataTbl.シーズンコードColumn, moModel.SeasonCd)
        PsSetValue(oKata, oKataTbl.取引先型番補助Column, moModel.KatabanHojoCd)
        PsSetValue(oKata, oKataTbl.商品標準分類コードColumn, moModel.SyohinBunruiCd)
        '型番オプション
        PsSetValue(oKata, oKataTbl.取引先型番名称Column, moModel.KatabanN)
        PsSetValue(oKata, oKataTbl.商品名称半角カナColumn, moModel.SyohinNHalf)
        PsSetValue(oKata, oKataTbl.製造元企業ＧＬＮColumn, moModel.SeizoumotoGLN)
        PsSetValue(oKata, oKataTbl.商品管理区分Column, moModel.SyohinKanrikbn)
        PsSetValue(oKata, oKataTbl.プロパー_セール区分Column, moModel.ProSalekbn)
        PsSetValue(oKata, oKataTbl.素材１Column, moModel.Sozai1)
        PsSetValue(oKata, oKataTbl.素材２Column, moModel.Sozai2)
        PsSetValue(oKata, oKataTbl.原産国Column, moModel.Gensankoku)
        ' The 20 style attribute columns must be consecutive in column order, starting at
        ' 商品属性_スタイル_００. The matching model properties are read by name through late binding. For
        ' example, i = 5 writes ordinal 00+5 from the property "SyohinStyle05".
        For i As Integer = 0 To 19
            PsSetValue(oKata, oKataTbl.Columns(oKataTbl.商品属性_スタイル_００Column.Ordinal + i), CStr(CallByName(moModel, "SyohinStyle" & i.ToString("00"), CallType.Get)))
        Next
        PsSetValue(oKata, oKataTbl.発注単位数Column, moModel.HattyuTanisu)
        PsSetValue(oKata, oKataTbl.最小発注単位Column, moModel.SaisyoHattyuTani)
        PsSetValue(oKata, oKataTbl.納入形態Column, moModel.NonyuKeitai)
        PsSetValue(oKata, oKataTbl.展開年度Column, moModel.Tebkainendo)
        oKata.初回作成日 = dtNow
        oKata.最終更新日 = dtNow
        oKataTbl.Add商品マスタ_カタログ_型番Row(oKata)

        'JAN
        For Each oRow As dsSyohinMstDao.JAN情報Row In moModel.SyohinList
            ' Fields of a deleted DataRow cannot be read, and deleted grid lines must not be
            ' registered, so they are skipped.
            If oRow.RowState = DataRowState.Deleted Then Continue For
            Dim oJan As dsSyohinMstDao.商品マスタ_カタログ_単品Row = oJanTbl.New商品マスタ_カタログ_単品Row
            oJan.取引先型番 = moModel.KatabanCd
            oJan.商品コード_ＧＴＩＮ = oRow.商品コード_ＧＴＩＮ
            oJan.レシート商品名 = oRow.レシート商品名
            ' Color, size and JAN option values are copied by column name, so both tables must use
            ' the same names. Only values whose text form is non-empty are copied, which leaves
            ' blanks NULL.
            For Each strCol As String In {"メーカーカラーコード", "標準カラーコード", "カラー名称", "カラー名称半角カナ", "共通サイズコード", "メーカーサイズコード", "サイズ名称", "サイズ名称半角カナ"}.Concat(dsSyohinMstDao.JAN情報DataTable.JANオプション列)
                If Not String.IsNullOrEmpty(oRow(strCol).ToString) Then oJan(strCol) = oRow(strCol)
            Next
            If blnTaxIn Then
                ' The JAN price goes into the tax-included or tax-excluded column, using the same
                ' rule as the model-number price.
                oJan.小売指示売単価税込 = oRow.JAN売価
            Else
                oJan.小売指示売単価税抜 = oRow.JAN売価
            End If
            oJanTbl.Add商品マスタ_カタログ_単品Row(oJan)
        Next

        ' The model-number table is queued with its insert SQL only. The JAN table is given both
        ' update and insert SQL builders through CsAddUpsertList. Nothing reaches the database
        ' until CsExecuteUpdate.
        oKataTA.SetUpdateTarget(oKataTbl)
        oUpdater.CsAddInsertList(oKataTA, AddressOf oKataTA.GetInsertSQL)
        oJanTA.SetUpdateTarget(oJanTbl)
        oUpdater.CsAddUpsertList(oJanTA, AddressOf oJanTA.GetUpdateSQL, AddressOf oJanTA.GetInsertSQL)
        oUpdater.CsExecuteUpdate()
    End Sub

    ''' <summary>
    ''' 列に値を設定する（空は NULL のまま）
    ''' </summary>
    Private Sub PsSetValue(ByVal poRow As DataRow, ByVal poCol As DataColumn, ByVal psValue As String)
        ' Null or empty input leaves the column untouched, so a new row keeps NULL. Any other
        ' string is assigned as is, and the column's type must accept it.
        If Not String.IsNullOrEmpty(psValue) Then poRow(poCol) = psValue
    End Sub

End Class
